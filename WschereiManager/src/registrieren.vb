Public Class registrieren

    Private Sub registrieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.farbe1
        ' Frist wie in TimerInfomeldung (Lizenzmodell 1): ein Jahr nach dem Installationsdatum.
        Dim datumregistrierung As Date = DateAdd("yyyy", 1, My.Settings.installdatum)
        Label1.Text = "Installiert am: " & My.Settings.installdatum.ToShortDateString
        Label2.Text = "Registrieren bis: " & datumregistrierung.ToShortDateString
        If My.Settings.registriert = True Then
            Label3.Text = "registriert"
        ElseIf datumregistrierung < Today Then
            Label3.Text = "nicht registriert, Frist abgelaufen"
        Else
            Label3.Text = "nicht registriert"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' registrieren
        ' Kein Code des Programms kann einen Schlüssel prüfen; es wird nichts geändert.
        MsgBox("Der Registrierungsschlüssel kann nicht geprüft werden. Es wurde nichts geändert.", MsgBoxStyle.Exclamation)
    End Sub
End Class
