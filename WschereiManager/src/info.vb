Public Class info

    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        Label1.Text = My.Application.Info.ProductName & Environment.NewLine & _
            "Version: " & My.Application.Info.Version.ToString & Environment.NewLine & _
            "Programmstarts: " & My.Settings.startnummer.ToString & Environment.NewLine & _
            "Installiert am: " & My.Settings.installdatum.ToShortDateString & Environment.NewLine & _
            "Sprache: " & My.Settings.sprache & Environment.NewLine & _
            "Testversion: " & IIf(My.Settings.testversion, "ja", "nein") & Environment.NewLine & _
            "Registriert: " & IIf(My.Settings.registriert, "ja", "nein") & Environment.NewLine & _
            "Lizenz gültig bis: " & My.Settings.lizenzgültigbis.ToShortDateString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ok
        Close()
    End Sub
End Class
