Imports System.IO
Imports System
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.String
Imports System.Drawing.Imaging

Partial Public Class optionen
    Inherits System.Windows.Forms.Form

    '#####export#########
    Sub export()
        Dim version As String
        version = "Version:" & My.Application.Info.Version.ToString
        Dim wertersetzt, farbe1, Passworte, Fälle, pswadmin, pswlisten, pswexit, ersterstart, aktiviert, aktivierungsdatum, testversion, testdatum, regkey, idnummerdatenbank, bilderplus, textservice, logdaten, bilderlight, datenbankloggen, loglöschdatum, programmname, hashwertlistewagen, hashwertlisteprodukt, hashwertlistetiere, hashwertliste1, hashwertliste1b, hashwertliste2, hashwertstörungen, manipulationprüfen, datenbankmanipuliert, programmstartpsw, nameliste1, nameliste2, sprache, anderesprache, logan, beschriftungdeutsch, beschriftungenglisch, höhe, breite, statusneu, status, fehlermeldungen, autotagesauswahl, quickende, seite1, seite2, seite3, seite4, seite5, seite6, seite7, seite8, seite9, seite10, browser, betafunktionen, fehlermeldungenanzeigen, startnummer As String

        Try
            If TextBox10.Text = "" Then
            Else
                schlüssel = TextBox10.Text
            End If

        Catch ex As Exception
            MsgBox("Fasche Eingabe!" & Environment.NewLine & "bitte geben Sie eine Zahl zwichen 100 und 999 ein.", MsgBoxStyle.Exclamation)
        End Try

        Try
            Passworte = My.Settings.hashwertpasswörter
            farbe1 = My.Settings.farbe1.ToArgb.ToString
            Fälle = My.Settings.hashwertpswlöschen
            pswadmin = My.Settings.hashwertpswadmin
            pswlisten = My.Settings.hashwertpswlisten
            pswexit = My.Settings.hashwertpswexit
            wertersetzt = My.Settings.installdatum
            ersterstart = My.Settings.ersterstart
            statusneu = My.Settings.registriert
            aktiviert = My.Settings.aktiviert
            aktivierungsdatum = My.Settings.aktivierungsdatum
            testversion = My.Settings.testversion
            testdatum = My.Settings.testdatum

            Try
                regkey = My.Settings.regkey.Replace(Environment.NewLine, "")
            Catch ex As Exception
                regkey = My.Settings.regkey
            End Try
            idnummerdatenbank = My.Settings.idnummerdatenbank
            bilderplus = My.Settings.bilderplus
            textservice = "My.Settings.textservice"
            logdaten = "My.Settings.logdaten"
            bilderlight = My.Settings.bilderlight
            datenbankloggen = My.Settings.datenbankloggen
            loglöschdatum = My.Settings.loglöschdatum

            Try

                programmname = My.Settings.programmname.Replace(Environment.NewLine, "")
            Catch ex As Exception
                programmname = My.Settings.programmname
            End Try
            Try

                hashwertlistewagen = My.Settings.hashwertlistewagen.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertlistewagen = My.Settings.hashwertlistewagen
            End Try
            Try

                hashwertlisteprodukt = My.Settings.hashwertlisteprodukt.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertlisteprodukt = My.Settings.hashwertlisteprodukt
            End Try
            Try

                hashwertlistetiere = My.Settings.hashwertlisteposten.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertlistetiere = My.Settings.hashwertlisteposten
            End Try
            Try

                hashwertliste1b = My.Settings.hashwertlistewartung.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertliste1b = My.Settings.hashwertlistewartung
            End Try
            Try

                hashwertliste1 = My.Settings.hashwertdatenbank.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertliste1 = My.Settings.hashwertdatenbank
            End Try
            manipulationprüfen = My.Settings.manipulationprüfen
            Try

                hashwertstörungen = My.Settings.hashwertstörungen.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertstörungen = My.Settings.hashwertstörungen
            End Try
            Try

                hashwertliste2 = My.Settings.hashwertliste2.Replace(Environment.NewLine, "")
            Catch ex As Exception
                hashwertliste2 = My.Settings.hashwertliste2
            End Try

            datenbankmanipuliert = My.Settings.datenbankmanipuliert
            programmstartpsw = My.Settings.programmstartpsw
            Try

                nameliste1 = My.Settings.nameliste1.Replace(Environment.NewLine, "")
            Catch ex As Exception
                nameliste1 = My.Settings.nameliste1
            End Try
            Try

                nameliste2 = My.Settings.nameliste2.Replace(Environment.NewLine, "")
            Catch ex As Exception
                nameliste2 = My.Settings.nameliste2
            End Try
            Try

                sprache = My.Settings.sprache.Replace(Environment.NewLine, "")
            Catch ex As Exception
                sprache = My.Settings.sprache
            End Try
            anderesprache = My.Settings.anderesprache
            logan = My.Settings.logan
            beschriftungdeutsch = "My.Settings.beschriftungdeutsch"
            beschriftungenglisch = "My.Settings.beschriftungenglisch"
            höhe = My.Settings.höhe
            breite = My.Settings.breite
            status = My.Settings.status
            fehlermeldungen = "My.Settings.fehlermeldungen"
            autotagesauswahl = My.Settings.autotagesauswahl
            quickende = My.Settings.quickende
            Try

                seite1 = My.Settings.seite1.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite1 = My.Settings.seite1
            End Try
            Try

                seite2 = My.Settings.seite2.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite2 = My.Settings.seite2
            End Try
            Try

                seite3 = My.Settings.seite3.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite3 = My.Settings.seite3
            End Try
            Try

                seite4 = My.Settings.seite4.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite4 = My.Settings.seite4

            End Try
            Try

                seite5 = My.Settings.seite5.Replace(Environment.NewLine, "")
            Catch ex As Exception

                seite5 = My.Settings.seite5
            End Try
            Try

                seite6 = My.Settings.seite6.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite6 = My.Settings.seite6
            End Try
            Try

                seite7 = My.Settings.seite7.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite7 = My.Settings.seite7
            End Try
            Try

                seite8 = My.Settings.seite8.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite8 = My.Settings.seite8
            End Try
            Try

                seite9 = My.Settings.seite9.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite9 = My.Settings.seite9
            End Try
            Try

                seite10 = My.Settings.seite10.Replace(Environment.NewLine, "")
            Catch ex As Exception
                seite10 = My.Settings.seite10
            End Try
            browser = My.Settings.browser
            betafunktionen = My.Settings.betafunktionen
            fehlermeldungenanzeigen = My.Settings.fehlermeldungenanzeigen
            startnummer = My.Settings.startnummer

            Dim config As String = Passworte & Environment.NewLine & farbe1 & Environment.NewLine & Fälle & Environment.NewLine & pswadmin & Environment.NewLine & pswlisten & Environment.NewLine & pswexit & Environment.NewLine & wertersetzt & Environment.NewLine & ersterstart & Environment.NewLine & statusneu & Environment.NewLine & aktiviert & Environment.NewLine

            config = config & aktivierungsdatum & Environment.NewLine & testversion & Environment.NewLine & testdatum & Environment.NewLine & regkey & Environment.NewLine & idnummerdatenbank & Environment.NewLine & bilderplus & Environment.NewLine & "textservice" & Environment.NewLine & "logdaten" & Environment.NewLine & bilderlight & Environment.NewLine & datenbankloggen & Environment.NewLine

            config = config & loglöschdatum & Environment.NewLine & programmname & Environment.NewLine & hashwertlistewagen & Environment.NewLine & hashwertlisteprodukt & Environment.NewLine & hashwertlistetiere & Environment.NewLine & hashwertliste1b & Environment.NewLine & hashwertliste1 & Environment.NewLine & manipulationprüfen & Environment.NewLine & hashwertstörungen & Environment.NewLine & hashwertliste2 & Environment.NewLine

            config = config & datenbankmanipuliert & Environment.NewLine & programmstartpsw & Environment.NewLine & nameliste1 & Environment.NewLine & nameliste2 & Environment.NewLine & sprache & Environment.NewLine & anderesprache & Environment.NewLine & logan & Environment.NewLine & "beschriftungdeutsch" & Environment.NewLine & "beschriftungenglisch" & Environment.NewLine & höhe & Environment.NewLine

            config = config & breite & Environment.NewLine & status & Environment.NewLine & fehlermeldungen & Environment.NewLine & autotagesauswahl & Environment.NewLine & quickende & Environment.NewLine & seite1 & Environment.NewLine & seite2 & Environment.NewLine & seite3 & Environment.NewLine & seite4 & Environment.NewLine & seite5 & Environment.NewLine

            config = config & seite6 & Environment.NewLine & seite7 & Environment.NewLine & seite8 & Environment.NewLine & seite9 & Environment.NewLine & seite10 & Environment.NewLine & browser & Environment.NewLine & betafunktionen & Environment.NewLine & fehlermeldungenanzeigen & Environment.NewLine & startnummer & Environment.NewLine & "-----ende Daten 1 -----" & Environment.NewLine & version
            ' Lines end in CR LF on every system: the import splits at CR and drops the LF.
            config = config.Replace(Environment.NewLine, vbCrLf)


            If CheckBox21.Checked = True Then
                Dim writer20 As StreamWriter

                writer20 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "exportEinstellungen.txt", False, System.Text.Encoding.Default)

                writer20.Write(config)

                writer20.Close()
            End If

            Dim zähler As Integer = 0
            Dim durchläufe As Integer = 0
            Dim zeichenname, verschlüsselterstring As String
            verschlüsselterstring = ""


            Dim zeichenarray() As String
            ReDim zeichenarray(config.Length)

            For zähler = 0 To config.ToString.Length - 1
                zeichenarray(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray(zähler), 0), String)
                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer1 As StreamWriter

            writer1 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export1", False, System.Text.Encoding.Default)

            writer1.Write(verschlüsselterstring)

            writer1.Close()

            CheckBox11.Checked = True

            zähler = 0
            durchläufe = 0
            verschlüsselterstring = ""


            config = My.Settings.textservice
            Dim zeichenarray1() As String
            ReDim zeichenarray1(config.Length)


            For zähler = 0 To config.ToString.Length - 1
                zeichenarray1(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray1(zähler), 0), String)

                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer2 As StreamWriter

            writer2 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export2", False, System.Text.Encoding.Default)

            writer2.Write(verschlüsselterstring)

            writer2.Close()

            CheckBox16.Checked = True

            zähler = 0
            durchläufe = 0
            verschlüsselterstring = ""


            config = My.Settings.logdaten
            Dim zeichenarray2() As String
            ReDim zeichenarray2(config.Length)


            For zähler = 0 To config.ToString.Length - 1
                zeichenarray2(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray2(zähler), 0), String)

                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer3 As StreamWriter

            writer3 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export3", False, System.Text.Encoding.Default)

            writer3.Write(verschlüsselterstring)

            writer3.Close()

            CheckBox13.Checked = True

            zähler = 0
            durchläufe = 0
            verschlüsselterstring = ""


            config = My.Settings.beschriftungdeutsch
            Dim zeichenarray3() As String
            ReDim zeichenarray3(config.Length)


            For zähler = 0 To config.ToString.Length - 1
                zeichenarray3(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray3(zähler), 0), String)
                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer4 As StreamWriter

            writer4 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export4", False, System.Text.Encoding.Default)

            writer4.Write(verschlüsselterstring)

            writer4.Close()

            CheckBox14.Checked = True

            zähler = 0
            durchläufe = 0
            verschlüsselterstring = ""


            config = My.Settings.beschriftungenglisch
            Dim zeichenarray4() As String
            ReDim zeichenarray4(config.Length)


            For zähler = 0 To config.ToString.Length - 1
                zeichenarray4(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray4(zähler), 0), String)
                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer5 As StreamWriter

            writer5 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export5", False, System.Text.Encoding.Default)

            writer5.Write(verschlüsselterstring)

            writer5.Close()

            CheckBox15.Checked = True

            zähler = 0
            durchläufe = 0
            verschlüsselterstring = ""


            config = My.Settings.fehlermeldungen
            Dim zeichenarray5() As String
            ReDim zeichenarray5(config.Length)


            For zähler = 0 To config.ToString.Length - 1
                zeichenarray5(zähler) = config.Substring(durchläufe, 1)
                durchläufe = durchläufe + 1
            Next

            For zähler = 0 To config.Length - 1
                zeichenname = CType(Char.ConvertToUtf32(zeichenarray5(zähler), 0), String)
                zeichenname = CType(CInt(zeichenname + schlüssel), String)

                If zeichenname.Length = 1 Then
                    zeichenname = "000" & zeichenname
                End If
                If zeichenname.Length = 2 Then
                    zeichenname = "00" & zeichenname
                End If

                If zeichenname.Length = 3 Then
                    zeichenname = "0" & zeichenname
                End If

                verschlüsselterstring = verschlüsselterstring & zeichenname.ToString

            Next
            Dim writer6 As StreamWriter

            writer6 = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\" & "export6", False, System.Text.Encoding.Default)

            writer6.Write(verschlüsselterstring)

            writer6.Close()

            CheckBox12.Checked = True

            Label21.Visible = True
        Catch ex As Exception

            MsgBox("Fehler beim Erstellen der Datei!" & Environment.NewLine & ex.Message, MsgBoxStyle.Exclamation)


        End Try
    End Sub

    '######Ende export##########################
End Class
