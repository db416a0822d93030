Imports System.Reflection

''' <summary>
''' The existing windows of the manager: maintenance, database entry, batch columns, backup
''' settings, note and salary calculator.
''' </summary>
Public Class FensterTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    ''' <summary>Writes config.txt with the test folders and the given fields, and loads it.</summary>
    Private Sub Einrichten(Optional felder As Action = Nothing)
        KonfigSchreiben(Sub(f)
                            f.dateipfadwartungsdaten = App & "\wartungsdaten\"
                            f.datenbankbeschriftung = "datenbank~Bezeichnung:_____,Maschine:___,Hersteller:___,Artikelnummer:_,Preis:___,Pos.Nr. :___,Gerät/Ersatzt.:____,Typen Nr.:___,Elektrisch/Mechanisch:,Kommentar:,ID-Nummer:_______~bezeichnung.kvdb,maschine.kvdb,hersteller.kvdb,artikelnummer.kvdb,preis.kvdb,kategorie1.kvdb,kategorie2.kvdb,kategorie3.kvdb,kategorie4.kvdb,kommentar.kvdb,link.kvdb~box1.bezeichnung,box2,box3,box4,box5,box6,box7,box8,box9"
                            f.backupeinstellungen = "False,False,True,False,False,False,True,False,False,False,True,False,False,False,True,False,True,True," & App & "\sicherung,True"
                            f.dateipfadconfig = App
                            f.DMJ = CStr(Today)
                            If felder IsNot Nothing Then felder()
                        End Sub)
    End Sub

    Private Sub Taste(c As Control, k As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    Private Function Zeilen(datei As String) As String()
        Return IO.File.ReadAllLines(datei, Text.Encoding.Default)
    End Function

    Private Function Maschine(name As String, titel As String, liste As String) As String
        Return name & "," & titel & ",W,R,G,N,Rep,P,I,Nacharbeit,n1,n2,n3,n4,n5,n6,n7,Arbeiten," & liste & ",,,,,,"
    End Function

    <Fact>
    Public Sub WartungsdatenMaschinenEinträgeUndAktualisieren()
        Wäscherei_Manager.My.Settings.manipulationprüfen = False
        Einrichten()
        Dim ordner = App & "\wartungsdaten\"
        IO.File.WriteAllLines(ordner & "indexmaschinen.txt", {Maschine("Waschstraße", "Kategorie A", "Filter.Pumpe"), Maschine("Trockner", "Kategorie B", "Sieb")}, Text.Encoding.Default)
        IO.File.Delete(ordner & "Waschstraße.txt")
        IO.File.Delete(ordner & "Trockner.txt")

        Forms.Form1.ToolStripMenuItem9.PerformClick()
        With Forms.Wartungsdaten
            Assert.True(.Visible)
            Assert.Equal({"Waschstraße", "Trockner"}, .ListBoxMaschine.Items.Cast(Of String))
            Assert.Equal("2", .Label3.Text)

            .ListBoxMaschine.SelectedIndex = 0
            Assert.Equal("Kategorie A", .GroupBox1.Text)
            Assert.Equal({"Filter", "Pumpe"}, .ComboBox1.Items.Cast(Of String))
            .RadioButtonGereinigt.Checked = True
            .ComboBox1.SelectedIndex = 1
            .TextBox1.Text = "getauscht, neu"
            .TextBoxKommentar.Text = "a,b" & Environment.NewLine & "c\d"
            .TextBoxArbeiter.Text = "Hans, Max"
            Assert.Equal({"Daten von Waschstraße gespeichert!"}, MitMeldungen(Sub() .ButtonSpeichern.PerformClick()))

            .ListBoxMaschine.SelectedIndex = 1
            Assert.Equal("Kategorie B", .GroupBox1.Text)
            .RadioButtonY.Checked = True
            .TextBoxArbeiter.Text = "Eva"
            Assert.Equal({"Daten von Trockner gespeichert!"}, MitMeldungen(Sub() .ButtonSpeichern.PerformClick()))
            Dim zeile = Zeilen(ordner & "Trockner.txt").Single.Split(","c)
            Assert.Equal({"False", "False", "False", "False", "False", "False", "True"}, zeile.Skip(1).Take(7))
            Assert.Equal("Eva", zeile(24))

            ' The machine chosen again lists its entry by date; the entry fills the fields.
            .ListBoxMaschine.SelectedIndex = 0
            Assert.Equal(1, .ListBoxDatum.Items.Count)
            Assert.False(.RadioButtonGereinigt.Checked)
            .ListBoxDatum.SelectedIndex = 0
            Assert.True(.RadioButtonGereinigt.Checked)
            Assert.Equal("Pumpe", .ComboBox1.Text)
            Assert.Equal("getauscht; neu", .TextBox1.Text)
            Assert.Equal("a;b" & Environment.NewLine & "c/d", .TextBoxKommentar.Text)
            Assert.Equal("Hans; Max", .TextBoxArbeiter.Text)

            ' Aktualisieren reads the index again; then no machine is chosen and nothing is saved.
            IO.File.AppendAllText(ordner & "indexmaschinen.txt", Maschine("Mangel", "K", "x") & Environment.NewLine, Text.Encoding.Default)
            .Button1.PerformClick()
            Assert.Equal({"Waschstraße", "Trockner", "Mangel"}, .ListBoxMaschine.Items.Cast(Of String))
            Assert.Equal("3", .Label3.Text)
            Assert.Empty(MitMeldungen(Sub() .ButtonSpeichern.PerformClick()))
            Assert.Single(Zeilen(ordner & "Waschstraße.txt"))
            Assert.False(IO.File.Exists(ordner & "Mangel.txt"))
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub WartungsdatenÄndernZeigtZeilenUndGibtIndexFrei()
        Einrichten()
        Dim index = App & "\wartungsdaten\indexmaschinen.txt"
        IO.File.WriteAllLines(index, {Maschine("Mangel", "K", "x"), Maschine("Presse", "K", "y")}, Text.Encoding.Default)
        With Forms.wartungsdatenändern
            .Show()
            .ListBoxMaschine.SelectedIndex = 1
            Dim nl = Environment.NewLine
            Assert.Equal({"ALT: " & nl & Maschine("Mangel", "K", "x") & nl, "NEU: " & nl & Maschine("Presse", "K", "y") & nl}, MitMeldungen(Sub() .Button1.PerformClick()))
            ' The index is free again: it may be written to, and be gone.
            IO.File.AppendAllText(index, Maschine("Rolle", "K", "z"), Text.Encoding.Default)
            IO.File.Delete(index)
            Assert.Empty(MitMeldungen(Sub() .Button1.PerformClick()))
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub WartungsdatenEintragDrucken()
        Wäscherei_Manager.My.Settings.manipulationprüfen = False
        Einrichten()
        Dim ordner = App & "\wartungsdaten\"
        IO.File.WriteAllLines(ordner & "indexmaschinen.txt", {Maschine("Faltmaschine", "Kategorie C", "Walze")}, Text.Encoding.Default)
        IO.File.Delete(ordner & "Faltmaschine.txt")
        Forms.Form1.ToolStripMenuItem9.PerformClick()
        With Forms.Wartungsdaten
            ' The preview before any date is chosen.
            Assert.True(SeiteBedruckt(.PrintDocument1))
            .ListBoxMaschine.SelectedIndex = 0
            .TextBox1.Text = "neu bespannt"
            MitMeldungen(Sub() .ButtonSpeichern.PerformClick())
            .Button1.PerformClick()
            .ListBoxMaschine.SelectedIndex = 0
            .ListBoxDatum.SelectedIndex = 0
            Assert.Equal("neu bespannt", .TextBox1.Text)
            Assert.True(SeiteBedruckt(.PrintDocument1))
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub WartungsdatenMaschineLöschenNurMitPasswort()
        Wäscherei_Manager.My.Settings.manipulationprüfen = False
        Einrichten()
        Wäscherei_Manager.My.Settings.hashwertpswlöschen = CStr("geheim".GetHashCode)
        Forms.Form1.ToolStripMenuItem9.PerformClick()
        Forms.Wartungsdaten.MaschineLöschenToolStripMenuItem.PerformClick()
        With Forms.PasswortMaschineLöschen
            Assert.True(.Visible)
            .MaskedTextBox1.Text = "falsch"
            Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() .Button2.PerformClick()))
            ' Pause before Enter shows the hash of the entry first.
            Taste(.MaskedTextBox1, Keys.Pause)
            Assert.Equal({CStr("falsch".GetHashCode), "Passwort falsch !"}, MitMeldungen(Sub() Taste(.MaskedTextBox1, Keys.Enter)))
            Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() Taste(.MaskedTextBox1, Keys.Enter)))

            Wäscherei_Manager.My.Settings.hashwertpswlöschen = ""
            .MaskedTextBox1.Text = "geheim"
            Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() .Button2.PerformClick()))
            Assert.False(Application.OpenForms.OfType(Of maschinelöschen).Any)

            Wäscherei_Manager.My.Settings.hashwertpswlöschen = CStr("geheim".GetHashCode)
            Assert.DoesNotContain("Passwort falsch !", MitMeldungen(Sub() .Button2.PerformClick()))
            Assert.False(.Visible)
        End With
        Assert.True(Forms.maschinelöschen.Visible)
        Forms.maschinelöschen.Close()
        Forms.Wartungsdaten.Close()
    End Sub

    <Fact>
    Public Sub DatenbankDatensätzeVorschlagslistenUndNeueId()
        Einrichten()
        Dim ordner = App & "\datenbank\"
        IO.Directory.CreateDirectory(ordner)
        For Each f In IO.Directory.GetFiles(ordner, "*.kvdb")
            IO.File.Delete(f)
        Next
        Dim sicherung = App & "\sicherung\configurationsdateien"
        If IO.Directory.Exists(sicherung) Then IO.Directory.Delete(sicherung, True)
        Wäscherei_Manager.My.Settings.idnummerdatenbank = 40
        Wäscherei_Manager.My.Settings.datenbankloggen = False

        Forms.Form1.ToolStripMenuItem23.PerformClick()
        With Forms.Datenbank
            Assert.Equal("41", .TextBox7.Text)
            Assert.Equal("40", .ToolStripTextBox1.Text)
            Assert.Equal("Bezeichnung:", .Label1.Text)
            Assert.Equal("ID-Nummer:_______", .Label7.Text)

            ' First record: empty fields write nothing; the ticked field joins its list.
            .TextBox1.Text = "Filter#1"
            .TextBox4.Text = "A-100"
            .TextBoxKommentar.Text = "Zeile\1" & Environment.NewLine & "Zeile 2"
            .CheckBox1.Checked = True
            MitMeldungen(Sub() .Button1.PerformClick())
            Assert.Equal({"41#filter_1"}, Zeilen(ordner & "bezeichnung.kvdb"))
            Assert.Equal({"41#a-100"}, Zeilen(ordner & "artikelnummer.kvdb"))
            Assert.Equal({"41#Zeile/1\Zeile 2"}, Zeilen(ordner & "kommentar.kvdb"))
            Assert.False(IO.File.Exists(ordner & "maschine.kvdb"))
            Assert.Equal(41, Wäscherei_Manager.My.Settings.idnummerdatenbank)
            Assert.Equal("42", .TextBox7.Text)
            Assert.True(.Labelgespeichert.Visible)
            Assert.Equal("box1.bezeichnung.Filter#1,box2,box3,box4,box5,box6,box7,box8,box9", Forms.Form1.datenbankcomboboxen)
            Assert.EndsWith("~box1.bezeichnung.Filter#1,box2,box3,box4,box5,box6,box7,box8,box9", Zeilen(App & "\config.txt")(11))
            Assert.True(IO.File.Exists(sicherung & "\config" & Forms.Form1.configidnummer & ".txt"))

            ' Second record: all lists ticked, fields cleared after saving, logged.
            .CheckBoxspeichern.Checked = True
            .CheckBox10.Checked = True
            Assert.True(.CheckBox9.Checked AndAlso .CheckBox5.Checked)
            .CheckBox11.Checked = True
            Assert.True(Wäscherei_Manager.My.Settings.datenbankloggen)
            .TextBox1.Text = "Pumpe"
            .TextBox2.Text = "WM 2"
            .TextBox5.Text = "12,50"
            MitMeldungen(Sub() .Button1.PerformClick())
            Assert.Equal({"41#filter_1", "42#pumpe"}, Zeilen(ordner & "bezeichnung.kvdb"))
            Assert.Equal({"42#wm 2"}, Zeilen(ordner & "maschine.kvdb"))
            Assert.Equal({"41#a-100", "42#a-100"}, Zeilen(ordner & "artikelnummer.kvdb"))
            Assert.Equal({"42#12,50"}, Zeilen(ordner & "preis.kvdb"))
            Assert.Equal("box1.bezeichnung.Filter#1.Pumpe,box2.WM 2,box3.,box4.A-100,box5.12;50,box6.,box7.,box8.,box9.", Forms.Form1.datenbankcomboboxen)
            Assert.Equal("", .TextBox1.Text)
            Assert.Equal("43", .TextBox7.Text)
            Assert.Contains("id-Nummer:,42,", Forms.Form1.datensatzlogdatei)
            .CheckBox10.Checked = False
            Assert.False(.CheckBox1.Checked OrElse .CheckBox9.Checked)

            ' A new ID is used from the next record on; text that is no number is refused.
            .ToolStripTextBox1.Text = "hundert"
            Assert.StartsWith("Falsche Eingabe!", MitMeldungen(Sub() .SpeichernToolStripMenuItem.PerformClick()).Single)
            Assert.Equal(42, Wäscherei_Manager.My.Settings.idnummerdatenbank)
            .ToolStripTextBox1.Text = "100"
            .SpeichernToolStripMenuItem.PerformClick()
            Assert.Equal(100, Wäscherei_Manager.My.Settings.idnummerdatenbank)
            Assert.Equal("101", .TextBox7.Text)
            .TextBox1.Text = "Sieb"
            MitMeldungen(Sub() .Button1.PerformClick())
            Assert.Equal("101#sieb", Zeilen(ordner & "bezeichnung.kvdb").Last)
            .ToolStripMenuItem1.PerformClick()
            Assert.Equal("102", .TextBox7.Text)

            ' Info icons share one box; a click on it hides it.
            Klick(.PictureBox5)
            Assert.True(.TextBoxInfo.Visible)
            Assert.StartsWith("Die ID-Nummer legt das Programm selbst fest", .TextBoxInfo.Text)
            Klick(.PictureBox7)
            Assert.StartsWith("Geben Sie hier den Maschinennamen ein.", .TextBoxInfo.Text)
            Klick(.TextBoxInfo)
            Assert.False(.TextBoxInfo.Visible)
            .CheckBox11.Checked = False
            Assert.False(Wäscherei_Manager.My.Settings.datenbankloggen)
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub FelderPostenSpaltennamenUndVorlagen()
        Dim init = App & "\postenliste\init.txt"
        IO.Directory.CreateDirectory(App & "\postenliste")
        Dim vorher As Byte() = If(IO.File.Exists(init), IO.File.ReadAllBytes(init), Nothing)
        Try
            Dim namen = Enumerable.Range(1, 77).Select(Function(i) "Spalte " & i).ToArray
            IO.File.WriteAllLines(init, {String.Join(",", namen) & ",", "Alle" & String.Concat(Enumerable.Repeat(",True", 77)) & ","}, Text.Encoding.Default)
            With Forms.FelderPosten
                .Show()
                Assert.Equal("Spalte 1", .CheckBox1.Text)
                Assert.Equal("Spalte 40", .CheckBox40.Text)
                Assert.Equal("Spalte 77", .CheckBox77.Text)
                Assert.False(.Label1.Visible)

                .TextBox1.Text = "Kurz"
                .CheckBox1.Checked = True
                .CheckBox77.Checked = True
                .Button1.PerformClick()
                .TextBox1.Text = "Mitte"
                .CheckBox1.Checked = False
                .CheckBox40.Checked = True
                .Button1.PerformClick()
                Assert.True(.Label1.Visible)
                .Close()
            End With
            Dim z = Zeilen(init)
            Assert.Equal(4, z.Length)
            Dim kurz = z(2).Split(","c)
            Assert.Equal(79, kurz.Length)
            Assert.Equal({"Kurz", "True", "False"}, kurz.Take(3))
            Assert.Equal({"True", ""}, kurz.Skip(77))
            Assert.Equal(2, kurz.Count(Function(f) f = "True"))
            Dim mitte = z(3).Split(","c)
            Assert.Equal({"Mitte", "False"}, mitte.Take(2))
            Assert.Equal("True", mitte(40))
            Assert.Equal(2, mitte.Count(Function(f) f = "True"))

            ' Without init.txt the boxes keep their own names.
            IO.File.Delete(init)
            Forms.FelderPosten.Show()
            Assert.Equal("CheckBox1", Forms.FelderPosten.CheckBox1.Text)
            Forms.FelderPosten.Close()
        Finally
            If vorher IsNot Nothing Then IO.File.WriteAllBytes(init, vorher)
        End Try
    End Sub

    <Fact>
    Public Sub BackupZeigtFelderUndSpeichertNeuenOrdner()
        Dim felder1 = "True,True,False,False,False,False,False,True,True,False,True,False,False,True,False,False,False,True," & App & "\sicherung\,False"
        Dim felder2 = "False,False,False,True,True,False,True,False,False,True,False,False,True,False,False,True,True,False," & App & "\sicherung\,True"
        For Each felder In {felder1, felder2}
            Einrichten(Sub() Forms.Form1.backupeinstellungen = felder)
            With Forms.backup
                .Show()
                Dim gezeigt = { .CheckBox1, .RadioButton1, .RadioButton2, .RadioButton3, .CheckBox2, .RadioButton4, .RadioButton5, .RadioButton6,
                    .CheckBox3, .RadioButton7, .RadioButton8, .RadioButton9, .CheckBox4, .RadioButton10, .RadioButton11, .RadioButton12, .CheckBox5, .CheckBox6}.
                    Select(Function(c) CStr(CType(c, Object).Checked)).Concat({ .neuerdateipfad, CStr(.CheckBox7.Checked)})
                Assert.Equal(felder, String.Join(",", gezeigt))
                .Close()
            End With
        Next

        Dim t = Forms.Form1.beschriftungstext
        With Forms.backup
            .Show()
            Assert.Equal(t(71), .Text)
            Assert.Equal({t(72), t(73), t(74), t(75)}, { .RadioButton10.Text, .RadioButton11.Text, .RadioButton12.Text, .CheckBox4.Text})
            Assert.Equal({t(76), t(77), t(78)}, { .CheckBox5.Text, .CheckBox6.Text, .CheckBox7.Text})
            Assert.Equal({t(79), t(85)}, { .GroupBox1.Text, .GroupBox7.Text})
            Assert.Equal({t(87), t(60), t(86)}, { .Button1.Text, .Button2.Text, .Button3.Text})

            ' A new folder (as "Dateipfad ändern" sets it) is written as field 18 of line 13.
            Dim kopie = App & "\sicherung\configurationsdateien"
            If IO.Directory.Exists(kopie) Then IO.Directory.Delete(kopie, True)
            .neuerdateipfad = App & "\sicherung2\"
            .CheckBox1.Checked = True
            MitMeldungen(Sub() .speichern())
            Dim neu = felder2.Replace(App & "\sicherung\", App & "\sicherung2\")
            Assert.Equal("True" & neu.Substring(5), Zeilen(App & "\config.txt")(12))
            Assert.Equal(App & "\sicherung2\", Forms.Form1.ordnerbackup)
            Assert.True(.Label1.Visible)
            Assert.Single(IO.Directory.GetFiles(kopie, "config*.txt"))
            .Close()
        End With
    End Sub

    <Fact>
    Public Sub NotizLadenSpeichernSchriftUndVordergrund()
        Einrichten()
        Dim datei = App & "\notiz.txt"
        IO.File.WriteAllText(datei, "Einkauf" & Environment.NewLine & "Waschmittel", Text.Encoding.Default)
        Forms.Form1.ToolStripMenuItem3.PerformClick()
        With Forms.notiz
            Assert.True(.Visible)
            Assert.Equal("Einkauf" & Environment.NewLine & "Waschmittel", .RichTextBox1.Text.Replace(vbCr, "").Replace(vbLf, Environment.NewLine))
            .RichTextBox1.Text = "Erste Notiz"
            .SpeichernToolStripMenuItem.PerformClick()
            Assert.Equal("Erste Notiz", IO.File.ReadAllText(datei))

            .ToolStripMenuItem2.PerformClick()
            Assert.Equal("Arial", .RichTextBox1.Font.OriginalFontName)
            Assert.Equal(Drawing.FontStyle.Regular, .RichTextBox1.Font.Style)
            .MarletToolStripMenuItem.PerformClick()
            Assert.Equal("Marlett", .RichTextBox1.Font.OriginalFontName)
            Assert.Equal(Drawing.FontStyle.Bold, .RichTextBox1.Font.Style)
            Assert.Equal(2, .RichTextBox1.Font.GdiCharSet)

            Klick(.Label1)
            Assert.True(.TopMost)
            Assert.Equal(BorderStyle.Fixed3D, .Label1.BorderStyle)
            Klick(.Label2)
            Assert.False(.TopMost)
            Assert.Equal(BorderStyle.Fixed3D, .Label2.BorderStyle)
            Assert.Equal(BorderStyle.FixedSingle, .Label1.BorderStyle)

            .RichTextBox1.Text = "Zweite Notiz"
            .BeendenToolStripMenuItem.PerformClick()
            Assert.False(.Visible)
        End With
        Assert.Equal("Zweite Notiz", IO.File.ReadAllText(datei))

        ' Without the file the note opens empty.
        IO.File.Delete(datei)
        Forms.Form1.ToolStripMenuItem3.PerformClick()
        Assert.Equal("", Forms.notiz.RichTextBox1.Text)
        Forms.notiz.Close()
    End Sub

    <Fact>
    Public Sub GehaltRechnerRechnetMitAnteilen()
        Forms.Form1.ToolStripMenuItem2.PerformClick()
        Dim rechner = Application.OpenForms.OfType(Of GehaltRechner).Last
        For Each fall In {({"600", "2641", "18", "0"}, 18.69828), ({"480", "2000", "10", "2"}, 10.368)}
            rechner.TextBox1.Text = fall.Item1(0)
            rechner.TextBox2.Text = fall.Item1(1)
            rechner.TextBox3.Text = fall.Item1(2)
            rechner.TextBox3b.Text = fall.Item1(3)
            rechner.Button2.PerformClick()
            Assert.Equal(fall.Item2, CDbl(rechner.TextBox4.Text), 6)
            Assert.Equal(fall.Item2 / 7 * 4, CDbl(rechner.TextBox5.Text), 6)
            Assert.Equal(fall.Item2 / 7 * 3, CDbl(rechner.TextBox6.Text), 6)
        Next
        ' An empty field is reported; the last result stays.
        rechner.TextBox2.Text = ""
        Assert.StartsWith("Falsche Eingabe!", MitMeldungen(Sub() rechner.Button2.PerformClick()).Single)
        Assert.Equal(10.368, CDbl(rechner.TextBox4.Text), 6)
        rechner.Button1.PerformClick()
        Assert.False(rechner.Visible)
    End Sub
End Class
