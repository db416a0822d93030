''' <summary>
''' The text editor's jobs, driven through its menu items, buttons and fields. The open and
''' "speichern unter" items reach their file only through OpenFileDialog1/SaveFileDialog1 (sealed,
''' modal): they are not tested here.
''' </summary>
Public Class AppTextEditorTests
    Private ReadOnly Ordner As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "editortests")

    ''' <summary>Opens the editor as the manager does (New, then shown), with the settings the tests rely on.</summary>
    Private Function Editor() As ObriNix.AppTextEditor
        Dim s = ObriNix.My.MySettings.Default
        s.maxseiten = 3 : s.textanhängen = False : s.hintergrund = Drawing.Color.White
        s.formbreite = 400 : s.formhöhe = 300
        Directory.CreateDirectory(Ordner)
        Dim f As New ObriNix.AppTextEditor
        f.Show()
        Return f
    End Function

    ''' <summary>ShowDialog returns at once when RunDialog is False, leaving the Color/Font set before.</summary>
    Private Class StillerFarbdialog
        Inherits ColorDialog
        Protected Overrides Function RunDialog(hwndOwner As IntPtr) As Boolean
            Return False
        End Function
    End Class

    Private Class StillerSchriftdialog
        Inherits FontDialog
        Protected Overrides Function RunDialog(hwndOwner As IntPtr) As Boolean
            Return False
        End Function
    End Class

    <Fact>
    Public Sub NeueSeiteUndSeiteLöschen()
        Dim f = Editor()
        Dim m = MitMeldungen(Sub()
                                 For i = 1 To 3
                                     f.Button1.PerformClick()
                                 Next
                             End Sub)
        Assert.Equal({"Es können keine weiteren Seiten hinzugeführt werden."}, m)
        Assert.Equal(3, f.TabControl1.TabPages.Count)
        Assert.Equal("Seite2", f.TabControl1.TabPages(2).Text)

        ' The page behind a deleted one keeps its own box and path; the next new page has no path.
        f.pfadgeladenebilder(2) = "c.txt"
        f.TabControl1.SelectedIndex = 1
        f.Button2.PerformClick()
        Assert.Equal("Seite2", f.TabControl1.TabPages(1).Text)
        Assert.Same(f.TabControl1.TabPages(1).Controls(0), f.TextBoxTabBox(1))
        Assert.Equal("c.txt", f.pfadgeladenebilder(1))
        f.Button1.PerformClick()
        Assert.Same(f.TabControl1.TabPages(2).Controls(0), f.TextBoxTabBox(2))
        Assert.Equal("", f.pfadgeladenebilder(2))

        m = MitMeldungen(Sub()
                             For i = 1 To 3
                                 f.Button2.PerformClick()
                             Next
                         End Sub)
        Assert.Equal({"Die letzte Seite kann nicht gelöscht werden!"}, m)
        Assert.Equal(1, f.TabControl1.TabPages.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SpeichernUndAlleSeitenSpeichern()
        Dim f = Editor()
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        Dim a = Path.Combine(Ordner, "a.txt"), c = Path.Combine(Ordner, "c.txt")
        File.Delete(a)
        File.Delete(c)
        Assert.Equal({"kein Dateipfad vorhanden!"}, MitMeldungen(Sub() f.ToolStripMenuItem1.PerformClick()))

        ' The open items leave the file's path in pfadgeladenebilder.
        f.pfadgeladenebilder(0) = a
        f.TextBoxTabBox(0).Text = "Grüße"
        f.ToolStripMenuItem1.PerformClick()
        Assert.Equal("Grüße", File.ReadAllText(a, Text.Encoding.Default))

        f.pfadgeladenebilder(2) = c
        f.TextBoxTabBox(0).Text = "eins"
        f.TextBoxTabBox(1).Text = "zwei"
        f.TextBoxTabBox(2).Text = "drei"
        Assert.Empty(MitMeldungen(Sub() f.ToolStripMenuItem3.PerformClick()))
        Assert.Equal("eins", File.ReadAllText(a))
        Assert.Equal("drei", File.ReadAllText(c))
        f.Close()
    End Sub

    <Fact>
    Public Sub SplitAnSpeichernUndAus()
        Dim f = Editor()
        f.ToolStripMenuItem4.PerformClick()
        Assert.True(f.splitt)
        Assert.True(f.RichTextBox1.Visible And f.RichTextBox2.Visible)
        Assert.False(f.TabControl1.Visible)

        Dim links = Path.Combine(Ordner, "links.txt"), rechts = Path.Combine(Ordner, "rechts.txt")
        f.RichTextBox1.Text = "L"
        f.RichTextBox2.Text = "R"
        Assert.Equal({"kein Pfad 1 vorhanden!"}, MitMeldungen(Sub() f.ToolStripMenuItem1.PerformClick()))
        f.pfadsplitt1 = links
        Assert.Equal({"kein Pfad 2 vorhanden!"}, MitMeldungen(Sub() f.ToolStripMenuItem1.PerformClick()))
        f.pfadsplitt2 = rechts
        f.ToolStripMenuItem1.PerformClick()
        Assert.Equal("L", File.ReadAllText(links))
        Assert.Equal("R", File.ReadAllText(rechts))

        f.ToolStripMenuItem5.PerformClick()
        Assert.False(f.splitt)
        Assert.False(f.RichTextBox1.Visible Or f.RichTextBox2.Visible)
        Assert.True(f.TabControl1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub TextErsetzen()
        Dim f = Editor()
        f.TextBoxTabBox(0).Text = "eins zwei Eins eins"
        f.ToolStripTextBox1.Text = "eins"
        f.ToolStripTextBox2.Text = "drei"
        f.ErsetzenToolStripMenuItem.PerformClick()
        Assert.Equal("drei zwei Eins drei", f.TextBoxTabBox(0).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ZwischenablageEinfügen()
        Dim f = Editor()
        f.TextBoxTabBox(0).Text = "Anfang "
        Clipboard.SetText("aus der Ablage")
        f.ToolStripMenuItem11.PerformClick()
        Assert.Equal("Anfang aus der Ablage", f.TextBoxTabBox(0).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HintergrundfarbeFürNeueSeiten()
        Dim f = Editor()
        f.ColorDialog1 = New StillerFarbdialog With {.Color = Drawing.Color.Yellow}
        f.ToolStripMenuItem10.PerformClick()
        Assert.Equal(Drawing.Color.Yellow.ToArgb, ObriNix.My.MySettings.Default.hintergrund.ToArgb)
        f.Button1.PerformClick()
        Assert.Equal(Drawing.Color.Yellow.ToArgb, f.TextBoxTabBox(1).BackColor.ToArgb)
        f.Close()
    End Sub

    <Fact>
    Public Sub SchriftAllerSeitenUndDieserSeite()
        Dim f = Editor()
        f.Button1.PerformClick()
        Dim groß As New Drawing.Font(Drawing.FontFamily.GenericMonospace, 14), klein As New Drawing.Font(Drawing.FontFamily.GenericSerif, 9)
        f.FontDialog1 = New StillerSchriftdialog With {.Font = groß}
        f.BeiAllenSeitenÄndernToolStripMenuItem.PerformClick()
        ' Mono's dialog spoils its own Font on the next pick; the boxes keep copies that still draw.
        f.FontDialog1.Font.Dispose()
        Assert.Equal(groß, f.TextBoxTabBox(0).Font)
        Assert.Equal(groß, f.TextBoxTabBox(1).Font)
        Assert.Equal(groß.Name, f.Label1.Text)

        f.FontDialog1.Font = klein
        f.NurBeiAktiviertenSeiteÄndernToolStripMenuItem.PerformClick()
        Assert.Equal(klein, f.TextBoxTabBox(0).Font)
        Assert.Equal(groß, f.TextBoxTabBox(1).Font)
        Assert.Equal(klein.Size.ToString, f.Label2.Text)
        f.FontDialog1.Font.Dispose()
        Using bild As New Drawing.Bitmap(10, 10), g = Drawing.Graphics.FromImage(bild)
            g.DrawString("Text", f.TextBoxTabBox(0).Font, Drawing.Brushes.Black, 0, 0)
            g.DrawString("Text", f.TextBoxTabBox(1).Font, Drawing.Brushes.Black, 0, 0)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub Durchsichtigkeit()
        Dim f = Editor()
        f.TrackBar1.Value = 5
        Assert.Equal(0.5, f.Opacity, 2)
        f.Close()
    End Sub

    <Fact>
    Public Sub AlteSeitentexteLaden()
        Dim s = ObriNix.My.MySettings.Default
        s.textseite1 = "alt eins" : s.textseite2 = "" : s.textseite3 = "alt drei" : s.textseite4 = ""
        Dim f = Editor()
        f.TestVonSeite1ToolStripMenuItem.PerformClick()
        Assert.Equal("Backup Seite 0", f.TabControl1.TabPages(1).Text)
        Assert.Equal("alt eins", f.TextBoxTabBox(1).Text)

        f.AlleToolStripMenuItem.PerformClick()
        Assert.Equal(4, f.TabControl1.TabPages.Count)
        Assert.Equal("Backup Seite 2", f.TabControl1.TabPages(3).Text)
        Assert.Equal("alt drei", f.TextBoxTabBox(3).Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SeitentexteBleibenBeimSchließen()
        Dim s = ObriNix.My.MySettings.Default
        s.textseite4 = "von früher"
        Dim f = Editor()
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        f.TextBoxTabBox(0).Text = "null"
        f.TextBoxTabBox(2).Text = "zwei"
        f.Close()
        Assert.Equal({"null", "", "zwei", "von früher"}, {s.textseite1, s.textseite2, s.textseite3, s.textseite4})
    End Sub
    <Fact>
    Public Sub DateidialogeAbgebrochen()
        ' After an earlier open the dialog still holds that file; cancelling loads and writes nothing.
        Dim f = Editor()
        Dim a = Path.Combine(Ordner, "offen.txt")
        File.WriteAllText(a, "aus der Datei")
        f.OpenFileDialog1.FileName = a
        f.TextBoxTabBox(0).Text = "ungespeichert"
        Dim m = MitMeldungen(Sub()
                                 f.ToolStripMenuItem8.PerformClick()
                                 f.AlsUnicodeToolStripMenuItem.PerformClick()
                                 f.ToolStripMenuItem9.PerformClick()
                             End Sub)
        Assert.Equal(3, m.Count)
        Assert.Equal("ungespeichert", f.TextBoxTabBox(0).Text)
        Assert.False(File.Exists(f.TabControl1.TabPages(0).Text))

        f.ToolStripMenuItem4.PerformClick()
        f.RichTextBox1.Text = "links"
        f.ActiveControl = f.RichTextBox1
        m = MitMeldungen(Sub()
                             f.ToolStripMenuItem8.PerformClick()
                             f.ToolStripMenuItem9.PerformClick()
                         End Sub)
        Assert.Equal(2, m.Count)
        Assert.Equal("links", f.RichTextBox1.Text)
        Assert.False(File.Exists("Text-links" & Today.Ticks.ToString))
        f.Close()
    End Sub
End Class
