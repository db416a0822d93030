Imports System.Collections.Generic
Imports System.Configuration
Imports System.Drawing

''' <summary>
''' The options dialog (optionen), opened as Form1's menu opens it, driven through its controls.
''' </summary>
Public Class OptionenTests
    Implements IDisposable
    Private ReadOnly Einstellungen As Wäscherei_Manager.My.MySettings = Wäscherei_Manager.My.MySettings.Default

    Public Sub Dispose() Implements IDisposable.Dispose
        FensterZu()
    End Sub

    ''' <summary>Shows the dialog (optionen.Show(), as Programm → Optionen does), runs the steps, closes it.</summary>
    Private Sub MitOptionen(schritte As Action(Of Wäscherei_Manager.optionen))
        Forms.optionen.Show()
        Try
            schritte(Forms.optionen)
        Finally
            Forms.optionen.Close()
        End Try
    End Sub

    ''' <summary>Runs the steps and puts every setting back afterwards (all tests share them).</summary>
    Private Sub EinstellungenBehalten(schritte As Action)
        Dim alt As New Dictionary(Of String, Object)
        For Each p As SettingsProperty In Einstellungen.Properties
            alt(p.Name) = Einstellungen(p.Name)
        Next
        Try
            schritte()
        Finally
            For Each wert In alt
                Einstellungen(wert.Key) = wert.Value
            Next
            Einstellungen.Save()
        End Try
    End Sub

    <Fact>
    Public Sub RahmenDesHauptfenstersAusDenSiebenKnöpfen()
        Dim hauptfenster = Forms.Form1
        hauptfenster.MaximumSize = Size.Empty
        hauptfenster.FormBorderStyle = FormBorderStyle.FixedToolWindow
        MitOptionen(Sub(o)
                        Assert.True(o.RadioButton4.Checked)
                        Dim knöpfe = {o.RadioButton1, o.RadioButton2, o.RadioButton3, o.RadioButton4, o.RadioButton5, o.RadioButton6, o.RadioButton7}
                        Dim stile = {FormBorderStyle.Fixed3D, FormBorderStyle.FixedDialog, FormBorderStyle.FixedSingle, FormBorderStyle.FixedToolWindow,
                                     FormBorderStyle.None, FormBorderStyle.Sizable, FormBorderStyle.SizableToolWindow}
                        For i = 0 To 6
                            knöpfe(i).Checked = True
                            Assert.Equal(stile(i), hauptfenster.FormBorderStyle)
                            If i = 0 Then Assert.Equal(New Size(hauptfenster.Width, hauptfenster.Height + 40), hauptfenster.MaximumSize)
                        Next
                    End Sub)
        hauptfenster.MaximumSize = Size.Empty
        hauptfenster.FormBorderStyle = FormBorderStyle.Sizable
    End Sub

    <Fact>
    Public Sub VordergrundUndSchließenKnopfDesHauptfensters()
        Dim hauptfenster = Forms.Form1
        hauptfenster.TopMost = True
        MitOptionen(Sub(o)
                        Assert.True(o.CheckBox2.Checked)
                        o.CheckBox2.Checked = False
                        Assert.False(hauptfenster.TopMost)
                        o.CheckBox3.Checked = False
                        Assert.False(hauptfenster.ControlBox)
                        o.CheckBox3.Checked = True
                        Assert.True(hauptfenster.ControlBox)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StatusleisteUndGrößeDesHauptfensters()
        Dim hauptfenster = Forms.Form1
        hauptfenster.MaximumSize = Size.Empty
        hauptfenster.FormBorderStyle = FormBorderStyle.Sizable
        Einstellungen.status = True
        Einstellungen.breite = 456
        MitOptionen(Sub(o)
                        Assert.Equal("456", o.TextBox8.Text)
                        o.CheckBox6.Checked = False
                        o.TextBox8.Text = ""
                        Assert.StartsWith("Falsche Eingabe!", MitMeldungen(Sub() o.Button7.PerformClick()).Single)
                        o.TextBox8.Text = "500"
                        o.TextBox9.Text = "300"
                        o.Button7.PerformClick()
                    End Sub)
        Assert.False(Einstellungen.status)
        Assert.Equal(500, Einstellungen.breite)
        Assert.Equal(300, Einstellungen.höhe)
        Assert.Equal(New Size(500, 300), hauptfenster.Size)
        Einstellungen.status = True
        Einstellungen.Save()
    End Sub

    <Fact>
    Public Sub HintergrundfarbeUndStandardfarbe()
        Einstellungen.farbe1 = Color.Red
        MitOptionen(Sub(o)
                        Assert.Equal(Color.Red, o.BackColor)
                        Assert.Equal(Color.Red, o.TabPage.TabPages(5).BackColor)
                        o.CheckBox25.Checked = True
                        o.Button4.PerformClick()
                        Assert.Equal(SystemColors.Control, Einstellungen.farbe1)
                        Assert.Equal(SystemColors.Control, o.BackColor)
                    End Sub)
    End Sub

    <Fact>
    Public Sub FingerabdrückeNeuUndManipulationsprüfung()
        Dim ordner = Path.Combine(App, "optionenwagen")
        Directory.CreateDirectory(ordner)
        Dim datei = Path.Combine(ordner, Today.Year & ".txt")
        File.WriteAllText(datei, "1,2,3,")
        Forms.Form1.dateipfadwagenliste = ordner & "\"
        Forms.Form1.dateipfadposten = Path.Combine(App, "gibtesnicht") & "\"
        Einstellungen.hashwertlistewagen = "alt"
        Einstellungen.hashwertlisteposten = "alt"
        Einstellungen.manipulationprüfen = False
        MitOptionen(Sub(o)
                        o.TabPage.SelectedIndex = 1
                        o.Button1.PerformClick()
                        Dim info As New FileInfo(datei)
                        Assert.Equal(CStr((info.LastAccessTime.Ticks & info.Length).GetHashCode), Einstellungen.hashwertlistewagen)
                        Assert.True(o.PictureBox1.Visible)
                        Assert.Equal("alt", Einstellungen.hashwertlisteposten)
                        Assert.True(o.PictureBox11.Visible)
                        Assert.True(o.Label8.Visible)
                        o.CheckBox1.Checked = True
                        Assert.True(Einstellungen.manipulationprüfen)
                    End Sub)
        Einstellungen.manipulationprüfen = False
        Einstellungen.Save()
    End Sub

    <Fact>
    Public Sub DatenbankordnerAnnehmen()
        Dim ordner = Directory.CreateDirectory(Path.Combine(App, "datenbank"))
        Einstellungen.datenbankmanipuliert = True
        Einstellungen.hashwertdatenbank = "alt"
        MitOptionen(Sub(o)
                        o.TabPage.SelectedIndex = 1
                        o.Button2.PerformClick()
                        ordner.Refresh()
                        Assert.Equal(CStr(CStr(ordner.LastAccessTime.Ticks).GetHashCode), Einstellungen.hashwertdatenbank)
                        Assert.False(Einstellungen.datenbankmanipuliert)
                        Assert.True(o.Label11.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub SpracheWählenUndSprachpaketImportieren()
        Dim sprachen = Directory.CreateDirectory(Path.Combine(App, "sprachen")).FullName
        File.WriteAllText(Path.Combine(sprachen, "testsprache.txt"), "")
        File.WriteAllText(Path.Combine(sprachen, "deutschdefault.txt"), "Menü" & vbLf & "Postenliste", System.Text.Encoding.Default)
        EinstellungenBehalten(
            Sub()
                Einstellungen.sprache = "testsprache"
                Einstellungen.anderesprache = True
                MitOptionen(Sub(o)
                                ' Opening the dialog keeps the language chosen before.
                                Assert.Equal("testsprache", Einstellungen.sprache)
                                Assert.Equal("testsprache", o.Label13.Text)
                                Assert.True(o.CheckBox4.Checked)
                                o.TabPage.SelectedIndex = 2
                                o.ComboBox1.SelectedItem = "deutschdefault"
                                Assert.Equal("deutschdefault", Einstellungen.sprache)
                                Assert.Equal("deutschdefault", o.Label13.Text)
                                Dim meldungen = MitMeldungen(Sub() o.Button3.PerformClick())
                                Assert.Equal("Sprachpaket (Deutsch) geladen.", meldungen(0))
                                Assert.Equal("Menü" & vbLf & "Postenliste", Einstellungen.beschriftungdeutsch)
                            End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub SchalterDesProgramms()
        Dim namen = {"quickende", "browser", "betafunktionen", "autotagesauswahl", "logan", "fehlermeldungenanzeigen", "AccessDatenbanken"}
        For Each name In namen
            Einstellungen(name) = True
        Next
        MitOptionen(Sub(o)
                        Dim kästchen = {o.CheckBox8, o.CheckBox9, o.CheckBox10, o.CheckBox7, o.CheckBox5, o.CheckBox24}
                        Assert.True(o.GroupBox16.Enabled)
                        For i = 0 To 5
                            Assert.True(kästchen(i).Checked, namen(i))
                            kästchen(i).Checked = False
                            Assert.False(CBool(Einstellungen(namen(i))), namen(i))
                        Next
                        Assert.True(o.RadioButton9.Checked)
                        o.RadioButton8.Checked = True
                        Assert.False(Einstellungen.AccessDatenbanken)
                        o.RadioButton9.Checked = True
                        Assert.True(Einstellungen.AccessDatenbanken)
                    End Sub)
        Einstellungen.AccessDatenbanken = False
        Einstellungen.Save()
    End Sub

    <Fact>
    Public Sub FehlermeldungenAnsehenUndLöschen()
        Einstellungen.fehlermeldungen = "# Form: test"
        MitOptionen(Sub(o)
                        o.TabPage.SelectedIndex = 5
                        MitMeldungen(Sub() o.Button10.PerformClick(), DialogResult.Cancel)
                        Assert.Equal("# Form: test", Einstellungen.fehlermeldungen)
                        Dim meldungen = MitMeldungen(Sub() o.Button10.PerformClick(), DialogResult.OK)
                        Assert.Equal("Möchten Sie wirklich alle Fehlermeldungen löschen?", meldungen(0))
                        Assert.Equal("", Einstellungen.fehlermeldungen)
                        Assert.True(o.Label15.Visible)
                        MitMeldungen(Sub() o.Button11.PerformClick())
                        Assert.True(Forms.Fehlermeldungen.Visible)
                        Forms.Fehlermeldungen.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub EinstellungenExportierenUndWiederImportieren()
        EinstellungenBehalten(
            Sub()
                Einstellungen.nameliste1 = "Wäsche A"
                Einstellungen.farbe1 = Color.Blue
                Einstellungen.browser = True
                Einstellungen.fehlermeldungenanzeigen = True
                Einstellungen.startnummer = 7
                Einstellungen.logdaten = "log"
                Einstellungen.fehlermeldungen = "# Form: x"
                Einstellungen.hashwertpswadmin = "-42"
                MitOptionen(Sub(o)
                                o.TabPage.SelectedIndex = 4
                                Klick(o.PictureBox16)
                                Assert.True(o.Panel1.Visible)
                                o.TextBox10.Text = "123"
                                o.Button12.PerformClick()
                                Assert.True(o.Label21.Visible)
                                Einstellungen.nameliste1 = "anders"
                                Einstellungen.farbe1 = Color.Red
                                Einstellungen.browser = False
                                Einstellungen.fehlermeldungenanzeigen = False
                                Einstellungen.startnummer = 0
                                Einstellungen.logdaten = ""
                                Einstellungen.fehlermeldungen = ""
                                Einstellungen.hashwertpswadmin = ""
                                Assert.Empty(MitMeldungen(Sub() o.Button13.PerformClick()))
                                Assert.True(o.Label22.Visible)
                                Assert.Equal("Wäsche A", Einstellungen.nameliste1)
                                Assert.Equal(Color.Blue.ToArgb, Einstellungen.farbe1.ToArgb)
                                Assert.True(Einstellungen.browser)
                                Assert.True(Einstellungen.fehlermeldungenanzeigen)
                                Assert.Equal(7, Einstellungen.startnummer)
                                Assert.Equal("log", Einstellungen.logdaten)
                                Assert.Equal("# Form: x", Einstellungen.fehlermeldungen)
                                Assert.Equal("-42", Einstellungen.hashwertpswadmin)
                                Assert.Contains("Version:", o.Label23.Text)
                                ' Another key cannot read the file.
                                o.TextBox10.Text = "124"
                                Assert.StartsWith("Fehler beim Lesen", MitMeldungen(Sub() o.Button13.PerformClick())(0))
                            End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub AlleEinstellungenZurücksetzen()
        EinstellungenBehalten(
            Sub()
                Einstellungen.nameliste1 = "anders"
                Einstellungen.farbe1 = Color.Red
                MitOptionen(Sub(o)
                                o.TabPage.SelectedIndex = 4
                                MitMeldungen(Sub() Klick(o.PictureBox19), DialogResult.Cancel)
                                Assert.Equal("anders", Einstellungen.nameliste1)
                                Dim meldungen = MitMeldungen(Sub() Klick(o.PictureBox19), DialogResult.OK)
                                Assert.StartsWith("Möchten Sie wirklich die Einstellungen zurücksetzen?", meldungen(0))
                            End Sub)
                Assert.Equal("Liste 1", Einstellungen.nameliste1)
                Assert.Equal(SystemColors.Control, Einstellungen.farbe1)
                Assert.True(Einstellungen.testversion)
                Assert.Equal(Today, Einstellungen.installdatum)
                Assert.EndsWith("RESET ! Konfigurationsdaten   ,", Einstellungen.logdaten)
            End Sub)
    End Sub

    <Fact>
    Public Sub HilfeZuDenHashwerten()
        MitOptionen(Sub(o)
                        MitMeldungen(Sub() o.HilfeHashwerteToolStripMenuItem.PerformClick())
                        Assert.Equal("page0041.htm", Forms.Hilfe.hilfeurl)
                        Forms.Hilfe.Close()
                    End Sub)
    End Sub
End Class
