' Sets up and rewrites the program's config file and moves the washing-machine export files for
' batches and faults into the program's own text files. funktionerstelleconfig writes default
' values into 24 config lines, creates the data folders and reloads the config through
' funktionconfigladen; configschreiben writes the same 24 positions from the current fields.
' postenundfehlerkopieren runs the batch copy and then the fault copy. Each copy reads its export
' file, appends it either unchanged or reshaped by exportumwandeln to daily, monthly or yearly
' files, and deletes it. It then stores a fingerprint of the yearly file in My.Settings. All of
' these methods share Form fields such as dateiname, the dateipfad… paths and the text fields that
' hold what was last copied.
Imports ObriNix.modguiselect2
Imports ObriNix.modguiselect
Imports System.Media
Imports Microsoft.Office.Interop
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports IWshRuntimeLibrary
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Overwrites config.txt in the application folder with defaults, creates the data folders and
    ''' reloads the config. The path fields are set first because they become the first config lines
    ''' and also name the folders created below.
    ''' </summary>
    Public Sub funktionerstelleconfig()
        ' Today is turned into text in the current culture's short date format; the copy methods
        ' build dateiname the same way, so they all name the same daily file.
        dateiname = Today & ".txt"
        Dim pfad As String
        pfad = My.Application.Info.DirectoryPath
        dateipfadposten = pfad & "\postenliste\"
        dateipfadstoerungen = pfad & "\stoerungen\"
        dateipfadwagenliste = pfad & "\wagenliste\"
        dateipfadwartungsdaten = pfad & "\wartungsdaten\"
        dateipfadinfomeldungen = "Wäscherei Manager beta,360,0,true,false,0,0,false,DateipfadHTML-Datei,Dateipfad-js-Datei,false,60000,true,-4144960,-4144960,-16564996,test17,test18,test19,test20,"
        pswexit = "-1274154872,000002,000003,000004,000005,000006,000007,000008,000009,0000010,"
        kundennamen = "Kunde1,Kunde2,Kunde3,Kunde4,Kunde5,Kunde6,Kunde7"
        farbekunden = "0,0,0,0,0,0,0"
        ' Four parts separated by '~', each a comma list: the word datenbank, the field labels,
        ' the .kvdb file names, and entries that pair boxes with fields.
        datenbankbeschriftung = "datenbank~Bezeichnung:_____,Maschine:___________,Hersteller:___________,Artikelnummer:_,Preis:___________________,Pos.Nr. :_______________,Gerät/Ersatzt.:____,Typen Nr.:___________,Elektrisch/Mechanisch:,Kommentar:,ID-Nummer:_______~bezeichnung.kvdb,maschine.kvdb,hersteller.kvdb,artikelnummer.kvdb,preis.kvdb,kategorie1.kvdb,kategorie2.kvdb,kategorie3.kvdb,kategorie4.kvdb,kommentar.kvdb,link.kvdb~box1.box1b.bezeichnung,box2.maschine,box3.hersteller,box4.artikelNR,box5.preis,box6.kategorie1,box7.Gerät,box8.typ,box9.box9b.elektr"
        backupeinstellungen = "False,False,True,False,False,False,True,False,False,False,True,False,False,False,True,False,True,True,,True"
        reservevariable3 = "leer3"
        nameliste1 = "Liste 1"
        produktnamen = "Produkt1,Produkt2,Produkt3,Produkt4"
        farbenprodukte = "0,0,0,0"
        beschriftungliste2 = "Beschriftung1,Beschriftung2,Beschriftung3,Beschriftung4"
        farbenliste2 = "0,0,0,0"
        reservevariable6 = "leer6"
        reservevariable7 = "leer7"
        reservevariable8 = "leer8"
        reservevariable9 = "leer9"
        datenbankbeschriftung0 = "leer10"

        Dim pfadconfig As String
        pfadconfig = pfad & "\config.txt"
        'Funktion erstelle Config


        Dim sr As IO.StreamWriter


        maxwagen = 15
        ' Append False overwrites any existing config. Encoding.Default is the system ANSI code
        ' page, and every file in this code is read and written with it, so readers and writers
        ' agree.
        sr = My.Computer.FileSystem.OpenTextFileWriter(pfadconfig, False, System.Text.Encoding.Default) 'liste schreiben
        sr.WriteLine(dateipfadposten)
        sr.WriteLine(dateipfadstoerungen)
        sr.WriteLine("C:\Programme\Kannegiesser\WET-Statistics.1.11\bakv\ProcFile.bak")
        sr.WriteLine("C:\Programme\Kannegiesser\WET-Statistics.1.11\bakv\errFile.bak")
        sr.WriteLine(dateipfadwagenliste)
        sr.WriteLine(dateipfadwartungsdaten)
        sr.WriteLine(dateipfadinfomeldungen)
        sr.WriteLine("0")
        sr.WriteLine(pswexit)
        sr.WriteLine(kundennamen)
        sr.WriteLine(farbekunden)
        sr.WriteLine(datenbankbeschriftung)
        sr.WriteLine(backupeinstellungen)
        sr.WriteLine(reservevariable3)
        sr.WriteLine(nameliste1)
        sr.WriteLine(produktnamen)
        sr.WriteLine(farbenprodukte)
        sr.WriteLine(beschriftungliste2)
        sr.WriteLine(farbenliste2)
        sr.WriteLine(reservevariable6)
        sr.WriteLine(reservevariable7)
        sr.WriteLine(reservevariable8)
        sr.WriteLine(reservevariable9)
        sr.WriteLine(datenbankbeschriftung0)
        sr.Close()
        ' The postenliste folder must exist before init.txt is opened in it below.
        If My.Computer.FileSystem.DirectoryExists(dateipfadposten) Then
        Else
            My.Computer.FileSystem.CreateDirectory(dateipfadposten)
        End If

        Dim sr73 As IO.StreamWriter
        ' Opened for append, so if init.txt already exists these three lines are added again after
        ' its current content.
        sr73 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & "init.txt", True, System.Text.Encoding.Default) 'liste schreiben
        sr73.WriteLine("Datum (beladen),Uhrzeit (beladen, Datum (entladen),Uhrzeit (entladen),Postennummer , Waschprogramm , Wäscheart,Gewicht,Kundennummer,Kategorie,Waschprogrammname,Name Wäscheart,Auftragsnummer,Aktivzeit,Stoppzeit,Fehlerzeit,Zeit Ende Waschtakt.,Warten auf Beladung.,Warten auf Entladung.,Thermische Desinfekt. ,Temp.-Sollwert-Desinf.,Wasser Total ,Wasser(2)Tank->Kammer1.,Frischwasser(3)-> Kammer1].,Wasser-Hauptspülstrom,Wasser (5).,Wasser (6).,Wasser (7).,Wasser (8).,Temperatur (1)., Temperatur (2).,Temperatur (3).,Temperatur (4).,Temperatur (5).,Temperatur (6).,Temperatur (7).,Temperatur (8).,Temperatur (9).,Temperatur (10),Temperatur (11).,Temperatur (12).,Temperatur (13).,Temperatur (14).,Temperatur (15),Temperatur (16),Dosierung (1),Dosierung (2),Dosierung (3),Dosierung (4).,Dosierung (5),Dosierung (6),Dosierung (7).,Dosierung (8).,Dosierung (9).,Dosierung (10),Dosierung (11).,Dosierung (12).,Dosierung (13).,Dosierung (14).,Dosierung (15),Dosierung (16).,Dosierung (17).,Dosierung (18).,Dosierung (19).,Dosierung (20).,Dosierung (21),Dosierung (22),Dosierung (23).,Dosierung (24).,Dosierung (25).,Dosierung (26).,Dosierung (27).,Dosierung (28).,Dosierung (29).,Dosierung (30).,Dosierung (31).,Dosierung (32).,")
        ' Each of the two rows begins with a row name, "Standart" or "Alle", followed by
        ' True/False flags; in "Alle" every flag is True.
        sr73.WriteLine("Standart,True,True,True,True,True,True,False,True,True,False,True,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,")
        sr73.WriteLine("Alle,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,True,")
        sr73.Close()


        If My.Computer.FileSystem.DirectoryExists(dateipfadstoerungen) Then
        Else
            My.Computer.FileSystem.CreateDirectory(dateipfadstoerungen)
        End If
        If My.Computer.FileSystem.DirectoryExists(dateipfadwagenliste) Then
        Else
            My.Computer.FileSystem.CreateDirectory(dateipfadwagenliste)
        End If
        If My.Computer.FileSystem.DirectoryExists(dateipfadwartungsdaten) Then
        Else
            My.Computer.FileSystem.CreateDirectory(dateipfadwartungsdaten)
        End If

        ' These folders sit at fixed places under the application folder; unlike the four above,
        ' their paths are not taken from fields.
        If My.Computer.FileSystem.DirectoryExists(pfad & "\infomeldungen") Then
        Else
            My.Computer.FileSystem.CreateDirectory(pfad & "\infomeldungen")
        End If
        If My.Computer.FileSystem.DirectoryExists(pfad & "\liste1") Then
        Else
            My.Computer.FileSystem.CreateDirectory(pfad & "\liste1")
        End If
        If My.Computer.FileSystem.DirectoryExists(pfad & "\liste2") Then
        Else
            My.Computer.FileSystem.CreateDirectory(pfad & "\liste2")
        End If
        If My.Computer.FileSystem.DirectoryExists(pfad & "\TXTDatenSQL") Then
        Else
            My.Computer.FileSystem.CreateDirectory(pfad & "\TXTDatenSQL")
        End If
        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\datenbank") Then
        Else
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\datenbank")
        End If


        ' The reload comes only after config.txt is closed and every folder exists, so the loader
        ' sees the new file.
        funktionconfigladen()
        ' funktionconfigladen has filled beschriftungstext through sprache().
        datensatzlogdatei = datensatzlogdatei & beschriftungstext(46).ToString & Environment.NewLine
    End Sub

    ''' <summary>
    ''' Writes the 24 config lines from the fields, in the order of funktionerstelleconfig, and
    ''' loads them again. The settings windows call this after changing a field.
    ''' </summary>
    Public Sub configschreiben()
        Dim sr As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\config.txt", False, System.Text.Encoding.Default)
        ' The order must match the lines written by funktionerstelleconfig, because the config is
        ' read back by position; inserting an entry shifts every later setting by one line.
        For Each zeile As String In {dateipfadposten, dateipfadstoerungen, dateipfadpostenpowertrans, dateipfadfehlerpowertrans, dateipfadwagenliste, dateipfadwartungsdaten, dateipfadinfomeldungen, CStr(configidnummer), pswexit, kundennamen, farbekunden, datenbankbeschriftung, backupeinstellungen, reservevariable3, nameliste1, produktnamen, farbenprodukte, beschriftungliste2, farbenliste2, reservevariable6, reservevariable7, reservevariable8, reservevariable9, datenbankbeschriftung0}
            sr.WriteLine(zeile)
        Next
        sr.Close()
        ' Reloading right after writing makes the rest of the program use the values just saved.
        funktionconfigladen()
    End Sub
    Public Sub postenundfehlerkopieren()
        ' While postenstopp is True, neither copy runs. Otherwise batches are copied before
        ' faults. Each copy catches its own exceptions, so a failed batch copy does not stop the
        ' fault copy.
        If postenstopp = True Then
            Exit Sub
        Else
            kopierepostenausBAKordner()
            kopierestörungenausBAKordner()
        End If

    End Sub
    ''' <summary>
    ''' Copies the batch export file, if present, into the daily, monthly and yearly files under
    ''' dateipfadposten, deletes the export and stores a fingerprint of the yearly file.
    ''' </summary>
    Public Sub kopierepostenausBAKordner()
        Try

            Dim monat As String
            Dim monatint As Integer
            Dim jahr As String
            monat = Today.Month
            monatint = CInt(monat)
            jahr = Today.Year
            ' The monthly name is the month without a leading zero, a dot and the four-digit year,
            ' so month 3 gives "3." followed by the year and ".txt".
            dateinamemonatjahr = monat & "." & jahr & ".txt"
            dateiname = Today & ".txt"
            Dim text5 As String = ""
            ' With no export file, the method ends before anything is written, and
            ' postenpowertrans and neuerdatensatzPT keep their previous values.
            If My.Computer.FileSystem.FileExists(dateipfadpostenpowertrans) Then
                Dim sr As IO.StreamReader
                sr = My.Computer.FileSystem.OpenTextFileReader(dateipfadpostenpowertrans, System.Text.Encoding.Default)
                text5 = sr.ReadToEnd
                sr.Close()
            Else
                Exit Sub
            End If


            ' When powertranscsv is True, the export is appended as it is; otherwise it is
            ' reshaped by exportumwandeln first.
            If powertranscsv = True Then
                Dim sr14 As IO.StreamWriter
                sr14 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & dateiname, True, System.Text.Encoding.Default)
                sr14.Write(text5)
                sr14.Close()
                ToolStripStatusLabel2.Text = jetzt.TimeOfDay.ToString
                Dim sr75 As IO.StreamWriter
                sr75 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & dateinamemonatjahr, True, System.Text.Encoding.Default)
                sr75.Write(text5)
                sr75.Close()
                ' The export is deleted after the daily and monthly appends and before the yearly
                ' one.
                My.Computer.FileSystem.DeleteFile(dateipfadpostenpowertrans)
                ' Both fields are replaced with this run's text only, whereas the fault copy
                ' appends to meldungenpowertrans.
                postenpowertrans = text5
                neuerdatensatzPT = text5
                Dim sr16 As IO.StreamWriter
                sr16 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & jahr & ".txt", True, System.Text.Encoding.Default)
                sr16.Write(text5)
                sr16.Close()
                Dim fi3backupposten As System.IO.FileInfo
                fi3backupposten = My.Computer.FileSystem.GetFileInfo(dateipfadposten & jahr & ".txt")
                Dim zeitpt As String
                Dim zeit2pt As String
                Dim hashwertpt As String
                ' The fingerprint is the decimal text of the yearly file's LastAccessTime ticks
                ' followed directly by its length in bytes; ticks 100 and length 2500 would give
                ' "1002500".
                zeitpt = fi3backupposten.LastAccessTime.Ticks
                zeit2pt = fi3backupposten.Length
                hashwertpt = zeitpt & zeit2pt
                My.Settings.hashwertlisteposten = hashwertpt
                My.Settings.Save()
            Else
                Dim sr1 As IO.StreamWriter
                Dim sr12 As IO.StreamWriter
                Dim sr13 As IO.StreamWriter
                Dim sr15 As IO.StreamWriter
                ' exportumwandeln takes a file path, so the export text goes through temp.txt,
                ' which is overwritten each run and left in place afterwards.
                sr1 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\temp.txt", False, System.Text.Encoding.Default)
                sr1.Write(text5)
                sr1.Close()
                Dim ergebnisposten0 As String
                ergebnisposten0 = ""
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\temp.txt") Then
                    ' 32 is the width of the fixed head in batch lines.
                    ergebnisposten0 = exportumwandeln(My.Application.Info.DirectoryPath & "\temp.txt", 32)
                Else
                    Exit Sub
                End If
                ' The export is deleted only once all its lines are converted: a line that cannot
                ' be converted leaves it in place for the next run, and as nothing is appended
                ' before this point, no record is appended twice.
                My.Computer.FileSystem.DeleteFile(dateipfadpostenpowertrans)

                neuerdatensatzPT = ergebnisposten0
                postenpowertrans = ergebnisposten0
                ' The daily, monthly and yearly files all receive the same converted text.
                sr12 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & dateiname, True, System.Text.Encoding.Default)
                sr12.Write(ergebnisposten0)
                sr12.Close()
                ToolStripStatusLabel2.Text = jetzt.TimeOfDay.ToString
                sr13 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & dateinamemonatjahr, True, System.Text.Encoding.Default)
                sr13.Write(ergebnisposten0)
                sr13.Close()
                sr15 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadposten & jahr & ".txt", True, System.Text.Encoding.Default)
                sr15.Write(ergebnisposten0)
                sr15.Close()
                Dim fi3backupposten As System.IO.FileInfo
                fi3backupposten = My.Computer.FileSystem.GetFileInfo(dateipfadposten & jahr & ".txt")
                Dim zeitpt As String
                Dim zeit2pt As String
                Dim hashwertpt As String
                zeitpt = fi3backupposten.LastAccessTime.Ticks
                zeit2pt = fi3backupposten.Length
                hashwertpt = zeitpt & zeit2pt
                My.Settings.hashwertlisteposten = hashwertpt
                My.Settings.Save()

            End If
        Catch ex As Exception
            ' Any exception in this method, including one thrown by exportumwandeln, ends up here.
            ' Files already appended to stay as they are. The message is added to
            ' My.Settings.fehlermeldungen together with the form name and "kopiere Posten", and
            ' the Fehlermeldungen window opens when fehlermeldungenanzeigen is True.
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & "kopiere Posten" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try

    End Sub
    Public Sub kopierestörungenausBAKordner()
        ' heute is typed Object, so heute.year below is resolved at run time to Date.Year; this
        ' late binding compiles only with Option Strict Off.
        Dim heute As Object = Today
        ' dateiname is updated here, but the fault copy writes only monthly and yearly files, not
        ' a daily one.
        dateiname = Today & ".txt"
        Dim text5 As String = ""
        Dim monatstörung As String

        Try
            ' A missing fault export ends the method without any change.
            If My.Computer.FileSystem.FileExists(dateipfadfehlerpowertrans) Then
                Dim sr As IO.StreamReader
                sr = My.Computer.FileSystem.OpenTextFileReader(dateipfadfehlerpowertrans, System.Text.Encoding.Default)
                text5 = sr.ReadToEnd
                sr.Close()
            Else
                Exit Sub
            End If


            If powertranscsv = True Then
                Dim sr76 As IO.StreamWriter
                sr76 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadstoerungen & Today.Month & "." & Today.Year & ".txt", True, System.Text.Encoding.Default)
                sr76.Write(text5)
                sr76.Close()
                My.Computer.FileSystem.DeleteFile(dateipfadfehlerpowertrans)

                Dim sr2 As IO.StreamWriter
                sr2 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\stoerungen\" & heute.year.ToString & ".txt", True, System.Text.Encoding.Default)
                sr2.Write(text5)
                sr2.Close()
                ' meldungenpowertrans grows with every copy, unlike the batch fields, which are
                ' replaced.
                meldungenpowertrans = meldungenpowertrans & text5
                ' PictureBox5 is made visible after each fault copy; nothing in this code hides it
                ' again.
                PictureBox5.Visible = True

                Dim fi25 As System.IO.FileInfo
                fi25 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\stoerungen\" & heute.year.ToString & ".txt")
                Dim zeit1stoerung As String
                Dim zeit2stoerung As String
                Dim hashwertstoerung As String
                zeit1stoerung = fi25.LastAccessTime.Ticks
                zeit2stoerung = fi25.Length
                hashwertstoerung = zeit1stoerung & zeit2stoerung
                ' The fault fingerprint is stored in its own setting, separate from
                ' hashwertlisteposten, and is built the same way from ticks and length.
                My.Settings.hashwertstörungen = hashwertstoerung
                My.Settings.Save()
            Else
                Dim sr2 As IO.StreamWriter
                Dim sr3 As IO.StreamWriter
                Dim sr4 As IO.StreamWriter
                ' tempF.txt is a separate file from temp.txt, so the two copies do not overwrite
                ' each other's temporary file.
                sr4 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\tempF.txt", False, System.Text.Encoding.Default)
                sr4.Write(text5)
                sr4.Close()
                Dim ergebnisfehler0 As String
                ergebnisfehler0 = ""
                If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\tempF.txt") Then
                    ' 20 is the width of the fixed head in fault lines.
                    ergebnisfehler0 = exportumwandeln(My.Application.Info.DirectoryPath & "\tempF.txt", 20)
                Else
                    Exit Sub
                End If
                ' As with batches, the export is deleted only once all its lines are converted.
                My.Computer.FileSystem.DeleteFile(dateipfadfehlerpowertrans)

                ' Same month-dot-year pattern as the batch monthly file name.
                monatstörung = Today.Month.ToString & "." & Today.Year.ToString

                sr2 = My.Computer.FileSystem.OpenTextFileWriter(dateipfadstoerungen & monatstörung & ".txt", True, System.Text.Encoding.Default)
                sr2.Write(ergebnisfehler0)
                sr2.Close()

                sr3 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\stoerungen\" & heute.year.ToString & ".txt", True, System.Text.Encoding.Default)
                sr3.Write(ergebnisfehler0)
                sr3.Close()
                meldungenpowertrans = meldungenpowertrans & ergebnisfehler0
                PictureBox5.Visible = True

                Dim fi25 As System.IO.FileInfo
                fi25 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\stoerungen\" & heute.year.ToString & ".txt")
                Dim zeit1stoerung As String
                Dim zeit2stoerung As String
                Dim hashwertstoerung As String
                zeit1stoerung = fi25.LastAccessTime.Ticks
                zeit2stoerung = fi25.Length
                hashwertstoerung = zeit1stoerung & zeit2stoerung
                My.Settings.hashwertstörungen = hashwertstoerung
                My.Settings.Save()
            End If

        Catch ex As Exception
            ' Same error handling as the batch copy, labelled "kopiere Störungen".
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "# Form: " & Me.Name.ToString & "kopiere Störungen" & Environment.NewLine & ex.TargetSite.ToString & Environment.NewLine & ex.Message.ToString
            If My.Settings.fehlermeldungenanzeigen = True Then Fehlermeldungen.Show()
        End Try

    End Sub

    ''' <summary>
    ''' Reshapes the lines of a washing-machine export file into comma-separated form, as the batch
    ''' and fault copies and Dateikonvertieren need it. kopfbreite is the fixed-width head whose
    ''' spaces become commas: 32 for batches, 20 for faults.
    ''' </summary>
    Public Function exportumwandeln(ByVal datei As String, ByVal kopfbreite As Integer) As String
        ' Collects the reshaped lines, each ending in Environment.NewLine; the result is empty if
        ' the file is empty or its first line is blank.
        Dim ergebnis As String = ""
        Dim srorginal As IO.StreamReader
        ' The reader is opened outside the Try block, so if opening fails the exception goes to
        ' the caller and there is no reader to close.
        srorginal = My.Computer.FileSystem.OpenTextFileReader(datei, System.Text.Encoding.Default)
        Dim textdatenbank As String
        Dim kopf As String
        Dim i As Integer = 0
        Try
            ' At most 10001 lines are read; any lines after that are not part of the result.
            For i = 0 To 10000

                textdatenbank = srorginal.ReadLine
                ' ReadLine returns Nothing at the end of the file, and VB's = treats Nothing as
                ' equal to "", so both the end of the file and a blank line stop the loop; lines
                ' after a blank line are dropped.
                If textdatenbank = "" Then Exit For
                ' Each line loses its first 10 characters. A line shorter than 10 + kopfbreite
                ' characters (42 for batches, 30 for faults) throws here or below; the file is closed
                ' and the caller gets the error (the batch and fault copies keep their export).
                textdatenbank = textdatenbank.Remove(0, 10)
                ' Each replacement turns two characters into one, and the replacements happen
                ' before the head is cut. A line with one such pair inside its head therefore has
                ' kopfbreite + 1 of its trimmed characters fall into the head.
                textdatenbank = textdatenbank.Replace("Ã¤", "ä")
                textdatenbank = textdatenbank.Replace("Ã¼", "ü")
                textdatenbank = textdatenbank.Replace("Ã¶", "ö")
                textdatenbank = textdatenbank.Replace("ÃŸ", "ß")
                ' Only the first kopfbreite characters, the fixed-width leading fields, have
                ' spaces turned into commas; the rest of the line keeps its spaces. A
                ' 60-character batch line after the trim keeps its last 28 characters untouched.
                kopf = textdatenbank.Substring(0, kopfbreite)
                kopf = kopf.Replace(" ", ",")
                textdatenbank = textdatenbank.Remove(0, kopfbreite)
                textdatenbank = kopf & textdatenbank
                ' Concatenating every line into one string keeps the result in the same order as
                ' the file.
                ergebnis = ergebnis & textdatenbank & System.Environment.NewLine
            Next
        Finally
            ' Finally closes the reader whether the loop ends normally or throws; an exception
            ' still reaches the caller afterwards.
            srorginal.Close()
        End Try
        ' Callers append this text to their files and fields and never write it back to the source
        ' file.
        Return ergebnis
    End Function
End Class
