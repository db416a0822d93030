' Runs the main window's startup, keyboard shortcuts and closing. On load it restores the saved
' window size, counts the start and saves settings. It then locks the program via sperren on a
' first start, when not activated, or when a start password is set, and shows the matching dialog.
' It also records the install and licence dates on a first start, starts the timers, logs the
' start, and loads or creates config.txt. KeyDown maps function keys and Ctrl combinations to
' forms, and closing hands over to beenden.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "FormClosed"

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1 is closing: beenden then asks nothing and ends the program.
        beendenB = True
        ' beendenB is set before Show, so it is already True whenever beenden appears from here.
        beenden.Show()

    End Sub

#End Region

#Region "Keydown"

    Public Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


#Region "F7"

        ' Each shortcut is a separate If, not ElseIf, so one keypress can match several branches.
        ' For example, Ctrl+B still enables ToolStripMenuItem13.
        If e.KeyCode = Keys.F7 Then
            wäschewagenliste.Show()
        End If

#End Region

#Region "F8"

        If e.KeyCode = Keys.F8 Then
            liste1.Show()
        End If

#End Region

#Region "B"
        If e.KeyCode = Keys.B Then
            ToolStripMenuItem13.Enabled = True
        End If
#End Region


#Region "Strg+E"

        If e.Control = True And e.KeyCode = 69 Then ' 69 = strg+E
            Konfiguration.Show()
        End If

#End Region

#Region "Strg+O"
        If e.Control = True And e.KeyCode = 79 Then ' 79 = strg+O
            optionen.Show()
        End If
#End Region

#Region "Strg+I"

        If e.Control = True And e.KeyCode = 73 And My.Settings.browser = True Then ' 73 = strg+I

            liste7.Show()

        End If

#End Region

    End Sub

#End Region

#Region "Menüpunkt postenliste.show"

    Private Sub PostenlisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostenlisteToolStripMenuItem.Click

        postenliste.Show()
    End Sub

#End Region

#Region "Menüpunkt Konfiguration"

    Private Sub KonfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurationToolStripMenuItem.Click
        Konfiguration.Show()
    End Sub

#End Region

#Region "Form_Load"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        My.Settings.aktiviert = True ' <- lizenzmanager
        Me.Height = My.Settings.höhe ' besser hier als im hauptformload
        Me.Width = My.Settings.breite

        ' The start count is saved right away, so a start is counted even if later loading steps
        ' stop early. For example, 41 becomes 42.
        My.Settings.startnummer = My.Settings.startnummer + 1  ' -> für logdatei

        My.Settings.Save()

        jetzt = Today & " " & TimeString ' aktuellen timestamp speichern

        If My.Settings.ersterstart = True Then
            sperren()
        End If

        If My.Settings.aktiviert = False Then
            sperren()

        End If

        ' aktivierungsprüfung
        If My.Settings.aktiviert = False Then
            aktivierung.Show()

        End If


#Region "testversionhinweis_ mit datumsprüfung"

        ToolStripMenuItem29.Visible = My.Settings.testversion

#End Region

#Region "installationsdatum speichern"

        If My.Settings.ersterstart = True Then
            ' The install date and licence expiry are only written while ersterstart is True, so
            ' later starts keep the first values.
            My.Settings.installdatum = Today.Date
        End If

#End Region

#Region "Lizenzablaufdatum speichern"

        If My.Settings.ersterstart = True Then
            ' The licence runs for one calendar year from the first start.
            My.Settings.lizenzgültigbis = Today.AddYears(1)
        End If


#End Region
        ' This second Save persists the dates just set on a first start.
        My.Settings.Save()

        PictureBox6.Visible = False

        ToolStripMenuItem16.Checked = True
        ToolStripMenuItem16.CheckOnClick = True

        'Timer starten

        TimerUhr.Enabled = True

        TimerPostenStörungen.Enabled = True

        TimerInfomeldung.Enabled = True


        ' pictureboxen im menü so lange ausblenden, bis eine gestörte posten vor kommt. Oder eine Ermittlung
        PictureBox1.Visible = False
        PictureBox5.Visible = False

        PictureBox4.Visible = False
        PictureBox7.Visible = False

#Region "log -> app starten"

        ' The log entry is comma-separated: a marker text, the start timestamp, then "start". It
        ' goes on a new line after whatever datensatzlogdatei already holds.
        datensatzlogdatei = datensatzlogdatei & vbNewLine & "---->Programm gestartet am: ," & jetzt.ToString & ",start,"

#End Region


        dateipfadconfig = My.Application.Info.DirectoryPath

        Dim dateiname As String = "config.txt"
        ' config.txt is looked for next to the application. An existing file is loaded; otherwise
        ' a new one is created.
        If My.Computer.FileSystem.FileExists(dateipfadconfig & "\" & dateiname) Then
            funktionconfigladen()

        Else
            funktionerstelleconfig()
        End If


        ' testet ob programmstart mit psw gschützt ist
        If My.Settings.programmstartpsw = True Then
            ' The program is locked first, then the password form is shown, so nothing is usable
            ' before the password is entered.
            sperren()

        End If

        If My.Settings.programmstartpsw = True Then
            pswprogrammstart.Show()

        End If


        StatusStrip1.Visible = My.Settings.status

    End Sub
#End Region

End Class
