''' <summary>
''' A tabbed text editor form whose pages are RichTextBoxes created at run time and kept in
''' TextBoxTabBox, with slot i kept matching the tab at index i and PageCount giving the next free
''' slot. Open items read a file in a chosen encoding into the selected page, or in split view into
''' whichever of the two fixed boxes has focus. They remember the path in pfadgeladenebilder or
''' pfadsplitt1/2 so the plain save can write back there. Closing stores the first four page texts
''' in settings, and the backup items add them back as extra pages. Split saves and plain saves show
''' Label4 until Timer1 hides it.
''' </summary>
Public Class AppTextEditor
    ''' <summary>
    ''' Number of page slots in use and the index the next page gets. It starts at 1 because the
    ''' designer's first tab is filled at slot 0 by Form1_Load. Every add in this class increments
    ''' it and seitelöschen decrements it.
    ''' </summary>
    Public PageCount As Integer = 1
    ''' <summary>
    ''' Last font built by the font items; one instance is shared by every box it was assigned to.
    ''' </summary>
    Public schrift As Font
    ''' <summary>
    ''' True while the split view is shown; the open and save handlers branch on it to use the two
    ''' split boxes instead of the selected page.
    ''' </summary>
    Public splitt As Boolean = False
    ''' <summary>
    ''' Declared with upper bound maximalseitenzahl, so it has maximalseitenzahl + 1 slots, e.g. 10
    ''' gives slots 0 to 10. The page limit that neueseite checks is the separate setting maxseiten.
    ''' </summary>
    Public TextBoxTabBox(My.Settings.maximalseitenzahl) As RichTextBox
    ''' <summary>
    ''' Path each page was opened from, indexed like TextBoxTabBox. Unset slots are Nothing, which
    ''' VB's string = and &lt;&gt; treat like "", so seitespeichern and the save-all loop see them
    ''' as having no path.
    ''' </summary>
    Public pfadgeladenebilder(My.Settings.maximalseitenzahl) As String
    ''' <summary>
    ''' File paths loaded into RichTextBox1 and RichTextBox2. The plain save in split view writes
    ''' to these.
    ''' </summary>
    Public pfadsplitt1 As String = ""
    Public pfadsplitt2 As String = ""
    ''' <summary>
    ''' Collects every character the form's KeyPress handler receives; this class only ever appends
    ''' to it.
    ''' </summary>
    Public code As String = ""

    Private Sub Form1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.DoubleClick


    End Sub

    Public Sub Form1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
    End Sub

    Private Sub Form1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Each key character goes both here and into the setting alletexte. The setting is not
        ' saved in this handler, so it persists only when a later My.Settings.Save call writes it.
        code = code + e.KeyChar.ToString
        My.Settings.alletexte = My.Settings.alletexte + e.KeyChar
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tab control is sized to the current form, then again after the saved form size is
        ' restored. Setting Width and Height can raise SizeChanged, which sizes the tab control
        ' with a 90 pixel margin and saves that size; the final lines here use 80, which holds
        ' until the next resize.
        TabControl1.Width = Me.Width - 8
        TabControl1.Height = Me.Height - 90
        Me.Width = My.Settings.formbreite
        Me.Height = My.Settings.formhöhe
        TabControl1.TabPages(0).Text = "Seite0"
        TabControl1.Width = Me.Width - 8
        TabControl1.Height = Me.Height - 80
        ' Slot 0 gets its box here, sized to the first tab page; neueseite and the backup items
        ' create the later slots.
        TextBoxTabBox(0) = New RichTextBox()
        TextBoxTabBox(0).Size = New Size(TabPage1.Width, TabPage1.Height)
        TextBoxTabBox(0).WordWrap = False
        TextBoxTabBox(0).EnableAutoDragDrop = True
        TextBoxTabBox(0).Width = TabPage1.Width
        TextBoxTabBox(0).Height = TabPage1.Height
        ' Only boxes created after a color pick use the new hintergrund; boxes already on screen
        ' keep theirs.
        TextBoxTabBox(0).BackColor = My.Settings.hintergrund
        TabControl1.TabPages(0).Controls.Add(TextBoxTabBox(0))
        ' SelectedIndex is 0 at this point, so the labels show the new box's default font name and
        ' size.
        Label1.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Name
        Label2.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Size.ToString()
        ' Its first tick hides Label4, stops the timer and sets the 5000 ms interval used for
        ' every later save notice.
        Timer1.Enabled = True
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' The dialog result is not checked, so Cancel stores the dialog's current color. Only the
        ' setting changes here; neueseite reads it for each new page.
        ColorDialog1.ShowDialog()

        My.Settings.hintergrund = ColorDialog1.Color
        My.Settings.Save()

    End Sub

    Private Sub Form1_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Runs on every resize, including those Form1_Load causes. The saved höhe and breite are
        ' the tab control's size, not the form's; the form's own size is saved in formhöhe and
        ' formbreite on close.
        TabControl1.Width = Me.Width - 8
        TabControl1.Height = Me.Height - 90
        My.Settings.höhe = TabControl1.Height
        My.Settings.breite = TabControl1.Width
        My.Settings.Save()
    End Sub

    Private Sub TabControl1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseClick
        ' A click on the tab strip hides the save notice before the timer does.
        Label4.Visible = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Label4.Visible = False
        ' The box is resized to its page on each selection, since SizeChanged only resizes the tab
        ' control and not the boxes inside its pages. The labels then show the font and title of
        ' the newly selected page.
        TextBoxTabBox(TabControl1.SelectedIndex).Size = New Size(TabControl1.TabPages(TabControl1.SelectedIndex).Width, TabControl1.TabPages(TabControl1.SelectedIndex).Height)
        TextBoxTabBox(TabControl1.SelectedIndex).Select()
        Label1.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Name
        Label2.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Size.ToString()
        Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text
    End Sub

    Public Sub neueseite()
        ' The limit is tested twice, once for the message and once to skip the add. Example: with
        ' maxseiten 5 and pages Seite0 to Seite4, PageCount is 5, so the message shows and nothing
        ' is added.
        If PageCount >= My.Settings.maxseiten Then
            MsgBox("Es können keine weiteren Seiten hinzugeführt werden.")
        End If
        If PageCount >= My.Settings.maxseiten Then
        Else
            ' The title uses the slot number, e.g. PageCount 3 gives "Seite3" at tab index 3.
            Dim seitenname = "Seite" + PageCount.ToString
            TabControl1.TabPages.Add(seitenname)

            ' TabPages(PageCount) is the tab just added only while the tab count equals PageCount,
            ' which each add and delete keeps in step. The box takes the first tab page's size,
            ' which all pages of the tab control share.
            TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()
            TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
            TextBoxTabBox(PageCount).WordWrap = False
            TextBoxTabBox(PageCount).BackColor = My.Settings.hintergrund
            TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
            ' Adding a tab does not select it, so the labels keep showing the font of the page
            ' still selected.
            Label1.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Name
            Label2.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Size.ToString()
            PageCount = PageCount + 1
        End If
    End Sub

    Public Sub seitelöschen()
        ' One page must remain; with a single tab the message shows and the second test skips the
        ' removal.
        If TabControl1.TabPages.Count = 1 Then
            MsgBox("Die letzte Seite kann nicht gelöscht werden!")
        End If
        If TabControl1.TabPages.Count = 1 Then
        Else
            ' Later slots move down one, so slot i stays the box and path of the tab at index i,
            ' and the freed last slot keeps no path for the next new page.
            For i = TabControl1.SelectedIndex To PageCount - 2
                TextBoxTabBox(i) = TextBoxTabBox(i + 1)
                pfadgeladenebilder(i) = pfadgeladenebilder(i + 1)
            Next
            pfadgeladenebilder(PageCount - 1) = ""
            ' The shift is done before RemoveAt, so if removing the selected tab raises
            ' SelectedIndexChanged, that handler already reads the shifted slots for the new
            ' index.
            TabControl1.TabPages.RemoveAt(TabControl1.SelectedIndex)
            PageCount = PageCount - 1
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        neueseite()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        seitelöschen()
    End Sub

    Private Sub BeiAllenSeitenÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeiAllenSeitenÄndernToolStripMenuItem.Click
        ' The dialog result is ignored, and on Cancel the dialog's current Font is applied. One
        ' copy of it is shared by all boxes (Mono's dialog spoils its own Font on the next pick).
        FontDialog1.ShowDialog()
        schrift = New Font(FontDialog1.Font, FontDialog1.Font.Style)
        ' The loop covers tab indexes 0 to count - 1, which are the used slots; the split boxes
        ' keep their font.
        For i = 0 To TabControl1.TabPages.Count - 1 Step 1
            TextBoxTabBox(i).Font = schrift
        Next
        ' The labels then show schrift's name and size for the selected page.
        Label1.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Name
        Label2.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Size.ToString()
    End Sub

    Private Sub NurBeiAktiviertenSeiteÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NurBeiAktiviertenSeiteÄndernToolStripMenuItem.Click
        ' As with the all-pages item, the dialog result is ignored and a fresh copy of the
        ' dialog's Font is made; only the selected page's box gets it, and schrift now refers to
        ' this copy.
        FontDialog1.ShowDialog()
        schrift = New Font(FontDialog1.Font, FontDialog1.Font.Style)
        TextBoxTabBox(TabControl1.SelectedIndex).Font = schrift
        Label1.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Name
        Label2.Text = TextBoxTabBox(TabControl1.SelectedIndex).Font.Size.ToString()
    End Sub


    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' Split save with Encoding.Default. The proposed file name comes from the focused side,
        ' "Text-links" or "Text-rechts" followed by the ticks of today's date. Today is midnight,
        ' so each save on the same day proposes the same name, and with neither box focused the
        ' proposal is empty.
        If splitt Then
            Dim dateiname As String = ""
            If RichTextBox1.Focused Then
                dateiname = "Text-links" + Today.Ticks.ToString
            End If
            If RichTextBox2.Focused Then
                dateiname = "Text-rechts" + Today.Ticks.ToString
            End If
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = dateiname
            ' Cancel leaves before anything is written or the notice is shown.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Mono gives the focus back to the split box only after this handler, so it is given
            ' back here for the Focused checks below (the open items do the same).
            ActiveControl.Focus()
            ' InitialDirectory and OverwritePrompt are set only after the dialog has closed, so
            ' they take effect from the next time SaveFileDialog1 is shown.
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempText As String = ""
            Dim tempDatenPfad As String = ""
            ' The focused side's text goes to the file chosen in the dialog. If neither split box
            ' has focus, an empty text is written.
            tempDatenPfad = SaveFileDialog1.FileName
            If RichTextBox1.Focused Then tempText = RichTextBox1.Text
            If RichTextBox2.Focused Then tempText = RichTextBox2.Text

            Dim mywriter As System.IO.StreamWriter
            ' OpenTextFileWriter appends when the setting textanhängen is True and otherwise
            ' replaces the file, creating it if missing. Closing the writer right after the single
            ' Write flushes the text to disk.
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.Default)
            mywriter.Write(tempText)
            mywriter.Close()
            ' Label4 is the save notice; Timer1 hides it after one interval, 5000 ms once the
            ' first tick has run.
            Label4.Visible = True
            Timer1.Start()
        Else

            ' The text is taken before the dialog opens; the dialog only yields the target path,
            ' and the proposed file name is the tab title.
            Dim tempText = TextBoxTabBox(TabControl1.SelectedIndex).Text
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            ' Bestimmt die Standartdateiendung
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = TabControl1.TabPages(TabControl1.SelectedIndex).Text
            ' Anything but OK exits; the empty-path test below then only guards an OK with no
            ' name. This branch shows no notice and does not store the chosen path in
            ' pfadgeladenebilder, so the plain save keeps using the path the page was opened from.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'wenn auf abbrechen gedrückt wird
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempDatenPfad As String
            tempDatenPfad = SaveFileDialog1.FileName
            If tempDatenPfad = "" Then
                Exit Sub 'wenn auf abbrechen gedrückt wird
            End If

            Dim mywriter As System.IO.StreamWriter
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.Default)
            mywriter.Write(tempText)
            mywriter.Close()
        End If
    End Sub

    Private Sub AlsUnicodeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUnicodeToolStripMenuItem2.Click
        ' Same flow as the default-encoding save, written with Encoding.Unicode, i.e. UTF-16
        ' little-endian; the writer puts a byte order mark first when the file starts empty.
        If splitt Then
            Dim dateiname As String = ""
            If RichTextBox1.Focused Then
                dateiname = "Text-links" + Today.Ticks.ToString
            End If
            If RichTextBox2.Focused Then
                dateiname = "Text-rechts" + Today.Ticks.ToString
            End If
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = dateiname
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'wenn auf abbrechen gedrückt wird
            ' Focus is handed back as in the default save, so the Focused checks below see the
            ' split box again.
            ActiveControl.Focus()
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempText As String = ""
            Dim tempDatenPfad As String = ""
            tempDatenPfad = SaveFileDialog1.FileName
            If RichTextBox1.Focused Then tempText = RichTextBox1.Text
            If RichTextBox2.Focused Then tempText = RichTextBox2.Text

            Dim mywriter As System.IO.StreamWriter
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.Unicode)
            mywriter.Write(tempText)
            mywriter.Close()
            Label4.Visible = True
            Timer1.Start()
        Else

            ' As in the default save, the text is read before the dialog and the chosen path is
            ' not remembered for the plain save.
            Dim tempText = TextBoxTabBox(TabControl1.SelectedIndex).Text
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            ' Bestimmt die Standartdateiendung
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = TabControl1.TabPages(TabControl1.SelectedIndex).Text
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'wenn auf abbrechen gedrückt wird
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempDatenPfad As String
            tempDatenPfad = SaveFileDialog1.FileName
            If tempDatenPfad = "" Then
                Exit Sub 'wenn auf abbrechen gedrückt wird
            End If

            Dim mywriter As System.IO.StreamWriter
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.Unicode)
            mywriter.Write(tempText)
            mywriter.Close()
        End If
    End Sub

    Private Sub AlsASCIIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsASCIIToolStripMenuItem.Click
        ' Same flow again with Encoding.ASCII, which writes each character above code 127 as a
        ' question mark, e.g. "Größe" is saved as "Gr??e".
        If splitt Then
            Dim dateiname As String = ""
            If RichTextBox1.Focused Then
                dateiname = "Text-links" + Today.Ticks.ToString
            End If
            If RichTextBox2.Focused Then
                dateiname = "Text-rechts" + Today.Ticks.ToString
            End If
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = dateiname
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'wenn auf abbrechen gedrückt wird
            ActiveControl.Focus()
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempText As String = ""
            Dim tempDatenPfad As String = ""
            tempDatenPfad = SaveFileDialog1.FileName
            If RichTextBox1.Focused Then tempText = RichTextBox1.Text
            If RichTextBox2.Focused Then tempText = RichTextBox2.Text

            Dim mywriter As System.IO.StreamWriter
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.ASCII)
            mywriter.Write(tempText)
            mywriter.Close()
            Label4.Visible = True
            Timer1.Start()
        Else

            Dim tempText = TextBoxTabBox(TabControl1.SelectedIndex).Text
            SaveFileDialog1.Filter = "Alle Dateien (*.*)|*.*|Textdateien (*.txt)|*.txt|Textdateien (*.rtf)|*.rtf|HTML Dateien (*.html)|*.html|HTM Dateien (*.htm)|*.htm"
            ' Bestimmt die Standartdateiendung
            SaveFileDialog1.DefaultExt = My.Settings.dateiendung
            SaveFileDialog1.FileName = TabControl1.TabPages(TabControl1.SelectedIndex).Text
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub 'wenn auf abbrechen gedrückt wird
            SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath
            SaveFileDialog1.OverwritePrompt = True
            Dim tempDatenPfad As String
            tempDatenPfad = SaveFileDialog1.FileName
            If tempDatenPfad = "" Then
                Exit Sub 'wenn auf abbrechen gedrückt wird
            End If

            Dim mywriter As System.IO.StreamWriter
            mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.ASCII)
            mywriter.Write(tempText)
            mywriter.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        If splitt Then
            ' In split view both remembered paths are needed. With pfadsplitt1 empty only the
            ' first message shows; with pfadsplitt1 set but pfadsplitt2 empty the second message
            ' shows and the handler exits, so neither side is written.
            If pfadsplitt1 = "" Then
                MsgBox("kein Pfad 1 vorhanden!")
            End If
            If pfadsplitt1 = "" Then
            Else
                If pfadsplitt2 = "" Then
                    MsgBox("kein Pfad 2 vorhanden!")
                End If
                If pfadsplitt2 = "" Then
                    Exit Sub
                End If
                Dim writer1 As System.IO.StreamWriter
                ' Both sides are written with Encoding.Default whatever encoding they were opened
                ' with, the left file before the right one.
                writer1 = My.Computer.FileSystem.OpenTextFileWriter(pfadsplitt1, My.Settings.textanhängen, System.Text.Encoding.Default)
                writer1.Write(RichTextBox1.Text)
                writer1.Close()
                Dim writer2 As System.IO.StreamWriter
                writer2 = My.Computer.FileSystem.OpenTextFileWriter(pfadsplitt2, My.Settings.textanhängen, System.Text.Encoding.Default)
                writer2.Write(RichTextBox2.Text)
                writer2.Close()
                Label4.Visible = True
                Timer1.Start()
            End If
        Else
            ' Outside split view the plain save goes through seitespeichern for the selected tab.
            seitespeichern(TabControl1.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Plain save of the page at tab index seite to the path it was opened from, for "speichern"
    ''' and "alle Seiten speichern".
    ''' </summary>
    Public Sub seitespeichern(ByVal seite As Integer)
        ' seite must be a filled slot; its text is read before the path is checked.
        Dim tempText = TextBoxTabBox(seite).Text
        Dim tempDatenPfad As String
        Dim mywriter As System.IO.StreamWriter
        tempDatenPfad = pfadgeladenebilder(seite)

        ' An empty or unset path shows the message and the second test leaves, so a page never
        ' opened from a file cannot be plain-saved.
        If tempDatenPfad = "" Then
            MsgBox("kein Dateipfad vorhanden!") ' wird geladen bevor eine Datei geöffnet wurde

        End If
        If tempDatenPfad = "" Then
            Exit Sub
        End If
        ' Writes with Encoding.Default whatever encoding the page was opened with, appending or
        ' replacing as textanhängen says.
        mywriter = My.Computer.FileSystem.OpenTextFileWriter(tempDatenPfad, My.Settings.textanhängen, System.Text.Encoding.Default)
        mywriter.Write(tempText)
        mywriter.Close()
        Label4.Visible = True
        Timer1.Start()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' Pages without a remembered path are skipped, so no message is shown for them.
        For i = 0 To TabControl1.TabPages.Count - 1
            ' Tab indexes are also slot indexes here, and each saved page restarts the notice
            ' timer.
            If pfadgeladenebilder(i) <> "" Then seitespeichern(i)
        Next
    End Sub

    Private Sub TestVonSeite1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestVonSeite1ToolStripMenuItem.Click

        ' Adds a page holding the stored text of textseite1, even when that text is empty. Unlike
        ' neueseite it checks no page limit and sets no background color or path, so the plain
        ' save on it reports no path.
        TabControl1.TabPages.Add("Backup Seite 0")
        TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()

        TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
        TextBoxTabBox(PageCount).WordWrap = False
        TextBoxTabBox(PageCount).Text = My.Settings.textseite1
        TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
        PageCount = PageCount + 1

    End Sub

    Private Sub TextVonSeite1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextVonSeite1ToolStripMenuItem.Click

        ' Same as the item above, restoring textseite2 under the title "Backup Seite 1".
        TabControl1.TabPages.Add("Backup Seite 1")
        TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()

        TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
        TextBoxTabBox(PageCount).WordWrap = False
        TextBoxTabBox(PageCount).Text = My.Settings.textseite2
        TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
        PageCount = PageCount + 1

    End Sub

    Private Sub TextVonSeite2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextVonSeite2ToolStripMenuItem.Click

        ' Same again, restoring textseite3 under the title "Backup Seite 2".
        TabControl1.TabPages.Add("Backup Seite 2")
        TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()

        TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
        TextBoxTabBox(PageCount).WordWrap = False
        TextBoxTabBox(PageCount).Text = My.Settings.textseite3
        TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
        PageCount = PageCount + 1

    End Sub

    Private Sub TextVonSeite3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextVonSeite3ToolStripMenuItem.Click

        ' Same again, restoring textseite4 under the title "Backup Seite 3".
        TabControl1.TabPages.Add("Backup Seite 3")
        TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()

        TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
        TextBoxTabBox(PageCount).WordWrap = False
        TextBoxTabBox(PageCount).Text = My.Settings.textseite4
        TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
        PageCount = PageCount + 1

    End Sub

    Private Sub AlleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleToolStripMenuItem.Click
        ' Restores each non-empty stored text as its own page, in order textseite1 to textseite4.
        ' Example: with only textseite1 and textseite3 set, two pages "Backup Seite 0" and "Backup
        ' Seite 2" are added at slots PageCount and PageCount + 1.
        If My.Settings.textseite1 = "" Then

        Else
            TabControl1.TabPages.Add("Backup Seite 0")
            TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()
            TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
            TextBoxTabBox(PageCount).WordWrap = False
            TextBoxTabBox(PageCount).Text = My.Settings.textseite1
            TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
            PageCount = PageCount + 1
        End If
        If My.Settings.textseite2 = "" Then
        Else
            TabControl1.TabPages.Add("Backup Seite 1")
            TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()
            TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
            TextBoxTabBox(PageCount).WordWrap = False
            TextBoxTabBox(PageCount).Text = My.Settings.textseite2
            TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
            PageCount = PageCount + 1
        End If
        If My.Settings.textseite3 = "" Then
        Else
            TabControl1.TabPages.Add("Backup Seite 2")
            TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()
            TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
            TextBoxTabBox(PageCount).WordWrap = False
            TextBoxTabBox(PageCount).Text = My.Settings.textseite3
            TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
            PageCount = PageCount + 1
        End If
        If My.Settings.textseite4 = "" Then
        Else
            TabControl1.TabPages.Add("Backup Seite 3")
            TextBoxTabBox(PageCount) = New System.Windows.Forms.RichTextBox()
            TextBoxTabBox(PageCount).Size = New Size(TabPage1.Width, TabPage1.Height)
            TextBoxTabBox(PageCount).WordWrap = False
            TextBoxTabBox(PageCount).Text = My.Settings.textseite4
            TabControl1.TabPages(PageCount).Controls.Add(TextBoxTabBox(PageCount))
            PageCount = PageCount + 1
        End If

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The form size is saved first, so it is kept in every case, including split view and the
        ' early exit below.
        My.Settings.formhöhe = Me.Height
        My.Settings.formbreite = Me.Width
        My.Settings.Save()

        ' In split view no page text is stored; the texts from an earlier session stay in the
        ' settings.
        If splitt Then

        Else
            ' A single empty page leaves the stored texts unchanged.
            If TabControl1.TabPages.Count = 1 And TextBoxTabBox(0).Text = "" Then
                Exit Sub
            End If
            ' Only the first four pages are stored, one per setting. Fewer pages leave the higher
            ' settings as they were: closing with two pages overwrites textseite1 and textseite2
            ' and keeps the old textseite3 and textseite4, which the all-backups item would still
            ' restore.
            If TabControl1.TabPages.Count = 1 Then
                My.Settings.textseite1 = TextBoxTabBox(0).Text
                My.Settings.Save()
            End If
            If TabControl1.TabPages.Count = 2 Then
                My.Settings.textseite1 = TextBoxTabBox(0).Text
                My.Settings.textseite2 = TextBoxTabBox(1).Text
                My.Settings.Save()
            End If
            If TabControl1.TabPages.Count = 3 Then
                My.Settings.textseite1 = TextBoxTabBox(0).Text
                My.Settings.textseite2 = TextBoxTabBox(1).Text
                My.Settings.textseite3 = TextBoxTabBox(2).Text
                My.Settings.Save()
            End If
            If TabControl1.TabPages.Count >= 4 Then
                My.Settings.textseite1 = TextBoxTabBox(0).Text
                My.Settings.textseite2 = TextBoxTabBox(1).Text
                My.Settings.textseite3 = TextBoxTabBox(2).Text
                My.Settings.textseite4 = TextBoxTabBox(3).Text
                My.Settings.Save()
            End If

        End If
    End Sub

    Public Sub splittan()
        ' The split boxes take over from the tab control; the window is maximized and its maximize
        ' and minimize buttons are turned off while split. The page boxes keep their text while
        ' hidden.
        Me.WindowState = FormWindowState.Maximized
        RichTextBox1.Visible = True
        RichTextBox2.Visible = True
        TabControl1.Visible = False
        splitt = True

        Me.MaximizeBox = False
        Me.MinimizeBox = False
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        splittan()
    End Sub

    Public Sub splittaus()
        ' Reverses splittan's visibility and buttons and also shows Panel1, but leaves the window
        ' maximized. The split boxes keep their text and pfadsplitt paths for the next split.
        Panel1.Visible = True
        splitt = False

        RichTextBox1.Visible = False
        RichTextBox2.Visible = False
        TabControl1.Visible = True

        Me.MaximizeBox = True
        Me.MinimizeBox = True
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        splittaus()
    End Sub

    Private Sub ErsetzenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErsetzenToolStripMenuItem.Click
        ' Replaces every case-sensitive occurrence of the first tool strip box's text with the
        ' second's, in the selected page only. String.Replace throws ArgumentException when the
        ' search text is empty. Assigning Text back drops any per-character formatting.
        Dim tempText = TextBoxTabBox(TabControl1.SelectedIndex).Text
        tempText = tempText.Replace(ToolStripTextBox1.Text, ToolStripTextBox2.Text)
        TextBoxTabBox(TabControl1.SelectedIndex).Text = tempText
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Split open: the focus is handed back after the dialog, as in the save items, so the
        ' Focused tests pick the target box. Only the focused box reads the file and gets its path
        ' in pfadsplitt1 or pfadsplitt2; with neither focused the reader is closed unread and
        ' nothing changes.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            ' A path that no longer exists after the dialog is skipped without a message.
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.Default)
                ' Only one control can hold focus, so at most one ReadToEnd runs and the other box
                ' keeps its text.
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.Default)
                ' The file replaces the page's whole text, and its path is remembered so the plain
                ' save writes back to the same file.
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                ' The tab title is the file name without its extension, on Windows and Unix paths
                ' alike. Example: "/home/t/brief.txt" gives "brief".
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If
    End Sub

    Private Sub AlsUnicodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUnicodeToolStripMenuItem.Click
        ' Same as the default open, reading with Encoding.Unicode (UTF-16 little-endian).
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.Unicode)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.Unicode)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                ' Same title rule as the default-encoding open: the extension is dropped.
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub AlsASCIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsASCIToolStripMenuItem.Click
        ' Same as the default open, reading with Encoding.ASCII, which turns each byte above 127
        ' into a question mark.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.ASCII)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.ASCII)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub AlsUTF32ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUTF32ToolStripMenuItem.Click
        ' Same as the default open, reading with Encoding.UTF32.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF32)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF32)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub AlsUnicodeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUnicodeToolStripMenuItem1.Click
        ' Same as the default open, reading with Encoding.BigEndianUnicode.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.BigEndianUnicode)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.BigEndianUnicode)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub AlsUTF16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUTF16ToolStripMenuItem.Click
        ' Same as the default open, reading with Encoding.UTF8.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF8)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF8)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub AlsUTF8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlsUTF8ToolStripMenuItem.Click
        ' Same as the default open, reading with Encoding.UTF7.
        If splitt Then
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            ActiveControl.Focus()
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF7)
                If RichTextBox1.Focused Then RichTextBox1.Text = myReader.ReadToEnd
                If RichTextBox2.Focused Then RichTextBox2.Text = myReader.ReadToEnd
                myReader.Close()
                If RichTextBox1.Focused Then pfadsplitt1 = tempDatenPfad
                If RichTextBox2.Focused Then pfadsplitt2 = tempDatenPfad
            End If
        Else
            Dim tempDatenPfad As String
            Dim myReader As System.IO.StreamReader
            If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            tempDatenPfad = OpenFileDialog1.FileName
            If My.Computer.FileSystem.FileExists(tempDatenPfad) Then
                myReader = My.Computer.FileSystem.OpenTextFileReader(tempDatenPfad, System.Text.Encoding.UTF7)
                TextBoxTabBox(TabControl1.SelectedIndex).Text = myReader.ReadToEnd
                myReader.Close()
                TabControl1.TabPages(TabControl1.SelectedIndex).Text = Path.GetFileNameWithoutExtension(tempDatenPfad)
                Label3.Text = TabControl1.TabPages(TabControl1.SelectedIndex).Text  'Tab Titel ändern!!
                pfadgeladenebilder(TabControl1.SelectedIndex) = tempDatenPfad
            End If

        End If

    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' The track bar value is in tenths: 7 gives 0.7 opacity, 10 a fully opaque and 0 a fully
        ' transparent window. VB's / divides as floating point, so 7 does not round down to 0.
        Dim durchsichtigkeit As Double = TrackBar1.Value / 10
        Me.Opacity = durchsichtigkeit

    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' The clipboard text is appended at the end of the selected page, not at the caret; with
        ' no text on the clipboard GetText gives an empty string and the page stays the same.
        Dim eintext As String = TextBoxTabBox(TabControl1.SelectedIndex).Text

        eintext = eintext + My.Computer.Clipboard.GetText

        TextBoxTabBox(TabControl1.SelectedIndex).Text = eintext
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BeendenToolStripMenuItem.Click
        ' The size is saved here and again by FormClosed, which Close raises; that handler also
        ' stores the page texts.
        My.Settings.formhöhe = Me.Height
        My.Settings.formbreite = Me.Width
        My.Settings.Save()
        Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The interval is set on each tick, so the first tick uses the designer's interval and
        ' every later Start keeps Label4 on screen for 5000 ms. Stopping here makes each notice a
        ' one-shot.
        Timer1.Interval = 5000
        Label4.Visible = False
        Timer1.Stop()
    End Sub
End Class
