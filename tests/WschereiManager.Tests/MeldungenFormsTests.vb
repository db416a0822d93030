Imports System.Linq

''' <summary>
''' Help, error list, log, info messages, faults, info, about and exit: each window as its
''' menu item or caller opens it, with two entries of its own.
''' </summary>
Public Class MeldungenFormsTests
    Implements IDisposable

    Private ReadOnly S As Wäscherei_Manager.My.MySettings = Wäscherei_Manager.My.MySettings.Default

    Public Sub New()
        S.farbe1 = Drawing.SystemColors.Control
        S.quickende = False
        S.fehlermeldungenanzeigen = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    <Fact>
    Public Sub Hilfe_zeigt_jede_gesetzte_Seite()
        Dim h As Hilfe = Forms.Hilfe
        h.hilfeurl = "page0039.htm"
        h.Show()
        Assert.StartsWith("Optionen – Programm", h.TextBox1.Text)
        ' The open window follows each new page; ".htm" is added where missing.
        h.hilfeurl = "page0010"
        Assert.StartsWith("Wochenlisten", h.TextBox1.Text)
        h.hilfeurl = "page0099"
        Assert.Equal("Hilfeseite nicht gefunden: " & App & "\hilfe\page0099.htm", h.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Fehlermeldungen_je_Eintrag_eine_Zeile_bei_jedem_Show()
        S.fehlermeldungen = "# Form: Form1" & vbCrLf & "Void a()" & vbCrLf & "Fehler eins# Form: liste1" & vbCrLf & "Void b()" & vbCrLf & "Fehler zwei"
        Dim f As Fehlermeldungen = Forms.Fehlermeldungen
        f.Show()
        Assert.Equal({"# Form: Form1", "# Form: liste1"}, f.TextBox1.Lines.Where(Function(z) z.StartsWith("#")).ToArray())
        Assert.Contains("Fehler eins", f.TextBox1.Lines)
        S.fehlermeldungen &= "# Form: backup" & vbCrLf & "Void c()" & vbCrLf & "Fehler drei"
        f.Show()
        Assert.Contains("# Form: backup", f.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub Logdatei_ansehen_mit_Datei_und_ohne()
        Dim log = App & "\logdaten.log"
        Dim r1 = vbCrLf & "---->programm gestartet am: ,14.12.2026 06:00:00,start,"
        Dim r2 = vbCrLf & ",14.12.2026 07:00:00,backup fertig,"
        Dim r3 = vbCrLf & "---->Programm beendet am: ,14.12.2026 08:00:00,ende,"
        File.WriteAllText(log, r1 & r2, Text.Encoding.Default)
        Forms.Form1.datensatzlogdatei = r3
        Forms.logdateiansehen.Show()
        Assert.Equal(r1 & r2 & r3, Forms.logdateiansehen.TextBox1.Text)
        Forms.logdateiansehen.Close()

        File.Delete(log)
        S.logdaten = r2 & r1
        Forms.logdateiansehen.Show()
        Assert.Equal(r2 & r1 & r3, Forms.logdateiansehen.TextBox1.Text)
    End Sub

    ''' <summary>Two due lines as Form1.meldungensortieren leaves them.</summary>
    Private Sub ZweiMeldungen(passwort As Boolean)
        Dim f As Form1 = Forms.Form1
        f.meldungenaktuell = "14.12.2026 08:00:00,s,Wartung Trockner,Flusensieb reinigen,,,,page0013,False" & Environment.NewLine &
            "14.12.2026 09:00:00,d,Chemie bestellen,Lieferant anrufen,,,,page0025," & passwort.ToString & Environment.NewLine
        f.adressehilfe = "page0025"
        f.pswbestätigung = passwort
    End Sub

    <Fact>
    Public Sub Meldung_zeigt_die_faelligen_Meldungen_und_Hilfe()
        ZweiMeldungen(False)
        Dim m As Meldung = Forms.Meldung
        m.Show()
        For Each t In {"14.12.2026 08:00:00", "Wartung Trockner", "Flusensieb reinigen", "Chemie bestellen", "Lieferant anrufen"}
            Assert.Contains(t, m.TextBox1.Lines)
        Next
        Assert.False(m.MaskedTextBox1.Visible)
        m.Button2.PerformClick()
        Assert.StartsWith("Wartungsdaten", Forms.Hilfe.TextBox1.Text)
        m.Button1.PerformClick()
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub Meldung_schliesst_erst_mit_dem_Adminpasswort()
        ZweiMeldungen(True)
        S.hashwertpswadmin = CStr("geheim".GetHashCode)
        Dim m As Meldung = Forms.Meldung
        m.Show()
        ' The next timer tick sets Form1's flag back; the open window still asks.
        Forms.Form1.pswbestätigung = False
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() m.Button1.PerformClick()))
        m.MaskedTextBox1.Text = "falsch"
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() m.Button1.PerformClick()))
        S.hashwertpswadmin = ""
        m.MaskedTextBox1.Text = "geheim"
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() m.Button1.PerformClick()))
        Assert.False(m.IsDisposed)
        S.hashwertpswadmin = CStr("geheim".GetHashCode)
        m.Button1.PerformClick()
        Assert.True(m.IsDisposed)
    End Sub

    <Fact>
    Public Sub Neue_Meldung_haengt_eine_Zeile_an_und_verlangt_Text()
        Dim ordner = App & "\infomeldungen"
        If Directory.Exists(ordner) Then Directory.Delete(ordner, True)
        Dim zeitpunkt As New Date(2027, 3, 1, 14, 30, 0)
        For Each erste In {"Chemie, bestellen", "Trockner warten"}
            Dim n As neuemeldung = Forms.neuemeldung
            n.Show()
            n.DateTimePicker1.Value = zeitpunkt
            n.DateTimePicker2.Value = zeitpunkt
            n.ComboBox1.SelectedItem = "ww"
            n.TextBox1.Text = erste
            n.TextBox2.Text = "Zeile" & vbCrLf & "zwei"
            n.TextBox6.Text = "page0013"
            n.CheckBox1.Checked = True
            n.Button1.PerformClick()
            Assert.True(n.IsDisposed)
        Next
        Dim zeilen = File.ReadAllLines(ordner & "\infomeldungen.txt", Text.Encoding.Default)
        Assert.Equal(2, zeilen.Length)
        Dim felder = zeilen(0).Split(","c)
        Assert.Equal(9, felder.Length)
        Assert.Equal(zeitpunkt, CDate(felder(0)))
        Assert.Equal({"ww", "Chemie  bestellen", "Zeile zwei", "", "", "", "page0013", "True"}, felder.Skip(1).ToArray())
        Assert.Equal("Trockner warten", zeilen(1).Split(","c)(2))

        Dim leer As neuemeldung = Forms.neuemeldung
        leer.Show()
        Assert.Equal({"Bitte in der ersten Zeile einen Text eingeben!"}, MitMeldungen(Sub() leer.Button1.PerformClick()))
        Assert.False(leer.IsDisposed)
        Assert.Equal(2, File.ReadAllLines(ordner & "\infomeldungen.txt").Length)
    End Sub

    <Fact>
    Public Sub Stoermeldungen_eines_Monats()
        Forms.Form1.dateipfadstoerungen = App & "\stoerungen\"
        Directory.CreateDirectory(App & "\stoerungen")
        File.WriteAllText(App & "\stoerungen\3.2025.txt", "03.03.2025,08:15:00,E101,Wasserzulauf,
04.03.2025,09:40:12,E205,Temperatur,
", Text.Encoding.Default)
        File.Delete(App & "\stoerungen\4.2025.txt")
        Dim s As Störmeldungen = Forms.Störmeldungen
        s.Show()
        s.NumericUpDown1.Value = 3
        s.NumericUpDown2.Value = 2025
        s.Button1.PerformClick()
        Assert.Equal({"03.03.2025,08:15:00,E101,Wasserzulauf,", "04.03.2025,09:40:12,E205,Temperatur,"}, s.TextBox1.Lines.Take(2).ToArray())
        s.NumericUpDown1.Value = 4
        s.Button1.PerformClick()
        Assert.Equal("Keine Störmeldungen: die Datei " & App & "\stoerungen\4.2025.txt gibt es nicht.", s.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Info_und_Ueber()
        S.startnummer = 7
        S.sprache = "deutsch"
        Forms.info.Show()
        Dim info = Forms.info.Label1.Text
        Assert.Contains("Programmstarts: 7", info)
        Assert.Contains("Sprache: deutsch", info)
        Assert.Contains("Registriert: " & If(S.registriert, "ja", "nein"), info)
        Assert.Contains("Lizenz gültig bis: " & S.lizenzgültigbis.ToShortDateString, info)

        Forms.über.Show()
        Dim a = Wäscherei_Manager.My.Application.Info
        Assert.StartsWith(a.Title, Forms.über.Label1.Text)
        Assert.Contains("Version " & a.Version.ToString, Forms.über.Label1.Text)
    End Sub

    <Fact>
    Public Sub Beenden_schreibt_den_Schlusseintrag()
        Dim log = App & "\logdaten.log"
        File.Delete(log)
        Dim f As Form1 = Forms.Form1
        f.datensatzlogdatei = vbNewLine & "---->Programm gestartet am: ,14.12.2026 06:00:00,start,"

        ' Nein closes only the question.
        Dim frage As beenden = Forms.beenden
        frage.Show()
        Assert.True(frage.Visible)
        frage.Button2.PerformClick()
        Assert.True(frage.IsDisposed)
        Assert.False(f.IsDisposed)

        ' Ja: the step before the program ends. Form1 is closed by erstellelogdatei.
        Forms.beenden.schlusseintrag()
        Dim zeilen = File.ReadAllLines(log, Text.Encoding.Default)
        Assert.Equal("---->programm gestartet am: ,14.12.2026 06:00:00,start,", zeilen(1))
        Assert.Matches("^---->programm beendet am: ,.+,ende,$", zeilen(2))
        Assert.True(f.IsDisposed)

        ' Form1 closing already (beendenB set): the record is written, Form1 not closed again.
        Dim g As Form1 = Forms.Form1
        g.beendenB = True
        Forms.beenden.schlusseintrag()
        Assert.Equal(4, File.ReadAllLines(log).Length)
        Assert.False(g.IsDisposed)
    End Sub
End Class
