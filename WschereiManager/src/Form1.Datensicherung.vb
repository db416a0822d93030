' Runs the scheduled backups once each time backupja is set. The comma-separated
' backupeinstellungen string is split into per-target switches, schedule choices and the backup
' folder. Today's date then decides which schedule is due: Sunday, first of month or first of
' quarter. Due items are copied into year-named subfolders of ordnerbackup: last month's posten
' list, the wagenliste file, the liste1 file, the wartungsdaten and datenbank folders, and
' logdaten.log. Each copy appends a labelled timestamp to backupzeiten and shows PictureBox4, and
' the four scheduled targets also store a fingerprint in My.Settings. When at least one counted
' backup ran, one record is appended to datensatzlogdatei, and backupja is cleared at the end.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub datensicherung()

        If backupja = False Then Return

        ' Only the wagenliste, liste1, wartungsdaten, datenbank and log copies increase this
        ' counter, so a posten copy on its own never writes the record at the end.
        Dim statusbackupfälligkeit As Integer = 0

        ' Expected layout: entries 0, 4, 8 and 12 switch a target on, and the three entries after
        ' each pick its schedule. Entries 16 and 17 are the config and log switches, 18 is the
        ' backup folder and 19 switches the monthly posten copy. Fewer than 20 entries makes the
        ' indexing throw.
        Dim backupeinstellungenArray As Array = backupeinstellungen.Split(",")
        Dim kalenderjahr As Integer = jetzt.Year
        Dim heutsonntag As Boolean = False
        Dim heutmonatsanfang As Boolean = False
        Dim heutquartalsanfang As Boolean = False

        statusbackupwagen = backupeinstellungenArray(0)
        statusbackupprodukt = backupeinstellungenArray(4)
        statusbackupwartung = backupeinstellungenArray(8)
        statusbackupdatenbank = backupeinstellungenArray(12)
        statusbackupconfig = backupeinstellungenArray(16)
        statusbackuplog = backupeinstellungenArray(17)
        ordnerbackup = backupeinstellungenArray(18)

        Dim wochentagwagen As Integer = 0

        ' Entries are text converted to Boolean at run time when compared with True, so each flag
        ' must be convertible to Boolean or the comparison throws. Later checks win: if entries 1
        ' and 3 are both true, the schedule is 3. A value of 0 means no schedule is ever due.
        If backupeinstellungenArray(1) = True Then wochentagwagen = 1
        If backupeinstellungenArray(2) = True Then wochentagwagen = 2
        If backupeinstellungenArray(3) = True Then wochentagwagen = 3

        Dim wochentagprodukt As Integer = 0

        If backupeinstellungenArray(5) = True Then wochentagprodukt = 1
        If backupeinstellungenArray(6) = True Then wochentagprodukt = 2
        If backupeinstellungenArray(7) = True Then wochentagprodukt = 3

        Dim wochentagwartung As Integer = 0

        If backupeinstellungenArray(9) = True Then wochentagwartung = 1
        If backupeinstellungenArray(10) = True Then wochentagwartung = 2
        If backupeinstellungenArray(11) = True Then wochentagwartung = 3

        Dim wochentagdatenbank As Integer = 0

        If backupeinstellungenArray(13) = True Then wochentagdatenbank = 1
        If backupeinstellungenArray(14) = True Then wochentagdatenbank = 2
        If backupeinstellungenArray(15) = True Then wochentagdatenbank = 3

        Dim quartalsbackup As Boolean = False

        ' In January the year is lowered by one, so every yearly source file and target folder
        ' below refers to the year just ended.
        If jetzt.Month = 1 Then kalenderjahr = kalenderjahr - 1
        If jetzt.Month = 1 Then quartalsbackup = True
        If jetzt.Month = 4 Then quartalsbackup = True
        If jetzt.Month = 7 Then quartalsbackup = True
        If jetzt.Month = 10 Then quartalsbackup = True

        ' A quarter start is day 1 of January, April, July or October; it is always also a month
        ' start, so one day can make several schedules due.
        If jetzt.DayOfWeek = DayOfWeek.Sunday Then heutsonntag = True
        If jetzt.Day = 1 Then heutmonatsanfang = True
        If quartalsbackup = True And heutmonatsanfang = True Then heutquartalsanfang = True

        ' The empty branch means the posten copy is switched off when entry 19 reads False.
        If backupeinstellungenArray(19) = False Then

        Else
            If jetzt.Day = 1 Then
                Dim zielliste As String
                ' Example: on the first of March lastmonat is 2 and "2.<year>.txt" is copied. On
                ' the first of January it becomes 12, and with kalenderjahr already lowered, the
                ' December list of the previous year is copied.
                Dim lastmonat As Integer = Today.Month - 1
                If Today.Month = 1 Then lastmonat = 12

                zielliste = ordnerbackup & "\postenliste" & kalenderjahr.ToString & "\" & lastmonat.ToString & "." & kalenderjahr.ToString & ".txt"
                ' A month without batches has no list; the copy is skipped then, as for the other targets.
                If My.Computer.FileSystem.FileExists(dateipfadposten & lastmonat.ToString & "." & kalenderjahr.ToString & ".txt") Then
                    My.Computer.FileSystem.CopyFile(dateipfadposten & lastmonat.ToString & "." & kalenderjahr.ToString & ".txt", zielliste, True)
                    backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(49).ToString + jetzt.ToString

                    PictureBox4.Visible = True
                End If
            End If
        End If

        '<-----------------------------Backup Wagenliste---------------------------------------------------->
        If statusbackupwagen = True Then

            ' Set when the source file is missing or the chosen schedule is not due today; either
            ' one skips the copy.
            Dim ausgestiegen As Boolean = False


            If My.Computer.FileSystem.FileExists(dateipfadwagenliste & kalenderjahr.ToString & ".txt") Then

            Else
                ausgestiegen = True
            End If

            ' The empty branches are the due cases; every other combination, including schedule 0,
            ' marks the target as skipped.
            If wochentagwagen = 1 And heutsonntag = True Then
            ElseIf wochentagwagen = 2 And heutmonatsanfang = True Then
            ElseIf wochentagwagen = 3 And heutquartalsanfang = True Then
            Else
                ausgestiegen = True
            End If

            If ausgestiegen = False Then
                ' Overwrite is on, so each due day replaces the year's earlier copy in
                ' wagenliste<year>.
                My.Computer.FileSystem.CopyFile(dateipfadwagenliste & kalenderjahr.ToString & ".txt", ordnerbackup & "\wagenliste" & kalenderjahr.ToString & "\" & kalenderjahr.ToString & ".txt", True)
                backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(50).ToString + jetzt.ToString
                statusbackupfälligkeit = statusbackupfälligkeit + 1
                PictureBox4.Visible = True

                Dim fiWagen As IO.FileInfo
                Dim groesse As String
                Dim lastaccess As String
                Dim hashwertstr As String

                ' The fingerprint joins the last-access ticks text and the length text. For
                ' example, ticks "500" and length "2048" give "5002048", and String.GetHashCode of
                ' that string is stored. The file is read again after the copy.
                fiWagen = My.Computer.FileSystem.GetFileInfo(dateipfadwagenliste & kalenderjahr.ToString & ".txt")
                lastaccess = fiWagen.LastAccessTime.Ticks
                groesse = fiWagen.Length
                hashwertstr = lastaccess & groesse

                My.Settings.hashwertlistewagen = hashwertstr.GetHashCode.ToString

            End If
        End If

        '<---------------------------------Backup Produktliste--------------------------------------------->

        If statusbackupprodukt = True Then

            ' Same steps as the wagenliste block, for the liste1 file, copied into
            ' waschmittelliste<year>.
            Dim ausgestiegen2 As Boolean = False

            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste1\" & kalenderjahr.ToString & ".txt") Then

            Else
                ausgestiegen2 = True
            End If

            If wochentagprodukt = 1 And heutsonntag = True Then
            ElseIf wochentagprodukt = 2 And heutmonatsanfang = True Then
            ElseIf wochentagprodukt = 3 And heutquartalsanfang = True Then
            Else
                ausgestiegen2 = True
            End If

            If ausgestiegen2 = False Then
                My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\liste1\" & kalenderjahr.ToString & ".txt", ordnerbackup & "\waschmittelliste" & kalenderjahr.ToString & "\" & kalenderjahr.ToString & ".txt", True)
                backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(51).ToString + jetzt.ToString
                statusbackupfälligkeit = statusbackupfälligkeit + 1
                PictureBox4.Visible = True

                Dim fiProdukt As IO.FileInfo
                Dim groesse2 As String
                Dim lastaccess2 As String
                Dim hashwertstr2 As String

                fiProdukt = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste1\" & kalenderjahr.ToString & ".txt")
                lastaccess2 = fiProdukt.LastAccessTime.Ticks
                groesse2 = fiProdukt.Length
                hashwertstr2 = lastaccess2 & groesse2


                My.Settings.hashwertlisteprodukt = hashwertstr2.GetHashCode.ToString


            End If
        End If

        '<-----------------------------------------------Backup Wartungsordner-------------------------------->

        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\wartungsdaten") Then

            ' The source folder must exist before the switch is even read. Errors show a dialog,
            ' and a cancel there does nothing instead of throwing.
            If statusbackupwartung = True Then

                Dim ausgestiegen3 As Boolean = False

                If wochentagwartung = 1 And heutsonntag = True Then
                ElseIf wochentagwartung = 2 And heutmonatsanfang = True Then
                ElseIf wochentagwartung = 3 And heutquartalsanfang = True Then
                Else
                    ausgestiegen3 = True
                End If

                If ausgestiegen3 = False Then
                    My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath & "\wartungsdaten", ordnerbackup & "\wartungsdaten" & kalenderjahr.ToString, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(52).ToString + jetzt.ToString
                    statusbackupfälligkeit = statusbackupfälligkeit + 1
                    PictureBox4.Visible = True

                    Dim fiWartung As IO.DirectoryInfo
                    Dim lastaccess3 As String

                    ' Unlike the file targets, the folder fingerprint hashes only the last-access
                    ' ticks, with no size.
                    fiWartung = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\wartungsdaten")
                    lastaccess3 = fiWartung.LastAccessTime.Ticks


                    My.Settings.hashwertlistewartung = lastaccess3.GetHashCode.ToString


                End If
            End If
        End If

        '<------------------------------------------Backup Datenbankdateien----------------------------------->

        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\datenbank") Then

            ' Same steps as the wartungsdaten block, copying the datenbank folder into
            ' datenbank<year>.
            If statusbackupdatenbank = True Then

                Dim ausgestiegen4 As Boolean = False

                If wochentagdatenbank = 1 And heutsonntag = True Then
                ElseIf wochentagdatenbank = 2 And heutmonatsanfang = True Then
                ElseIf wochentagdatenbank = 3 And heutquartalsanfang = True Then
                Else
                    ausgestiegen4 = True
                End If

                If ausgestiegen4 = False Then
                    My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath & "\datenbank", ordnerbackup & "\datenbank" & kalenderjahr.ToString, Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                    backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(53).ToString + jetzt.ToString
                    statusbackupfälligkeit = statusbackupfälligkeit + 1
                    PictureBox4.Visible = True

                    Dim fiDatenbank As IO.DirectoryInfo
                    Dim lastaccess4 As String

                    fiDatenbank = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\datenbank")
                    lastaccess4 = fiDatenbank.LastAccessTime.Ticks

                    My.Settings.hashwertdatenbank = lastaccess4.GetHashCode.ToString


                End If
            End If
        End If

        ' Example: on the first of April the name part is "4.<year>". It uses jetzt.Year rather
        ' than kalenderjahr, so January backups carry the current year.
        Dim monatstagbackuplog As String = jetzt.Month.ToString & "." & jetzt.Year.ToString

        ' Runs only on the first day of a quarter, and only once: a later run that day (after a
        ' restart) would overwrite the quarter's backup with the new log.
        If statusbackuplog = True And heutquartalsanfang = True And Not My.Computer.FileSystem.FileExists(ordnerbackup & "\logdaten" & monatstagbackuplog & ".log") Then
            ' Copy, then delete: the live log is moved into the backup folder, so logdaten.log no
            ' longer exists after this step. If it is missing, CopyFile throws before anything is
            ' deleted.
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\logdaten.log", ordnerbackup & "\logdaten" & monatstagbackuplog & ".log", True)
            My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\logdaten.log")
            backupzeiten = backupzeiten + Environment.NewLine + beschriftungstext(54).ToString + jetzt.ToString
            statusbackupfälligkeit = statusbackupfälligkeit + 1
            PictureBox4.Visible = True
        End If

        ' Replacing each line break with "--,--" keeps all entries inside one comma-separated
        ' record. backupzeiten is not cleared here, so each record also repeats entries from
        ' earlier runs still held in the field.
        Dim backupzeit As String = backupzeiten.Replace(Environment.NewLine, "--,--")

        ' The record is a new line of the form ",<time>,<label 55>,<entries>".
        If statusbackupfälligkeit > 0 Then datensatzlogdatei = datensatzlogdatei + System.Environment.NewLine + "," + jetzt.ToString + "," + beschriftungstext(55).ToString + "," + backupzeit
        backupzeit = ""
        backupja = False

    End Sub
End Class
