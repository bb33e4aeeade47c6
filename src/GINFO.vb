' Declares the designer-managed half of a partial Windows Forms class: public fields that other
' code can read or set (several date, month and week values plus two flags), a constructor, a
' Dispose override and a WithEvents field for each control. The constructor runs
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base Form. Event handling for the declared controls is wired through their WithEvents
' fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GINFO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This tooltip is created with New here rather than in the designer; a separate ToolTip
    ''' instance keeps its own delay and display settings apart from ToolTip1.
    ''' </summary>
    Dim oToolTip As New ToolTip
    ''' <summary>
    ''' Public fields form the form's data interface: any caller can assign them before or after
    ''' showing the form, and nothing here checks their contents.
    ''' </summary>
    Public Editsatz As String
    ''' <summary>
    ''' Date, month and week values are held as String rather than Date, so any code that calculates
    ''' or compares with them must parse them first and handle text that does not parse.
    ''' </summary>
    Public DatAkt As String
    Public Vdatum As String
    Public DatVario As String
    Public Monat As String
    Public KW As String
    Public MonatAkt As String
    ''' <summary>
    ''' VMonat and VWoche are Integers and start at 0 until something assigns them.
    ''' </summary>
    Public VMonat As Integer
    Public VWoche As Integer
    ''' <summary>
    ''' Both flags start as False on every new instance, so a freshly constructed form never reports
    ''' either state as set.
    ''' </summary>
    Public AufHeuteGesetzt As Boolean
    Public MonatGeblättert As Boolean

    ''' <summary>
    ''' The control fields below stay Nothing until InitializeComponent assigns them, so any setup
    ''' that touches controls must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose runs even if disposing the container throws, so
        ' the window handle and base resources are still released.
        Try
            ' Components are released only when disposing is True, that is, on an explicit Dispose
            ' call; when the runtime finalizes the form (disposing False) managed objects must not
            ' be touched. components is Nothing when the designer created no container, which the
            ' IsNot check covers.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these controls with Handles
    ''' clauses; assigning a new object to one of these fields moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents TAnzahlDatensätze As System.Windows.Forms.TextBox
    Friend WithEvents PnlLinks As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnSuch As System.Windows.Forms.Button
    Friend WithEvents TSuch As System.Windows.Forms.TextBox
    Friend WithEvents PnlSuchen As System.Windows.Forms.Panel
    Friend WithEvents LstFound As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnSearchCancel As System.Windows.Forms.Button
    Friend WithEvents BtnSearch As System.Windows.Forms.Button
    Friend WithEvents TSuchen As System.Windows.Forms.TextBox
    Friend WithEvents PnlFound As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TFound As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' ToolTip1 is a designer-managed tooltip, separate from oToolTip above.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BTnCancelEdit As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TsternZ As System.Windows.Forms.TextBox
    Friend WithEvents PIcSternZ As System.Windows.Forms.PictureBox
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents PicBoxL As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxR As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxWR As System.Windows.Forms.PictureBox
    Friend WithEvents PicBoxWL As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The context menu has no effect until it is assigned to a control's ContextMenuStrip
    ''' property.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LblVWoche As System.Windows.Forms.Label
End Class
