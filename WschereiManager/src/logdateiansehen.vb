Public Class logdateiansehen

    Private Sub logdateiansehen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        ' Records still waiting in datensatzlogdatei are shown after those already written.
        Dim logdatei As String = My.Application.Info.DirectoryPath & "\logdaten.log"
        If My.Computer.FileSystem.FileExists(logdatei) Then
            TextBox1.Text = My.Computer.FileSystem.ReadAllText(logdatei, System.Text.Encoding.Default) & Form1.datensatzlogdatei
        Else
            TextBox1.Text = My.Settings.logdaten & Form1.datensatzlogdatei
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' schließen
        Close()
    End Sub
End Class
