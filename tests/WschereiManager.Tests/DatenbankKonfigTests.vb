Imports System.Text

''' <summary>
''' Database search and captions, configuration, machines, settings export/import, file conversion
''' and the fingerprints after the program's own writes.
''' </summary>
Public Class DatenbankKonfigTests
    Implements IDisposable

    Private ReadOnly Property Einstellungen As Wäscherei_Manager.My.MySettings
        Get
            Return Wäscherei_Manager.My.MySettings.Default
        End Get
    End Property

    ''' <summary>A config.txt of test folders, written and loaded by the program's own writer.</summary>
    Private Sub KonfigAnlegen()
        KonfigSchreiben(Sub(f)
                            f.dateipfadposten = App & "\postenliste\"
                            f.dateipfadstoerungen = App & "\stoerungen\"
                            f.dateipfadpostenpowertrans = App & "\konfigtest\ProcFile.bak"
                            f.dateipfadfehlerpowertrans = App & "\konfigtest\errFile.bak"
                            f.dateipfadwagenliste = App & "\konfigtest\wagenliste\"
                            f.dateipfadwartungsdaten = App & "\wartungsdaten\"
                            f.dateipfadinfomeldungen = "Wäscherei Manager beta,360,0,true,true,0,0,false,DateipfadHTML-Datei,Dateipfad-js-Datei,false,60000,false,-4144960,-4144960,-16564996,test17,test18,test19,test20,"
                            f.pswexit = "" : f.kundennamen = "Kunde1,Kunde2" : f.farbekunden = "0,0"
                            f.datenbankbeschriftung = "datenbanktest~Bezeichnung:_____,Maschine:___,Hersteller:___,Artikelnummer:_,Preis:___,Pos.Nr. :___,Gerät/Ersatzt.:___,Typen Nr.:___,Elektrisch/Mechanisch:,Kommentar:,ID-Nummer:___~bezeichnung.kvdb,maschine.kvdb,hersteller.kvdb,artikelnummer.kvdb,preis.kvdb,kategorie1.kvdb,kategorie2.kvdb,kategorie3.kvdb,kategorie4.kvdb,kommentar.kvdb,link.kvdb~box1.filter,box2,box3,box4,box5,box6,box7,box8,box9"
                            f.backupeinstellungen = "False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False,False," & App & "\konfigtest\backup,False"
                            f.reservevariable3 = "" : f.nameliste1 = "Liste 1" : f.produktnamen = "Produkt1" : f.farbenprodukte = "0"
                            f.beschriftungliste2 = "B1" : f.farbenliste2 = "0"
                            f.reservevariable6 = "" : f.reservevariable7 = "" : f.reservevariable8 = "" : f.reservevariable9 = "" : f.datenbankbeschriftung0 = ""
                        End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    Private Sub OrdnerLeeren(ordner As String)
        If Directory.Exists(ordner) Then Directory.Delete(ordner, True)
        Directory.CreateDirectory(ordner)
    End Sub

    <Fact>
    Sub ZweiDatensätzeEingebenUndSuchen()
        KonfigAnlegen()
        OrdnerLeeren(App & "/datenbanktest")
        Einstellungen.idnummerdatenbank = 0
        Einstellungen.datenbankloggen = False
        Dim db = Forms.Datenbank
        db.Show()
        db.ToolStripMenuItem1.PerformClick()
        db.CheckBox10.Checked = False
        db.CheckBoxspeichern.Checked = True
        db.TextBox1.Text = "Filter" : db.TextBox2.Text = "Mangel" : db.TextBox11.Text = "handbuch.pdf"
        db.Button1.PerformClick()
        db.TextBox1.Text = "Filterpumpe" : db.TextBox2.Text = "Trockner"
        db.Button1.PerformClick()
        db.Close()

        Dim s = Forms.Datenbank_suchen
        s.Show()
        Assert.Equal("Bezeichnung:", s.ComboBoxFeld.Text)
        Assert.Contains("filter", s.ComboBoxText.Items.Cast(Of String))
        s.ComboBoxText.Text = "FILTER"
        s.ButtonSuchen.PerformClick()
        Assert.Equal({"1", "2"}, s.ListBoxID.Items.Cast(Of String))
        Assert.Contains("Maschine: mangel", s.TextBoxErgebnis.Text)
        Assert.Contains("Link: handbuch.pdf", s.TextBoxErgebnis.Text)
        Assert.Contains("Maschine: trockner", s.TextBoxErgebnis.Text)

        s.ComboBoxFeld.SelectedIndex = 1
        s.ComboBoxText.Text = "trock"
        s.ButtonSuchen.PerformClick()
        Assert.Equal({"2"}, s.ListBoxID.Items.Cast(Of String))
        s.ListBoxID.SelectedIndex = 0
        Assert.Equal({"Kein Link vorhanden!"}, MitMeldungen(Sub() s.ButtonLink.PerformClick()))

        s.ComboBoxText.Text = "Waschmaschine"
        s.ButtonSuchen.PerformClick()
        Assert.Empty(s.ListBoxID.Items)
        Assert.Equal("Keine Daten gefunden.", s.TextBoxErgebnis.Text)
        s.Close()
    End Sub

    <Fact>
    Sub BeschriftungenÄndernUndInDatenbankSehen()
        KonfigAnlegen()
        Dim e = Forms.Datenbank_einstellungen
        e.Show()
        Assert.Equal("Bezeichnung:_____", e.TextBox1.Text)
        e.TextBox1.Text = "Teilname:"
        e.TextBox2.Text = "Maschine, Typ"
        e.TextBox11.Text = "Nummer:"
        MitMeldungen(Sub() e.ButtonSpeichern.PerformClick())
        e.Close()

        Dim teile = File.ReadAllLines(App & "/config.txt", Encoding.Default)(11).Split("~"c)
        Assert.Equal("datenbanktest", teile(0))
        Assert.StartsWith("Teilname:,Maschine; Typ,Hersteller:___,", teile(1))
        Assert.EndsWith(",Nummer:", teile(1))
        Assert.StartsWith("bezeichnung.kvdb,", teile(2))
        Assert.Equal("box1.filter,box2,box3,box4,box5,box6,box7,box8,box9", teile(3))

        Dim db = Forms.Datenbank
        db.Show()
        db.ToolStripMenuItem1.PerformClick()
        Assert.Equal("Teilname:", db.Label1.Text)
        Assert.Equal("Maschine; Typ", db.Label2.Text)
        Assert.Equal("Nummer:", db.Label7.Text)
        db.Close()
    End Sub

    <Fact>
    Sub KonfigurationÄndernUndNachDemLadenSehen()
        KonfigAnlegen()
        Dim k = Forms.Konfiguration
        k.Show()
        Assert.Equal(App & "\konfigtest\ProcFile.bak", k.TextBoxPostenExport.Text)
        Assert.Equal(360D, k.NumericUpDownX.Value)
        k.TextBoxWagenliste.Text = App & "\konfigtest\wagen"
        k.TextBoxTitel.Text = "Wäscherei, Halle 2"
        k.NumericUpDownX.Value = 123
        k.CheckBoxControlBox.Checked = False
        MitMeldungen(Sub() k.ButtonSpeichern.PerformClick())
        k.Close()

        Dim zeilen = File.ReadAllLines(App & "/config.txt", Encoding.Default)
        Assert.Equal(24, zeilen.Length)
        Assert.Equal(App & "\konfigtest\wagen\", zeilen(4))
        Assert.Equal("Wäscherei; Halle 2,123,0,True,False,0,0,False,DateipfadHTML-Datei,Dateipfad-js-Datei,False,60000,False,-4144960", String.Join(",", zeilen(6).Split(","c).Take(14)))
        ' Read back by funktionconfigladen.
        Assert.Equal(App & "\konfigtest\wagen\", Forms.Form1.dateipfadwagenliste)
        Assert.Equal("123", Forms.Form1.startpositionx)
        Assert.False(Forms.Form1.ControlBox)
    End Sub

    <Fact>
    Sub DatensicherungAusKonfigurationÖffnen()
        KonfigAnlegen()
        Dim k = Forms.Konfiguration
        k.Show()
        k.ButtonBackup.PerformClick()
        Assert.True(Forms.backup.Visible)
        Assert.Equal(Forms.Form1.beschriftungstext(71), Forms.backup.Text)
        Forms.backup.Close()
        k.Close()
    End Sub

    <Fact>
    Sub MaschinenAnlegenLöschenUndInWartungsdatenSehen()
        KonfigAnlegen()
        Dim ordner = App & "/wartungsdaten"
        OrdnerLeeren(ordner)
        Einstellungen.manipulationprüfen = True
        Einstellungen.hashwertpswlöschen = CStr("".GetHashCode)

        Dim n = Forms.NeueMaschine
        n.Show()
        Assert.Equal("Wartung", n.TextBoxAuswahl1.Text)
        n.TextBoxName.Text = "Mangel"
        n.TextBoxListe1.Text = "Filter.Walze"
        Assert.Equal({"Maschine Mangel angelegt!"}, MitMeldungen(Sub() n.ButtonSpeichern.PerformClick()))
        n.TextBoxName.Text = "Trockner"
        MitMeldungen(Sub() n.ButtonSpeichern.PerformClick())
        n.TextBoxName.Text = "Mangel"
        Assert.Equal({"Die Maschine Mangel ist schon vorhanden!"}, MitMeldungen(Sub() n.ButtonSpeichern.PerformClick()))
        n.TextBoxName.Text = ""
        Assert.Equal({"Bitte einen Namen für die Maschine eingeben!"}, MitMeldungen(Sub() n.ButtonSpeichern.PerformClick()))
        n.Close()
        Dim zeilen = File.ReadAllLines(ordner & "/indexmaschinen.txt", Encoding.Default)
        Assert.Equal(2, zeilen.Length)
        Assert.Equal(25, zeilen(0).Split(","c).Length)
        File.WriteAllText(ordner & "/Trockner.txt", "01.01.2024   - 10:00:00,True," & vbLf)

        ' The program opens the delete window after the password window.
        Dim p = Forms.PasswortMaschineLöschen
        p.Show()
        p.Button2.PerformClick()
        Dim l = Forms.maschinelöschen
        Assert.True(l.Visible)
        l.ListBoxMaschine.SelectedItem = "Trockner"
        MitMeldungen(Sub() l.ButtonLöschen.PerformClick(), DialogResult.Yes)
        Assert.Equal({"Mangel"}, l.ListBoxMaschine.Items.Cast(Of String))
        Assert.False(File.Exists(ordner & "/Trockner.txt"))
        l.Close()

        ' Form1's clock sets the date Wartungsdaten shows.
        Forms.Form1.DMJ = Today
        Dim w = Forms.Wartungsdaten
        w.Show()
        w.Button1.PerformClick()
        Assert.NotEqual(System.Drawing.Color.Red, w.BackColor)
        Assert.Equal({"Mangel"}, w.ListBoxMaschine.Items.Cast(Of String))
        w.ListBoxMaschine.SelectedIndex = 0
        Assert.Equal("Wartung", w.RadioButtonWartung.Text)
        Assert.Equal({"Filter", "Walze"}, w.ComboBox1.Items.Cast(Of String))
        w.Close()
        Einstellungen.manipulationprüfen = False
    End Sub

    <Fact>
    Sub EinstellungenExportierenUndImportieren()
        Einstellungen.nameliste2 = "Liste Zwei"
        Einstellungen.sprache = "deutsch"
        Dim d = Forms.datenimportieren
        d.Show()
        d.TextBoxSchlüssel.Text = "321"
        Assert.Empty(MitMeldungen(Sub() d.ButtonExport.PerformClick()))
        ' The first character of the export is that of the password hash line (lines end in CR LF), shifted by the key.
        Dim export1 = File.ReadAllText(App & "/export1")
        Assert.Equal(AscW((Einstellungen.hashwertpasswörter & vbCrLf)(0)) + 321, CInt(export1.Substring(0, 4)))

        Einstellungen.nameliste2 = "anders"
        Einstellungen.sprache = "englisch"
        Assert.Empty(MitMeldungen(Sub() d.ButtonImport.PerformClick()))
        Assert.Equal("Import beendet.", d.LabelStatus.Text)
        Assert.Equal("Liste Zwei", Einstellungen.nameliste2)
        Assert.Equal("deutsch", Einstellungen.sprache)
        d.Close()
    End Sub

    <Fact>
    Sub ExportdateiKonvertieren()
        Dim ordner = App & "/konvertieren"
        OrdnerLeeren(ordner)
        File.WriteAllText(ordner & "/ProcFile.bak", "0000000001" & "01.02.24 08:15 01.02.24 09:00 17" & " Kochw" & ChrW(195) & ChrW(164) & "sche 60 Grad" & vbLf, Encoding.Default)
        File.WriteAllText(ordner & "/errFile.bak", "0000000002" & "01.02.24 08:15 E 042" & " T" & ChrW(195) & ChrW(188) & "r offen" & vbLf, Encoding.Default)
        File.WriteAllText(ordner & "/kurz.bak", "0000000003 zu kurz" & vbLf, Encoding.Default)
        File.WriteAllText(ordner & "/posten.txt", "alt" & Environment.NewLine, Encoding.Default)

        Dim k = Forms.Dateikonvertieren
        k.Show()
        k.RadioButtonPosten.Checked = True
        k.TextBoxQuelle.Text = ordner & "/ProcFile.bak"
        k.TextBoxZiel.Text = ordner & "/posten.txt"
        Assert.Equal({"Datei konvertiert: " & ordner & "/posten.txt"}, MitMeldungen(Sub() k.ButtonKonvertieren.PerformClick()))
        Assert.Equal({"alt", "01.02.24,08:15,01.02.24,09:00,17 Kochwäsche 60 Grad"}, File.ReadAllLines(ordner & "/posten.txt", Encoding.Default))

        k.RadioButtonStörungen.Checked = True
        k.TextBoxQuelle.Text = ordner & "/errFile.bak"
        k.TextBoxZiel.Text = ordner & "/stoerungen.txt"
        MitMeldungen(Sub() k.ButtonKonvertieren.PerformClick())
        Assert.Equal({"01.02.24,08:15,E,042 Tür offen"}, File.ReadAllLines(ordner & "/stoerungen.txt", Encoding.Default))

        k.TextBoxQuelle.Text = ordner & "/kurz.bak"
        Assert.StartsWith("Fehler beim Konvertieren der Datei!", MitMeldungen(Sub() k.ButtonKonvertieren.PerformClick())(0))
        Assert.Single(File.ReadAllLines(ordner & "/stoerungen.txt", Encoding.Default))
        k.Close()
    End Sub

    <Fact>
    Sub ArchivierteListenGeltenNichtAlsManipuliert()
        KonfigAnlegen()
        ' The week files are named by the culture's short date, as in the program's German use.
        Using New DeutscheKultur
            Dim montag = Today.AddDays(1 - Today.DayOfWeek)
            Dim woche = montag & "bis" & montag.AddDays(6) & ".txt"
            Dim jahr = Today.Year
            Dim wagen = App & "/konfigtest/wagenliste/"
            OrdnerLeeren(wagen)
            OrdnerLeeren(App & "/liste1")
            File.WriteAllText(App & "/liste1/" & woche, montag & ",1,2," & vbLf)
            Einstellungen.hashwertlisteprodukt = "alt"
            Einstellungen.hashwertlistewagen = "alt"

            Dim f = Forms.Form1
            f.kopiewochenliste = True
            f.wochenlistenkopieren()
            ' The cart list has no year file yet, so the check of liste1 must look at its own file.
            Assert.False(File.Exists(wagen & jahr & ".txt"))
            Dim l = Forms.liste1
            l.prüfemanipulation()
            Assert.NotEqual(System.Drawing.Color.Red, l.BackColor)
            File.AppendAllText(App & "/liste1/" & jahr & ".txt", "manipuliert" & vbLf)
            l.prüfemanipulation()
            Assert.Equal(System.Drawing.Color.Red, l.BackColor)
            Forms.liste1 = Nothing

            File.WriteAllText(wagen & woche, montag & ",3,4," & vbLf)
            f.kopiewochenliste = True
            f.wochenlistenkopieren()
            Dim w = Forms.wäschewagenliste
            w.prüfemanipulation()
            Assert.NotEqual(System.Drawing.Color.Red, w.BackColor)
            Forms.wäschewagenliste = Nothing
        End Using
    End Sub
End Class
