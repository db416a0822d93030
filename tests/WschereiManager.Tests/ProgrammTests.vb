Imports System.Linq
Imports System.Threading

''' <summary>
''' The main window's jobs: start, the washing machine's exports, the timers' routines, window,
''' keys, language and update. The day and week files are named after the short date, so the
''' tests run in the German culture the program was written for (a "/" would make folders).
''' The machine's exports are the stand-ins from stubs/, copied beside the tests.
''' </summary>
Public Class ProgrammTests
    Implements IDisposable

    Private ReadOnly Kultur As New DeutscheKultur
    Private ReadOnly S As Wäscherei_Manager.My.MySettings = Wäscherei_Manager.My.MySettings.Default
    Private ReadOnly Programmordner As String() = {"postenliste", "stoerungen", "wagenliste", "wartungsdaten", "infomeldungen", "liste1", "liste2", "datenbank", "maschine"}

    Public Sub New()
        S.fehlermeldungenanzeigen = False
        S.programmstartpsw = False
        S.sprache = "deutsch"
        For Each name In Programmordner
            Directory.CreateDirectory(Datei(name))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
        Kultur.Dispose()
    End Sub

    Private Function Datei(ParamArray teile As String()) As String
        Return Path.Combine({App}.Concat(teile).ToArray())
    End Function

    ''' <summary>The main window with its texts, not shown (its timers stay off).</summary>
    Private Function Hauptfenster() As Form1
        Dim f As Form1 = Forms.Form1
        MitMeldungen(Sub() f.sprache())
        Return f
    End Function

    ''' <summary>Starts the main window. postenstopp keeps the default config's Windows export paths unread.</summary>
    Private Function Starten() As Form1
        Dim f As Form1 = Forms.Form1
        f.postenstopp = True
        MitMeldungen(Sub() f.Show())
        Return f
    End Function

    ''' <summary>Config lines 1-4 on this machine, and the stand-in exports where lines 3 and 4 point.</summary>
    Private Sub ExporteAblegen(f As Form1)
        f.dateipfadposten = App & "\postenliste\"
        f.dateipfadstoerungen = App & "\stoerungen\"
        f.dateipfadpostenpowertrans = App & "\maschine\ProcFile.bak"
        f.dateipfadfehlerpowertrans = App & "\maschine\errFile.bak"
        File.Copy(Datei("stubs", "ProcFile.bak"), Datei("maschine", "ProcFile.bak"), True)
        File.Copy(Datei("stubs", "errFile.bak"), Datei("maschine", "errFile.bak"), True)
    End Sub

    <Fact>
    Public Sub Erster_und_zweiter_Start()
        File.Delete(Datei("config.txt"))
        File.Delete(Datei("logdaten.log"))
        For Each name In Programmordner.Take(8)
            Directory.Delete(Datei(name), True)
        Next
        Dim f As Form1 = Starten()
        Dim config = File.ReadAllLines(Datei("config.txt"))
        Assert.Equal(24, config.Length)
        Assert.Equal(App & "\postenliste\", config(0))
        Assert.StartsWith("Datum (beladen)", File.ReadAllLines(Datei("postenliste", "init.txt"))(0))
        For Each name In Programmordner.Take(8)
            Assert.True(Directory.Exists(Datei(name)), name)
        Next
        ' The log line of text 46 is either still collected or already written by the log timer.
        Dim log = f.datensatzlogdatei & If(File.Exists(Datei("logdaten.log")), File.ReadAllText(Datei("logdaten.log")), "")
        Assert.Contains(f.beschriftungstext(46).ToLower, log.ToLower)
        f.dateipfadpostenpowertrans = App & "\maschine\ProcFile.bak"
        f.dateipfadfehlerpowertrans = App & "\maschine\errFile.bak"
        MitMeldungen(Sub() f.configschreiben())
        Forms.Form1 = Nothing

        f = Starten()
        Assert.Equal(App & "\maschine\ProcFile.bak", f.dateipfadpostenpowertrans)
        Assert.Equal(App & "\postenliste\", f.dateipfadposten)
        Assert.Equal(3, File.ReadAllLines(Datei("postenliste", "init.txt")).Length)
    End Sub

    <Fact>
    Public Sub Posten_und_Stoerungen_aus_den_Exporten()
        Dim f As Form1 = Forms.Form1
        ExporteAblegen(f)
        Dim tag = Datei("postenliste", Today & ".txt")
        Dim monat = Datei("postenliste", Today.Month & "." & Today.Year & ".txt")
        Dim jahr = Datei("postenliste", Today.Year & ".txt")
        Dim stMonat = Datei("stoerungen", Today.Month & "." & Today.Year & ".txt")
        Dim stJahr = Datei("stoerungen", Today.Year & ".txt")
        For Each alt In {tag, monat, jahr, stMonat, stJahr}
            File.Delete(alt)
        Next
        f.powertranscsv = False
        f.postenundfehlerkopieren()

        Dim posten = File.ReadAllLines(tag)
        Assert.Equal(5, posten.Length)
        Assert.Equal("14.12.2026,06:12:05,14.12.2026,06:58:40,1742,12,3,52.4,1003", String.Join(",", posten(0).Split(","c).Take(9)))
        Assert.Equal(78, posten(0).Split(","c).Length) ' the 77 columns of init.txt and the closing comma
        Assert.Equal(posten, File.ReadAllLines(monat))
        Assert.Equal(posten, File.ReadAllLines(jahr))
        Assert.Equal(File.ReadAllText(Datei("stubs", "ProcFile.bak")), File.ReadAllText(Datei("temp.txt")))
        Assert.False(File.Exists(f.dateipfadpostenpowertrans))
        Dim störungen = File.ReadAllLines(stMonat)
        Assert.Equal(5, störungen.Length)
        Assert.StartsWith("14.12.2026,06:41:17,E042,Kammer 3,", störungen(0))
        Assert.Equal(störungen, File.ReadAllLines(stJahr))
        Assert.False(File.Exists(f.dateipfadfehlerpowertrans))

        ' CSV exports are copied as they are; the faults go into the month's fault file.
        File.Copy(Datei("stubs", "errFile.bak"), Datei("maschine", "errFile.bak"))
        f.powertranscsv = True
        f.kopierestörungenausBAKordner()
        Assert.Equal(10, File.ReadAllLines(stMonat).Length)
        Assert.Equal(5, File.ReadAllLines(tag).Length)

        ' A line shorter than 42 (faults: 30) characters ends the run: nothing is appended, the export stays for the next run.
        File.WriteAllLines(f.dateipfadpostenpowertrans, {File.ReadAllLines(Datei("stubs", "ProcFile.bak"))(0), "000004720 14.12.2026 07:20:11"})
        File.WriteAllLines(f.dateipfadfehlerpowertrans, {"000000818 14.12.2026 07:21:00"})
        S.fehlermeldungen = ""
        f.powertranscsv = False
        f.postenundfehlerkopieren()
        Assert.Equal(5, File.ReadAllLines(tag).Length)
        Assert.Contains("07:20:11", File.ReadAllText(f.dateipfadpostenpowertrans))
        Assert.Contains("07:21:00", File.ReadAllText(f.dateipfadfehlerpowertrans))
        Assert.Equal(10, File.ReadAllLines(stMonat).Length)
        Assert.Contains("kopiere Posten", S.fehlermeldungen)
    End Sub

    <Fact>
    Public Sub Neue_Stoerungen_bis_zum_Klick_angezeigt()
        Dim f As Form1 = Starten()
        ExporteAblegen(f)
        Assert.False(f.PictureBox5.Visible)
        f.powertranscsv = False
        f.kopierestörungenausBAKordner()
        Assert.True(f.PictureBox5.Visible)
        ' Only the notice's box is looked at (the main window's timers may show their own).
        Dim meldung = MitMeldungen(Sub() Klick(f.PictureBox5)).Single(Function(m) m.StartsWith(f.beschriftungstext(40)))
        Assert.StartsWith(f.beschriftungstext(40) & Environment.NewLine & "14.12.2026,06:41:17,E042,Kammer 3,", meldung)
        Assert.Equal(6, meldung.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Length)
        Assert.False(f.PictureBox5.Visible)

        ' CSV exports are shown as they are, without the faults shown before.
        File.Copy(Datei("stubs", "errFile.bak"), Datei("maschine", "errFile.bak"), True)
        f.powertranscsv = True
        f.kopierestörungenausBAKordner()
        Assert.True(f.PictureBox5.Visible)
        Assert.Equal({f.beschriftungstext(40) & Environment.NewLine & File.ReadAllText(Datei("stubs", "errFile.bak"))}, MitMeldungen(Sub() Klick(f.PictureBox5)).Where(Function(m) m.StartsWith(f.beschriftungstext(40))))
    End Sub

    <Fact>
    Public Sub Faellige_Infomeldung()
        Dim f As Form1 = Hauptfenster()
        f.jetzt = New Date(2026, 12, 14, 10, 0, 0)
        Dim fällig As Date = f.jetzt.AddHours(-1)
        Dim später As String = f.jetzt.AddDays(3) & ",s,Wartung Kammer 7,,,,,page0007,False"
        File.WriteAllLines(Datei("infomeldungen", "infomeldungen.txt"), {fällig & ",d,Filter der Presse,reinigen,,,,page0005,False", später})
        f.schleife1 = 2 ' due messages are shown from the third check on
        MitMeldungen(Sub() f.meldungsuchen())

        Assert.Equal("Filter der Presse", f.zeile1)
        Assert.Equal("reinigen", f.zeile2)
        Assert.Equal("page0005", f.adressehilfe)
        Assert.False(f.pswbestätigung)
        Assert.True(Forms.Meldung.Visible)
        Dim zeilen = File.ReadAllLines(Datei("infomeldungen", "infomeldungen.txt"))
        Assert.Contains(fällig.AddDays(1) & ",d,Filter der Presse,reinigen,,,,page0005,False", zeilen)
        Assert.Contains(später, zeilen)
    End Sub

    <Fact>
    Public Sub Sonntagsarchiv_der_Wochenlisten()
        Dim f As Form1 = Hauptfenster()
        f.dateipfadwagenliste = App & "\wagenliste\"
        ' The week that ends on Sunday: on a Sunday its Monday is six days back.
        Dim montag = Today.AddDays(-((Today.DayOfWeek + 6) Mod 7))
        Dim name = montag & "bis" & montag.AddDays(6) & ".txt"
        Dim woche = Enumerable.Range(0, 7).Select(Function(t) montag.AddDays(t) & "," & t & ",3,").ToArray()
        For Each ordner In {"wagenliste", "liste1", "liste2"}
            File.WriteAllLines(Datei(ordner, name), woche)
            File.Delete(Datei(ordner, Today.Year & ".txt"))
        Next
        f.kopiewochenliste = True
        f.wochenlistenkopieren()
        f.wochenlistenkopieren() ' once a week: the flag stops the next Sunday tick

        For Each ordner In {"wagenliste", "liste1", "liste2"}
            Assert.Equal(woche, File.ReadAllLines(Datei(ordner, Today.Year & ".txt")))
        Next
        Assert.Contains(f.beschriftungstext(56), f.textwochenlisten)
        Assert.False(f.kopiewochenliste)
    End Sub

    <Fact>
    Public Sub Am_Sonntag_nehmen_Wagenliste_und_Liste1_die_Woche_bis_heute()
        Dim f As Form1 = Forms.Form1
        f.dateipfadwagenliste = App & "\wagenliste\"
        f.kundennamen = "Hotel Adler,Klinik Süd"
        f.farbekunden = "0,0"
        f.produktnamen = "Waschmittel,Weichspüler"
        f.farbenprodukte = "0,0"
        Dim name = "07.12.2026bis13.12.2026.txt"
        For Each ordner In {"wagenliste", "liste1"}
            File.Delete(Datei(ordner, name))
        Next
        Forms.wäschewagenliste.heute = #12/13/2026#
        Forms.wäschewagenliste.wochentag = 1
        Forms.liste1.heute = #12/13/2026#
        Forms.liste1.wochentag = 1
        MitMeldungen(Sub()
                         Forms.wäschewagenliste.erstelledatei()
                         Forms.liste1.erstelledatei()
                     End Sub)

        Assert.Equal("07.12.2026,0,0,", File.ReadAllLines(Datei("wagenliste", name))(0))
        Assert.Equal("13.12.2026,0,0,", File.ReadAllLines(Datei("liste1", name))(6))
    End Sub

    <Fact>
    Public Sub Naechtliche_und_monatliche_Sicherung()
        Dim f As Form1 = Hauptfenster()
        Dim ziel = Datei("sicherung")
        If Directory.Exists(ziel) Then Directory.Delete(ziel, True)
        ' cart list and maintenance weekly, list 1 and database monthly, log quarterly, month's batch list on; a folder without closing separator
        f.backupeinstellungen = "True,True,False,False,True,False,True,False,True,True,False,False,True,False,True,False,False,True," & App & "\sicherung,True"
        f.dateipfadwagenliste = App & "\wagenliste\"
        f.dateipfadposten = App & "\postenliste\"
        File.WriteAllText(Datei("wagenliste", "2026.txt"), "Wagen 2026")
        File.WriteAllText(Datei("liste1", "2026.txt"), "Liste 1 2026")
        File.WriteAllText(Datei("logdaten.log"), "log")

        ' Sunday night in the first month of a quarter: the weekly copy; the log stays.
        f.jetzt = New Date(2026, 10, 11, 23, 59, 0)
        f.backupja = True
        f.datensicherung()
        Assert.Equal("Wagen 2026", File.ReadAllText(Path.Combine(ziel, "wagenliste2026", "2026.txt")))
        Assert.True(Directory.Exists(Path.Combine(ziel, "wartungsdaten2026")))
        Assert.False(Directory.Exists(Path.Combine(ziel, "waschmittelliste2026")))
        Assert.False(Directory.Exists(Path.Combine(ziel, "datenbank2026")))
        Assert.Equal("log", File.ReadAllText(Datei("logdaten.log")))
        Assert.Contains(f.beschriftungstext(55), f.datensatzlogdatei)

        ' The first of the quarter: last month's batch list (named after the month before today), the monthly copy and the log.
        Dim monatsliste = If(Today.Month = 1, 12, Today.Month - 1) & ".2026.txt"
        File.WriteAllText(Datei("postenliste", monatsliste), "Posten")
        f.jetzt = New Date(2026, 10, 1, 0, 5, 0)
        f.backupja = True
        f.datensicherung()
        Assert.Equal("Posten", File.ReadAllText(Path.Combine(ziel, "postenliste2026", monatsliste)))
        Assert.Equal("Liste 1 2026", File.ReadAllText(Path.Combine(ziel, "waschmittelliste2026", "2026.txt")))
        Assert.True(Directory.Exists(Path.Combine(ziel, "datenbank2026")))
        Assert.Equal("log", File.ReadAllText(Path.Combine(ziel, "logdaten10.2026.log")))
        Assert.False(File.Exists(Datei("logdaten.log")))

        ' Started again that day: the quarter's log backup stays. A first of the month without batches backs up the rest.
        File.WriteAllText(Datei("logdaten.log"), "neu")
        File.Delete(Datei("postenliste", monatsliste))
        Directory.Delete(Path.Combine(ziel, "waschmittelliste2026"), True)
        f.backupja = True
        f.datensicherung()
        Assert.Equal("log", File.ReadAllText(Path.Combine(ziel, "logdaten10.2026.log")))
        Assert.Equal("neu", File.ReadAllText(Datei("logdaten.log")))
        Assert.True(File.Exists(Path.Combine(ziel, "waschmittelliste2026", "2026.txt")))
    End Sub

    <Fact>
    Public Sub Logdatei_schreiben()
        Dim f As Form1 = Forms.Form1
        Dim vorher = If(File.Exists(Datei("logdaten.log")), File.ReadAllText(Datei("logdaten.log")), "")
        f.datensatzlogdatei = Environment.NewLine & "---->Programm gestartet am: ,14.12.2026 06:00:00,start,"
        f.erstellelogdatei()
        f.erstellelogdatei() ' nothing collected, nothing written

        Dim eintrag = Environment.NewLine & "---->programm gestartet am: ,14.12.2026 06:00:00,start,"
        Assert.Equal(vorher & eintrag, File.ReadAllText(Datei("logdaten.log")))
        Assert.EndsWith(eintrag, S.logdaten)
        Assert.Equal("", f.datensatzlogdatei)
    End Sub

    <Fact>
    Public Sub Daten_js_aus_dem_letzten_Posten()
        Dim f As Form1 = Forms.Form1
        ExporteAblegen(f)
        f.powertranscsv = False
        f.kopierepostenausBAKordner()
        f.jsadresseposten = App & "\js\"
        Directory.CreateDirectory(Datei("js"))
        File.Delete(Datei("js", "daten.js"))
        f.jserstellen()

        Dim js = File.ReadAllLines(Datei("js", "daten.js"))
        Assert.Equal(15, js.Length)
        For Each zeile In {"datumB = '14.12.2026'", "zeitE = '07:05:30'", "postennummer = '1746'", "gewicht = '30.2'", "kundennummer = '1042'", "aktivzeit = '00:38:10'", "wassertotal = '298'", "wasserspuel = '118'"}
            Assert.Contains(zeile, js)
        Next

        ' No batch taken yet: no file.
        File.Delete(Datei("js", "daten.js"))
        f.postenpowertrans = ""
        f.jserstellen()
        Assert.False(File.Exists(Datei("js", "daten.js")))

        ' An interval below 1 stops the timer at its tick.
        f.zeittimerjs = "0"
        f.Timerjsdatei.Enabled = True
        f.Timerjsdatei.GetType().GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Timerjsdatei, {EventArgs.Empty})
        Assert.False(f.Timerjsdatei.Enabled)
    End Sub

    <Fact>
    Public Sub Sprache_Englisch_und_zurueck()
        ' Texts loaded from a language pack break their lines with CR LF.
        For Each name In {"beschriftungenglisch", "beschriftungdeutsch"}
            S(name) = CStr(S.Properties(name).DefaultValue).Replace(vbLf, vbCrLf)
        Next
        S.nameliste1 = "Chemie"
        Dim f As Form1 = Hauptfenster()
        ' The built-in texts of the culture caption the menus; items 6 and 7 keep the list names.
        Assert.Equal(f.beschriftungstext(0), f.MenüToolStripMenuItem.Text)
        Assert.Equal("Chemie", f.ToolStripMenuItem6.Text)
        Assert.Equal({"Default-englisch"}, MitMeldungen(Sub() f.ToolStripMenuItem31.PerformClick()))
        Assert.Equal("Menu", f.beschriftungstext(0))
        Assert.Equal({"Menu", "View", "Help", "Chemie"}, {f.MenüToolStripMenuItem.Text, f.ToolStripMenuItem1.Text, f.InfoToolStripMenuItem.Text, f.ToolStripMenuItem6.Text})
        Assert.Equal({"Default-Sprache Deutsch"}, MitMeldungen(Sub() f.ToolStripMenuItem32.PerformClick()))
        Assert.Equal("Menü", f.beschriftungstext(0))
        Assert.Equal({"Menü", "Ansicht", "Hilfe", "Chemie"}, {f.MenüToolStripMenuItem.Text, f.ToolStripMenuItem1.Text, f.InfoToolStripMenuItem.Text, f.ToolStripMenuItem6.Text})
        Assert.False(S.anderesprache)
        S.nameliste1 = "Liste 1"
        For Each name In {"beschriftungenglisch", "beschriftungdeutsch"}
            S(name) = S.Properties(name).DefaultValue
        Next
    End Sub

    <Fact>
    Public Sub Fenster_Minimieren_Rahmen_Transparenz_Hintergrund()
        ' Without a window manager (Xvfb) a shown window is not iconified, so this is tried before the start.
        Forms.Form1.ToolStripMenuItem10.PerformClick()
        Assert.Equal(FormWindowState.Minimized, Forms.Form1.WindowState)
        Forms.Form1.WindowState = FormWindowState.Normal

        Dim f As Form1 = Starten()
        f.DatenImportierenToolStripMenuItem.PerformClick() ' "Rahmen an" is ticked at start
        Assert.Equal(FormBorderStyle.SizableToolWindow, f.FormBorderStyle)
        f.DatenImportierenToolStripMenuItem.PerformClick()
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)

        f.TransparenzAnToolStripMenuItem.PerformClick()
        f.TransparenzAnToolStripMenuItem.PerformClick()
        Assert.Equal(0.8, f.Opacity, 2)
        f.TransparenzAusToolStripMenuItem.PerformClick()
        Assert.Equal(1.0, f.Opacity)

        Dim obenauf = f.TopMost
        f.ToolStripMenuItem16.PerformClick()
        Assert.Equal(Not obenauf, f.TopMost)
        Assert.Equal(Not f.TopMost, f.ToolStripMenuItem16.Checked)
        f.ToolStripMenuItem16.PerformClick()
        Assert.Equal(obenauf, f.TopMost)
    End Sub

    <Fact>
    Public Sub Tasten_F7_F8_StrgE_StrgO()
        KonfigSchreiben() ' the first start's customers and products: the lists open
        Dim f As Form1 = Starten()
        MitMeldungen(Sub()
                         f.Form1_KeyDown(f, New KeyEventArgs(Keys.F7))
                         f.Form1_KeyDown(f, New KeyEventArgs(Keys.F8))
                         f.Form1_KeyDown(f, New KeyEventArgs(Keys.Control Or Keys.E))
                         f.Form1_KeyDown(f, New KeyEventArgs(Keys.Control Or Keys.O))
                     End Sub)
        Assert.True(Forms.wäschewagenliste.Visible)
        Assert.True(Forms.liste1.Visible)
        Assert.True(Forms.Konfiguration.Visible)
        Assert.True(Forms.optionen.Visible)
    End Sub

    <Fact>
    Public Sub Update_mit_und_ohne_Updater()
        Dim f As Form1 = Hauptfenster()
        File.Delete(Datei("upwm.up"))
        Dim texte = MitMeldungen(Sub() f.ToolStripMenuItem11.PerformClick(), DialogResult.Yes)
        Assert.Equal(f.beschriftungstext(45), texte.Last())
        Assert.False(f.IsDisposed)

        ' The stand-in beside the program only records its start in upwm.log.
        File.Copy(Datei("stubs", "upwm.up"), Datei("upwm.up"))
        File.Delete(Datei("upwm.log"))
        MitMeldungen(Sub() f.ToolStripMenuItem11.PerformClick(), DialogResult.Yes)
        Assert.True(f.IsDisposed) ' the program closes for the update
        For i = 1 To 50
            If File.Exists(Datei("upwm.log")) Then Exit For
            Thread.Sleep(100)
        Next
        Assert.True(File.Exists(Datei("upwm.log")))
        Assert.Contains(f.beschriftungstext(47).ToLower, File.ReadAllText(Datei("logdaten.log")))
    End Sub
End Class
