' Partial code of the main window that archives the current week's list files into yearly files,
' loads menu captions in the chosen language and drives the form's timers and menu clicks.
' TimerUhr refreshes jetzt every second, and the other handlers read it for the day of week and
' time of day. TimerInfomeldung sets kopiewochenliste from Monday to Saturday and calls
' wochenlistenkopieren on Sunday. That method works only while the flag is set and clears it at
' the end, so later Sunday ticks return at once. sprache fills beschriftungstext, either from a
' language file or from stored fallback text, and then calls menübeschriften to apply it.
Imports System
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends this week's files from three folders (dateipfadwagenliste, liste1 and liste2 under
    ''' the application directory) to a yearly file in the same folder. For each file it adds a line
    ''' to textwochenlisten and stores a hash value in the settings, then writes one log record. The
    ''' week files are read and left in place.
    ''' </summary>
    Sub wochenlistenkopieren()
        Try
            ' The two checks together let the method run only while kopiewochenliste is True,
            ' which the Infomeldung timer sets on the days before Sunday.
            If kopiewochenliste = False Then
                Exit Sub
            End If

            If kopiewochenliste = True Then
            Else
                Exit Sub
            End If

            ' textwochenlisten collects one line per archived list and becomes the log record at
            ' the end, so it must start empty on each run.
            textwochenlisten = ""
            Dim abstand As Integer
            ' Weekday with FirstDayOfWeek 1 counts Sunday as 1 and Saturday as 7. The offset
            ' abstand moves Today back to the Monday of the current week, so Wednesday (4) gives
            ' abstand = -2. On Sunday abstand is -6, so the base date is the Monday of the week
            ' ending today.
            Dim Wochentag As Object = Weekday(Today, 1)
            Dim WochentagNr As String = Wochentag
            If (Wochentag = 1) Then
                abstand = -6
            End If
            If (Wochentag = 2) Then
                abstand = 0
            End If
            If (Wochentag = 3) Then
                abstand = -1
            End If
            If (Wochentag = 4) Then
                abstand = -2
            End If
            If (Wochentag = 5) Then
                abstand = -3
            End If
            If (Wochentag = 6) Then
                abstand = -4
            End If
            If (Wochentag = 7) Then
                abstand = -5
            End If
            Dim datummontag As Date = DateAdd("d", abstand, Today)
            Dim datumdienstag As Object = DateAdd("d", 1, datummontag)
            Dim datummittwoch As Object = DateAdd("d", 2, datummontag)
            Dim datumdonnerstag As Object = DateAdd("d", 3, datummontag)
            Dim datumfreitag As Object = DateAdd("d", 4, datummontag)
            Dim datumsamstag As Object = DateAdd("d", 5, datummontag)
            Dim datumsonntag As Date = DateAdd("d", 6, datummontag)

            ' The name is built from the Monday and Sunday dates, each turned into text with the
            ' current culture's date format, joined by "bis" and ending in ".txt". A week file is
            ' found only if it was saved under exactly this form.
            Dim dateiname As Object = datummontag & "bis" & datumsonntag & ".txt"

            Dim text As String = ""
            ' If no week file exists in a folder, that folder's block is skipped, and its hash
            ' setting and report line are not touched.
            If My.Computer.FileSystem.FileExists(dateipfadwagenliste + dateiname) = True Then
                text = ""

                Dim objReader As System.IO.StreamReader

                objReader = My.Computer.FileSystem.OpenTextFileReader(dateipfadwagenliste + dateiname, System.Text.Encoding.Default)
                text = objReader.ReadToEnd
                objReader.Close()

                Dim archivname As System.IO.StreamWriter
                ' The second argument True opens the yearly file for appending, so each run adds
                ' the whole week text to its end. The file is created if it does not exist yet.
                archivname = My.Computer.FileSystem.OpenTextFileWriter(dateipfadwagenliste & Today.Year.ToString & ".txt", True, System.Text.Encoding.Default)
                archivname.Write(text)
                archivname.Close()
                ' The report line joins caption 56 and the current time. The liste1 and liste2
                ' blocks use caption 57 with the list's name in front.
                textwochenlisten += beschriftungstext(56).ToString & jetzt.ToString & Environment.NewLine
                Dim datei = My.Computer.FileSystem.GetFileInfo(dateipfadwagenliste & Today.Year.ToString & ".txt")
                Dim wert2 As String = datei.LastAccessTime.Ticks
                Dim wert4 As String = datei.Length
                ' Both values are strings, so + joins them as text. For example, Ticks "100" and
                ' Length "25" give "10025", and the hash of that text is what gets stored.
                Dim zusammenfügen4 As String = wert2 + wert4

                My.Settings.hashwertlistewagen = zusammenfügen4.GetHashCode.ToString

            End If

            ' Same steps as above, applied to the liste1 folder and its yearly file. The result
            ' goes to hashwertlisteprodukt.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste1\" + dateiname) = True Then
                text = ""

                Dim objReader As System.IO.StreamReader

                objReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\liste1\" + dateiname, System.Text.Encoding.Default)
                text = objReader.ReadToEnd
                objReader.Close()

                Dim archivname As System.IO.StreamWriter
                archivname = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\liste1\" & Today.Year.ToString & ".txt", True, System.Text.Encoding.Default)
                archivname.Write(text)
                archivname.Close()
                textwochenlisten = textwochenlisten & nameliste1 & beschriftungstext(57).ToString & jetzt.ToString & Environment.NewLine

                Dim datei = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste1\" & Today.Year.ToString & ".txt")
                Dim wert2 As String = datei.LastAccessTime.Ticks
                Dim wert4 As String = datei.Length
                Dim zusammenfügen4 As String = wert2 + wert4

                My.Settings.hashwertlisteprodukt = zusammenfügen4.GetHashCode.ToString

            End If

            ' Same steps for the liste2 folder, storing the result in hashwertliste2.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste2\" + dateiname) = True Then
                text = ""

                Dim objReader As System.IO.StreamReader

                objReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\liste2\" + dateiname, System.Text.Encoding.Default)
                text = objReader.ReadToEnd
                objReader.Close()

                Dim archivname As System.IO.StreamWriter
                archivname = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\liste2\" & Today.Year.ToString & ".txt", True, System.Text.Encoding.Default)
                archivname.Write(text)
                archivname.Close()
                textwochenlisten = textwochenlisten & nameliste2 & beschriftungstext(57).ToString & jetzt.ToString & Environment.NewLine
                Dim datei = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste2\" & Today.Year.ToString & ".txt")
                Dim wert2 As String = datei.LastAccessTime.Ticks
                Dim wert4 As String = datei.Length
                Dim zusammenfügen4 As String = wert2 + wert4

                My.Settings.hashwertliste2 = zusammenfügen4.GetHashCode.ToString

            End If
            ' A single Save writes all hash values changed above.
            My.Settings.Save()
            PictureBox7.Visible = True

            ' The record is appended on a new line in the form ",time,text". The report's line
            ' breaks become " / " so the whole run stays on one line.
            datensatzlogdatei = datensatzlogdatei & Environment.NewLine & "," & jetzt.ToString & "," & textwochenlisten.Replace(Environment.NewLine, " / ")
            ' The flag is cleared only when every step above succeeded. After an exception it
            ' stays True, so the next Sunday tick tries the copy again.
            kopiewochenliste = False
        Catch ex As Exception
            ' Errors are appended to the fehlermeldungen setting with the failing method and
            ' message. They are shown in the error window only when fehlermeldungenanzeigen is
            ' set.
            My.Settings.fehlermeldungen += "# Form: " & Me.Name.ToString & " Wochenlisten kopieren" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
            If My.Settings.fehlermeldungenanzeigen = True Then
                Fehlermeldungen.Show()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Captions the main window's menus with beschriftungstext. With listennamen, items 6 and 7 keep
    ''' the list names of the settings, as funktionconfigladen gives them.
    ''' </summary>
    Sub menübeschriften(Optional ByVal listennamen As Boolean = False)
        '###################################################################################################################################################################################################################
        '########################################  HAUPTFORMFORM1   ##################################################################################################################################################
        MenüToolStripMenuItem.Text = beschriftungstext(0)
        PostenlisteToolStripMenuItem.Text = beschriftungstext(1)
        ToolStripMenuItem8.Text = beschriftungstext(2)
        ToolStripMenuItem6.Text = beschriftungstext(3)
        ToolStripMenuItem7.Text = beschriftungstext(4)
        ToolStripMenuItem9.Text = beschriftungstext(5)
        ToolStripMenuItem21.Text = beschriftungstext(6)
        ToolStripMenuItem15.Text = beschriftungstext(7)
        ToolStripMenuItem12.Text = beschriftungstext(8)
        InfoMeldungenToolStripMenuItem.Text = beschriftungstext(9)
        ToolStripMenuItem3.Text = beschriftungstext(10)
        ToolStripMenuItem4.Text = beschriftungstext(11)
        ToolStripMenuItem17.Text = beschriftungstext(12)
        ToolStripMenuItem2.Text = beschriftungstext(13)
        ProgrammBeendenToolStripMenuItem.Text = beschriftungstext(14)
        ToolStripMenuItem1.Text = beschriftungstext(15)
        ToolStripMenuItem10.Text = beschriftungstext(16)
        ' Index 17 is left out, so no menu item here shows caption 17.
        DatenImportierenToolStripMenuItem.Text = beschriftungstext(18)
        TransparenzAnToolStripMenuItem.Text = beschriftungstext(19)
        TransparenzAusToolStripMenuItem.Text = beschriftungstext(20)
        ToolStripMenuItem16.Text = beschriftungstext(21)
        ProgrammToolStripMenuItem.Text = beschriftungstext(22)
        KonfigurationToolStripMenuItem.Text = beschriftungstext(23)
        ToolStripMenuItem20.Text = beschriftungstext(24)
        NeueEinstellungenÜbernehmenToolStripMenuItem.Text = beschriftungstext(25)
        ToolStripMenuItem13.Text = beschriftungstext(26)
        ToolStripMenuItem11.Text = beschriftungstext(27)
        InfoToolStripMenuItem.Text = beschriftungstext(28)
        ProgrammInfoToolStripMenuItem.Text = beschriftungstext(29)
        ToolStripMenuItem14.Text = beschriftungstext(30)
        ToolStripMenuItem28.Text = beschriftungstext(31)
        ÜberToolStripMenuItem.Text = beschriftungstext(32)
        ToolStripMenuItem30.Text = beschriftungstext(33)
        ToolStripMenuItem29.Text = beschriftungstext(34)
        If listennamen Then
            ToolStripMenuItem6.Text = My.Settings.nameliste1
            ToolStripMenuItem7.Text = My.Settings.nameliste2
        End If
    End Sub

    ''' <summary>
    ''' Loads the caption texts into beschriftungstext and applies them to the menus, then shows the
    ''' language name in the status bar. A language file is used when it exists. Otherwise the
    ''' stored German or English text is used and a notice is shown.
    ''' </summary>
    Sub sprache()
        Try
            ' An empty language setting falls back to "deutsch", so the file path below always
            ' contains a name.
            If My.Settings.sprache = "" Then
                My.Settings.sprache = "deutsch"
            End If
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\sprachen\" + My.Settings.sprache + ".txt") Then
                Dim zaehler1 As Integer
                Dim objReader As System.IO.StreamReader

                ' Language files are read as Unicode (UTF-16), one caption per line in index
                ' order.
                objReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\sprachen\" & My.Settings.sprache & ".txt", System.Text.Encoding.Unicode)
                For zaehler1 = 0 To zeilensprachdatei
                    beschriftungstext(zaehler1) = objReader.ReadLine
                    If beschriftungstext(zaehler1) = "" Then
                        beschriftungstext(zaehler1) = " Error!  No Text!  Line: " & zaehler1.ToString
                    End If
                Next
                objReader.Close()

                ' It is called without list names, so menu items 6 and 7 keep the texts from the
                ' language file.
                menübeschriften()
            Else
                Dim spr As String = ""
                Dim zaehler1 As Integer
                ' German is chosen only when the installed UI culture's English name contains
                ' "Germany", as in "German (Germany)". Any other culture, including German for
                ' another country, gets the English text.
                Dim lang As Integer = My.Computer.Info.InstalledUICulture.EnglishName.ToString.IndexOf("Germany")
                If lang = -1 Then
                    spr = My.Settings.beschriftungenglisch
                Else
                    spr = My.Settings.beschriftungdeutsch
                End If
                ' The stored texts may break their lines with CR LF or with LF alone.
                Dim pieces As Array = spr.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                ' The stored text decides how many slots are filled. Slots past its last line keep
                ' whatever they held before.
                For zaehler1 = 0 To pieces.Length - 1
                    beschriftungstext(zaehler1) = pieces(zaehler1)
                    If beschriftungstext(zaehler1) = "" Then
                        beschriftungstext(zaehler1) = " Error!  No Text!  Line: " & zaehler1.ToString
                    End If
                Next
                ' With True, menu items 6 and 7 show the list names from the settings instead of
                ' the fallback captions.
                menübeschriften(True)
                Try
                    ' Caption 35 is the notice shown when the language file is missing. After it,
                    ' anderesprache is cleared and saved.
                    MsgBox(beschriftungstext(35).ToString)
                    My.Settings.anderesprache = False
                    My.Settings.Save()
                Catch ex As Exception
                    My.Settings.fehlermeldungen += "# Form: " & Me.Name.ToString & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
                    If My.Settings.fehlermeldungenanzeigen = True Then
                        Fehlermeldungen.Show()
                    End If
                End Try
            End If
            ' The status bar shows the language setting in both branches, including a name whose
            ' file was not found.
            ToolStripStatusLabel3.Text = My.Settings.sprache.ToString
        Catch ex As Exception
            My.Settings.fehlermeldungen += "# Form: " & Me.Name.ToString & " Sprache" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
            If My.Settings.fehlermeldungenanzeigen = True Then
                Fehlermeldungen.Show()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The clock tick resets its interval to one second and rebuilds jetzt from today's date and
    ''' the current time. Other handlers read jetzt for the day and time, and DMJ for the date.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUhr.Tick
        TimerUhr.Interval = 1000
        jetzt = Today & " " & TimeString
        Label1.Text = jetzt
        DMJ = Today
    End Sub


    ''' <summary>
    ''' Both values of AccessDatenbanken open wäschewagenliste.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If My.Settings.AccessDatenbanken = True Then
            wäschewagenliste.Show()
        Else
            wäschewagenliste.Show()
        End If

    End Sub

    ''' <summary>
    ''' Runs every 20 seconds. It handles the backup time window, the license checks and the weekly
    ''' list copy, then looks for messages.
    ''' </summary>
    Private Sub TimerInfomeldungen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerInfomeldung.Tick
        TimerInfomeldung.Interval = 20000
        Try
            ' backupbis is 23:58 on ordinary days and 00:01 on the first of the month. This moves
            ' the backup start to just after midnight on that day.
            Dim backupbis As Date = "23:58:00"
            If jetzt.Day = 1 Then
                backupbis = "00:01:00"
            Else
                backupbis = "23:58:00"
            End If
            Dim backupvon As Date = "10:00:00"
            If jetzt.Day = 1 Then
                backupvon = "00:00:10"
            Else
                backupvon = "10:00:00"
            End If

            ' datensicherung runs on every tick once the time is past backupbis. On ordinary days
            ' that means every 20 seconds from 23:58 until midnight. On the first of the month it
            ' means every tick from 00:01 onward. Before that time backupja is set to True.
            If jetzt.TimeOfDay > backupbis.TimeOfDay Then datensicherung()
            If jetzt.TimeOfDay < backupbis.TimeOfDay Then backupja = True
            My.Settings.ersterstart = False
            If My.Settings.lizenzmodel = 1 Then
                ' In license model 1 the trial ends one year after the install date. While the
                ' install is unregistered and that date has passed, each tick shows caption 36 and
                ' the registration window.
                datumregistrierung = DateAdd("yyyy", 1, My.Settings.installdatum)
                If My.Settings.registriert = True Then
                Else
                    If datumregistrierung < Today Then
                        MsgBox(beschriftungstext(36).ToString)
                        registrieren.Show()
                    End If
                End If
            End If
            If My.Settings.lizenzmodel = 2 Then
                ' In license model 2 an expired license date locks the program through sperren and
                ' opens the license key window.
                If My.Settings.lizenzgültigbis < Today Then
                    sperren()
                    Lizenzschlüssel.Show()
                End If
            End If
            ' Each day from Monday to Saturday arms the weekly copy. Only Sunday calls it, so the
            ' week's files are archived once, on the first Sunday tick after the flag was set.
            If jetzt.DayOfWeek = DayOfWeek.Monday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Tuesday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Wednesday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Thursday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Friday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Saturday Then
                kopiewochenliste = True
            End If
            If jetzt.DayOfWeek = DayOfWeek.Sunday Then
                wochenlistenkopieren()
            End If
            If My.Settings.registriert = True Then
                My.Settings.aktiviert = True
            End If
            My.Settings.Save()
            meldungsuchen()
            ' entsperren comes after the license checks, so a registered install ends the tick
            ' unlocked even if the model 2 check locked it.
            If My.Settings.registriert = True Then
                entsperren()
            End If
        Catch ex As Exception
            My.Settings.fehlermeldungen += "# Timer-Infomeldung: " & Me.Name.ToString & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
            If My.Settings.fehlermeldungenanzeigen = True Then
                Fehlermeldungen.Show()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' A zeittimerjs value below 1 switches this timer off before Interval is set, which keeps a
    ''' zero or negative value from reaching Interval. Otherwise zeittimerjs is the delay in
    ''' milliseconds before the next jserstellen call.
    ''' </summary>
    Private Sub Timerjsdatei_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerjsdatei.Tick
        If zeittimerjs < 1 Then
            Timerjsdatei.Enabled = False
            Exit Sub
        End If
        Timerjsdatei.Interval = zeittimerjs
        jserstellen()

    End Sub


    Private Sub TimerPostenStörungen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPostenStörungen.Tick
        ' Copies entries and faults every 20 seconds. The interval is reset on each tick.
        TimerPostenStörungen.Interval = 20000
        postenundfehlerkopieren()
    End Sub

    Private Sub TimerLogdatei_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLogdatei.Tick
        ' Runs every 320 seconds. The stored log text is cleared once today is more than 60 days
        ' after loglöschdatum. For example, on the 61st day after that date the log is cleared and
        ' the date moves to today, which starts a new 60-day period.
        TimerLogdatei.Interval = 320000
        Dim löschgrenze As Date = My.Settings.loglöschdatum.AddDays(60)
        If DateAndTime.Today.Date > löschgrenze Then
            My.Settings.logdaten = ""
            My.Settings.loglöschdatum = DateAndTime.Today.Date.ToString
            My.Settings.Save()
        End If
        ' The log file is written on every tick, whether or not the stored log text was just
        ' cleared.
        erstellelogdatei()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' The picture opens the same list as menu item 6.
        liste1.Show()
    End Sub


    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Shows the collected backup times once, then clears them and hides the icon until new
        ' times are gathered.
        MsgBox(backupzeiten)
        backupzeiten = ""
        PictureBox4.Visible = False
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ProgrammBeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammBeendenToolStripMenuItem.Click
        beenden.Show()
    End Sub

    Private Sub NeueEinstellungenÜbernehmenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueEinstellungenÜbernehmenToolStripMenuItem.Click
        ' Reloads the configuration while the program keeps running.
        funktionconfigladen()

    End Sub

    Private Sub ProgrammInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgrammInfoToolStripMenuItem.Click
        info.Show()
    End Sub

    Private Sub ÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberToolStripMenuItem.Click
        über.Show()
    End Sub

    ''' <summary>
    ''' Items 6 and 7 open the two lists. With list names enabled, their captions are those lists'
    ''' names.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        liste1.Show()
    End Sub


    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        liste2.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        If My.Settings.AccessDatenbanken = True Then
            wäschewagenliste.Show()
        Else
            wäschewagenliste.Show()
        End If

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Wartungsdaten.Show()
    End Sub


    Private Sub InfoMeldungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoMeldungenToolStripMenuItem.Click
        neuemeldung.Show()
    End Sub

    Private Sub DatenImportierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenImportierenToolStripMenuItem.Click
        ' The item only toggles its check mark once CheckOnClick is set, and this handler sets it
        ' on the first click. The Checked state then chooses between a sizable tool window border
        ' and no border.
        DatenImportierenToolStripMenuItem.CheckOnClick = True
        If DatenImportierenToolStripMenuItem.Checked = True Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
        Else
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub

    Private Sub TransparenzAnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransparenzAnToolStripMenuItem.Click
        ' Each click lowers the opacity by 0.1, for example 1 → 0.9 → 0.8, down to 0.2, so the
        ' window and its menu stay visible. TransparenzAus resets both tri and the opacity to 1.
        If tri > 0.25 Then tri -= 0.1
        Dim wert As String = tri
        ' tri passes through a String on its way to Opacity, so it is converted with the current
        ' culture's number format in both directions.
        Me.Opacity = wert
    End Sub


    Private Sub TransparenzAusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransparenzAusToolStripMenuItem.Click
        ' Resetting tri as well makes the next "Transparenz an" click start again from 0.9.
        tri = 1
        Me.Opacity = 1
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Opens the leerfächer window.
        leerfächer.Show()
    End Sub

End Class
