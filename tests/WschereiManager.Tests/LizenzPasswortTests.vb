''' <summary>
''' Activation, registration and licence windows (state shown, keys refused) and the start and
''' backup passwords.
''' </summary>
Public Class LizenzPasswortTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    Private Sub LizenzStand(testdatum As Date, installdatum As Date, registriert As Boolean, lizenzgültigbis As Date)
        With Wäscherei_Manager.My.Settings
            .testversion = True
            .aktiviert = False
            .registriert = registriert
            .regkey = ""
            .testdatum = testdatum
            .installdatum = installdatum
            .lizenzgültigbis = lizenzgültigbis
        End With
    End Sub

    ''' <summary>Writes a test config.txt (no export files, backup line with CheckBox1 off) and loads it.</summary>
    Private Function ConfigLaden(lizenzmodel As Integer) As String()
        With Wäscherei_Manager.My.Settings
            .testversion = False
            .aktiviert = False
            .registriert = False
            .lizenzmodel = lizenzmodel
        End With
        Dim zeilen As String() = Enumerable.Repeat("", 24).ToArray()
        zeilen(0) = App & "\postenliste\"
        zeilen(1) = App & "\stoerungen\"
        zeilen(2) = App & "\keinexport\ProcFile.bak"
        zeilen(3) = App & "\keinexport\errFile.bak"
        zeilen(6) = "Test,0,0,False,True,0,0,False,,,False,0,False,-1,-1,-1"
        zeilen(7) = "0"
        zeilen(11) = "datenbank~Bezeichnung~bezeichnung.kvdb~a.b"
        zeilen(12) = "False,True,False,False,False,True,False,False,False,True,False,False,False,True,False,False,False,False," & App & "\sicherung\,False"
        File.WriteAllLines(App & "\config.txt", zeilen, System.Text.Encoding.Default)
        MitMeldungen(Sub() Forms.Form1.funktionconfigladen())
        Return zeilen
    End Function

    <Fact>
    Public Sub LizenzfensterZeigenDenStandAusDenEinstellungen()
        ' The config load enables the menu items: model 1 "Produkt Aktivieren" and "Programm
        ' registrieren", model 2 "Lizenz verlängern".
        ConfigLaden(1)
        ConfigLaden(2)
        LizenzStand(Today.AddDays(5), Today.AddMonths(-6), False, Today.AddDays(10))
        Forms.Form1.ToolStripMenuItem29.PerformClick()
        Forms.Form1.ToolStripMenuItem28.PerformClick()
        Forms.Form1.ToolStripMenuItem35.PerformClick()
        With Forms.aktivierung
            Assert.True(.Visible)
            Assert.Equal("Testversion", .Label1.Text)
            Assert.Contains(Today.AddDays(5).ToShortDateString, .Label2.Text)
            Assert.Equal("noch 5 Tage", .Label3.Text)
        End With
        With Forms.registrieren
            Assert.True(.Visible)
            Assert.Contains(Today.AddMonths(-6).ToShortDateString, .Label1.Text)
            Assert.Contains(Today.AddMonths(6).ToShortDateString, .Label2.Text)
            Assert.Equal("nicht registriert", .Label3.Text)
        End With
        With Forms.Lizenzschlüssel
            Assert.True(.Visible)
            Assert.Contains(Today.AddDays(10).ToShortDateString, .Label1.Text)
            Assert.Equal("gültig", .Label2.Text)
        End With
        Forms.aktivierung.Close()
        Forms.registrieren.Close()
        Forms.Lizenzschlüssel.Close()

        ' Run out: trial end and licence date before today, registration deadline passed.
        LizenzStand(Today.AddDays(-1), Today.AddYears(-2), False, Today.AddDays(-1))
        Forms.Form1.ToolStripMenuItem29.PerformClick()
        Forms.Form1.ToolStripMenuItem28.PerformClick()
        Forms.Form1.ToolStripMenuItem35.PerformClick()
        Assert.Equal("abgelaufen", Forms.aktivierung.Label3.Text)
        Assert.Equal("nicht registriert, Frist abgelaufen", Forms.registrieren.Label3.Text)
        Assert.Equal("abgelaufen", Forms.Lizenzschlüssel.Label2.Text)
        Forms.registrieren.Close()

        LizenzStand(Today.AddDays(-1), Today.AddYears(-2), True, Today.AddDays(-1))
        Forms.Form1.ToolStripMenuItem28.PerformClick()
        Assert.Equal("registriert", Forms.registrieren.Label3.Text)
        Forms.aktivierung.Close()
        Forms.registrieren.Close()
        Forms.Lizenzschlüssel.Close()
    End Sub

    Private Sub Ablehnen(fenster As Form, schlüssel As TextBox, knopf As Button)
        fenster.Show()
        schlüssel.Text = "ABCD-1234-EFGH-5678"
        Dim meldungen = MitMeldungen(Sub() knopf.PerformClick())
        Assert.Single(meldungen)
        Assert.Contains("kann nicht geprüft werden", meldungen(0))
        fenster.Close()
    End Sub

    <Fact>
    Public Sub JederSchlüsselWirdAbgelehntUndKeineLizenzEinstellungÄndertSich()
        LizenzStand(Today.AddDays(-1), Today.AddYears(-2), False, Today.AddDays(-1))
        Dim s = Wäscherei_Manager.My.Settings
        Dim vorher As String = String.Join("|", s.aktiviert, s.registriert, s.regkey, s.testdatum, s.lizenzgültigbis, s.testversion)
        Ablehnen(Forms.aktivierung, Forms.aktivierung.TextBox1, Forms.aktivierung.Button1)
        Ablehnen(Forms.registrieren, Forms.registrieren.TextBox1, Forms.registrieren.Button1)
        Ablehnen(Forms.Lizenzschlüssel, Forms.Lizenzschlüssel.TextBox1, Forms.Lizenzschlüssel.Button1)
        Assert.Equal(vorher, String.Join("|", s.aktiviert, s.registriert, s.regkey, s.testdatum, s.lizenzgültigbis, s.testversion))
    End Sub

    <Fact>
    Public Sub ProgrammstartPasswortEntsperrtNurMitDemRichtigenPasswort()
        With Wäscherei_Manager.My.Settings
            .testversion = False
            .betafunktionen = False
            .hashwertpswadmin = CStr("geheim".GetHashCode)
        End With
        ' As Form1_Load does when programmstartpsw is set.
        Forms.Form1.sperren()
        Forms.pswprogrammstart.Show()

        Forms.pswprogrammstart.MaskedTextBox1.Text = "falsch"
        Forms.Form1.datensatzlogdatei = ""
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() Forms.pswprogrammstart.Button1.PerformClick()))
        Assert.False(Forms.Form1.PostenlisteToolStripMenuItem.Enabled)
        Assert.False(Forms.Form1.ProgrammToolStripMenuItem.Enabled)
        Assert.EndsWith(", passworteingabe Programmstart falsch!,", Forms.Form1.datensatzlogdatei)
        Assert.True(Forms.pswprogrammstart.Visible)

        ' No stored hash: every input is wrong, even an empty one.
        Wäscherei_Manager.My.Settings.hashwertpswadmin = ""
        Forms.pswprogrammstart.MaskedTextBox1.Text = ""
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() Forms.pswprogrammstart.Button1.PerformClick()))
        Assert.False(Forms.Form1.PostenlisteToolStripMenuItem.Enabled)

        Wäscherei_Manager.My.Settings.hashwertpswadmin = CStr("geheim".GetHashCode)
        Forms.pswprogrammstart.MaskedTextBox1.Text = "geheim"
        Assert.Empty(MitMeldungen(Sub() Forms.pswprogrammstart.Button1.PerformClick()))
        Assert.True(Forms.Form1.PostenlisteToolStripMenuItem.Enabled)
        Assert.True(Forms.Form1.ProgrammToolStripMenuItem.Enabled)
        Assert.False(Forms.pswprogrammstart.Visible)
    End Sub

    <Fact>
    Public Sub DatensicherungWirdNurMitDemRichtigenPasswortGespeichert()
        ' Until a settings import brings an admin password, the right one is the empty one.
        Dim s = Wäscherei_Manager.My.Settings
        s.hashwertpswadmin = s.Properties("hashwertpswadmin").DefaultValue
        Dim zeilen As String() = ConfigLaden(0)

        Forms.backup.Show()
        Forms.backup.CheckBox1.Checked = True
        Forms.backup.Button1.PerformClick()
        Assert.True(Forms.pswbackup.Visible)

        Forms.pswbackup.MaskedTextBox1.Text = "falsch"
        Assert.Equal({"Passwort falsch !"}, MitMeldungen(Sub() Forms.pswbackup.Button1.PerformClick()))
        Dim config As String = App & "\config.txt"
        Assert.Equal(zeilen(12), File.ReadAllLines(config, System.Text.Encoding.Default)(12))
        Assert.True(Forms.pswbackup.Visible)

        Forms.pswbackup.MaskedTextBox1.Text = ""
        ' The reload may report the missing language file; no password message.
        Assert.DoesNotContain("Passwort falsch !", MitMeldungen(Sub() Forms.pswbackup.Button1.PerformClick()))
        Dim neu As String = File.ReadAllLines(config, System.Text.Encoding.Default)(12)
        Assert.Equal("True," & zeilen(12).Substring(6), neu)
        ' speichern writes only the file; the field shows that funktionconfigladen read it again.
        Assert.Equal(neu, Forms.Form1.backupeinstellungen)
        Assert.False(Forms.pswbackup.Visible)
        Forms.backup.Close()
    End Sub
End Class
