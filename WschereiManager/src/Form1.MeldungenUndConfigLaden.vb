' Reads the reminder file infomeldungen.txt, sorts its lines into due and upcoming entries, and
' writes repeating due entries back with their next date. It also loads the window and program
' setup from config.txt. Each reminder line is a comma list whose first field is a date.
' meldungsuchen fills the form fields meldungenaktuell and meldungenzukunft, and
' meldungensortieren consumes them in the same pass. funktionconfigladen takes its values from
' fixed line positions in config.txt and from comma or tilde fields inside some of those lines.
' Errors are appended to the fehlermeldungen setting.
Imports System.Security.Cryptography
Imports System.Security
Imports System.IO
Imports System.Text
Imports System.Net.Mail
Imports System.Media
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares the first field of each non-blank line with jetzt. Later entries go to
    ''' meldungenzukunft and entries at or before jetzt go to meldungenaktuell. Entries before jetzt
    ''' plus one day also go into meldungvorschau. The counters anzahlmeldungenz and
    ''' anzahlmeldungena are not reset here, so they keep adding up across calls.
    ''' </summary>
    Public Sub meldungsuchen()
        ToolStripStatusLabel1.Text = jetzt.TimeOfDay.ToString
        TimerTestversion.Enabled = My.Settings.testversion
        Dim ersterinstallationsdatum As Date = My.Settings.testdatum
        Dim jetzt1 As Date
        jetzt1 = Today.ToString

        ' Only an install that is not activated and whose current date is past testdatum gets
        ' locked.
        If My.Settings.aktiviert = True Then
        Else
            If jetzt1 > My.Settings.testdatum Then
                sperren()
            End If
        End If

        meldungvorschau = "Meldungen für die kommenden 24 Stunden:" & Environment.NewLine
        Dim ordner As Object = My.Application.Info.DirectoryPath
        Dim adresse7 As Object
        ' Creating an empty file first lets the reader below open it without a missing-file error.
        ' The infomeldungen folder itself is not created here.
        If My.Computer.FileSystem.FileExists(ordner + "\" + "infomeldungen\infomeldungen.txt") = False Then
            Dim leeredatei As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(ordner + "\" + "infomeldungen\infomeldungen.txt", False, System.Text.Encoding.Default)
            leeredatei.Close()
        End If
        Dim jetzt11 As Date
        ' jetzt11 is the end of the 24-hour preview window. An entry one hour ahead goes into both
        ' the preview and meldungenzukunft, while one two days ahead only goes into
        ' meldungenzukunft.
        jetzt11 = DateAdd("d", 1, jetzt)
        meldungenzukunft = ""
        meldungenaktuell = ""

        adresse7 = ordner + "\" + "infomeldungen\infomeldungen.txt"
        Dim meldungsdatei As StreamReader = My.Computer.FileSystem.OpenTextFileReader(adresse7, System.Text.Encoding.Default)
        Dim zeilengesamt As Integer = 0

        Do
            Dim zeile As Object
            ' ReadLine returns Nothing at end of file, and Nothing = "" is True, so blank lines
            ' skip to the counter. The loop runs to the end of the file, so the rewrite in
            ' meldungensortieren keeps every line.
            zeile = meldungsdatei.ReadLine

            If zeile = "" Then
                GoTo nullzeile4
            End If

            Dim aufteilen As Object = zeile.Split(",")
            datumzeitfeld1 = aufteilen(0)
            datumzeitmeldung = datumzeitfeld1
            ' An entry dated exactly at jetzt is current (due), so the rewrite keeps it.
            If datumzeitfeld1 > jetzt Then
                meldungenzukunft = meldungenzukunft + zeile + Environment.NewLine

            End If

            If datumzeitfeld1 <= jetzt Then
                meldungenaktuell = meldungenaktuell + zeile + Environment.NewLine

            End If

            If datumzeitfeld1 < jetzt11 Then
                meldungvorschau = meldungvorschau + zeile + Environment.NewLine

            End If

            ' PictureBox6 is only shown here; this method never hides it again.
            If datumzeitfeld1 < jetzt11 Then
                PictureBox6.Visible = True
            Else
            End If

            If datumzeitfeld1 > jetzt Then
                anzahlmeldungenz = anzahlmeldungenz + 1

            End If
            If datumzeitfeld1 <= jetzt Then
                anzahlmeldungena = anzahlmeldungena + 1

            End If

nullzeile4:
            zeilengesamt = zeilengesamt + 1
        Loop Until meldungsdatei.EndOfStream
        meldungsdatei.Close()

        ' Nothing is rewritten until schleife1 exceeds 1. Because schleife1 grows by one on each
        ' call, the earlier calls only collect and count.
        If schleife1 > 1 Then

            meldungensortieren()
        End If
        schleife1 = schleife1 + 1

    End Sub
    ''' <summary>
    ''' Moves each due repeating entry forward by one interval. It then writes these entries
    ''' together with the future entries back to the file, replacing it, and shows Meldung. It
    ''' relies on meldungsuchen having just filled meldungenaktuell and meldungenzukunft.
    ''' </summary>
    Public Sub meldungensortieren()
        Dim anz As Integer
        Dim intervall As String = ""
        anzahlmeldungena = anzahlmeldungena - 2
        pswbestätigung = False
        ' With no due entry, the file is left untouched and Meldung is not shown.
        If meldungenaktuell = "" Then
            GoTo meldungenaktuell5
        End If
        Dim meldungszeilen As Object = meldungenaktuell.Split(Environment.NewLine)
        anz = meldungszeilen.length

        anzuzeigendemeldung = meldungszeilen(0)
        ' Each entry in meldungenaktuell ends in a line break, so the split ends with one empty
        ' part and anz - 2 is the index of the last real entry. Two due entries give anz = 3, so
        ' the loop runs over indexes 0 and 1.
        anzahls = anz - 2
        Dim schleifeanzeigen As Integer

        For schleifeanzeigen = 0 To anzahls

            ' Field layout: 0 is the date, 1 is the DateAdd interval code, 2 to 6 are the text
            ' lines, 7 is adressehilfe and 8 is the confirmation flag.
            Dim zeilenteil5 As Object = meldungszeilen(schleifeanzeigen).split(",")
            Dim datumzeit5 As String = zeilenteil5(0)

            intervall = zeilenteil5(1)

            zeile1 = zeilenteil5(2)
            zeile2 = zeilenteil5(3)

            zeile3 = zeilenteil5(4)

            zeile4 = zeilenteil5(5)

            zeile5 = zeilenteil5(6)

            adressehilfe = zeilenteil5(7)
            ' A field 8 value that does not convert to Boolean falls back to False, and so does an
            ' empty one.
            Try
                pswbestätigung = zeilenteil5(8)
            Catch ex As Exception
                pswbestätigung = False
            End Try
            If zeilenteil5(8) = "" Then
                pswbestätigung = False
            End If


            ' DateAdd moves the date by exactly one interval, so code d gives one day later and m
            ' one month later. If the result still lies at or before jetzt, the next pass treats
            ' the entry as due again.
            Dim neueDatumUhrzeit As Date = DateAdd(intervall, 1, datumzeit5)
            Dim neuezeile As String = neueDatumUhrzeit & "," & intervall & "," & zeile1 & "," & zeile2 & "," & zeile3 & "," & zeile4 & "," & zeile5 & "," & adressehilfe & "," & pswbestätigung.ToString

            ' Interval s marks a one-off entry. It becomes a blank line, which meldungsuchen skips
            ' on reading, so the entry drops out of the file.
            If intervall = "s" Then
                neuezeile = ""
            Else
            End If

            meldungenzukunft = meldungenzukunft + neuezeile + Environment.NewLine
        Next

        Dim adresse As Object = My.Application.Info.DirectoryPath
        Dim adresse2 As Object = adresse + "\" + "infomeldungen\infomeldungen.txt"

        ' The False argument overwrites the file, which then holds only the future and rescheduled
        ' entries. WriteLine adds one more trailing line break, which is later read as a blank
        ' line.
        Dim meldungsdatei As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(adresse2, False, System.Text.Encoding.Default)

        meldungsdatei.WriteLine(meldungenzukunft)

        meldungsdatei.Close()
        Meldung.Show()
meldungenaktuell5:
    End Sub
    ''' <summary>
    ''' Sets menu visibility from the license settings and reads config.txt into form fields. It
    ''' then applies window title, position, timers, database names and backup settings, and writes
    ''' the final title to startlisteninfo.mw. Afterwards it settles the activation settings and
    ''' language.
    ''' </summary>
    Public Sub funktionconfigladen()
        Try
            dateiname = Today & ".txt"

            ToolStripMenuItem29.Visible = My.Settings.testversion

            ' Under license model 1, a registered install hides item 29 even when it is a test
            ' version.
            If My.Settings.lizenzmodel = 1 Then
                If My.Settings.registriert = True Then
                    ToolStripMenuItem29.Visible = False
                End If
            End If



            Dim dateiadresseconfig As String
            dateiadresseconfig = My.Application.Info.DirectoryPath & "\config.txt"
            ' Meaning comes only from line position, one value per line, so inserting a line
            ' shifts every later value. Lines past the end of the file read as Nothing.
            Dim startdatei2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(dateiadresseconfig, System.Text.Encoding.Default)
            dateipfadposten = startdatei2.ReadLine
            dateipfadstoerungen = startdatei2.ReadLine
            dateipfadpostenpowertrans = startdatei2.ReadLine
            dateipfadfehlerpowertrans = startdatei2.ReadLine
            dateipfadwagenliste = startdatei2.ReadLine
            dateipfadwartungsdaten = startdatei2.ReadLine
            dateipfadinfomeldungen = startdatei2.ReadLine
            configidnummer = startdatei2.ReadLine
            pswexit = startdatei2.ReadLine
            kundennamen = startdatei2.ReadLine
            farbekunden = startdatei2.ReadLine
            datenbankbeschriftung = startdatei2.ReadLine
            backupeinstellungen = startdatei2.ReadLine
            reservevariable3 = startdatei2.ReadLine
            nameliste1 = startdatei2.ReadLine
            produktnamen = startdatei2.ReadLine
            farbenprodukte = startdatei2.ReadLine
            beschriftungliste2 = startdatei2.ReadLine
            farbenliste2 = startdatei2.ReadLine
            reservevariable6 = startdatei2.ReadLine
            reservevariable7 = startdatei2.ReadLine
            reservevariable8 = startdatei2.ReadLine
            reservevariable9 = startdatei2.ReadLine
            datenbankbeschriftung0 = startdatei2.ReadLine
            startdatei2.Close()

            ' The menus below take their names from My.Settings.nameliste1 and nameliste2, not
            ' from these defaulted fields.
            If nameliste1 = "" Then
                nameliste1 = "Liste 1"
            End If

            If nameliste2 = "" Then
                nameliste2 = "Liste 2"
            End If

            ToolStripMenuItem6.Text = My.Settings.nameliste1
            ToolStripMenuItem7.Text = My.Settings.nameliste2
            ToolStripMenuItem8.Text = nameliste3
            ToolStripMenuItem9.Text = nameliste4

            Dim textInfo As String = ""
            ' The seventh config line is a comma list: 0 is the title text, 1 and 2 the window
            ' position, 3 TopMost, 4 ControlBox, 7 to 9 file addresses, 10 the JS timer switch, 11
            ' its value, 12 the log timer switch and 13 to 15 table colours. Fields 5 and 6 are
            ' not read here.
            Dim texttitel As Object = dateipfadinfomeldungen.Split(",")
            ' Title text longer than 32 characters is cut to its first 32.
            If texttitel(0).ToString.Length > 32 Then
                textInfo = My.Settings.programmname & texttitel(0).ToString.Substring(0, 32) & " Version:" & My.Application.Info.Version.ToString
            Else
                textInfo = My.Settings.programmname & texttitel(0).ToString & " Version:" & My.Application.Info.Version.ToString
            End If

            If My.Settings.testversion Then
                Me.Text = "Wäscherei-Manager Testverson"
            Else
                Me.Text = textInfo
            End If

            startpositionx = texttitel(1)
            startpositiony = texttitel(2)
            formTopMost = texttitel(3)
            ControlBox = texttitel(4)

            powertranscsv = texttitel(7)
            htmladresseposten = texttitel(8)
            jsadresseposten = texttitel(9)
            Timerjsdatei.Enabled = texttitel(10)
            ToolStripDropDownButton1.Visible = texttitel(10)
            zeittimerjs = texttitel(11)
            ' A zeittimerjs value below 1 turns the timer off even when field 10 enables it.
            If zeittimerjs < 1 Then
                Timerjsdatei.Enabled = False
            End If
            TimerLogdatei.Enabled = texttitel(12)

            PictureBox1.Visible = My.Settings.logan
            farbetabelle1 = texttitel(13)
            farbetabelle2a = texttitel(14)
            farbetabelle2b = texttitel(15)


            ' The twelfth line is split on the tilde into a path, a comma list of names, a comma
            ' list of file names and a combobox text. The lists are copied element by element, so
            ' the target arrays need a slot for each entry.
            Dim titelneu As Array = datenbankbeschriftung.Split("~")
            Dim schleife As Integer
            schleife = 0
            datenbankdateipfad = titelneu(0)
            Dim titel2 As String
            titel2 = titelneu(1)
            Dim titel5 As String
            titel5 = titelneu(2)
            datenbankcomboboxen = titelneu(3)
            Dim titel4 As Array = titel2.Split(",")
            Dim titel9 As Array = titel5.Split(",")

            For schleife = 0 To titel4.Length - 1

                datenbanknamedaten(schleife) = titel4(schleife)
            Next
            For schleife = 0 To titel9.Length - 1

                datenbankdateinamen(schleife) = titel9(schleife)
            Next
            Me.Location = New Point(startpositionx, startpositiony)

            TopMost = formTopMost

            ' Menu item 16 shows the inverse of TopMost, so it is checked when the form is not
            ' kept on top.
            If TopMost = True Then
                ToolStripMenuItem16.Checked = False
            Else
                ToolStripMenuItem16.Checked = True
            End If


            postenundfehlerkopieren()

            ' Only fields 0, 4, 8, 12, 16, 17 and 18 are read, so the backup line needs at least
            ' 19 comma fields.
            Dim backupfelder As Array = backupeinstellungen.Split(",")
            Dim jahr51 As Integer
            jahr51 = jetzt.Year
            statusbackupwagen = backupfelder(0)
            statusbackupprodukt = backupfelder(4)
            statusbackupwartung = backupfelder(8)
            statusbackupdatenbank = backupfelder(12)
            statusbackupconfig = backupfelder(16)
            statusbackuplog = backupfelder(17)
            ordnerbackup = backupfelder(18)


            TimerTestversion.Enabled = My.Settings.testversion
            If My.Settings.testversion = True Then
                aktivierung.Show()

            End If


            ' Overwrites startlisteninfo.mw with the window title on each load.
            Dim LogDatei As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\startlisteninfo.mw", False, System.Text.Encoding.Default)
            LogDatei.WriteLine(Me.Text.ToString)
            LogDatei.Close()

        Catch ex As Exception

            ' Any failure in the block above lands here and skips all of its later steps. For
            ' example, a backup line with too few fields leaves the test-version step and the
            ' title log undone.
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString

            If My.Settings.fehlermeldungenanzeigen = True Then
                Fehlermeldungen.Show()
            Else
            End If
        End Try


        Try
            If My.Settings.sprache = "" Then
                My.Settings.sprache = "deutsch"
            End If
            ' A registered install is also marked activated before saving, so the unlocking and
            ' the timer stop below apply to it.
            If My.Settings.registriert = True Then
                My.Settings.aktiviert = True
            End If

            My.Settings.Save()
            If My.Settings.registriert = True Then
                entsperren()
            End If
            If My.Settings.aktiviert = True Then
                entsperren()
            End If
            If My.Settings.aktiviert = True Then
                TimerTestversion.Stop()
            End If
        Catch ex As Exception
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString

            If My.Settings.fehlermeldungenanzeigen = True Then
                Fehlermeldungen.Show()
            Else
            End If
        End Try
        ' sprache runs outside both Try blocks, so it runs even when loading the configuration
        ' failed.
        sprache()

        ToolStripSplitButton2.Visible = My.Settings.registriert

        ' The license model only enables these menu items here; none are disabled.
        If My.Settings.lizenzmodel = 2 Then
            ToolStripMenuItem35.Enabled = True
        End If

        If My.Settings.lizenzmodel = 1 Then
            ToolStripMenuItem29.Enabled = True
        End If

        If My.Settings.lizenzmodel = 1 Then
            ToolStripMenuItem28.Enabled = True
        End If

    End Sub


End Class
