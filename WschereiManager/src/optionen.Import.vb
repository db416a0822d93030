Partial Public Class optionen
    Inherits System.Windows.Forms.Form

    Private schlüssel As Integer

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        import()

    End Sub

    Sub import()



        Try
            If TextBox10.Text = "" Then
            Else
                schlüssel = TextBox10.Text
            End If
        Catch ex As Exception
            MsgBox("Fasche Eingabe!" & Environment.NewLine & "bitte geben Sie eine Zahl zwichen 100 und 999 ein.", MsgBoxStyle.Exclamation)

        End Try

        Dim betrunk As String = ""
        Dim text As String = ""


        Dim rdr As System.IO.StreamReader



        rdr = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export1", System.Text.Encoding.Default)
        text = rdr.ReadToEnd

        rdr.Close()

        Dim j As Integer = 0
        Dim i As Integer = 0
        For i = 0 To text.Length
            Try
                betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                j = j + 4
            Catch ex As Exception
                Exit For

            End Try

        Next
        Try

            ' Every line but the first starts with the LF of the CR LF before it: text values drop it.
            Dim werte As Array = betrunk.Split(vbCr)

            My.Settings.hashwertpasswörter = werte(0).ToString

            My.Settings.farbe1 = Color.FromArgb(werte(1))

            My.Settings.hashwertpswlöschen = werte(2).ToString.Substring(1)

            My.Settings.hashwertpswadmin = werte(3).ToString.Substring(1)

            My.Settings.hashwertpswlisten = werte(4).ToString.Substring(1)

            My.Settings.hashwertpswexit = werte(5).ToString.Substring(1)

            My.Settings.installdatum = CDate(werte(6))

            My.Settings.ersterstart = Convert.ToBoolean(werte(7))

            My.Settings.registriert = Convert.ToBoolean(werte(8))

            My.Settings.aktiviert = Convert.ToBoolean(werte(9))

            My.Settings.aktivierungsdatum = werte(10).ToString.Substring(1)

            My.Settings.testversion = Convert.ToBoolean(werte(11))

            My.Settings.testdatum = CDate(werte(12))

            My.Settings.regkey = werte(13).Substring(1)

            My.Settings.idnummerdatenbank = werte(14)

            My.Settings.bilderplus = Convert.ToBoolean(werte(15))


            My.Settings.bilderlight = Convert.ToBoolean(werte(18))

            My.Settings.datenbankloggen = Convert.ToBoolean(werte(19))

            My.Settings.loglöschdatum = CDate(werte(20))

            My.Settings.programmname = werte(21).ToString.Substring(1)

            My.Settings.hashwertlistewagen = werte(22).ToString.Substring(1)

            My.Settings.hashwertlisteprodukt = werte(23).ToString.Substring(1)

            My.Settings.hashwertlisteposten = werte(24).ToString.Substring(1)

            My.Settings.hashwertlistewartung = werte(25).ToString.Substring(1)

            My.Settings.hashwertdatenbank = werte(26).ToString.Substring(1)

            My.Settings.manipulationprüfen = Convert.ToBoolean(werte(27))

            My.Settings.hashwertstörungen = werte(28).ToString.Substring(1)

            My.Settings.hashwertliste2 = werte(29).ToString.Substring(1)

            My.Settings.datenbankmanipuliert = Convert.ToBoolean(werte(30))

            My.Settings.programmstartpsw = Convert.ToBoolean(werte(31))

            My.Settings.nameliste1 = werte(32).ToString.Substring(1)

            My.Settings.nameliste2 = werte(33).ToString.Substring(1)

            My.Settings.sprache = werte(34).ToString.Substring(1)

            My.Settings.anderesprache = Convert.ToBoolean(werte(35).ToString)

            My.Settings.logan = Convert.ToBoolean(werte(36).ToString)

            My.Settings.höhe = werte(39).ToString

            My.Settings.breite = werte(40).ToString

            My.Settings.status = Convert.ToBoolean(werte(41).ToString)


            My.Settings.autotagesauswahl = Convert.ToBoolean(werte(43).ToString)

            My.Settings.quickende = Convert.ToBoolean(werte(44).ToString)

            My.Settings.seite1 = werte(45).ToString.Substring(1)
            My.Settings.seite2 = werte(46).ToString.Substring(1)
            My.Settings.seite3 = werte(47).ToString.Substring(1)
            My.Settings.seite4 = werte(48).ToString.Substring(1)
            My.Settings.seite5 = werte(49).ToString.Substring(1)
            My.Settings.seite6 = werte(50).ToString.Substring(1)
            My.Settings.seite7 = werte(51).ToString.Substring(1)
            My.Settings.seite8 = werte(52).ToString.Substring(1)
            My.Settings.seite9 = werte(53).ToString.Substring(1)
            My.Settings.seite10 = werte(54).ToString.Substring(1)

            My.Settings.browser = Convert.ToBoolean(werte(55))
            My.Settings.betafunktionen = Convert.ToBoolean(werte(56))
            My.Settings.fehlermeldungenanzeigen = Convert.ToBoolean(werte(57))
            My.Settings.startnummer = werte(58).ToString


            Label23.Text = werte(60).ToString


            My.Settings.Save()

            CheckBox17.Checked = True

            betrunk = ""
            text = ""

            Dim rdr2 As System.IO.StreamReader

            rdr2 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export2", System.Text.Encoding.Default)
            text = rdr2.ReadToEnd

            rdr2.Close()

            j = 0
            i = 0
            For i = 0 To text.Length
                Try
                    betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                    j = j + 4
                Catch ex As Exception
                    Exit For

                End Try

            Next
            My.Settings.textservice = betrunk

            CheckBox18.Checked = True
            betrunk = ""
            text = ""

            Dim rdr3 As System.IO.StreamReader

            rdr3 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export3", System.Text.Encoding.Default)
            text = rdr3.ReadToEnd

            rdr3.Close()

            j = 0
            i = 0
            For i = 0 To text.Length
                Try
                    betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                    j = j + 4
                Catch ex As Exception
                    Exit For


                End Try

            Next
            My.Settings.logdaten = betrunk

            CheckBox19.Checked = True

            betrunk = ""
            text = ""

            Dim rdr4 As System.IO.StreamReader

            rdr4 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export4", System.Text.Encoding.Default)
            text = rdr4.ReadToEnd

            rdr4.Close()

            j = 0
            i = 0
            For i = 0 To text.Length
                Try
                    betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                    j = j + 4
                Catch ex As Exception
                    Exit For

                End Try

            Next
            My.Settings.beschriftungdeutsch = betrunk
            CheckBox20.Checked = True

            betrunk = ""
            text = ""

            Dim rdr5 As System.IO.StreamReader

            rdr5 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export5", System.Text.Encoding.Default)
            text = rdr5.ReadToEnd

            rdr5.Close()

            j = 0
            i = 0
            For i = 0 To text.Length
                Try
                    betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                    j = j + 4
                Catch ex As Exception
                    Exit For

                End Try

            Next
            My.Settings.beschriftungenglisch = betrunk
            CheckBox22.Checked = True

            betrunk = ""
            text = ""

            Dim rdr6 As System.IO.StreamReader

            rdr6 = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\export6", System.Text.Encoding.Default)
            text = rdr6.ReadToEnd

            rdr6.Close()

            j = 0
            i = 0
            For i = 0 To text.Length
                Try
                    betrunk = betrunk & Char.ConvertFromUtf32(CInt(text.Substring(j, 4)) - schlüssel)
                    j = j + 4
                Catch ex As Exception
                    Exit For

                End Try

            Next
            My.Settings.fehlermeldungen = betrunk
            CheckBox23.Checked = True

            Label22.Visible = True
        Catch ex As Exception
            MsgBox("Fehler beim Lesen der Konfigurationsdaten!" & Environment.NewLine & "Sollte das Programm Fehlfunktionen haben, stellen Sie die Einstellungen bitte zurück." & Environment.NewLine & "!! Achtung !! dabei geht die Aktivierung und die Registrierung verloren!", MsgBoxStyle.Exclamation)
        End Try

    End Sub


    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Panel1.Visible = True
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs)

    End Sub

End Class
