Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The week lists (wäschewagenliste, liste1, liste2) opened from the main window (F7, F8, menu) and the
''' statistics of list 1, driven through their controls. Two customers / products / labels each; dates
''' in the German short format the program names its week files with.
''' </summary>
Public Class WochenlistenTests
    Implements IDisposable

    Private ReadOnly Einstellungen As Wäscherei_Manager.My.MySettings = Wäscherei_Manager.My.MySettings.Default
    Private ReadOnly Kultur As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly AltesPasswort As String = Einstellungen.hashwertpswlisten
    Private ReadOnly AlteBeta As Boolean = Einstellungen.betafunktionen
    Private ReadOnly Alteprüfung As Boolean = Einstellungen.manipulationprüfen
    ''' <summary>Today's row (0 = Monday) and the Monday of this week; on a Sunday the Monday before.</summary>
    Private ReadOnly Tag As Integer = (Today.DayOfWeek + 6) Mod 7
    Private ReadOnly Montag As Date = Today.AddDays(-Tag)

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Einstellungen.manipulationprüfen = False
        Einstellungen.betafunktionen = True
        Einstellungen.hashwertpswlisten = CStr("geheim".GetHashCode)
        KonfigSchreiben(Sub(h)
                            h.kundennamen = "Hotel Adler,Klinik Süd"
                            h.farbekunden = "-2031617,-1286"
                            h.produktnamen = "Waschmittel,Weichspüler"
                            h.farbenprodukte = "-2031617,-1286"
                            h.beschriftungliste2 = "Etikett rot,Etikett blau"
                            h.farbenliste2 = "-2031617,-1286"
                            h.dateipfadwagenliste = Path.Combine(App, "wagenliste") & "\"
                        End Sub)
        ' Each test starts without a week file of this week (another test writes one of three items).
        For Each ordner In {"wagenliste", "liste1", "liste2"}
            Directory.CreateDirectory(Path.Combine(App, ordner))
            File.Delete(Datei(ordner, Montag))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
        Thread.CurrentThread.CurrentCulture = Kultur
        Einstellungen.hashwertpswlisten = AltesPasswort
        Einstellungen.betafunktionen = AlteBeta
        Einstellungen.manipulationprüfen = Alteprüfung
        Einstellungen.Save()
    End Sub

    ''' <summary>The controls the three lists share by name.</summary>
    Private Class Liste
        Public Form As Form, Boxen As TextBox(), Tabs As TabControl
        Public Heute, Speichern, Zurück, Vor, PasswortOk As Button
        Public Panel As Panel, Passwort As MaskedTextBox, Gespeichert As Label, Warnung As PictureBox, Druck As PrintDocument
        Public Inhalt As Func(Of String)
    End Class

    ''' <summary>Opens a list as the main window does: F7, F8, Menü → Liste 2 (no message may appear).</summary>
    Private Function Öffnen(name As String) As Liste
        Dim h = Forms.Form1
        Dim l As Liste = Nothing
        Select Case name
            Case "wagenliste"
                Forms.wäschewagenliste = Nothing
                Assert.Empty(MitMeldungen(Sub() h.Form1_KeyDown(h, New KeyEventArgs(Keys.F7))))
                Dim f = Forms.wäschewagenliste
                l = New Liste With {.Form = f, .Boxen = f.TextBoxTabBox, .Tabs = f.TabControl1, .Heute = f.Buttonheute, .Speichern = f.Button1,
                    .Zurück = f.Button2, .Vor = f.Button3, .PasswortOk = f.Button6, .Panel = f.Panel1, .Passwort = f.MaskedTextBox1,
                    .Gespeichert = f.Labelgespeichert, .Warnung = f.PictureBox1, .Druck = f.PrintDocument1, .Inhalt = Function() f.inhalt}
            Case "liste1"
                Forms.liste1 = Nothing
                Assert.Empty(MitMeldungen(Sub() h.Form1_KeyDown(h, New KeyEventArgs(Keys.F8))))
                Dim f = Forms.liste1
                l = New Liste With {.Form = f, .Boxen = f.TextBoxTabBox, .Tabs = f.TabControl1, .Heute = f.Buttonheute, .Speichern = f.Button1,
                    .Zurück = f.Button2, .Vor = f.Button3, .PasswortOk = f.Button6, .Panel = f.Panel1, .Passwort = f.MaskedTextBox1,
                    .Gespeichert = f.Labelgespeichert, .Warnung = f.PictureBox1, .Druck = f.PrintDocument1, .Inhalt = Function() f.inhalt}
            Case Else
                Forms.liste2 = Nothing
                Assert.Empty(MitMeldungen(Sub() h.ToolStripMenuItem7.PerformClick()))
                Dim f = Forms.liste2
                l = New Liste With {.Form = f, .Boxen = f.TextBoxTabBox, .Tabs = f.TabControl1, .Heute = f.Buttonheute, .Speichern = f.Button1,
                    .Zurück = f.Button2, .Vor = f.Button3, .PasswortOk = f.Button6, .Panel = f.Panel1, .Passwort = f.MaskedTextBox1,
                    .Gespeichert = f.Labelgespeichert, .Warnung = f.PictureBox1, .Druck = f.PrintDocument1, .Inhalt = Function() f.inhalt}
        End Select
        Return l
    End Function

    ''' <summary>The week file of a list: <c>&lt;Monday&gt;bis&lt;Sunday&gt;.txt</c>.</summary>
    Private Function Datei(ordner As String, montag As Date) As String
        Return Path.Combine(App, ordner, CStr(montag) & "bis" & CStr(montag.AddDays(6)) & ".txt")
    End Function

    ''' <summary>Writes a week file: the line of day k is "date," plus werte(k).</summary>
    Private Sub Woche(ordner As String, montag As Date, ParamArray werte() As String)
        File.WriteAllLines(Datei(ordner, montag), Enumerable.Range(0, 7).Select(Function(k) CStr(montag.AddDays(k)) & "," & werte(k)))
    End Sub

    ''' <summary>A mouse click on a control without PerformClick (picture boxes) or a key in the grid.</summary>
    Private Sub Auslösen(c As Object, ereignis As String, e As EventArgs)
        c.GetType().GetMethod(ereignis, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    <Theory>
    <InlineData("wagenliste", "Hotel Adler", "Klinik Süd")>
    <InlineData("liste1", "Waschmittel", "Weichspüler")>
    <InlineData("liste2", "Etikett rot", "Etikett blau")>
    Public Sub WocheMitHeuteMarkiertZählenUndSpeichern(name As String, erster As String, zweiter As String)
        File.Delete(Datei(name, Montag))
        Dim l = Öffnen(name)
        Try
            Assert.Equal({erster, zweiter}, l.Tabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
            Assert.Equal(Enumerable.Range(0, 7).Select(Function(k) CStr(Montag.AddDays(k)) & ",0,0,"), File.ReadAllLines(Datei(name, Montag)))
            For k = 0 To 6
                Assert.Equal(CStr(Montag.AddDays(k)), l.Boxen(2 * k).Text)
                Assert.Equal(CStr(Montag.AddDays(k)), l.Boxen(14 + 2 * k).Text)
                For Each i In {2 * k, 2 * k + 1, 14 + 2 * k, 15 + 2 * k}
                    Assert.Equal(If(k = Tag, Color.Yellow, Color.White), l.Boxen(i).BackColor)
                Next
            Next
            l.Boxen(1).Text = "5"
            l.Boxen(14 + 3).Text = "12"
            l.Boxen(5).Text = "x"
            Assert.Empty(MitMeldungen(Sub() l.Speichern.PerformClick()))
            Assert.True(l.Gespeichert.Visible)
            Dim zeilen = File.ReadAllLines(Datei(name, Montag))
            Assert.Equal(CStr(Montag) & ",5,0,", zeilen(0))
            Assert.Equal(CStr(Montag.AddDays(1)) & ",0,12,", zeilen(1))
            Assert.Equal(CStr(Montag.AddDays(2)) & ",x,0,", zeilen(2))
            ' A count that is no number does not keep the week from opening again.
            l.Form.Close()
            l = Öffnen(name)
            Assert.Equal({"5", "x"}, {l.Boxen(1).Text, l.Boxen(5).Text})
        Finally
            l.Form.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("wagenliste", "unter dem Angegebenen Datum sind keine Daten vorhanden!")>
    <InlineData("liste1", "unter dem Angegebenen Datum sind keine Daten vorhanden!")>
    <InlineData("liste2", "unter dem Angegebenen Datum sind keine Daten vorhanden!")>
    Public Sub AndereWochenNurMitDemListenpasswort(name As String, keineDaten As String)
        Dim vorher = Montag.AddDays(-7)
        Woche(name, vorher, "1,2,", "3,4,", "0,0,", "0,0,", "0,0,", "0,0,", "0,6,")
        Dim alt = File.ReadAllText(Datei(name, vorher))
        File.Delete(Datei(name, Montag.AddDays(7)))
        Dim l = Öffnen(name)
        Try
            l.Zurück.PerformClick()
            Assert.Equal(CStr(vorher), l.Boxen(0).Text)
            Assert.Equal({"1", "3", "6"}, {l.Boxen(1).Text, l.Boxen(3).Text, l.Boxen(14 + 13).Text})
            Assert.DoesNotContain(l.Boxen.Where(Function(b) b IsNot Nothing), Function(b) b.BackColor = Color.Yellow)

            l.Boxen(3).Text = "9"
            Assert.StartsWith("Um Daten zu speichern die nicht die aktuelle Woche betreffen,", MitMeldungen(Sub() l.Speichern.PerformClick()).Single())
            Assert.True(l.Panel.Visible)
            l.Passwort.Text = "falsch"
            Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() l.PasswortOk.PerformClick()))
            Assert.Equal(alt, File.ReadAllText(Datei(name, vorher)))
            l.Passwort.Text = "geheim"
            Assert.Empty(MitMeldungen(Sub() l.PasswortOk.PerformClick()))
            Assert.False(l.Panel.Visible)
            Assert.Equal(CStr(vorher.AddDays(1)) & ",9,4,", File.ReadAllLines(Datei(name, vorher))(1))

            l.Vor.PerformClick()
            Assert.Equal(CStr(Montag), l.Boxen(0).Text)
            Assert.Equal({keineDaten}, MitMeldungen(Sub() l.Vor.PerformClick()))
            Assert.Equal(0, l.Tabs.TabCount)
            l.Heute.PerformClick()
            Assert.Equal(CStr(Montag), l.Boxen(0).Text)
            Assert.Equal(Color.Yellow, l.Boxen(2 * Tag + 1).BackColor)
        Finally
            l.Form.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("wagenliste", "Die Anzahl der Kunden passt nicht mit der Datenbank Zusammen!")>
    <InlineData("liste1", "Die Anzahl der Produkte passt nicht mit der Datenbank Zusammen!")>
    <InlineData("liste2", "Die Anzahl der Produkte passt nicht mit der Datenbank Zusammen!")>
    Public Sub WochendateiMitAndererAnzahlWarnt(name As String, meldung As String)
        ' Three columns in the file, or one: a tab for each of them that is configured.
        For Each spalten In {3, 1}
            Dim nullen = String.Concat(Enumerable.Repeat("0,", spalten))
            Woche(name, Montag, "1,2,3,".Substring(0, 2 * spalten), nullen, nullen, nullen, nullen, nullen, nullen)
            Dim l = Öffnen(name)
            Try
                Assert.Equal(Math.Min(spalten, 2), l.Tabs.TabCount)
                Assert.Equal("1", l.Boxen(1).Text)
                Assert.True(l.Warnung.Visible)
                Assert.StartsWith(meldung, MitMeldungen(Sub() Auslösen(l.Warnung, "OnClick", EventArgs.Empty)).Single())
            Finally
                l.Form.Close()
            End Try
        Next
    End Sub

    <Theory>
    <InlineData("wagenliste", "Hotel Adler------Klinik Süd")>
    <InlineData("liste1", "Waschm--" & "-----" & "Weichs--" & "-----")>
    <InlineData("liste2", "Etiket--" & "-----" & "Etiket--" & "-----")>
    Public Sub DruckseiteEnthältDieWoche(name As String, kopf As String)
        Woche(name, Montag, "5,0,", "0,12,", "0,0,", "0,0,", "0,0,", "0,0,", "0,0,")
        Dim l = Öffnen(name)
        Try
            Assert.True(SeiteBedruckt(l.Druck))
            Dim zeilen = l.Inhalt().Split({Environment.NewLine}, StringSplitOptions.None)
            Dim abstand = Space(16)
            Assert.Equal(l.Form.Text, zeilen(0))
            Assert.Equal(Space(20) & kopf, zeilen(2))
            Assert.Equal(CStr(Montag) & " :   5  " & abstand & "0  " & abstand, zeilen(3))
            Assert.Equal(CStr(Montag.AddDays(1)) & " :   0  " & abstand & "12" & abstand, zeilen(4))
            Assert.Equal(CStr(Montag.AddDays(6)) & " :   0  " & abstand & "0  " & abstand, zeilen(9))
            Assert.StartsWith("Gesamt:          5  " & abstand & "12" & abstand, zeilen(11))
        Finally
            l.Form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Liste1MenüStatistikNurMitBetafunktionen()
        Dim l = Öffnen("liste1")
        Try
            Dim liste1 = Forms.liste1
            Assert.True(liste1.StatistikToolStripMenuItem.Enabled)
            File.WriteAllLines(Path.Combine(App, "statistik.txt"), {"10,20,", "600,500,", "100,250,"})
            liste1.StatistikAToolStripMenuItem.PerformClick()
            Assert.True(Forms.liste1Statistik.Visible)
            Forms.liste1Statistik.Close()
            Einstellungen.betafunktionen = False
            l.Heute.PerformClick()
            Assert.False(liste1.StatistikToolStripMenuItem.Enabled)
        Finally
            l.Form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub StatistikEinesJahresMitRestmengeGrafikUndZwischenablage()
        File.WriteAllLines(Path.Combine(App, "statistik.txt"), {"10,20,", "600,500,", "100,250,"})
        ' 2025: product 1 twice a day (730), product 2 once on every Monday (52).
        Dim tage = Enumerable.Range(0, 365).Select(Function(k) #1/1/2025#.AddDays(k))
        File.WriteAllLines(Path.Combine(App, "liste1", "2025.txt"), tage.Select(Function(d) CStr(d) & ",2," & If(d.DayOfWeek = DayOfWeek.Monday, "1", "0") & ","))
        File.Delete(Path.Combine(App, "liste1", "2024.txt"))
        Forms.liste1Statistik = Nothing
        Dim s = Forms.liste1Statistik
        Assert.Empty(MitMeldungen(Sub() s.Show()))
        Try
            s.TextBox1.Text = "2024"
            Assert.Equal({"        Fehler ! " & Environment.NewLine & "keine Datei gefunden"}, MitMeldungen(Sub() s.Button1.PerformClick()))
            s.Button2.PerformClick()
            Assert.Empty(s.GroupBox1.Controls)

            s.TextBox1.Text = "2025"
            Assert.Empty(MitMeldungen(Sub() s.Button1.PerformClick()))
            ' The year file is closed after the load: it can be written again.
            File.AppendAllText(Path.Combine(App, "liste1", "2025.txt"), "")
            Dim zeile = Function(r As Integer) Enumerable.Range(0, 3).Select(Function(c) CStr(s.DataGridView2.Rows(r).Cells(c).Value))
            Assert.Equal({"01.01.2025", "2", "----"}, zeile(0))
            Assert.Equal({"Gesamt", "730", "52"}, zeile(366))
            Assert.Equal({"Verbrauch Liter", "7300", "1040"}, zeile(367))
            Assert.Equal({"Restmenge", "-130", "448"}, zeile(368))
            Assert.Equal(Color.Red, s.DataGridView2.Rows(368).Cells(1).Style.BackColor)
            Assert.NotEqual(Color.Red, s.DataGridView2.Rows(368).Cells(2).Style.BackColor)
            Assert.True(s.Panel1.Visible)

            s.Button2.PerformClick()
            Assert.False(s.DataGridView2.Visible)
            Assert.Equal({"Waschmittel     88  %", "Weichspüler     12  %"}, s.GroupBox1.Controls.Cast(Of Control).Select(Function(c) c.Text))
            s.Button3.PerformClick()
            Assert.True(s.DataGridView2.Visible)
            Assert.False(s.GroupBox1.Visible)

            s.TextBox1.Text = "2025"
            s.Button1.PerformClick()
            s.DataGridView2.SelectAll()
            Clipboard.Clear()
            Auslösen(s.DataGridView2, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.C))
            Dim kopie = Clipboard.GetText()
            Assert.Contains("Datum" & vbTab & "Waschmittel" & vbTab & "Weichspüler", kopie)
            Assert.Contains("Gesamt" & vbTab & "730" & vbTab & "52", kopie)

            ' A product added during the year (shorter lines before it) and a count that is no number count 0.
            File.WriteAllLines(Path.Combine(App, "liste1", "2023.txt"), {"02.01.2023,x,", "09.01.2023,3,"})
            s.TextBox1.Text = "2023"
            Assert.Empty(MitMeldungen(Sub() s.Button1.PerformClick()))
            Assert.Equal({"Gesamt", "3", "0"}, zeile(3))

            ' Without statistik.txt (its message) fill amount, stock and minimum are 0.
            File.Delete(Path.Combine(App, "statistik.txt"))
            s.TextBox1.Text = "2025"
            Assert.Contains("STATISTIK wurde nicht gefunden", MitMeldungen(Sub() s.Button1.PerformClick()).Single())
            Assert.Equal({"Verbrauch Liter", "0", "0"}, zeile(367))
            Assert.Equal({"Restmenge", "-730", "-52"}, zeile(368))
        Finally
            s.Close()
        End Try
    End Sub
End Class
