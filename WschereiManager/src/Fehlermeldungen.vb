Public Class Fehlermeldungen

    ''' <summary>
    ''' The callers show this window after each caught error, also while it is open, so the list
    ''' is read again on every Show: each "# Form:" entry starts a line of its own.
    ''' </summary>
    Public Shadows Sub Show()
        TextBox1.Text = My.Settings.fehlermeldungen.Replace("# Form:", Environment.NewLine & "# Form:").TrimStart()
        MyBase.Show()
    End Sub

    Private Sub Fehlermeldungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' schließen
        Close()
    End Sub
End Class
