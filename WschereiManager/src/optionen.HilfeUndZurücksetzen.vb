' Handles the reset button, the error-display checkbox, the database radio pair and the help links
' of the options form. Each setting handler writes straight into My.Settings and saves at once, so
' there is no separate apply step. Each help entry must assign Hilfe.hilfeurl before calling
' Hilfe.Show.
Partial Public Class optionen
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Dim ua As MsgBoxResult

        ' Only OK changes anything. The Cancel branch is empty, so cancelling leaves every setting
        ' untouched.
        ua = MsgBox("Möchten Sie wirklich die Einstellungen zurücksetzen?" & Environment.NewLine & "Die Aktivierung+Registrierung gehen dabei verloren!", MsgBoxStyle.OkCancel)

        Select Case ua
            Case MsgBoxResult.Ok
                ' Reset restores all settings to their defaults. testversion and installdatum are
                ' assigned after it, so they override those defaults, and swapping the order would
                ' lose them.
                My.Settings.Reset()
                My.Settings.testversion = True
                My.Settings.installdatum = Today

                ' Because Reset ran first, this entry is appended to the default logdaten value,
                ' so earlier log entries are dropped.
                My.Settings.logdaten &= "," & Form1.jetzt.ToString & ", " & "RESET ! Konfigurationsdaten" & "   ,"

                ' Save writes the two overrides and the new log entry to storage.
                My.Settings.Save()

            Case MsgBoxResult.Cancel

        End Select

    End Sub
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' The saved value tracks the checkbox state in both directions.
        My.Settings.fehlermeldungenanzeigen = CheckBox24.Checked
        My.Settings.Save()
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked. Acting only when Checked is
        ' True means one save per switch.
        If RadioButton8.Checked = True Then
            My.Settings.AccessDatenbanken = False
            My.Settings.Save()
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged

        ' This is the counterpart of RadioButton8: selecting it sets AccessDatenbanken to True.
        If RadioButton9.Checked = True Then
            My.Settings.AccessDatenbanken = True
            My.Settings.Save()
        End If

    End Sub

    Private Sub HilfeProgrammToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeProgrammToolStripMenuItem.Click

        ' Each menu entry differs only in the page it assigns.
        Hilfe.hilfeurl = "page0039.htm"
        Hilfe.Show()
    End Sub

    Private Sub HilfeAnsichtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeAnsichtToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0040.htm"
        Hilfe.Show()
    End Sub

    Private Sub HilfeHashwerteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeHashwerteToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0041.htm"
        Hilfe.Show()
    End Sub

    Private Sub HilfeWindowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeWindowsToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0042.htm"
        Hilfe.Show()
    End Sub

    Private Sub HilfeDatenbankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeDatenbankToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0043.htm"
        Hilfe.Show()
    End Sub

    Private Sub HilfeKonfigInExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeKonfigInExportToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0044.htm"
        Hilfe.Show()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This link passes a web address instead of a local page name.
        Hilfe.hilfeurl = "www.hilfeportal.example"
        Hilfe.Show()
    End Sub

End Class
