Public Class über

    Private Sub über_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        Label1.Text = My.Application.Info.Title & Environment.NewLine & _
            "Version " & My.Application.Info.Version.ToString & Environment.NewLine & _
            My.Application.Info.Copyright & Environment.NewLine & Environment.NewLine & _
            My.Application.Info.Description
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ok
        Close()
    End Sub
End Class
