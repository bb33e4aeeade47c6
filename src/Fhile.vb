''' <summary>
''' Small dialog form: its button closes it, and each time it loads it calls GINFO.DatumAkuell.
''' </summary>
Public Class FHile

    Private Sub BtnFHileBeenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFHileBeenden.Click
        Me.Close()

    End Sub

    Private Sub FHile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call GINFO.DatumAkuell()

    End Sub
End Class
