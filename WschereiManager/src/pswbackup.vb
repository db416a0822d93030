Public Class pswbackup

    Public Sub pswprüfen()
        ' Gleiches Passwort und gleiche Prüfung wie beim Programmstart.
        If pswprogrammstart.pswrichtig(MaskedTextBox1.Text) Then
            backup.speichern()
            Close()
        End If
    End Sub

    Private Sub MaskedTextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then pswprüfen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ok button
        pswprüfen()
    End Sub

    Private Sub pswbackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.farbe1
        MaskedTextBox1.Select()
    End Sub
End Class
