Imports System.Collections.Generic
Imports System.Drawing
Imports System.Linq
Imports System.Text

''' <summary>
''' Batch list and its presets, detergent stock, list settings, bookmarks and empty compartments.
''' </summary>
Public Class ListenFormsTests
    Implements IDisposable
    Private ReadOnly Einstellung As Wäscherei_Manager.My.MySettings = Wäscherei_Manager.My.MySettings.Default
    Private ReadOnly Kultur As New DeutscheKultur

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
        Kultur.Dispose()
    End Sub

    ''' <summary>A fresh config.txt and init.txt, as the first start writes them.</summary>
    Private Sub NeueKonfiguration()
        Einstellung.manipulationprüfen = False
        Einstellung.bilderplus = False
        KonfigSchreiben()
    End Sub

    ''' <summary>A record as kopierepostenausBAKordner leaves it: 7 weight, 4 batch no., 5 programme.</summary>
    Private Function Posten(uhrzeit As String, nummer As String, gewicht As String) As String
        Return "14.12.26," & uhrzeit & ",14.12.26,07:10," & nummer & ",12,3," & gewicht & ",5,1,Koch 60,Handtücher,4711"
    End Function

    Private Sub Schreiben(datei As String, ParamArray zeilen As String())
        File.WriteAllLines(datei, zeilen, Encoding.Default)
    End Sub

    ''' <summary>One number per product in a statistik.txt window, then speichern.</summary>
    Private Sub Eingeben(fenster As Form, ParamArray werte As String())
        fenster.Show()
        Dim felder = fenster.Controls("Panel1").Controls.OfType(Of TextBox)().ToList
        For i As Integer = 0 To werte.Length - 1
            felder(i).Text = werte(i)
        Next
        CType(fenster.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Postenliste_zeigt_die_Posten_mit_den_Spalten_der_Einstellung()
        NeueKonfiguration()
        Schreiben(App & "\postenliste\12.2026.txt", Posten("06:01", "1234", "25.5"), Posten("06:40", "1235", "0"), "")
        Dim liste = Forms.postenliste
        liste.Show()
        Assert.Contains("12.2026.txt", liste.ComboBox1.Items.Cast(Of String))
        Assert.DoesNotContain("init.txt", liste.ComboBox1.Items.Cast(Of String))
        Assert.Equal("Standart", liste.ComboBox2.Text)
        liste.ComboBox1.SelectedItem = "12.2026.txt"
        liste.Button1.PerformClick()
        ' Standart marks columns 0-5, 7, 8 and 10.
        Dim köpfe = liste.DataGridView1.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToList
        Assert.Equal(9, köpfe.Count)
        Assert.Equal("Datum (beladen)", köpfe(0))
        Assert.Equal("Gewicht", köpfe(6))
        Assert.Equal("Waschprogrammname", köpfe(8))
        Assert.Equal(2, liste.DataGridView1.Rows.Count)
        Assert.Equal("1235", liste.DataGridView1.Rows(1).Cells(4).Value)
        Assert.Equal("Koch 60", liste.DataGridView1.Rows(1).Cells(8).Value)
        liste.FelderToolStripMenuItem.PerformClick()
        Assert.True(Forms.FelderPosten.Visible)
        Forms.FelderPosten.Close()
        liste.Close()
    End Sub

    <Fact>
    Public Sub Voreinstellung_gespeichert_und_wieder_geloescht()
        NeueKonfiguration()
        Dim vorher = File.ReadAllLines(App & "\postenliste\init.txt", Encoding.Default)
        Dim felder = Forms.FelderPosten
        felder.Show()
        felder.TextBox1.Text = "Kurz"
        felder.CheckBox5.Checked = True
        felder.Button1.PerformClick()
        felder.EinstellungLöschenToolStripMenuItem.PerformClick()
        Dim löschen = Forms.einstellungpostenlistelöschen
        Assert.Equal({"Standart", "Alle", "Kurz"}, löschen.ListBox1.Items.Cast(Of String).ToArray)
        löschen.ListBox1.SelectedItem = "Kurz"
        löschen.Button1.PerformClick()
        Assert.Equal({"Standart", "Alle"}, löschen.ListBox1.Items.Cast(Of String).ToArray)
        Assert.Equal(vorher, File.ReadAllLines(App & "\postenliste\init.txt", Encoding.Default))
        löschen.Close()
        felder.Close()
    End Sub

    <Fact>
    Public Sub Waschmittel_Bestand_Lieferung_Fuellmenge_Mindestmenge_in_der_Statistik()
        NeueKonfiguration()
        Forms.Form1.produktnamen = "Reiniger,Weichspüler"
        File.Delete(App & "\statistik.txt")
        Eingeben(Forms.liste1Bestandeingeben, "10", "4")
        Eingeben(Forms.liste1neuelieferung, "5", "0")
        Eingeben(Forms.liste1füllmengeeingeben, "20", "10")
        Eingeben(Forms.liste1mindestmenge, "3", "5")
        Assert.Equal({"20,10", "15,4", "3,5"}, File.ReadAllLines(App & "\statistik.txt", Encoding.Default))

        ' A non-number is refused and nothing is written.
        Dim bestand = Forms.liste1Bestandeingeben
        Dim texte = MitMeldungen(Sub() Eingeben(bestand, "acht", "4"))
        Assert.Contains("keine Zahl", Assert.Single(texte))
        Assert.True(bestand.Visible)
        bestand.Close()
        Assert.Equal("15,4", File.ReadAllLines(App & "\statistik.txt", Encoding.Default)(1))

        ' Used: 5 of Reiniger, 1 of Weichspüler; remaining 10 (> 3) and 3 (<= 5: reorder).
        My.Computer.FileSystem.CreateDirectory(App & "\liste1")
        Schreiben(App & "\liste1\2099.txt", "05.01.2099,2,1,", "12.01.2099,3,0,")
        Dim statistik = Forms.liste1Statistik
        statistik.Show()
        statistik.TextBox1.Text = "2099"
        statistik.Button1.PerformClick()
        Dim zeilen = statistik.DataGridView2.Rows.Cast(Of DataGridViewRow).ToList
        Dim liter = zeilen.First(Function(r) CStr(r.Cells(0).Value) = "Verbrauch Liter")
        Dim rest = zeilen.First(Function(r) CStr(r.Cells(0).Value) = "Restmenge")
        Assert.Equal({"100", "10"}, {liter.Cells(1).Value, liter.Cells(2).Value})
        Assert.Equal({"10", "3"}, {rest.Cells(1).Value, rest.Cells(2).Value})
        Assert.NotEqual(Color.Red, rest.Cells(1).Style.BackColor)
        Assert.Equal(Color.Red, rest.Cells(2).Style.BackColor)
        Assert.True(statistik.Panel1.Visible)
        statistik.Close()
    End Sub

    ''' <summary>Enters names (and the list's name, where given) in a list's settings window and saves; gives the messages.</summary>
    Private Function Einstellen(fenster As Form, listenname As String, ParamArray namen As String()) As List(Of String)
        fenster.Show()
        If listenname <> "" Then fenster.Controls("TextBox1").Text = listenname
        Dim tabelle = CType(fenster.Controls("DataGridView1"), DataGridView)
        tabelle.Rows.Clear()
        For Each name In namen
            tabelle.Rows.Add(name, "")
        Next
        Return MitMeldungen(Sub() CType(fenster.Controls("Button1"), Button).PerformClick())
    End Function

    ''' <summary>Opens a week list, which shows no message, and gives its title and tab names.</summary>
    Private Function Geoeffnet(liste As Form) As String()
        Assert.Empty(MitMeldungen(Sub() liste.Show()))
        Dim reiter = CType(liste.Controls.Find("TabControl1", True)(0), TabControl).TabPages.Cast(Of TabPage)
        Dim gesehen = {liste.Text}.Concat(reiter.Select(Function(t) t.Text)).ToArray
        liste.Close()
        Return gesehen
    End Function

    <Fact>
    Public Sub Listennamen_geaendert_und_in_den_Listen_gesehen()
        ' No week file of this week with other names.
        For Each ordner In {"\wagenliste", "\liste1", "\liste2"}
            If Directory.Exists(App & ordner) Then Directory.Delete(App & ordner, True)
        Next
        NeueKonfiguration()
        ' The default customer list opens without an error (no empty eighth customer).
        Assert.Equal(8, Geoeffnet(Forms.wäschewagenliste).Length)

        Dim wagen = Forms.einstellungenwagenliste
        Assert.Contains("mindestens zwei", Assert.Single(Einstellen(wagen, "", "Müller")))
        wagen.DataGridView1.Rows(0).Cells(1).Value = "-65536"
        wagen.DataGridView1.Rows.Add("Meier", "")
        MitMeldungen(Sub() wagen.Button1.PerformClick())
        Assert.Equal({"Müller,Meier", "-65536,0"}, File.ReadAllLines(App & "\config.txt", Encoding.Default).Skip(9).Take(2).ToArray)
        Assert.Equal({"Müller", "Meier"}, Geoeffnet(Forms.wäschewagenliste).Skip(1))

        Einstellen(Forms.liste1einstellungen, "Chemie", "Reiniger", "Bleiche")
        Assert.Equal("Chemie", Forms.Form1.ToolStripMenuItem6.Text)
        Assert.Equal({"Chemie", "Reiniger", "Bleiche"}, Geoeffnet(Forms.liste1))
        Einstellen(Forms.einstellungenliste2, "Etiketten", "Rot", "Blau")
        Assert.Equal({"Etiketten", "Rot", "Blau"}, Geoeffnet(Forms.liste2))

        ' Too few products or labels: the list opens its own settings window.
        Forms.Form1.produktnamen = "Reiniger"
        MitMeldungen(Sub() Forms.liste1.Show())
        Assert.True(Forms.liste1einstellungen.Visible)
        Forms.liste1einstellungen.Close()
        Forms.Form1.beschriftungliste2 = "Rot"
        MitMeldungen(Sub() Forms.liste2.Show())
        Assert.True(Forms.einstellungenliste2.Visible)
        Forms.einstellungenliste2.Close()
        Forms.liste1.Close()
        Forms.liste2.Close()
        Einstellung.nameliste1 = "Liste 1"
        Einstellung.nameliste2 = "Liste 2"
    End Sub

    ''' <summary>Saves two names in a list's settings while the list is open: the list is shown again, built from them.</summary>
    Private Sub OffenNeuAufgebaut(liste As Func(Of Form), einstellungen As Form)
        Dim alt = liste()
        Assert.Empty(MitMeldungen(Sub() alt.Show()))
        Einstellen(einstellungen, "", "Rot", "Blau")
        Dim neu = liste()
        Assert.NotSame(alt, neu)
        Assert.True(neu.Visible)
        Dim reiter = CType(neu.Controls.Find("TabControl1", True)(0), TabControl)
        Assert.Equal({"Rot", "Blau"}, reiter.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
        Assert.Empty(MitMeldungen(Sub() CType(neu.Controls.Find("Buttonheute", True)(0), Button).PerformClick()))
        neu.Close()
    End Sub

    <Fact>
    Public Sub Offene_Liste_nach_dem_Speichern_der_Namen_neu_aufgebaut()
        For Each ordner In {"\wagenliste", "\liste1", "\liste2"}
            If Directory.Exists(App & ordner) Then Directory.Delete(App & ordner, True)
        Next
        NeueKonfiguration()
        OffenNeuAufgebaut(Function() Forms.wäschewagenliste, Forms.einstellungenwagenliste)
        OffenNeuAufgebaut(Function() Forms.liste1, Forms.liste1einstellungen)
        OffenNeuAufgebaut(Function() Forms.liste2, Forms.einstellungenliste2)
    End Sub

    <Fact>
    Public Sub Lesezeichen_gespeichert_und_wieder_geoeffnet()
        For i As Integer = 1 To 10
            Einstellung("seite" & i) = ""
        Next
        Einstellung.browser = True
        Forms.Form1.Form1_KeyDown(Nothing, New KeyEventArgs(Keys.Control Or Keys.I))
        Dim seiten = Forms.liste7
        Assert.True(seiten.Visible)
        seiten.DataGridView1.Rows(0).Cells(1).Value = "http://wiki.example"
        seiten.DataGridView1.Rows(9).Cells(1).Value = "www.example.de"
        seiten.Button1.PerformClick()
        seiten.Close()
        Forms.liste7.Show()
        Assert.Equal("http://wiki.example", Forms.liste7.DataGridView1.Rows(0).Cells(1).Value)
        Assert.Equal("www.example.de", Forms.liste7.DataGridView1.Rows(9).Cells(1).Value)
        Assert.Equal("www.example.de", Einstellung.seite10)
        Forms.liste7.Close()
        Einstellung.browser = False
    End Sub

    <Fact>
    Public Sub Leerfaecher_aus_der_Tagesdatei()
        NeueKonfiguration()
        Schreiben(App & "\postenliste\" & Today & ".txt", Posten("06:01", "1234", "25.5"), Posten("06:40", "1235", "0"), Posten("07:02", "1236", ""), "")
        Dim leer = Forms.leerfächer
        leer.Show()
        Assert.Equal({"06:40    Posten 1235    Programm 12", "07:02    Posten 1236    Programm 12"}, leer.ListBox1.Items.Cast(Of String).ToArray)
        leer.Close()
    End Sub
End Class
