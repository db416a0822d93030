Public Class aktivierung

    Private Sub aktivierung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.farbe1
        If My.Settings.testversion = True Then
            Label1.Text = "Testversion"
        Else
            Label1.Text = "keine Testversion"
        End If
        Label2.Text = "Testzeitraum bis: " & My.Settings.testdatum.ToShortDateString
        ' Wie TimerTestversion: abgelaufen erst, wenn heute nach dem Testdatum liegt.
        If My.Settings.testdatum < Today Then
            Label3.Text = "abgelaufen"
        Else
            Label3.Text = "noch " & DateDiff(DateInterval.Day, Today, My.Settings.testdatum) & " Tage"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' aktivieren
        ' Kein Code des Programms kann einen Aktivierungscode prüfen; es wird nichts geändert.
        MsgBox("Der Aktivierungscode kann nicht geprüft werden. Es wurde nichts geändert.", MsgBoxStyle.Exclamation)
    End Sub
End Class
