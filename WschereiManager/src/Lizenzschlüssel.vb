Public Class Lizenzschlüssel

    Private Sub Lizenzschlüssel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.farbe1
        Label1.Text = "Lizenz gültig bis: " & My.Settings.lizenzgültigbis.ToShortDateString
        ' Wie TimerInfomeldung (Lizenzmodell 2): abgelaufen, wenn das Datum vor heute liegt.
        If My.Settings.lizenzgültigbis < Today Then
            Label2.Text = "abgelaufen"
        Else
            Label2.Text = "gültig"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' verlängern
        ' Kein Code des Programms kann einen Schlüssel prüfen; es wird nichts geändert.
        MsgBox("Der Lizenzschlüssel kann nicht geprüft werden. Es wurde nichts geändert.", MsgBoxStyle.Exclamation)
    End Sub
End Class
