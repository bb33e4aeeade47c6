Partial Class GINFO
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GINFO))
        Me.LblHeader = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PnlDaten = New System.Windows.Forms.Panel()
        Me.BTnCancelEdit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TGeburtsdatum = New System.Windows.Forms.TextBox()
        Me.TFName = New System.Windows.Forms.TextBox()
        Me.BtnAbbrechen = New System.Windows.Forms.Button()
        Me.BtnEdit = New System.Windows.Forms.Button()
        Me.BtnAllesLöschen = New System.Windows.Forms.Button()
        Me.BtnLöschen = New System.Windows.Forms.Button()
        Me.BtnEinügen = New System.Windows.Forms.Button()
        Me.LstVorschau = New System.Windows.Forms.ListBox()
        Me.PnlVorschau = New System.Windows.Forms.Panel()
        Me.PicPlus = New System.Windows.Forms.PictureBox()
        Me.PicMinus = New System.Windows.Forms.PictureBox()
        Me.LblPlus = New System.Windows.Forms.Label()
        Me.LblMinus = New System.Windows.Forms.Label()
        Me.PnlAll = New System.Windows.Forms.Panel()
        Me.LstAll = New System.Windows.Forms.ListBox()
        Me.LblJubilare = New System.Windows.Forms.Label()
        Me.LblAll = New System.Windows.Forms.Label()
        Me.LstJubilare = New System.Windows.Forms.ListBox()
        Me.PnlLinks = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BtnSuch = New System.Windows.Forms.Button()
        Me.TSuch = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PnlRechts = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TAnzahlDatensätze = New System.Windows.Forms.TextBox()
        Me.LblMonat = New System.Windows.Forms.Label()
        Me.TGebHeuteAlter = New System.Windows.Forms.TextBox()
        Me.LstMultiGeb = New System.Windows.Forms.ListBox()
        Me.LblDatum = New System.Windows.Forms.Label()
        Me.PnlGebHeute = New System.Windows.Forms.Panel()
        Me.LblGebHeute = New System.Windows.Forms.Label()
        Me.TGebHeuteName = New System.Windows.Forms.TextBox()
        Me.LblWNr = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LstMonat = New System.Windows.Forms.ListBox()
        Me.LblWochentag = New System.Windows.Forms.Label()
        Me.LblMonatsliste = New System.Windows.Forms.Label()
        Me.Grp1 = New System.Windows.Forms.GroupBox()
        Me.PIcSternZ = New System.Windows.Forms.PictureBox()
        Me.TsternZ = New System.Windows.Forms.TextBox()
        Me.LstWoche = New System.Windows.Forms.ListBox()
        Me.LstV = New System.Windows.Forms.ListBox()
        Me.LstR = New System.Windows.Forms.ListBox()
        Me.PnlWocheJahr = New System.Windows.Forms.Panel()
        Me.LblVWoche = New System.Windows.Forms.Label()
        Me.PicBoxWR = New System.Windows.Forms.PictureBox()
        Me.PicBoxWL = New System.Windows.Forms.PictureBox()
        Me.PicBoxR = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PicBoxL = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.BtnWocheJahr = New System.Windows.Forms.Button()
        Me.BtnRechts = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PnlAbdeckung = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Rechteck1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgrammInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.AuswahlKreis = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.TLstGesamt = New System.Windows.Forms.TextBox()
        Me.TLstJubiläen = New System.Windows.Forms.TextBox()
        Me.TLstMonat = New System.Windows.Forms.TextBox()
        Me.TLstWoche = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PnlSuchen = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LstFound = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnSearchCancel = New System.Windows.Forms.Button()
        Me.BtnSearch = New System.Windows.Forms.Button()
        Me.TSuchen = New System.Windows.Forms.TextBox()
        Me.PnlFound = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TFound = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnDaten = New System.Windows.Forms.Button()
        Me.BtnSuchen = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PnlDaten.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlVorschau.SuspendLayout()
        CType(Me.PicPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMinus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlAll.SuspendLayout()
        Me.PnlLinks.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlRechts.SuspendLayout()
        Me.PnlGebHeute.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Grp1.SuspendLayout()
        CType(Me.PIcSternZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlWocheJahr.SuspendLayout()
        CType(Me.PicBoxWR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxWL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBoxL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlAbdeckung.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.PnlSuchen.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlFound.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblHeader
        '
        Me.LblHeader.BackColor = System.Drawing.Color.White
        Me.LblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Location = New System.Drawing.Point(0, 6)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(475, 15)
        Me.LblHeader.TabIndex = 28
        Me.LblHeader.Text = "Daten-Bearbeitung"
        Me.LblHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(300, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 15)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Geburts-Datum [ TT.MM.JJJ ]"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(85, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Vorname, Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PnlDaten
        '
        Me.PnlDaten.BackColor = System.Drawing.Color.Silver
        Me.PnlDaten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlDaten.Controls.Add(Me.BTnCancelEdit)
        Me.PnlDaten.Controls.Add(Me.PictureBox1)
        Me.PnlDaten.Controls.Add(Me.PictureBox2)
        Me.PnlDaten.Controls.Add(Me.LblHeader)
        Me.PnlDaten.Controls.Add(Me.Label4)
        Me.PnlDaten.Controls.Add(Me.Label3)
        Me.PnlDaten.Controls.Add(Me.TGeburtsdatum)
        Me.PnlDaten.Controls.Add(Me.TFName)
        Me.PnlDaten.Controls.Add(Me.BtnAbbrechen)
        Me.PnlDaten.Controls.Add(Me.BtnEdit)
        Me.PnlDaten.Controls.Add(Me.BtnAllesLöschen)
        Me.PnlDaten.Controls.Add(Me.BtnLöschen)
        Me.PnlDaten.Controls.Add(Me.BtnEinügen)
        Me.PnlDaten.Location = New System.Drawing.Point(5, 336)
        Me.PnlDaten.Name = "PnlDaten"
        Me.PnlDaten.Size = New System.Drawing.Size(477, 149)
        Me.PnlDaten.TabIndex = 26
        Me.PnlDaten.Visible = False
        '
        'BTnCancelEdit
        '
        Me.BTnCancelEdit.Image = My.Resources.Resources._16_cancel
        Me.BTnCancelEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BTnCancelEdit.Location = New System.Drawing.Point(316, 106)
        Me.BTnCancelEdit.Name = "BTnCancelEdit"
        Me.BTnCancelEdit.Size = New System.Drawing.Size(78, 32)
        Me.BTnCancelEdit.TabIndex = 30
        Me.BTnCancelEdit.Text = "  Cancel"
        Me.BTnCancelEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTnCancelEdit.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(286, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(27, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'TGeburtsdatum
        '
        Me.TGeburtsdatum.Location = New System.Drawing.Point(325, 58)
        Me.TGeburtsdatum.Name = "TGeburtsdatum"
        Me.TGeburtsdatum.Size = New System.Drawing.Size(99, 20)
        Me.TGeburtsdatum.TabIndex = 1
        '
        'TFName
        '
        Me.TFName.Location = New System.Drawing.Point(61, 58)
        Me.TFName.Name = "TFName"
        Me.TFName.Size = New System.Drawing.Size(173, 20)
        Me.TFName.TabIndex = 0
        '
        'BtnAbbrechen
        '
        Me.BtnAbbrechen.Image = My.Resources.Resources._16_back
        Me.BtnAbbrechen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAbbrechen.Location = New System.Drawing.Point(393, 106)
        Me.BtnAbbrechen.Name = "BtnAbbrechen"
        Me.BtnAbbrechen.Size = New System.Drawing.Size(78, 32)
        Me.BtnAbbrechen.TabIndex = 23
        Me.BtnAbbrechen.Text = "   Zurück"
        Me.BtnAbbrechen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAbbrechen.UseVisualStyleBackColor = True
        '
        'BtnEdit
        '
        Me.BtnEdit.Image = My.Resources.Resources._16_edit_1
        Me.BtnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEdit.Location = New System.Drawing.Point(85, 106)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(78, 32)
        Me.BtnEdit.TabIndex = 25
        Me.BtnEdit.Text = " Editieren"
        Me.BtnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnEdit.UseVisualStyleBackColor = True
        '
        'BtnAllesLöschen
        '
        Me.BtnAllesLöschen.Image = My.Resources.Resources._16_delete_all
        Me.BtnAllesLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnAllesLöschen.Location = New System.Drawing.Point(239, 106)
        Me.BtnAllesLöschen.Name = "BtnAllesLöschen"
        Me.BtnAllesLöschen.Size = New System.Drawing.Size(78, 32)
        Me.BtnAllesLöschen.TabIndex = 22
        Me.BtnAllesLöschen.Text = "Alle lösch."
        Me.BtnAllesLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAllesLöschen.UseVisualStyleBackColor = True
        '
        'BtnLöschen
        '
        Me.BtnLöschen.Image = My.Resources.Resources._16_delete
        Me.BtnLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnLöschen.Location = New System.Drawing.Point(162, 106)
        Me.BtnLöschen.Name = "BtnLöschen"
        Me.BtnLöschen.Size = New System.Drawing.Size(78, 32)
        Me.BtnLöschen.TabIndex = 19
        Me.BtnLöschen.Text = " Löschen"
        Me.BtnLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnLöschen.UseVisualStyleBackColor = True
        '
        'BtnEinügen
        '
        Me.BtnEinügen.Image = My.Resources.Resources._16_insert
        Me.BtnEinügen.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEinügen.Location = New System.Drawing.Point(4, 106)
        Me.BtnEinügen.Name = "BtnEinügen"
        Me.BtnEinügen.Size = New System.Drawing.Size(82, 32)
        Me.BtnEinügen.TabIndex = 3
        Me.BtnEinügen.Text = "  Einfügen"
        Me.BtnEinügen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnEinügen.UseVisualStyleBackColor = True
        '
        'LstVorschau
        '
        Me.LstVorschau.FormattingEnabled = True
        Me.LstVorschau.Location = New System.Drawing.Point(61, 8)
        Me.LstVorschau.Name = "LstVorschau"
        Me.LstVorschau.Size = New System.Drawing.Size(354, 43)
        Me.LstVorschau.TabIndex = 6
        '
        'PnlVorschau
        '
        Me.PnlVorschau.Controls.Add(Me.PicPlus)
        Me.PnlVorschau.Controls.Add(Me.PicMinus)
        Me.PnlVorschau.Controls.Add(Me.LblPlus)
        Me.PnlVorschau.Controls.Add(Me.LblMinus)
        Me.PnlVorschau.Controls.Add(Me.LstVorschau)
        Me.PnlVorschau.Location = New System.Drawing.Point(5, 336)
        Me.PnlVorschau.Name = "PnlVorschau"
        Me.PnlVorschau.Size = New System.Drawing.Size(478, 59)
        Me.PnlVorschau.TabIndex = 15
        '
        'PicPlus
        '
        Me.PicPlus.Image = CType(resources.GetObject("PicPlus.Image"), System.Drawing.Image)
        Me.PicPlus.InitialImage = Nothing
        Me.PicPlus.Location = New System.Drawing.Point(425, 19)
        Me.PicPlus.Name = "PicPlus"
        Me.PicPlus.Size = New System.Drawing.Size(10, 18)
        Me.PicPlus.TabIndex = 10
        Me.PicPlus.TabStop = False
        '
        'PicMinus
        '
        Me.PicMinus.Image = CType(resources.GetObject("PicMinus.Image"), System.Drawing.Image)
        Me.PicMinus.InitialImage = Nothing
        Me.PicMinus.Location = New System.Drawing.Point(39, 19)
        Me.PicMinus.Name = "PicMinus"
        Me.PicMinus.Size = New System.Drawing.Size(10, 18)
        Me.PicMinus.TabIndex = 9
        Me.PicMinus.TabStop = False
        '
        'LblPlus
        '
        Me.LblPlus.BackColor = System.Drawing.Color.White
        Me.LblPlus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPlus.Location = New System.Drawing.Point(445, 20)
        Me.LblPlus.Name = "LblPlus"
        Me.LblPlus.Size = New System.Drawing.Size(20, 15)
        Me.LblPlus.TabIndex = 8
        Me.LblPlus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblMinus
        '
        Me.LblMinus.BackColor = System.Drawing.Color.White
        Me.LblMinus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMinus.Location = New System.Drawing.Point(10, 20)
        Me.LblMinus.Name = "LblMinus"
        Me.LblMinus.Size = New System.Drawing.Size(20, 15)
        Me.LblMinus.TabIndex = 7
        Me.LblMinus.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PnlAll
        '
        Me.PnlAll.Controls.Add(Me.LstAll)
        Me.PnlAll.Controls.Add(Me.LblJubilare)
        Me.PnlAll.Controls.Add(Me.LblAll)
        Me.PnlAll.Controls.Add(Me.LstJubilare)
        Me.PnlAll.Controls.Add(Me.PnlLinks)
        Me.PnlAll.Controls.Add(Me.PnlRechts)
        Me.PnlAll.Location = New System.Drawing.Point(7, 201)
        Me.PnlAll.Name = "PnlAll"
        Me.PnlAll.Size = New System.Drawing.Size(475, 135)
        Me.PnlAll.TabIndex = 25
        '
        'LstAll
        '
        Me.LstAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LstAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstAll.FormattingEnabled = True
        Me.LstAll.Location = New System.Drawing.Point(2, 20)
        Me.LstAll.Name = "LstAll"
        Me.LstAll.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.LstAll.Size = New System.Drawing.Size(232, 108)
        Me.LstAll.Sorted = True
        Me.LstAll.TabIndex = 6
        '
        'LblJubilare
        '
        Me.LblJubilare.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblJubilare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblJubilare.ForeColor = System.Drawing.Color.Black
        Me.LblJubilare.Location = New System.Drawing.Point(240, 0)
        Me.LblJubilare.Name = "LblJubilare"
        Me.LblJubilare.Size = New System.Drawing.Size(232, 17)
        Me.LblJubilare.TabIndex = 8
        Me.LblJubilare.Text = "Jubiläen in diesem Jahr"
        Me.LblJubilare.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblAll
        '
        Me.LblAll.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblAll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAll.ForeColor = System.Drawing.Color.Black
        Me.LblAll.Location = New System.Drawing.Point(2, 0)
        Me.LblAll.Name = "LblAll"
        Me.LblAll.Size = New System.Drawing.Size(232, 17)
        Me.LblAll.TabIndex = 23
        Me.LblAll.Text = "Gesamtliste"
        Me.LblAll.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LstJubilare
        '
        Me.LstJubilare.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LstJubilare.ColumnWidth = 20
        Me.LstJubilare.FormattingEnabled = True
        Me.LstJubilare.Location = New System.Drawing.Point(240, 20)
        Me.LstJubilare.Name = "LstJubilare"
        Me.LstJubilare.Size = New System.Drawing.Size(232, 108)
        Me.LstJubilare.TabIndex = 7
        '
        'PnlLinks
        '
        Me.PnlLinks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlLinks.Controls.Add(Me.PictureBox3)
        Me.PnlLinks.Controls.Add(Me.BtnSuch)
        Me.PnlLinks.Controls.Add(Me.TSuch)
        Me.PnlLinks.Controls.Add(Me.Label6)
        Me.PnlLinks.Location = New System.Drawing.Point(4, 14)
        Me.PnlLinks.Name = "PnlLinks"
        Me.PnlLinks.Size = New System.Drawing.Size(108, 121)
        Me.PnlLinks.TabIndex = 43
        Me.PnlLinks.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(43, 86)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'BtnSuch
        '
        Me.BtnSuch.Location = New System.Drawing.Point(3, 58)
        Me.BtnSuch.Name = "BtnSuch"
        Me.BtnSuch.Size = New System.Drawing.Size(100, 22)
        Me.BtnSuch.TabIndex = 37
        Me.BtnSuch.Text = "Suchen"
        Me.BtnSuch.UseVisualStyleBackColor = True
        '
        'TSuch
        '
        Me.TSuch.Location = New System.Drawing.Point(3, 32)
        Me.TSuch.Name = "TSuch"
        Me.TSuch.Size = New System.Drawing.Size(100, 20)
        Me.TSuch.TabIndex = 36
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 15)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Suchtext"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PnlRechts
        '
        Me.PnlRechts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlRechts.Controls.Add(Me.Label5)
        Me.PnlRechts.Controls.Add(Me.TAnzahlDatensätze)
        Me.PnlRechts.Location = New System.Drawing.Point(361, 14)
        Me.PnlRechts.Name = "PnlRechts"
        Me.PnlRechts.Size = New System.Drawing.Size(108, 121)
        Me.PnlRechts.TabIndex = 44
        Me.PnlRechts.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(30, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Einträge:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TAnzahlDatensätze
        '
        Me.TAnzahlDatensätze.Location = New System.Drawing.Point(31, 59)
        Me.TAnzahlDatensätze.Name = "TAnzahlDatensätze"
        Me.TAnzahlDatensätze.Size = New System.Drawing.Size(49, 20)
        Me.TAnzahlDatensätze.TabIndex = 30
        Me.TAnzahlDatensätze.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblMonat
        '
        Me.LblMonat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonat.Location = New System.Drawing.Point(13, 25)
        Me.LblMonat.Name = "LblMonat"
        Me.LblMonat.Size = New System.Drawing.Size(108, 21)
        Me.LblMonat.TabIndex = 1
        Me.LblMonat.Text = "Januar"
        Me.LblMonat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TGebHeuteAlter
        '
        Me.TGebHeuteAlter.Location = New System.Drawing.Point(4, 40)
        Me.TGebHeuteAlter.Name = "TGebHeuteAlter"
        Me.TGebHeuteAlter.Size = New System.Drawing.Size(127, 20)
        Me.TGebHeuteAlter.TabIndex = 12
        Me.TGebHeuteAlter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LstMultiGeb
        '
        Me.LstMultiGeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LstMultiGeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstMultiGeb.FormattingEnabled = True
        Me.LstMultiGeb.ItemHeight = 12
        Me.LstMultiGeb.Location = New System.Drawing.Point(0, 20)
        Me.LstMultiGeb.Name = "LstMultiGeb"
        Me.LstMultiGeb.Size = New System.Drawing.Size(135, 40)
        Me.LstMultiGeb.Sorted = True
        Me.LstMultiGeb.TabIndex = 16
        '
        'LblDatum
        '
        Me.LblDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDatum.Location = New System.Drawing.Point(39, 49)
        Me.LblDatum.Name = "LblDatum"
        Me.LblDatum.Size = New System.Drawing.Size(56, 37)
        Me.LblDatum.TabIndex = 2
        Me.LblDatum.Text = "02"
        Me.LblDatum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PnlGebHeute
        '
        Me.PnlGebHeute.Controls.Add(Me.LstMultiGeb)
        Me.PnlGebHeute.Controls.Add(Me.LblGebHeute)
        Me.PnlGebHeute.Controls.Add(Me.TGebHeuteAlter)
        Me.PnlGebHeute.Controls.Add(Me.TGebHeuteName)
        Me.PnlGebHeute.Location = New System.Drawing.Point(174, 138)
        Me.PnlGebHeute.Name = "PnlGebHeute"
        Me.PnlGebHeute.Size = New System.Drawing.Size(135, 67)
        Me.PnlGebHeute.TabIndex = 24
        Me.PnlGebHeute.Visible = False
        '
        'LblGebHeute
        '
        Me.LblGebHeute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblGebHeute.Location = New System.Drawing.Point(5, 5)
        Me.LblGebHeute.Name = "LblGebHeute"
        Me.LblGebHeute.Size = New System.Drawing.Size(120, 16)
        Me.LblGebHeute.TabIndex = 12
        Me.LblGebHeute.Text = "Heute hat Geburtstag:"
        Me.LblGebHeute.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TGebHeuteName
        '
        Me.TGebHeuteName.Location = New System.Drawing.Point(4, 21)
        Me.TGebHeuteName.Name = "TGebHeuteName"
        Me.TGebHeuteName.Size = New System.Drawing.Size(127, 20)
        Me.TGebHeuteName.TabIndex = 11
        Me.TGebHeuteName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblWNr
        '
        Me.LblWNr.Location = New System.Drawing.Point(11, 2)
        Me.LblWNr.Name = "LblWNr"
        Me.LblWNr.Size = New System.Drawing.Size(108, 13)
        Me.LblWNr.TabIndex = 0
        Me.LblWNr.Text = "Label5"
        Me.LblWNr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblWNr)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(135, 19)
        Me.Panel1.TabIndex = 0
        '
        'LstMonat
        '
        Me.LstMonat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LstMonat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstMonat.FormattingEnabled = True
        Me.LstMonat.Location = New System.Drawing.Point(240, 20)
        Me.LstMonat.Name = "LstMonat"
        Me.LstMonat.Size = New System.Drawing.Size(232, 108)
        Me.LstMonat.TabIndex = 18
        '
        'LblWochentag
        '
        Me.LblWochentag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWochentag.Location = New System.Drawing.Point(13, 90)
        Me.LblWochentag.Name = "LblWochentag"
        Me.LblWochentag.Size = New System.Drawing.Size(108, 16)
        Me.LblWochentag.TabIndex = 3
        Me.LblWochentag.Text = "Dienstag"
        Me.LblWochentag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblMonatsliste
        '
        Me.LblMonatsliste.BackColor = System.Drawing.Color.Silver
        Me.LblMonatsliste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMonatsliste.Location = New System.Drawing.Point(240, 0)
        Me.LblMonatsliste.Name = "LblMonatsliste"
        Me.LblMonatsliste.Size = New System.Drawing.Size(232, 17)
        Me.LblMonatsliste.TabIndex = 19
        Me.LblMonatsliste.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Grp1
        '
        Me.Grp1.BackColor = System.Drawing.Color.White
        Me.Grp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Grp1.Controls.Add(Me.Panel1)
        Me.Grp1.Controls.Add(Me.PIcSternZ)
        Me.Grp1.Controls.Add(Me.TsternZ)
        Me.Grp1.Controls.Add(Me.LblWochentag)
        Me.Grp1.Controls.Add(Me.LblDatum)
        Me.Grp1.Controls.Add(Me.LblMonat)
        Me.Grp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Grp1.Location = New System.Drawing.Point(174, 4)
        Me.Grp1.Name = "Grp1"
        Me.Grp1.Size = New System.Drawing.Size(135, 160)
        Me.Grp1.TabIndex = 16
        Me.Grp1.TabStop = False
        '
        'PIcSternZ
        '
        Me.PIcSternZ.Location = New System.Drawing.Point(60, 105)
        Me.PIcSternZ.Name = "PIcSternZ"
        Me.PIcSternZ.Size = New System.Drawing.Size(15, 15)
        Me.PIcSternZ.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIcSternZ.TabIndex = 4
        Me.PIcSternZ.TabStop = False
        '
        'TsternZ
        '
        Me.TsternZ.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TsternZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsternZ.Location = New System.Drawing.Point(30, 119)
        Me.TsternZ.Multiline = True
        Me.TsternZ.Name = "TsternZ"
        Me.TsternZ.Size = New System.Drawing.Size(75, 12)
        Me.TsternZ.TabIndex = 5
        Me.TsternZ.Text = "Jungfrau"
        Me.TsternZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LstWoche
        '
        Me.LstWoche.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LstWoche.ColumnWidth = 20
        Me.LstWoche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstWoche.FormattingEnabled = True
        Me.LstWoche.Location = New System.Drawing.Point(2, 20)
        Me.LstWoche.Name = "LstWoche"
        Me.LstWoche.Size = New System.Drawing.Size(232, 108)
        Me.LstWoche.TabIndex = 17
        '
        'LstV
        '
        Me.LstV.FormattingEnabled = True
        Me.LstV.Location = New System.Drawing.Point(31, 506)
        Me.LstV.Name = "LstV"
        Me.LstV.Size = New System.Drawing.Size(165, 56)
        Me.LstV.TabIndex = 28
        '
        'LstR
        '
        Me.LstR.FormattingEnabled = True
        Me.LstR.Location = New System.Drawing.Point(286, 506)
        Me.LstR.Name = "LstR"
        Me.LstR.Size = New System.Drawing.Size(165, 56)
        Me.LstR.TabIndex = 29
        '
        'PnlWocheJahr
        '
        Me.PnlWocheJahr.Controls.Add(Me.LblVWoche)
        Me.PnlWocheJahr.Controls.Add(Me.LstWoche)
        Me.PnlWocheJahr.Controls.Add(Me.PicBoxWR)
        Me.PnlWocheJahr.Controls.Add(Me.PicBoxWL)
        Me.PnlWocheJahr.Controls.Add(Me.PicBoxR)
        Me.PnlWocheJahr.Controls.Add(Me.Label1)
        Me.PnlWocheJahr.Controls.Add(Me.PicBoxL)
        Me.PnlWocheJahr.Controls.Add(Me.LblMonatsliste)
        Me.PnlWocheJahr.Controls.Add(Me.LstMonat)
        Me.PnlWocheJahr.Location = New System.Drawing.Point(7, 580)
        Me.PnlWocheJahr.Name = "PnlWocheJahr"
        Me.PnlWocheJahr.Size = New System.Drawing.Size(475, 141)
        Me.PnlWocheJahr.TabIndex = 30
        '
        'LblVWoche
        '
        Me.LblVWoche.Location = New System.Drawing.Point(46, 2)
        Me.LblVWoche.Name = "LblVWoche"
        Me.LblVWoche.Size = New System.Drawing.Size(160, 13)
        Me.LblVWoche.TabIndex = 48
        Me.LblVWoche.Text = "Geburtstage in der :"
        '
        'PicBoxWR
        '
        Me.PicBoxWR.Image = CType(resources.GetObject("PicBoxWR.Image"), System.Drawing.Image)
        Me.PicBoxWR.Location = New System.Drawing.Point(212, 1)
        Me.PicBoxWR.Name = "PicBoxWR"
        Me.PicBoxWR.Size = New System.Drawing.Size(15, 15)
        Me.PicBoxWR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxWR.TabIndex = 47
        Me.PicBoxWR.TabStop = False
        '
        'PicBoxWL
        '
        Me.PicBoxWL.Image = CType(resources.GetObject("PicBoxWL.Image"), System.Drawing.Image)
        Me.PicBoxWL.Location = New System.Drawing.Point(8, 1)
        Me.PicBoxWL.Name = "PicBoxWL"
        Me.PicBoxWL.Size = New System.Drawing.Size(15, 15)
        Me.PicBoxWL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxWL.TabIndex = 46
        Me.PicBoxWL.TabStop = False
        '
        'PicBoxR
        '
        Me.PicBoxR.Image = CType(resources.GetObject("PicBoxR.Image"), System.Drawing.Image)
        Me.PicBoxR.Location = New System.Drawing.Point(450, 1)
        Me.PicBoxR.Name = "PicBoxR"
        Me.PicBoxR.Size = New System.Drawing.Size(15, 15)
        Me.PicBoxR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxR.TabIndex = 45
        Me.PicBoxR.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 17)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Geburtstage in dieser Woche"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PicBoxL
        '
        Me.PicBoxL.Image = CType(resources.GetObject("PicBoxL.Image"), System.Drawing.Image)
        Me.PicBoxL.Location = New System.Drawing.Point(246, 1)
        Me.PicBoxL.Name = "PicBoxL"
        Me.PicBoxL.Size = New System.Drawing.Size(15, 15)
        Me.PicBoxL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxL.TabIndex = 44
        Me.PicBoxL.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 80)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(155, 22)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "Gesamt               Jubiläen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'BtnWocheJahr
        '
        Me.BtnWocheJahr.Location = New System.Drawing.Point(319, 80)
        Me.BtnWocheJahr.Name = "BtnWocheJahr"
        Me.BtnWocheJahr.Size = New System.Drawing.Size(155, 22)
        Me.BtnWocheJahr.TabIndex = 31
        Me.BtnWocheJahr.Text = "Woche                  Monat"
        Me.BtnWocheJahr.UseVisualStyleBackColor = True
        '
        'BtnRechts
        '
        Me.BtnRechts.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnRechts.Location = New System.Drawing.Point(319, 108)
        Me.BtnRechts.Name = "BtnRechts"
        Me.BtnRechts.Size = New System.Drawing.Size(155, 22)
        Me.BtnRechts.TabIndex = 32
        Me.BtnRechts.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 108)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 22)
        Me.Button5.TabIndex = 33
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PnlAbdeckung
        '
        Me.PnlAbdeckung.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PnlAbdeckung.Controls.Add(Me.Label26)
        Me.PnlAbdeckung.Controls.Add(Me.Label31)
        Me.PnlAbdeckung.Controls.Add(Me.Label27)
        Me.PnlAbdeckung.Controls.Add(Me.Label30)
        Me.PnlAbdeckung.Controls.Add(Me.Label28)
        Me.PnlAbdeckung.Controls.Add(Me.Label29)
        Me.PnlAbdeckung.Controls.Add(Me.Label21)
        Me.PnlAbdeckung.Controls.Add(Me.Label25)
        Me.PnlAbdeckung.Controls.Add(Me.Label24)
        Me.PnlAbdeckung.Controls.Add(Me.Label23)
        Me.PnlAbdeckung.Controls.Add(Me.Label22)
        Me.PnlAbdeckung.Controls.Add(Me.Label20)
        Me.PnlAbdeckung.Controls.Add(Me.Label9)
        Me.PnlAbdeckung.Controls.Add(Me.Label19)
        Me.PnlAbdeckung.Controls.Add(Me.Label15)
        Me.PnlAbdeckung.Controls.Add(Me.Label18)
        Me.PnlAbdeckung.Controls.Add(Me.Label16)
        Me.PnlAbdeckung.Controls.Add(Me.Label17)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox12)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox17)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox13)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox16)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox14)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox15)
        Me.PnlAbdeckung.Controls.Add(Me.Label14)
        Me.PnlAbdeckung.Controls.Add(Me.Label13)
        Me.PnlAbdeckung.Controls.Add(Me.Label12)
        Me.PnlAbdeckung.Controls.Add(Me.Label11)
        Me.PnlAbdeckung.Controls.Add(Me.Label10)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox11)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox10)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox9)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox8)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox6)
        Me.PnlAbdeckung.Controls.Add(Me.PictureBox5)
        Me.PnlAbdeckung.Controls.Add(Me.Label8)
        Me.PnlAbdeckung.Controls.Add(Me.MonthCalendar1)
        Me.PnlAbdeckung.Controls.Add(Me.ShapeContainer1)
        Me.PnlAbdeckung.Location = New System.Drawing.Point(5, 727)
        Me.PnlAbdeckung.Name = "PnlAbdeckung"
        Me.PnlAbdeckung.Size = New System.Drawing.Size(476, 177)
        Me.PnlAbdeckung.TabIndex = 35
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(336, 131)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 15)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "20.02.-20.03"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(336, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 15)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "24.09.-23.10"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(336, 109)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 15)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "21.01.-19.02."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(336, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 15)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "24.10.-22.11"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(336, 86)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 15)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "22.12.-20.01."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(336, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 15)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "23.11.-21.12"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(88, 131)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 15)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "24.08.-23.09"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(88, 109)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 15)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "23.07.-23.08"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(88, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 15)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "22.06.-22.07"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(88, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 15)
        Me.Label23.TabIndex = 47
        Me.Label23.Text = "21.05.-21.06"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(88, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 15)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "21.04.-20.05"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(88, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 15)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "21.03.-20.04"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(392, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 15)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Fische"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(392, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 15)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Waage"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(392, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 15)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Wassermann"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(392, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 15)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Skorpion"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(392, 86)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 15)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Steinbock"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(392, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 15)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Schütze"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.fische
        Me.PictureBox12.Location = New System.Drawing.Point(446, 130)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 53
        Me.PictureBox12.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.waage
        Me.PictureBox17.Location = New System.Drawing.Point(446, 19)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 51
        Me.PictureBox17.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.wassermann
        Me.PictureBox13.Location = New System.Drawing.Point(445, 108)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 55
        Me.PictureBox13.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.skorpion
        Me.PictureBox16.Location = New System.Drawing.Point(446, 41)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 52
        Me.PictureBox16.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.steinbock
        Me.PictureBox14.Location = New System.Drawing.Point(445, 86)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 56
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.schuetze
        Me.PictureBox15.Location = New System.Drawing.Point(446, 64)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 54
        Me.PictureBox15.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(37, 131)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 15)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Jungfrau"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(37, 109)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 15)
        Me.Label13.TabIndex = 46
        Me.Label13.Text = "Löwe"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 15)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Krebs"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(37, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 15)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "Zwilling"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(37, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 15)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Stier"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.jungfrau
        Me.PictureBox11.Location = New System.Drawing.Point(15, 130)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 50
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.loewe
        Me.PictureBox10.Location = New System.Drawing.Point(14, 108)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 50
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.krebs
        Me.PictureBox9.Location = New System.Drawing.Point(14, 86)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 50
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.zwilling
        Me.PictureBox8.Location = New System.Drawing.Point(15, 64)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 50
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.stier
        Me.PictureBox6.Location = New System.Drawing.Point(15, 41)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 50
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.widder
        Me.PictureBox5.Location = New System.Drawing.Point(15, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 49
        Me.PictureBox5.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(37, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 15)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Widder"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.Color.Silver
        Me.MonthCalendar1.Location = New System.Drawing.Point(156, 11)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Rechteck1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(476, 177)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'Rechteck1
        '
        Me.Rechteck1.BorderColor = System.Drawing.Color.Gray
        Me.Rechteck1.Location = New System.Drawing.Point(5, 5)
        Me.Rechteck1.Name = "Rechteck1"
        Me.Rechteck1.Size = New System.Drawing.Size(464, 165)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(488, 24)
        Me.MenuStrip1.TabIndex = 36
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgrammInfoToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ProgrammInfoToolStripMenuItem
        '
        Me.ProgrammInfoToolStripMenuItem.Name = "ProgrammInfoToolStripMenuItem"
        Me.ProgrammInfoToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ProgrammInfoToolStripMenuItem.Text = "Info"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape3, Me.RectangleShape2, Me.AuswahlKreis})
        Me.ShapeContainer2.Size = New System.Drawing.Size(488, 424)
        Me.ShapeContainer2.TabIndex = 37
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BorderColor = System.Drawing.Color.Gray
        Me.RectangleShape3.Location = New System.Drawing.Point(314, 32)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(165, 165)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Gray
        Me.RectangleShape2.Location = New System.Drawing.Point(8, 32)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(161, 165)
        '
        'AuswahlKreis
        '
        Me.AuswahlKreis.BackColor = System.Drawing.Color.Blue
        Me.AuswahlKreis.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.AuswahlKreis.FillGradientColor = System.Drawing.Color.DarkRed
        Me.AuswahlKreis.Location = New System.Drawing.Point(89, 57)
        Me.AuswahlKreis.Name = "AuswahlKreis"
        Me.AuswahlKreis.Size = New System.Drawing.Size(3, 3)
        '
        'TLstGesamt
        '
        Me.TLstGesamt.Location = New System.Drawing.Point(30, 49)
        Me.TLstGesamt.Name = "TLstGesamt"
        Me.TLstGesamt.Size = New System.Drawing.Size(35, 20)
        Me.TLstGesamt.TabIndex = 38
        Me.TLstGesamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TLstJubiläen
        '
        Me.TLstJubiläen.Location = New System.Drawing.Point(118, 49)
        Me.TLstJubiläen.Name = "TLstJubiläen"
        Me.TLstJubiläen.Size = New System.Drawing.Size(35, 20)
        Me.TLstJubiläen.TabIndex = 39
        Me.TLstJubiläen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TLstMonat
        '
        Me.TLstMonat.Location = New System.Drawing.Point(430, 49)
        Me.TLstMonat.Name = "TLstMonat"
        Me.TLstMonat.Size = New System.Drawing.Size(35, 20)
        Me.TLstMonat.TabIndex = 41
        Me.TLstMonat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TLstWoche
        '
        Me.TLstWoche.Location = New System.Drawing.Point(340, 49)
        Me.TLstWoche.Name = "TLstWoche"
        Me.TLstWoche.Size = New System.Drawing.Size(35, 20)
        Me.TLstWoche.TabIndex = 40
        Me.TLstWoche.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'PnlSuchen
        '
        Me.PnlSuchen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlSuchen.Controls.Add(Me.PictureBox4)
        Me.PnlSuchen.Controls.Add(Me.LstFound)
        Me.PnlSuchen.Controls.Add(Me.Label7)
        Me.PnlSuchen.Controls.Add(Me.BtnSearchCancel)
        Me.PnlSuchen.Controls.Add(Me.BtnSearch)
        Me.PnlSuchen.Controls.Add(Me.TSuchen)
        Me.PnlSuchen.Controls.Add(Me.PnlFound)
        Me.PnlSuchen.Location = New System.Drawing.Point(175, 495)
        Me.PnlSuchen.Name = "PnlSuchen"
        Me.PnlSuchen.Size = New System.Drawing.Size(135, 197)
        Me.PnlSuchen.TabIndex = 42
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(55, 137)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 41
        Me.PictureBox4.TabStop = False
        '
        'LstFound
        '
        Me.LstFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LstFound.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstFound.FormattingEnabled = True
        Me.LstFound.ItemHeight = 12
        Me.LstFound.Location = New System.Drawing.Point(3, 69)
        Me.LstFound.Name = "LstFound"
        Me.LstFound.Size = New System.Drawing.Size(126, 64)
        Me.LstFound.TabIndex = 43
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(17, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Suchtext eingeben"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtnSearchCancel
        '
        Me.BtnSearchCancel.Location = New System.Drawing.Point(3, 170)
        Me.BtnSearchCancel.Name = "BtnSearchCancel"
        Me.BtnSearchCancel.Size = New System.Drawing.Size(126, 22)
        Me.BtnSearchCancel.TabIndex = 39
        Me.BtnSearchCancel.Text = "Suche Beenden"
        Me.BtnSearchCancel.UseVisualStyleBackColor = True
        '
        'BtnSearch
        '
        Me.BtnSearch.Location = New System.Drawing.Point(3, 44)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(126, 22)
        Me.BtnSearch.TabIndex = 37
        Me.BtnSearch.Text = "Suchen"
        Me.BtnSearch.UseVisualStyleBackColor = True
        '
        'TSuchen
        '
        Me.TSuchen.Location = New System.Drawing.Point(3, 20)
        Me.TSuchen.Name = "TSuchen"
        Me.TSuchen.Size = New System.Drawing.Size(126, 20)
        Me.TSuchen.TabIndex = 36
        '
        'PnlFound
        '
        Me.PnlFound.Controls.Add(Me.Label2)
        Me.PnlFound.Controls.Add(Me.TFound)
        Me.PnlFound.Location = New System.Drawing.Point(4, 137)
        Me.PnlFound.Name = "PnlFound"
        Me.PnlFound.Size = New System.Drawing.Size(125, 30)
        Me.PnlFound.TabIndex = 44
        Me.PnlFound.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Einträge gefunden"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TFound
        '
        Me.TFound.Location = New System.Drawing.Point(6, 6)
        Me.TFound.Multiline = True
        Me.TFound.Name = "TFound"
        Me.TFound.Size = New System.Drawing.Size(25, 19)
        Me.TFound.TabIndex = 46
        Me.TFound.Text = "124"
        Me.TFound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnDaten
        '
        Me.BtnDaten.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDaten.Image = My.Resources.Resources.contacts_24
        Me.BtnDaten.Location = New System.Drawing.Point(319, 145)
        Me.BtnDaten.Name = "BtnDaten"
        Me.BtnDaten.Size = New System.Drawing.Size(155, 38)
        Me.BtnDaten.TabIndex = 21
        Me.BtnDaten.Text = "Daten        "
        Me.BtnDaten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDaten.UseVisualStyleBackColor = True
        '
        'BtnSuchen
        '
        Me.BtnSuchen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSuchen.Image = My.Resources.Resources.compass_alt_24
        Me.BtnSuchen.Location = New System.Drawing.Point(12, 145)
        Me.BtnSuchen.Name = "BtnSuchen"
        Me.BtnSuchen.Size = New System.Drawing.Size(155, 38)
        Me.BtnSuchen.TabIndex = 22
        Me.BtnSuchen.Text = "      Suchen"
        Me.BtnSuchen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnSuchen.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(158, 5)
        Me.HScrollBar1.Maximum = 0
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(167, 19)
        Me.HScrollBar1.TabIndex = 40
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'GINFO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(488, 424)
        Me.Controls.Add(Me.PnlSuchen)
        Me.Controls.Add(Me.PnlAbdeckung)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.BtnRechts)
        Me.Controls.Add(Me.BtnWocheJahr)
        Me.Controls.Add(Me.PnlWocheJahr)
        Me.Controls.Add(Me.LstR)
        Me.Controls.Add(Me.LstV)
        Me.Controls.Add(Me.PnlDaten)
        Me.Controls.Add(Me.PnlAll)
        Me.Controls.Add(Me.PnlGebHeute)
        Me.Controls.Add(Me.BtnDaten)
        Me.Controls.Add(Me.BtnSuchen)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TLstMonat)
        Me.Controls.Add(Me.TLstWoche)
        Me.Controls.Add(Me.TLstJubiläen)
        Me.Controls.Add(Me.TLstGesamt)
        Me.Controls.Add(Me.PnlVorschau)
        Me.Controls.Add(Me.Grp1)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(600, 300)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GINFO"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "G-INFO 2010"
        Me.PnlDaten.ResumeLayout(False)
        Me.PnlDaten.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlVorschau.ResumeLayout(False)
        CType(Me.PicPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMinus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlAll.ResumeLayout(False)
        Me.PnlLinks.ResumeLayout(False)
        Me.PnlLinks.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlRechts.ResumeLayout(False)
        Me.PnlRechts.PerformLayout()
        Me.PnlGebHeute.ResumeLayout(False)
        Me.PnlGebHeute.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Grp1.ResumeLayout(False)
        Me.Grp1.PerformLayout()
        CType(Me.PIcSternZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlWocheJahr.ResumeLayout(False)
        CType(Me.PicBoxWR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxWL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBoxL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlAbdeckung.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PnlSuchen.ResumeLayout(False)
        Me.PnlSuchen.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlFound.ResumeLayout(False)
        Me.PnlFound.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
