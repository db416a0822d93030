' Shows one week of daily values per product, with one tab per product, and reads and writes a
' seven-line text file per week in the liste1 folder beside the program. init works out the Monday
' and Sunday of the shown week and loads the matching file. If that file is missing, erstelledatei
' writes a zero-filled one for the current week and reloads. init then builds the date boxes,
' value boxes, day labels and totals at runtime into the shared arrays. speichern reads those
' arrays back by fixed index and rewrites the file, and printing does the same, so all three
' depend on one block of 14 text boxes per product. The week buttons change zurück and turn off
' direct saving, after which a save needs the password panel.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports System.Text
Imports System.Drawing.Printing


Public Class liste1

    ''' <summary>
    ''' Comma-separated product names taken from Form1 when the form object is created. The array
    ''' sizes below are fixed from this value at that moment, so a later change to
    ''' Form1.produktnamen does not change their lengths.
    ''' </summary>
    Public namenliste As String = Form1.produktnamen 'Produkt Namen Variable
    ''' <summary>
    ''' Holds 14 text boxes per product in one block. For product p, index p*14+2k is the read-only
    ''' date box of day k (Monday k=0 through Sunday k=6), and p*14+2k+1 is its editable value box.
    ''' init, speichern and the print handler all address boxes by this arithmetic. For example,
    ''' product 1's Wednesday value box is 14+4+1 = 19. The VB bound declaration leaves one spare
    ''' element.
    ''' </summary>
    Public TextBoxTabBox(namenliste.Split(",").Length * 14) As TextBox 'Array für Textboxen erstellen 2 labeles und 12 Textboxen) anzahl produkte * 14
    ''' <summary>
    ''' Two labels per product: index 2p is the tab heading and 2p+1 is its total line, because
    ''' tabinaktuell advances twice per product in init.
    ''' </summary>
    Public labelTabBox(namenliste.Split(",").Length * 2) As Label 'array für Label für die TB erstellen
    ''' <summary>
    ''' Day-name labels, stored at the same index as the date box in their row, so only the even
    ''' positions of each 14-block are filled.
    ''' </summary>
    Public labelTabBoxTag(namenliste.Split(",").Length * 14) As Label 'Array erstellen für die Label Wochentage anzahl produkte * 14
    Public beschriftung As String = "Produkt"
    ''' <summary>
    ''' Date taken when the form object is created. init does not refresh it, so the week it selects
    ''' stays tied to that day while the form lives.
    ''' </summary>
    Public heute = Today
    ''' <summary>
    ''' Weekday with Sunday = 1 through Saturday = 7. init, erstelledatei and the highlighting each
    ''' map these seven values to their own offsets.
    ''' </summary>
    Public wochentag = Weekday(heute, vbSunday)
    ''' <summary>
    ''' Week offset from the current week. Button2 lowers it, Button3 raises it, and the today
    ''' button resets it to 0. init applies it only while speichernerlaubt is False.
    ''' </summary>
    Public zurück As Integer = 0
    ''' <summary>
    ''' True while the current week is shown and may be saved without a password. Week navigation
    ''' and every successful save set it False; the today button or a correct password set it True
    ''' again.
    ''' </summary>
    Public speichernerlaubt As Boolean = True
    ''' <summary>
    ''' Index of the last product shown: the smaller of the product counts in the file and in the
    ''' settings, minus one. speichern, printing and the image and colour loops all run from 0 to
    ''' this value.
    ''' </summary>
    Public endeschleife As Integer = 0 'zählvariable
    ''' <summary>
    ''' Set by Button4 so that speichern minimises the form after a successful save. Nothing in this
    ''' class sets it back to False.
    ''' </summary>
    Public autoclose As Boolean = False
    ''' <summary>
    ''' Folder holding the weekly files, the liste1 subfolder of the program directory. File names
    ''' are appended to it directly, so it keeps its trailing backslash.
    ''' </summary>
    Public dateipfad = My.Application.Info.DirectoryPath & "\liste1\"
    ''' <summary>
    ''' True until init first finds a week file. While True, a missing file is created by
    ''' erstelledatei instead of being reported to the user.
    ''' </summary>
    Public start As Boolean = True
    ''' <summary>
    ''' Weekly total per product, computed in init from the loaded file and used for the totals line
    ''' of the printout.
    ''' </summary>
    Public gesamtanzahl(namenliste.Split(",").Length) As Integer
    ''' <summary>
    ''' Text of the printout, rebuilt completely on every PrintPage call.
    ''' </summary>
    Public inhalt As String = ""
    ''' <summary>
    ''' Tab index that init selects at its end. The week buttons store the open tab here, so the
    ''' same product stays selected when the week changes.
    ''' </summary>
    Public pageakiv As Integer = 0


    ''' <summary>
    ''' Saving the settings here also keeps the error texts that init, speichern and erstelledatei
    ''' append to My.Settings.fehlermeldungen.
    ''' </summary>
    Private Sub liste1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.Save() 'einstellungen speichern
    End Sub

    ''' <summary>
    ''' Applies the colour, logo visibility and window title from the settings, hides the saved
    ''' notice and the product-count warning, and then builds the tabs through init.
    ''' </summary>
    Private Sub Tabelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1

        ' logo einblenden/ausblinden
        PictureBox2.Visible = My.Settings.bilderlight

        Me.Text = My.Settings.nameliste1

        Labelgespeichert.Visible = False 'Label Datei gespeichectt unsichtbar
        PictureBox1.Visible = False

        Call init()

    End Sub

    ''' <summary>
    ''' Rebuilds every tab for the week chosen by speichernerlaubt and zurück. It clears the tab
    ''' control, derives the file name from that week's Monday and Sunday, and reads seven lines
    ''' from the file. If the file is missing, it either creates one (first run) or reports the gap
    ''' and leaves the tabs empty. Controls are created fresh on each call and stored in the shared
    ''' arrays, replacing the previous ones. Any exception is shown to the user and appended to the
    ''' error text in the settings instead of being passed on.
    ''' </summary>
    Sub init()
        Try

            ' IndexOf below 1 means there is no comma, or the list starts with one, so fewer than
            ' two named products are configured. The user is told, the list settings window is
            ' opened and the form is asked to close.
            If Form1.produktnamen.IndexOf(",") < 1 Then
                MsgBox("Es müssen mindestens zwei Produkte eingegeben werden!")
            End If
            If Form1.produktnamen.IndexOf(",") < 1 Then
                liste1einstellungen.Show()
            End If
            If Form1.produktnamen.IndexOf(",") < 1 Then
                Me.Close()
            End If


            ' The statistics menu is enabled only when the beta-functions setting is on.
            StatistikToolStripMenuItem.Enabled = My.Settings.betafunktionen

            PictureBox1.Visible = False 'warnung ausblenden

            ' Removing the tab pages drops the controls built by an earlier call, so the arrays
            ' can be refilled from index 0.
            TabControl1.TabPages.Clear()

            'Liste ab montag erstellen!
            Dim wochentagint As String = wochentag
            ' Days to go back from today to reach Monday. Weekday counts Sunday as 1, so Sunday
            ' needs -6 to reach the Monday before it, Monday needs 0, and each later day one more
            ' step back; for example, Thursday (5) gives -3.
            Dim ausgleich As Integer

            'Sonntag?
            If wochentag = 1 Then
                ausgleich = -6
            End If


            'Montag?
            If wochentag = 2 Then
                ausgleich = 0
            End If


            'Dienstag?
            If wochentag = 3 Then ausgleich = -1

            'Mittwoch?
            If wochentag = 4 Then ausgleich = -2

            'Donnerstag?
            If wochentag = 5 Then ausgleich = -3

            'Freitag?
            If wochentag = 6 Then ausgleich = -4

            'Samstag?
            If wochentag = 7 Then ausgleich = -5


            'Erstes datum
            Dim tag1 As Date
            ' tag1 is the Monday and tag7 the Sunday of the week containing today. For a Thursday,
            ' tag1 is three days earlier and tag7 three days later.
            tag1 = DateAdd("d", ausgleich, heute)
            Dim tag2 = DateAdd("d", 1, tag1)
            Dim tag3 = DateAdd("d", 2, tag1)
            Dim tag4 = DateAdd("d", 3, tag1)
            Dim tag5 = DateAdd("d", 4, tag1)
            Dim tag6 = DateAdd("d", 5, tag1)
            Dim tag7 = DateAdd("d", 6, tag1)


            'woche verschieben wenn speicherung nicht erlaubt
            If speichernerlaubt = False Then
                ' In browsing mode both ends move by zurück weeks. For example, zurück = -2 shows
                ' the week starting 14 days before this Monday. Only tag1 and tag7 feed the file
                ' name below.
                tag1 = DateAdd("ww", zurück, tag1)
                tag7 = DateAdd("ww", zurück, tag7)

            Else

            End If


            ' Builds a file name of the form Monday, then "bis", then Sunday, then ".txt". Each
            ' date becomes text through the current culture's short date format. erstelledatei and
            ' speichern build the same name from the same date text, so all three must stay in
            ' step.
            Dim datum As String = (tag1) & "bis" & (tag7) & ".txt"


            ' Splitting on commas gives one entry per product, so the count is the number of
            ' commas plus one. produktnamen below is a second split of the same text and supplies
            ' the tab captions.
            Dim produkte() As String = namenliste.Split(",")
            Dim produktanzahl As Integer = produkte.Length
            Dim produktinital As Integer = 0 'startwert für Array produkte
            Dim produkttextbox As Integer = 0
            Dim produktnamen() As String = namenliste.Split(",") 'namen für die Tabs
            ' Column of the current product in each file line. Column 0 holds the date, so product
            ' p sits in column p+1, and this value rises by one per loop pass.
            Dim arrayausgleich As Integer = 1 'index des produktes in den zeilen der datei
            Dim tabinaktuell As Integer = 0
            ' Layout in pixels: rows begin 38 down and are 32 apart, date boxes start at x 115 and
            ' value boxes at x 240.
            Dim textboxstartposi As Integer = 38 'zeilenposition
            Dim textboxlinksstartposi As Integer = 115 'textboxen
            Dim textboxrechtsstartposi As Integer = 240 'aktuelle textboxenrechts


            'Datei lesen
            If My.Computer.FileSystem.FileExists(dateipfad + datum) Then
                ' Once any week file has been read, later missing weeks are reported instead of
                ' created.
                start = False
                Dim lesedatei As System.IO.StreamReader 'Datei einlesen
                ' Exactly seven lines are expected, Monday first. ReadLine returns Nothing past
                ' the end of the file, so a shorter file raises an exception on Split, and the
                ' catch below reports it.
                lesedatei = My.Computer.FileSystem.OpenTextFileReader(dateipfad + datum, System.Text.Encoding.Default)

                'jede zeile: datum und dann die werte der produkte
                Dim montag() As String
                ' Each line reads date,value1,...,valueN with a trailing comma, as speichern and
                ' erstelledatei write it. Splitting therefore yields N+2 parts: the date, N values
                ' and an empty last part.
                montag = lesedatei.ReadLine.Split(",") 'ah string holen bis zum komma und dann mit split teilen

                Dim dienstag() As String
                dienstag = lesedatei.ReadLine.Split(",")

                Dim mittwoch() As String
                mittwoch = lesedatei.ReadLine.Split(",")

                Dim donnerstag() As String
                donnerstag = lesedatei.ReadLine.Split(",")

                Dim freitag() As String
                freitag = lesedatei.ReadLine.Split(",")

                Dim samtstag() As String
                samtstag = lesedatei.ReadLine.Split(",")

                Dim sonntag() As String
                sonntag = lesedatei.ReadLine.Split(",")

                lesedatei.Close()

                Label3.Visible = True
                Label3.Text = datum

                ' Because of the trailing comma, a line for N products has N+2 parts. Any other
                ' length shows the warning icon, and clicking it explains that the product counts
                ' differ.
                If produkte.Length = montag.Length - 2 Then 'wenn produktenmgaen identisch sind 
                Else
                    PictureBox1.Visible = True
                End If

                endeschleife = 0
                ' Only as many products are shown as both the file and the settings have. For
                ' example, with 4 products configured, a file with 5 products gives endeschleife 3
                ' (4 tabs). A file with 3 products has 5 parts per line, giving 5-3 = 2.
                If montag.Length - 2 < produkte.Length Then
                    endeschleife = montag.Length - 3 'produkte in datei
                Else
                    endeschleife = produkte.Length - 1 'produkte in programm
                End If

                ' One pass per product builds its tab: a heading, seven rows of day label, date
                ' box and value box, and a total label. produkttextbox walks through the product's
                ' 14 boxes and enters each pass at p*14.
                For produktinital = produktinital To endeschleife

                    textboxstartposi = 38 'textboxzeilenabstand initial schripfert pixel

                    ' The new page gets index produktinital, which every Controls.Add in this pass
                    ' relies on.
                    TabControl1.TabPages.Add(produktnamen(produktinital).ToString)

                    'Produktnamen
                    labelTabBox(tabinaktuell) = New Label
                    labelTabBox(tabinaktuell).BackColor = Color.Transparent
                    labelTabBox(tabinaktuell).AutoSize = True
                    labelTabBox(tabinaktuell).Location = New Point(110, 10)
                    labelTabBox(tabinaktuell).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' The heading also serves as column caption: Datum sits over the date boxes
                    ' and the product name further right, over the values.
                    labelTabBox(tabinaktuell).Text = "Datum:           " + produktnamen(produktinital).ToString

                    'Montag
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Montag"
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    ' Date boxes are read-only because speichern writes their text back as the
                    ' date column and builds the file name from it.
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = montag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBox(tabinaktuell))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))
                    tabinaktuell += 1

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    ' Value boxes accept at most four characters.
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    ' The 0 is written into the array itself, so the total computed at the end of
                    ' this pass also reads it.
                    If montag(arrayausgleich) = "" Then montag(arrayausgleich) = 0 ' verhindert das es abstür wenn kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = montag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))


                    'Dienstag

                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    ' Each further day repeats the Monday pattern one row lower. produkttextbox
                    ' moves to the next even index for the date box and day label, then to the odd
                    ' index for the value box.
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Dienstag"

                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = dienstag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If dienstag(arrayausgleich) = "" Then dienstag(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = dienstag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))

                    'Mittwoch
                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Mittwoch"
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = mittwoch(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If mittwoch(arrayausgleich) = "" Then mittwoch(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = mittwoch(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))


                    'Donnerstag
                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' Only this day label sets AutoSize; the other day labels keep the default
                    ' Label size.
                    labelTabBoxTag(produkttextbox).AutoSize = True
                    labelTabBoxTag(produkttextbox).Text = "Donnerstag"

                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = donnerstag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If donnerstag(arrayausgleich) = "" Then donnerstag(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = donnerstag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))


                    'Freitag
                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Freitag"

                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = freitag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If freitag(arrayausgleich) = "" Then freitag(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = freitag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))

                    'Samstag
                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Samstag"
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = samtstag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If samtstag(arrayausgleich) = "" Then samtstag(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = samtstag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))

                    'Sonntag
                    textboxstartposi += 32 'textboxzeilenabstand initial schripfert pixel
                    produkttextbox += 1
                    labelTabBoxTag(produkttextbox) = New Label
                    labelTabBoxTag(produkttextbox).Location = New Point(10, textboxstartposi)
                    labelTabBoxTag(produkttextbox).BackColor = Color.Transparent
                    labelTabBoxTag(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    labelTabBoxTag(produkttextbox).Text = "Sonntag"
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxlinksstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).Size = New Size(102, 26)
                    TextBoxTabBox(produkttextbox).ReadOnly = True
                    TextBoxTabBox(produkttextbox).Text = sonntag(0)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBoxTag(produkttextbox))

                    produkttextbox += 1
                    TextBoxTabBox(produkttextbox) = New TextBox
                    TextBoxTabBox(produkttextbox).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    TextBoxTabBox(produkttextbox).BackColor = Color.White
                    TextBoxTabBox(produkttextbox).MaxLength = 4
                    TextBoxTabBox(produkttextbox).Location = New Point(textboxrechtsstartposi, textboxstartposi)
                    TextBoxTabBox(produkttextbox).Size = New Size(47, 26)
                    If sonntag(arrayausgleich) = "" Then sonntag(arrayausgleich) = 0 ' verhindert das es abstür wend kein Wert vorhanden ist. Und schreibt sonst eine 0 rein
                    TextBoxTabBox(produkttextbox).Text = sonntag(arrayausgleich)
                    TabControl1.TabPages.Item(produktinital).Controls.Add(TextBoxTabBox(produkttextbox))
                    ' After Sunday's value box, produkttextbox stands at the next product's block
                    ' start, (p+1)*14. The row position moves below Sunday to y = 38 + 7*32 = 262
                    ' for the total line.
                    produkttextbox += 1
                    textboxstartposi += 32

                    'labeles für geasmtsummen zeile erstellen und füllen
                    labelTabBox(tabinaktuell) = New Label
                    labelTabBox(tabinaktuell).AutoSize = True
                    labelTabBox(tabinaktuell).BackColor = Color.Transparent
                    labelTabBox(tabinaktuell).Location = New Point(110, textboxstartposi)
                    labelTabBox(tabinaktuell).Font = New Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' Val reads only a leading number, so text that does not start with a number
                    ' counts as 0. The Double it returns is rounded into the Integer.
                    Dim labelmontag As Integer = Val(montag(arrayausgleich))
                    Dim labeldienstag As Integer = Val(dienstag(arrayausgleich))
                    Dim labelmittwoch As Integer = Val(mittwoch(arrayausgleich))
                    Dim labeldonnerstag As Integer = Val(donnerstag(arrayausgleich))
                    Dim labelfreitag As Integer = Val(freitag(arrayausgleich))
                    Dim labelsamtstag As Integer = Val(samtstag(arrayausgleich))
                    Dim labelsonntag As Integer = Val(sonntag(arrayausgleich))

                    Dim summelabel As Integer
                    summelabel = labelmontag + labeldienstag + labelmittwoch + labeldonnerstag + labelfreitag + labelsamtstag + labelsonntag
                    labelTabBox(tabinaktuell).Text = "Gesamt:              " & summelabel.ToString
                    ' Stored per product for the printout. It reflects the file as loaded, so
                    ' edits made in the boxes afterwards do not change it.
                    gesamtanzahl(produktinital) = summelabel
                    summelabel = 0

                    TabControl1.TabPages.Item(produktinital).Controls.Add(labelTabBox(tabinaktuell))
                    TabControl1.TabPages(produktinital).BackColor = Color.Beige 'hintergrund farbe des Tabs
                    tabinaktuell += 1 'inkrimente beim durchlaufen des Ramens

                    'nächstes Produkt
                    arrayausgleich += 1
                Next

                'den aktuellen tag festlegen und die tage absetzen
                If speichernerlaubt = True Then

                    ' In current-week mode, today's date and value boxes are coloured yellow on
                    ' every tab. aktuelltagposi is today's date box offset within a block (Monday
                    ' 0, two per day, Sunday 12), and aktuelltagbis is the value box right after
                    ' it.
                    Dim aktuelltagposi As Integer = 0 'montag
                    Dim aktuelltagbis As Integer = 0
                    Dim arrayaktuellposi As Integer = 0 'aktueller startwert für schleife

                    'Sonntag
                    If wochentag = 1 Then aktuelltagposi = 12 'richtig

                    'Montag
                    If wochentag = 2 Then aktuelltagposi = 0

                    'Dienstag
                    If wochentag = 3 Then aktuelltagposi = 2

                    'Mittwoch
                    If wochentag = 4 Then aktuelltagposi = 4

                    'Donnerstag
                    If wochentag = 5 Then aktuelltagposi = 6

                    'Freitag
                    If wochentag = 6 Then aktuelltagposi = 8

                    'Samstag
                    If wochentag = 7 Then aktuelltagposi = 10

                    'Sonntag
                    If wochentag = 1 Then aktuelltagbis = 13

                    'Montag
                    If wochentag = 2 Then aktuelltagbis = 1

                    'Dienstag
                    If wochentag = 3 Then aktuelltagbis = 3

                    'Mittwoch
                    If wochentag = 4 Then aktuelltagbis = 5

                    'Donnerstag
                    If wochentag = 5 Then aktuelltagbis = 7

                    'Freitag
                    If wochentag = 6 Then aktuelltagbis = 9

                    'Samstag
                    If wochentag = 7 Then aktuelltagbis = 11


                    'Mehrfarbig
                    For arrayaktuellposi = arrayaktuellposi To endeschleife
                        ' Adding 14 moves to the same day in the next product's block. On a
                        ' Wednesday, boxes 4 and 5 are marked, then 18 and 19, then 32 and 33.
                        TextBoxTabBox(aktuelltagposi).BackColor = Color.Yellow
                        TextBoxTabBox(aktuelltagbis).BackColor = Color.Yellow
                        aktuelltagposi += 14
                        aktuelltagbis += 14

                    Next

                Else
                End If
            Else
                ' No file exists for the shown week. On the first load, erstelledatei writes a
                ' zero-filled file for the current week and calls init again, which builds the
                ' tabs. Afterwards, the user is only told there is no data. Either way, this call
                ' ends here and skips the images, colours, tamper check and tab selection below.
                If start = True Then
                    Call erstelledatei()
                Else
                    MsgBox("unter dem Angegebenen Datum sind keine Daten vorhanden!")
                End If
                If start = True Then
                    Exit Sub
                Else
                    Exit Sub
                End If

            End If


            'bilder anzeigen aus Ressoucen in die TabPages Hintergrund laden

            If My.Settings.bilderplus = True Then

                ' Background images are set only when the setting asks for them, on tabs 0 to
                ' endeschleife.
                Dim tabpagesetster As Integer = 0
                For tabpagesetster = tabpagesetster To endeschleife
                    TabControl1.TabPages(tabpagesetster).BackgroundImage = My.Resources.see1
                Next
            Else

            End If

            ' Product colours come from Form1 as comma-separated ARGB integers in product order.
            ' Each entry is converted from text implicitly for Color.FromArgb, so the list needs
            ' at least endeschleife+1 numeric entries, or the catch below reports the error.
            Dim farbarray() As String = Form1.farbenprodukte.Split(",")
            Dim farbseter As Integer = 0

            For farbseter = farbseter To endeschleife
                TabControl1.TabPages(farbseter).BackColor = Color.FromArgb(farbarray(farbseter))
            Next

            ' The tamper check runs only when it is enabled in the settings.
            If My.Settings.manipulationprüfen = True Then
                prüfemanipulation()
            End If

            'selecttab aktivieren
            TabControl1.SelectedIndex = pageakiv

        Catch ex As Exception
            ' The message goes to the user, and the same text with a # marker is appended to the
            ' error text in the settings, which FormClosed saves.
            MsgBox("Fehler beim erstellen der Liste!" + System.Environment.NewLine + ex.Message)
            My.Settings.fehlermeldungen += "#Fehler beim erstellen der Liste (Liste1 Funktion INIT)." + System.Environment.NewLine + ex.Message
        End Try

    End Sub
    ''' <summary>
    ''' Writes the shown week back to its file. When speichernerlaubt is False, it opens the
    ''' password panel and returns instead; Button6 sets the flag and calls this again. Values are
    ''' gathered day by day from the shared box array, each followed by a comma, and the file is
    ''' overwritten in full. After a save, saving is locked again until the today button or the
    ''' password reopens it.
    ''' </summary>
    Sub speichern()


        Try
            If speichernerlaubt = True Then
            Else
                Panel1.Visible = True
                MsgBox("Um Daten zu speichern die nicht die aktuelle Woche betreffen," + System.Environment.NewLine + "ist die Eingabe eines Passwortes ervorderlich!" + System.Environment.NewLine + System.Environment.NewLine + "Bitte geben Sie das Passwort unten ein.", MsgBoxStyle.Exclamation)
                MaskedTextBox1.Select()
                Exit Sub
            End If
            'erzeuge datei oder Datei beschreiben oder überschreiben.
            Dim montag As String = TextBoxTabBox(0).Text
            ' Dates come from the first product's date boxes (indices 0, 2, …, 12). Every tab
            ' shows the same dates, because each file line carries only one date.
            Dim dienstag As String = TextBoxTabBox(2).Text
            Dim mittwoch = TextBoxTabBox(4).Text
            Dim donnerstag = TextBoxTabBox(6).Text
            Dim freitag = TextBoxTabBox(8).Text
            Dim samstag = TextBoxTabBox(10).Text
            Dim sonntag = TextBoxTabBox(12).Text


            'werte der tage sammeln
            Dim produkte As String = ""
            Dim montagergebnis As String = ""
            Dim dienstagergebnis As String = ""
            Dim mitwochergebnis As String = ""
            Dim donnerstagergebnis As String = ""
            Dim freitagergebnis As String = ""
            Dim samstagergebnis As String = ""

            ' produktspeicher starts at product 0's Monday value box (1) and steps 14 per product,
            ' and adding 2k reaches day k. So produkte collects Monday, montagergebnis collects
            ' Tuesday, dienstagergebnis Wednesday, and so on up to samstagergebnis for Sunday.
            Dim schleife1 As Integer = 0 'zählzeichen für endeschleife _= max zahl der produkte
            Dim produktspeicher As Integer = 1

            ' Only endeschleife+1 products are written, so when the loaded file had fewer products
            ' than configured, the extra ones are not added here.
            For schleife1 = schleife1 To endeschleife
                produkte = produkte + TextBoxTabBox(produktspeicher).Text + ","
                montagergebnis = montagergebnis + TextBoxTabBox(produktspeicher + 2).Text + ","
                dienstagergebnis = dienstagergebnis + TextBoxTabBox(produktspeicher + 4).Text + ","
                mitwochergebnis = mitwochergebnis + TextBoxTabBox(produktspeicher + 6).Text + ","
                donnerstagergebnis = donnerstagergebnis + TextBoxTabBox(produktspeicher + 8).Text + ","
                freitagergebnis = freitagergebnis + TextBoxTabBox(produktspeicher + 10).Text + ","
                samstagergebnis = samstagergebnis + TextBoxTabBox(produktspeicher + 12).Text + ","
                produktspeicher += 14
            Next

            Dim sw As System.IO.StreamWriter
            ' The name is rebuilt from the date box texts, which match the first column read from
            ' the file, so this overwrites the loaded file (append is False). With two products,
            ' each of the seven lines looks like the date followed by two values and a trailing
            ' comma, for example "date,3,0,".
            sw = My.Computer.FileSystem.OpenTextFileWriter(dateipfad + montag + "bis" + sonntag + ".txt", False)
            sw.WriteLine(montag + "," + produkte)
            sw.WriteLine(dienstag + "," + montagergebnis)
            sw.WriteLine(mittwoch + "," + dienstagergebnis)
            sw.WriteLine(donnerstag + "," + mitwochergebnis)
            sw.WriteLine(freitag + "," + donnerstagergebnis)
            sw.WriteLine(samstag + "," + freitagergebnis)
            sw.WriteLine(sonntag + "," + samstagergebnis)
            sw.Close()


            ' Appends a save entry with Form1's timestamp and list name to the log text held by
            ' Form1.
            Form1.datensatzlogdatei += System.Environment.NewLine + "," + Form1.jetzt.ToString + ", " + Form1.nameliste1 + " gespeichert ,"

            Labelgespeichert.Visible = True
            ' Shows the name of the file just written next to the saved notice.
            Label2.Text = montag + "bis" + sonntag + ".txt"
            Label2.Visible = True
            speichernerlaubt = False
            Form1.quellelistenspeichern = ""
            ' The window is minimised only after a successful save, because an exception jumps
            ' past this step.
            If autoclose = True Then
                Me.WindowState = FormWindowState.Minimized
            End If
        Catch ex As Exception
            MsgBox("Fehler beim speichern der Datei!" + System.Environment.NewLine + ex.Message)
            My.Settings.fehlermeldungen += "#Fehler beim speichern der Datei Liste (Funktion speichern)." + System.Environment.NewLine + ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Creates a zero-filled file for the current week, then reloads. The Monday offset is the same
    ''' as in init, but zurück is never applied, so this always targets the week containing today.
    ''' Each of the seven lines is that day's date followed by one "0," per configured product. An
    ''' existing file is never overwritten.
    ''' </summary>
    Sub erstelledatei()
        Try
            Dim wochentagint As String = wochentag
            Dim ausgleich As Integer


            'Sonntag?
            If wochentag = 1 Then
                ausgleich = -6
            End If

            'Montag?
            If wochentag = 2 Then
                ausgleich = 0
            End If

            'Dienstag?
            If wochentag = 3 Then ausgleich = -1

            'Mittwoch?
            If wochentag = 4 Then ausgleich = -2

            'Donnerstag?
            If wochentag = 5 Then ausgleich = -3

            'Freitag?
            If wochentag = 6 Then ausgleich = -4

            'Samstag?
            If wochentag = 7 Then ausgleich = -5


            'Erstes datum
            Dim tag1 As Date
            Dim tag2 As Date
            Dim tag3 As Date
            Dim tag4 As Date
            Dim tag5 As Date
            Dim tag6 As Date
            Dim tag7 As Date
            tag1 = DateAdd("d", ausgleich, heute)
            tag2 = DateAdd("d", 1, tag1)
            tag3 = DateAdd("d", 2, tag1)
            tag4 = DateAdd("d", 3, tag1)
            tag5 = DateAdd("d", 4, tag1)
            tag6 = DateAdd("d", 5, tag1)
            tag7 = DateAdd("d", 6, tag1)
            Dim datum = tag1 & "bis" & tag7 & ".txt"

            ' Three product names give "0,0,0,", so each line splits into five parts: the N+2 that
            ' init checks for.
            Dim quelleleerliste As String = "" 'Variable zum auffüllen und null schreiben
            Dim produktinital As Integer = 0

            'prdukte schreiben
            For produktinital = produktinital To Form1.produktnamen.Split(",").Length - 1
                quelleleerliste += "0,"

            Next


            ' When the file already exists, a message is shown, and the next test returns without
            ' writing.
            If My.Computer.FileSystem.FileExists(dateipfad + tag1 + "bis" + tag7 + ".txt") Then
                MsgBox("Die Datei ist nicht vorhanden!", MsgBoxStyle.Exclamation)
            End If

            If My.Computer.FileSystem.FileExists(dateipfad + tag1 + "bis" + tag7 + ".txt") Then

                Exit Sub
            Else

                Dim sw As System.IO.StreamWriter
                sw = My.Computer.FileSystem.OpenTextFileWriter(dateipfad + tag1 + "bis" + tag7 + ".txt", False)
                ' Each line is its day's date followed by the zeros, Monday first, in the order
                ' init reads them back.
                sw.WriteLine(tag1 + "," + quelleleerliste) ' Montag
                sw.WriteLine(tag2 + "," + quelleleerliste) ' diens
                sw.WriteLine(tag3 + "," + quelleleerliste) ' miit
                sw.WriteLine(tag4 + "," + quelleleerliste) ' doon
                sw.WriteLine(tag5 + "," + quelleleerliste) ' freiii
                sw.WriteLine(tag6 + "," + quelleleerliste) 'am
                sw.WriteLine(tag7 + "," + quelleleerliste) ' soon
                sw.Close()
                ' The file now exists, so this init takes the read branch and sets start to False.
                init() 'aktualisieren
            End If

        Catch ex As Exception
            ' Same reporting as in init: a message to the user, and the text appended to the error
            ' log in the settings.
            MsgBox("Fehler beim erstellen der Datei! (LISTE1 Zeile 576)" + System.Environment.NewLine + ex.Message)
            My.Settings.fehlermeldungen += "#Fehler beim erstellen der Datei Liste1." + System.Environment.NewLine + ex.Message
        End Try
    End Sub

    'Datei check manipulation
    Public Sub prüfemanipulation()

        'Datei checken
        Dim dateiinfo As System.IO.FileInfo
        Dim dateisize As String

        Dim datum As Date
        Dim dateidatum As Date
        Dim datumsstring As String

        ' Only the current year's file in the liste1 folder is checked; without it, nothing
        ' changes. A fingerprint is built from the file's last access time in ticks followed by
        ' its size in bytes, passed through String.GetHashCode, and compared as text with the
        ' value kept in the settings.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste1\" + Today.Year.ToString + ".txt") Then

            dateiinfo = My.Computer.FileSystem.GetFileInfo((My.Application.Info.DirectoryPath & "\liste1\" + Today.Year.ToString + ".txt"))
            datum = dateiinfo.LastAccessTime
            datumsstring = datum.Ticks
            dateisize = dateiinfo.Length
            Dim hashstring As String = "" 'Hashwert errechen
            hashstring = datumsstring + dateisize
            ' The Integer hash is assigned back into the String variable as its decimal text, and
            ' that text is compared below.
            hashstring = hashstring.GetHashCode

            ' A mismatch shows Label1 and turns the form background red, while a match shows
            ' PictureBox3. None of the three tests hides an indicator set by an earlier call.
            If My.Settings.hashwertlisteprodukt = hashstring.ToString Then
            Else
                Label1.Visible = True

            End If

            If My.Settings.hashwertlisteprodukt = hashstring.ToString Then
            Else
                Me.BackColor = Color.Red
            End If

            If My.Settings.hashwertlisteprodukt = hashstring.ToString Then
                PictureBox3.Visible = True
            Else

            End If
        Else
        End If

    End Sub

    ''' <summary>
    ''' Handles the today button: it clears the saved and file-name labels, returns to the current
    ''' week with saving allowed, and rebuilds. pageakiv is left as it is, so the last remembered
    ''' tab is reselected.
    ''' </summary>
    Private Sub Buttonspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonheute.Click
        Labelgespeichert.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        speichernerlaubt = True
        zurück = 0
        init()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Saves directly; speichern itself asks for the password when saving is locked.
        speichern()

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Remembers the open tab, switches to browsing mode, moves one week back and rebuilds.
        pageakiv = TabControl1.SelectedIndex
        speichernerlaubt = False
        zurück -= 1
        init()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same as Button2 but one week forward. zurück can become positive, which shows future
        ' weeks whose files exist.
        pageakiv = TabControl1.SelectedIndex
        speichernerlaubt = False
        zurück += 1
        init()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Explains the warning icon that init shows when the file's column count does not fit the
        ' product list.
        MsgBox("Die Anzahl der Produkte passt nicht mit der Datenbank Zusammen!" + System.Environment.NewLine + "Möglicherweise werden nicht alle Produkte angezeigt!")
    End Sub
    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        einstellungenwagenliste.Show()
    End Sub
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Saves and minimises. autoclose stays True afterwards, so later saves through Button1
        ' also minimise the form.
        autoclose = True
        Call speichern()

    End Sub
    Private Sub ZurAnleitungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZurAnleitungToolStripMenuItem.Click
        ' Sets the page the help window opens on, then shows it.
        Hilfe.hilfeurl = "page0010"
        Hilfe.Show()
    End Sub
    Private Sub EinstellungenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem1.Click
        liste1einstellungen.Show()
    End Sub
    Private Sub StatistikAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikAToolStripMenuItem.Click
        liste1Statistik.Show()
    End Sub
    Private Sub StatistikBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatistikBToolStripMenuItem.Click

    End Sub
    Private Sub BestandEingebenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BestandEingebenToolStripMenuItem.Click
        liste1Bestandeingeben.Show()
    End Sub
    Private Sub NeueLieferungEingebenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueLieferungEingebenToolStripMenuItem.Click
        liste1neuelieferung.Show()
    End Sub
    Private Sub BeendenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem1.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Shows the print preview; the page content itself is drawn in PrintDocument1_PrintPage.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Renders the shown week as a single text block on one page, since HasMorePages is never set.
    ''' The block holds the window title, a header of shortened product names and one row per day.
    ''' Each row has the date from the first tab and every product's value, followed by a dash rule
    ''' and the totals line.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim montag As String = "  "
        Dim dienstag As String = "  "
        Dim mittwoch = "  "
        Dim donnerstag = "  "
        Dim freitag = "  "
        Dim samstag = "  "
        Dim sonntag = "  "


        Dim labelprodukte As Integer = 0
        Dim gesamtanzahlliste As String = ""
        ' Totals of one digit get two extra spaces, and the commas are later replaced by 16
        ' spaces. The loop covers all configured products, but gesamtanzahl is filled only up to
        ' endeschleife, so any remaining products print 0.
        For labelprodukte = labelprodukte To Form1.produktnamen.Split(",").Length - 1

            If gesamtanzahl(labelprodukte).ToString.Length > 1 Then
                gesamtanzahlliste = gesamtanzahlliste + gesamtanzahl(labelprodukte).ToString + ","

            Else
                gesamtanzahlliste = gesamtanzahlliste + gesamtanzahl(labelprodukte).ToString + "  ,"
            End If

        Next

        Dim FullString() As String = Form1.produktnamen.Split(",")
        Dim FullString1() As String = Form1.produktnamen.Split(",")
        Dim linie As String = "-----------------"
        Dim kopfzeile As String = ""
        ' Builds the header. Names longer than 7 characters are cut to 6, names of 4, 5 or 6
        ' characters are padded with dashes to 8, and each then gets five more dashes. An 8-letter
        ' name becomes its first 6 letters plus "--" plus "-----". A 7-letter name keeps its
        ' length, and names under 4 characters stay unpadded. The rule grows by 17 dashes per
        ' product.
        For fullstringer = 0 To FullString1.Length - 1

            If FullString(fullstringer).ToString.Length > 7 Then
                FullString(fullstringer) = FullString(fullstringer).ToString.Substring(0, 6)
            Else
                FullString(fullstringer) = FullString(fullstringer).ToString
            End If

            If FullString(fullstringer).ToString.Length = 6 Then
                FullString(fullstringer) = FullString(fullstringer).ToString + "--"
            End If


            If FullString(fullstringer).ToString.Length = 5 Then
                FullString(fullstringer) = FullString(fullstringer).ToString + "---"
            End If
            If FullString(fullstringer).ToString.Length = 4 Then
                FullString(fullstringer) = FullString(fullstringer).ToString + "----"
            End If

            kopfzeile += FullString(fullstringer).ToString + "-----"

            linie += "-----------------"
        Next
        ' Each value cell is the value, then two spaces if it is at most one character long, then
        ' 16 spaces as separator.
        Dim leerzeichen As String = "                "
        Dim produktinital As Integer = 0
        Dim schreibinital As Integer = 1
        Dim wert As String = "  "

        ' schreibinital starts at product 0's Monday value (1). Adding 2k reaches day k, and
        ' adding 14 moves to the next product, matching the box layout built in init.
        For produktinital = produktinital To endeschleife

            If TextBoxTabBox(schreibinital).TextLength > 1 Then
                montag = montag + TextBoxTabBox(schreibinital).Text + leerzeichen
            Else
                montag = montag + TextBoxTabBox(schreibinital).Text + wert + leerzeichen
            End If
            If TextBoxTabBox(schreibinital + 2).TextLength > 1 Then
                dienstag = dienstag + TextBoxTabBox(schreibinital + 2).Text + leerzeichen
            Else
                dienstag = dienstag + TextBoxTabBox(schreibinital + 2).Text + wert + leerzeichen

            End If
            If TextBoxTabBox(schreibinital + 4).TextLength > 1 Then
                mittwoch = mittwoch + TextBoxTabBox(schreibinital + 4).Text + leerzeichen
            Else
                mittwoch = mittwoch + TextBoxTabBox(schreibinital + 4).Text + wert + leerzeichen

            End If
            If TextBoxTabBox(schreibinital + 6).TextLength > 1 Then
                donnerstag = donnerstag + TextBoxTabBox(schreibinital + 6).Text + leerzeichen
            Else
                donnerstag = donnerstag + TextBoxTabBox(schreibinital + 6).Text + wert + leerzeichen

            End If
            If TextBoxTabBox(schreibinital + 8).TextLength > 1 Then
                freitag = freitag + TextBoxTabBox(schreibinital + 8).Text + leerzeichen
            Else
                freitag = freitag + TextBoxTabBox(schreibinital + 8).Text + wert + leerzeichen

            End If
            If TextBoxTabBox(schreibinital + 10).TextLength > 1 Then
                samstag = samstag + TextBoxTabBox(schreibinital + 10).Text + leerzeichen
            Else
                samstag = samstag + TextBoxTabBox(schreibinital + 10).Text + wert + leerzeichen

            End If
            If TextBoxTabBox(schreibinital + 12).TextLength > 1 Then
                sonntag = sonntag + TextBoxTabBox(schreibinital + 12).Text + leerzeichen
            Else
                sonntag = sonntag + TextBoxTabBox(schreibinital + 12).Text + wert + leerzeichen
            End If


            schreibinital += 14

        Next


        ' Each day row starts with product 0's date box text followed by " : ".
        inhalt = Me.Text.ToString + Environment.NewLine + Environment.NewLine
        inhalt += "                    " + kopfzeile + Environment.NewLine

        inhalt += TextBoxTabBox(0).Text + " : " + montag + System.Environment.NewLine + TextBoxTabBox(2).Text + " : " + dienstag + System.Environment.NewLine + TextBoxTabBox(4).Text + " : " + mittwoch + System.Environment.NewLine + TextBoxTabBox(6).Text + " : " + donnerstag + System.Environment.NewLine + TextBoxTabBox(8).Text + " : " + freitag + System.Environment.NewLine + TextBoxTabBox(10).Text + " : " + samstag + System.Environment.NewLine + TextBoxTabBox(12).Text + " : " + sonntag + System.Environment.NewLine
        inhalt += linie + Environment.NewLine + "Gesamt:          " + gesamtanzahlliste.Replace(",", leerzeichen)

        inhalt = inhalt & Environment.NewLine & linie
        ' The whole text is drawn at 50,100 in one call; anything that does not fit on the page is
        ' not continued.
        e.Graphics.DrawString(inhalt, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 50, 100)

    End Sub

    Private Sub ListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0010.htm"
        Hilfe.Show()
    End Sub

    Private Sub EinstellungenListenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenListenToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0012.htm"
        Hilfe.Show()
    End Sub

    ''' <summary>
    ''' Checks the password. The input's String.GetHashCode, as decimal text, must equal the stored
    ''' hash. On a match, saving is enabled, speichern runs at once and the panel is hidden. A wrong
    ''' entry is logged with a timestamp to Form1's log text and reported to the user.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        ' Passwortabfrage
        Dim eingabe1 As String = MaskedTextBox1.Text
        eingabe1 = eingabe1.GetHashCode

        If eingabe1.ToString = My.Settings.hashwertpswlisten.ToString Then


            speichernerlaubt = True
            speichern()

            Panel1.Visible = False
        Else
            Form1.datensatzlogdatei += System.Environment.NewLine + "," + Form1.jetzt.ToString + ", passworteingabe Waschmittelliste falsch!,"
            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)


        End If
        If eingabe1 = "" Then
            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)

        End If

    End Sub

    ''' <summary>
    ''' Points the help window at the project's website address instead of a page id, then shows it.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Hilfe.hilfeurl = "www.wäscherei-manager.example"
        Hilfe.Show()
    End Sub
End Class
