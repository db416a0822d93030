' These routines copy weekly and monthly text files onto the end of yearly files, export the last
' record of a comma-separated buffer as JavaScript assignments, start an external update program,
' and write a pending log buffer to disk and settings. Each routine catches every exception and
' appends a label, the failing method and the message to My.Settings.fehlermeldungen, and shows
' Fehlermeldungen if fehlermeldungenanzeigen is set. programmupdate relies on erstellelogdatei: it
' adds a record to datensatzlogdatei, sets beendenB and then calls it, so the log is written
' before the form closes. Resizing PictureBox4 to 22 by 19 is the only visible sign that a backup
' copied a file.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works only on Sundays. It builds the name of the week's file from the week's Monday and
    ''' today, joined by "bis", and appends that file to a yearly file in the same folder, for three
    ''' folders in turn. Dates are joined with their default string form, so file names follow the
    ''' current culture's short date format. Because the copy appends, a second run on the same
    ''' Sunday adds the week to the yearly file again.
    ''' </summary>
    Public Sub funktionbackupsonntagX()
        Try
            Dim tag
            Dim tag2
            Dim tag3
            Dim tag4
            Dim tag5
            Dim tag6 As Date
            Dim datum1 As Date
            Dim abstand As Integer
            Dim inhalt1
            Dim inhalt2
            Dim inhalt3
            Dim writefile As StreamWriter
            Dim writefile2 As StreamWriter
            Dim writefile3 As StreamWriter
            Dim readfile As StreamReader
            Dim readfile2 As StreamReader
            Dim readfile3 As StreamReader
            ' With vbSunday as the first day, Weekday numbers Sunday as 1 and Saturday as 7.
            Dim datum As Object = Today
            Dim backuptag As Object = Weekday(datum, vbSunday)
            Dim backuptagstring As String = backuptag
            ' Sunday gives 1 and steps back six days, so datum1 is the Monday of the week ending
            ' today and tag6 is today. Monday to Saturday step back to this week's Monday; for
            ' example Thursday (5) gives -3. Only the Sunday value is used, because every other
            ' day exits below.
            If backuptag = 1 Then
                abstand = -6
            End If
            If backuptag = 2 Then
                abstand = 0
            End If
            If backuptag = 3 Then
                abstand = -1
            End If
            If backuptag = 4 Then
                abstand = -2
            End If
            If backuptag = 5 Then
                abstand = -3
            End If
            If backuptag = 6 Then
                abstand = -4
            End If
            If backuptag = 7 Then
                abstand = -5
            End If
            datum1 = DateAdd("d", abstand, datum)
            tag = DateAdd("d", 1, datum1)
            tag2 = DateAdd("d", 2, datum1)
            tag3 = DateAdd("d", 3, datum1)
            tag4 = DateAdd("d", 4, datum1)
            tag5 = DateAdd("d", 5, datum1)
            tag6 = DateAdd("d", 6, datum1)
            If backuptag = 1 Then


                ' A missing weekly file skips only its own block. An exception in one block skips
                ' every block after it.
                If My.Computer.FileSystem.FileExists(dateipfadwagenliste & "\" & datum1 & "bis" & tag6 & ".txt") = True Then

                    readfile = My.Computer.FileSystem.OpenTextFileReader(dateipfadwagenliste & "\" & datum1 & "bis" & tag6 & ".txt", System.Text.Encoding.Default)
                    inhalt1 = readfile.ReadToEnd()
                    readfile.Close()


                    ' Append mode creates the yearly file if it is missing. The year comes from
                    ' today, so a week from Monday the 29th of December to Sunday the 4th of
                    ' January goes into the new year's file.
                    writefile = My.Computer.FileSystem.OpenTextFileWriter(dateipfadwagenliste & "\" & datum.year.ToString & ".txt", True, System.Text.Encoding.Default)
                    writefile.Write(inhalt1)
                    writefile.Close()
                    PictureBox4.Size = New Size(22, 19)
                End If


                ' Same copy as above for the liste1 folder under the application directory, where
                ' the weekly and yearly files sit side by side.
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste1\" & datum1 & "bis" & tag6 & ".txt") = True Then

                    readfile2 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\liste1\" & datum1 & "bis" & tag6 & ".txt", System.Text.Encoding.Default)
                    inhalt2 = readfile2.ReadToEnd()
                    readfile2.Close()


                    writefile2 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\liste1\" & datum.year.ToString & ".txt", True, System.Text.Encoding.Default)
                    writefile2.Write(inhalt2)
                    writefile2.Close()
                    PictureBox4.Size = New Size(22, 19)
                End If


                ' Same copy again for the liste2 folder.
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste2\" & datum1 & "bis" & tag6 & ".txt") = True Then

                    readfile3 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\liste2\" & datum1 & "bis" & tag6 & ".txt", System.Text.Encoding.Default)
                    inhalt3 = readfile3.ReadToEnd()
                    readfile3.Close()


                    writefile3 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\liste2\" & datum.year.ToString & ".txt", True, System.Text.Encoding.Default)
                    writefile3.Write(inhalt3)
                    writefile3.Close()
                    PictureBox4.Size = New Size(22, 19)
                End If

            Else
                ' Any weekday other than Sunday leaves here without touching a file.
                Exit Sub
            End If

        Catch ex As Exception

            ' The new message is added to the earlier ones rather than replacing them, so errors
            ' pile up in the setting across runs.
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & "Funktion Backup (Sonntag)" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString()
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Archives the previous month by appending the postenliste and stoerungen monthly files to
    ''' yearly files. It also sets the form fields backuperlaubt, dateiname and dateinamemonatjahr.
    ''' backuperlaubt is cleared first, so it stays False even when the copy later fails.
    ''' </summary>
    Public Sub funktionbackupmonatX()
        Try
            backuperlaubt = False
            Dim datum As Object = Today
            dateiname = Today & ".txt"
            Dim monat As String = Today.Month
            Dim monatint As Integer = monat
            Dim jahr As String = Today.Year
            Dim tag As Integer = Today.Day


            ' Month and year are joined without zero padding, so month 3 gives a name starting
            ' with "3." followed by the year and ".txt".
            dateinamemonatjahr = monat & "." & jahr & ".txt"
            Dim inhalt1
            Dim readfile As StreamReader
            Dim writefile As StreamWriter
            Dim inhalt2
            Dim readfile2 As StreamReader
            Dim writefile2 As StreamWriter

            ' The month to archive comes from yesterday. On the first of a month this names the
            ' month that just ended; on any other day it names the current month.
            Dim gestern As Date = DateAdd("d", -1, datum)
            Dim monatX As String = gestern.Month
            Dim jahrX As String = gestern.Year

            ' backupmonatjahr has the same unpadded month.year form, so monthly files must be
            ' named that way to be found.
            Dim backupmonatjahr As String = monatX & "." & jahrX
            MsgBox(My.Application.Info.DirectoryPath & "\postenliste\" & backupmonatjahr & ".txt")
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\postenliste\" & backupmonatjahr & ".txt") = True Then


                readfile = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\postenliste\" & backupmonatjahr & ".txt", System.Text.Encoding.Default)
                inhalt1 = readfile.ReadToEnd()
                readfile.Close()

                ' The target uses the archived month's year, so a run on the first of January
                ' files December into the year it belongs to. No separator is added, so
                ' dateipfadposten has to end with one.
                writefile = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & jahrX & ".txt", True, System.Text.Encoding.Default)
                writefile.Write(inhalt1)
                writefile.Close()
                PictureBox4.Size = New Size(22, 19)
            End If


            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\stoerungen\" & backupmonatjahr & ".txt") = True Then

                readfile2 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\stoerungen\" & backupmonatjahr & ".txt", System.Text.Encoding.Default)
                inhalt2 = readfile2.ReadToEnd()
                readfile2.Close()

                ' Unlike postenliste, the stoerungen yearly file is written to the same folder as
                ' its monthly files.
                writefile2 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\stoerungen\" & jahrX & ".txt", True, System.Text.Encoding.Default)
                writefile2.Write(inhalt2)
                writefile2.Close()
                PictureBox4.Size = New Size(22, 19)
            End If



        Catch ex As Exception

            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & "Funktion Backup (Monat)" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString()
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the fields of the last complete record in postenpowertrans to daten.js as JavaScript
    ''' string variables. An empty buffer does nothing.
    ''' </summary>
    Public Sub jserstellen()
        Try
            If postenpowertrans = "" Then Exit Sub
            Dim zeile As Integer = 0
            Dim datumB As String
            Dim zeitB As String
            Dim datumE As String
            Dim zeitE As String
            Dim postennummer As String
            Dim programmnummer As String
            Dim waescheart As String
            Dim gewicht As String
            Dim kundennummer As String
            Dim programmname As String
            Dim aktivzeit As String
            Dim ptempsoll As String
            Dim wassertotal As String
            Dim wassertank As String
            Dim wasserspuel As String
            Dim anzahlzeilen As Integer
            Dim ausgabe As StreamWriter
            ' The buffer is expected to end with a newline. For "a" & NewLine & "b" & NewLine the
            ' split gives "a", "b" and "", so index Length - 2 below picks "b". A single line with
            ' no trailing newline gives index -1, which throws and is logged.
            Dim zeilen As Array = postenpowertrans.Split(New String() {Environment.NewLine}, StringSplitOptions.None)
            anzahlzeilen = zeilen.Length
            Dim letzterposten As String = zeilen(anzahlzeilen - 2)
            ' The record needs at least 25 comma-separated fields because index 24 is read. A
            ' shorter record throws before daten.js is opened. Fields 9, 11, 12, 14 to 19 and 23
            ' are not exported.
            Dim felder As Object = letzterposten.Split(",")
            datumB = felder(0)
            zeitB = felder(1)
            datumE = felder(2)
            zeitE = felder(3)
            postennummer = felder(4)
            programmnummer = felder(5)
            waescheart = felder(6)
            gewicht = felder(7)
            kundennummer = felder(8)
            programmname = felder(10)
            aktivzeit = felder(13)
            ptempsoll = felder(20)
            wassertotal = felder(21)
            wassertank = felder(22)
            wasserspuel = felder(24)
            ' Append is False, so daten.js is replaced on each call and holds only the latest
            ' record. jsadresseposten is joined without a separator and has to end with one.
            ausgabe = My.Computer.FileSystem.OpenTextFileWriter(jsadresseposten & "daten.js", False, System.Text.Encoding.Default)

            ' Each line assigns one global JavaScript variable, with the value wrapped in single
            ' quotes.
            ausgabe.WriteLine("datumB = '" & datumB & "'")
            ausgabe.WriteLine("zeitB = '" & zeitB & "'")
            ausgabe.WriteLine("datumE = '" & datumE & "'")
            ausgabe.WriteLine("zeitE = '" & zeitE & "'")
            ausgabe.WriteLine("postennummer = '" & postennummer & "'")
            ausgabe.WriteLine("programmnummer = '" & programmnummer & "'")
            ausgabe.WriteLine("waescheart = '" & waescheart & "'")
            ausgabe.WriteLine("gewicht = '" & gewicht & "'")
            ausgabe.WriteLine("kundennummer = '" & kundennummer & "'")
            ausgabe.WriteLine("programmname = '" & programmname & "'")
            ausgabe.WriteLine("aktivzeit = '" & aktivzeit & "'")
            ausgabe.WriteLine("ptempsoll = '" & ptempsoll & "'")
            ausgabe.WriteLine("wassertotal = '" & wassertotal & "'")
            ausgabe.WriteLine("wassertank = '" & wassertank & "'")
            ausgabe.WriteLine("wasserspuel = '" & wasserspuel & "'")
            ausgabe.Close()
        Catch ex As Exception

            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & ".js-Datei erstellen" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString()
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try
    End Sub

    ''' <summary>
    ''' If the updater file upwm.up exists, this stores the window title in startlisteninfo.mw,
    ''' starts the updater, logs the event and closes the form through erstellelogdatei. Otherwise
    ''' it shows text 45 and leaves things unchanged.
    ''' </summary>
    Public Sub programmupdate()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\upwm.up") = True Then
                Dim ausgabe As StreamWriter
                ausgabe = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\startlisteninfo.mw", False, System.Text.Encoding.Default)

                ausgabe.WriteLine(Me.Text.ToString)
                ausgabe.Close()
                ' Shell returns the new process id at once without waiting, so the updater runs
                ' while this form is closing.
                Dim id As Integer = Shell(My.Application.Info.DirectoryPath & "\upwm.up", AppWinStyle.NormalFocus)
                ' The record starts on a new line and holds text 47, the time in jetzt and text
                ' 48, separated by commas and ending with one.
                datensatzlogdatei = datensatzlogdatei & Environment.NewLine & beschriftungstext(47).ToString & "," & jetzt.ToString & "," & beschriftungstext(48).ToString & ","
                ' beendenB must be set before erstellelogdatei runs, because that method reads it
                ' after writing the log to decide whether to close the form.
                beendenB = True
                erstellelogdatei()
            Else
                MsgBox(beschriftungstext(45).ToString)
            End If


        Catch ex As Exception

            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString()
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Appends the lowercased buffer to logdaten.log and to My.Settings.logdaten, saves the
    ''' settings and clears the buffer. It closes the form if beendenB is set.
    ''' </summary>
    Public Sub erstellelogdatei()
        Try
            ' An empty buffer returns before the beendenB check, so the form is not closed.
            ' programmupdate always adds a record first, so this does not block its shutdown.
            If datensatzlogdatei = "" Then Exit Sub
            datensatzlogdatei = datensatzlogdatei.ToLower

            Dim ausgabe As StreamWriter
            ausgabe = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\logdaten.log", True, System.Text.Encoding.Default)
            ausgabe.Write(datensatzlogdatei)
            ausgabe.Close()
            My.Settings.logdaten = My.Settings.logdaten & datensatzlogdatei
            My.Settings.Save()
            ' The buffer is cleared only after both writes. If opening or writing the file throws,
            ' the text stays buffered and the form stays open.
            datensatzlogdatei = ""
            If beendenB = True Then

                Me.Close()
            End If

        Catch ex As Exception

            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & "Log-Datei erstellen" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString()
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try
    End Sub

End Class
