''' <summary>
''' Shows and edits a weekly count per customer. Each customer gets a tab page with one row per day
''' from Monday to Sunday, and each week is stored in its own text file under
''' Form1.dateipfadwagenliste. init works out the Monday of the shown week and reads the file's
''' seven comma-separated lines into generated text boxes; if the file is missing, erstelledatei
''' writes a zero-filled file for the current week and runs init again. speichern writes the count
''' boxes back to the same file name, but only while speichernerlaubt is True. Browsing weeks with
''' Button2 or Button3 clears that flag, and the password panel (Button6) or Buttonheute sets it
''' again. TextBoxTabBox, endeschleife and gesamtanzahl are filled by init and read by speichern and
''' the print handler, so init must have run before either of them.
''' </summary>
Public Class wäschewagenliste
    ''' <summary>
    ''' Text that the print handler builds and then draws; it is rebuilt completely each time a page
    ''' is printed.
    ''' </summary>
    Public inhalt As String = ""
    ''' <summary>
    ''' Read once, when the form object is created. The arrays below are sized from this copy, while
    ''' the guard in init and erstelledatei read Form1.kundennamen again each time.
    ''' </summary>
    Public namenliste As String = Form1.kundennamen 'Kundennamen als Variable
    ''' <summary>
    ''' With N names the upper bound N*14 gives N*14+1 slots. Each customer uses 14 of them: a
    ''' read-only date box at even index 2d and a count box at 2d+1 for day d, Monday being 0.
    ''' Example: 3 customers give 43 slots, and customer 2's Wednesday count sits at 2*14+2*2+1 =
    ''' 33.
    ''' </summary>
    Public TextBoxTabBox(namenliste.Split(",").Length * 14) As TextBox 'Position und Anzahl der zu erstellenden Textboxen
    ''' <summary>
    ''' Two labels per customer, the date header and the total line; labelzahl advances by two for
    ''' each customer.
    ''' </summary>
    Public labelTabBox(namenliste.Split(",").Length * 2) As Label 'Position und Anzahl der zu erstellenden Labels
    ''' <summary>
    ''' Indexed with the same rows counter as TextBoxTabBox; only the even slots, beside the date
    ''' boxes, ever receive a label.
    ''' </summary>
    Public labelTabBoxTag(namenliste.Split(",").Length * 14) As Label 'Position und Anzahl der zu erstellenden Labels
    Public beschriftung As String = "Wäschewagen"
    ''' <summary>
    ''' Taken once, when the form is created, so every init and erstelledatei call works from this
    ''' same day.
    ''' </summary>
    Public heute = Today
    ''' <summary>
    ''' Numbering starts on Sunday: Sunday 1, Monday 2 and so on to Saturday 7. The Monday offsets
    ''' and the highlight indexes in init, and the offsets in erstelledatei, are all keyed on this
    ''' value.
    ''' </summary>
    Public wochentag = Weekday(heute, FirstDayOfWeek.Sunday)
    ''' <summary>
    ''' Number of weeks added to the shown Monday and Sunday while speichernerlaubt is False.
    ''' Button2 lowers it, Button3 raises it and Buttonheute resets it to 0.
    ''' </summary>
    Public zurück As Integer = 0
    ''' <summary>
    ''' True while the current week is shown: speichern then writes directly and init marks today's
    ''' row. False turns on the week shift in init and makes speichern ask for the password.
    ''' speichern also sets it to False after each successful write.
    ''' </summary>
    Public speichernerlaubt As Boolean = True
    ''' <summary>
    ''' Index of the last customer built, the smaller of the name count and the file's column count,
    ''' minus one. speichern and the print handler loop up to it.
    ''' </summary>
    Public endeschleife As Integer = 0
    Public farbek1 = Color.White
    Public farbek2 = Color.White
    Public farbek3 = Color.White
    Public farbek4 = Color.White
    Public farbek5 = Color.White
    ''' <summary>
    ''' Set by Button4 so that speichern minimizes the form once writing has finished.
    ''' </summary>
    Public autoclose As Boolean = False
    ''' <summary>
    ''' True until a week file has been read once. It decides whether a missing file is created
    ''' (first load) or only reported (while browsing weeks).
    ''' </summary>
    Public start As Boolean = True
    ''' <summary>
    ''' The seven neuedaten strings hold the comma list of counts for one weekday each; speichern
    ''' clears and rebuilds them before every write.
    ''' </summary>
    Public neuedatenmontag As String = ""
    Public neuedatendienstag As String = ""
    Public neuedatenmittwoch As String = ""
    Public neuedatendonnerstag As String = ""
    Public neuedatenfreitag As String = ""
    Public neuedatensamstag As String = ""
    Public neuedatensonntag As String = ""
    ''' <summary>
    ''' Upper bound N gives N+1 entries. init writes indexes 0 to endeschleife, and the print
    ''' handler walks all of them.
    ''' </summary>
    Public gesamtanzahl(namenliste.Split(",").Length) As Integer

    Private Sub wäschewagenliste_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Persists My.Settings, which among other things holds the error texts that the Catch
        ' blocks append.
        My.Settings.Save()
    End Sub
#Region "Liste"

    ''' <summary>
    ''' Applies the display settings and hides the status markers: Label1 (file created),
    ''' Labelgespeichert (saved) and PictureBox1 (column count mismatch). Only then does init build
    ''' the tabs.
    ''' </summary>
    Private Sub Tabelle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox4.Visible = My.Settings.autotagesauswahl
        PictureBox2.Visible = My.Settings.bilderlight
        Me.BackColor = My.Settings.farbe1
        Label1.Visible = False
        Labelgespeichert.Visible = False
        PictureBox1.Visible = False

        init()
    End Sub
    ''' <summary>
    ''' Rebuilds every tab page for the shown week. It computes the Monday, reads the week file or
    ''' has it created, lays out the controls, sums the totals, marks today, picks a tab, and then
    ''' applies pictures, customer colours and the manipulation check. Any exception on the way ends
    ''' in the Catch, which shows a message and appends the error to My.Settings.fehlermeldungen.
    ''' </summary>
    Public Sub init()
        Try
            ' A name list without a comma (IndexOf returns -1), or one starting with a comma (0),
            ' counts as fewer than two customers. In that case the user is told, the settings form
            ' opens and this form is closed.
            If Form1.kundennamen.IndexOf(",") < 1 Then
                MsgBox("Es müssen mindestens zwei Kunden eingegeben werden!")
            End If
            If Form1.kundennamen.IndexOf(",") < 1 Then
                einstellungenwagenliste.Show()
            End If
            If Form1.kundennamen.IndexOf(",") < 1 Then
                Me.Close()
            End If

            PictureBox1.Visible = False
            ' Clearing first lets init run repeatedly (week buttons, nested call from
            ' erstelledatei) without stacking duplicate pages.
            TabControl1.TabPages.Clear() 'löscht schon erstellte Tabellenblätter 
            'erstellung der Blätter des TabControl
            Dim wochentagtext As String = wochentag
            ' Number of days to go back from heute to the Monday of its week. Example: a Wednesday
            ' gives wochentag 4 and so -2. A Sunday gives 1 and -6, so Sunday belongs to the week
            ' that began six days earlier.
            Dim tagvergleich As Integer
            If wochentag = 1 Then
                tagvergleich = -6
            End If
            If wochentag = 2 Then
                tagvergleich = 0
            End If
            If wochentag = 3 Then
                tagvergleich = -1
            End If
            If wochentag = 4 Then
                tagvergleich = -2
            End If
            If wochentag = 5 Then
                tagvergleich = -3
            End If
            If wochentag = 6 Then
                tagvergleich = -4
            End If
            If wochentag = 7 Then
                tagvergleich = -5
            End If

            ' Monday of the current week; the other dates follow by adding 1 to 6 days. Example:
            ' on a Wednesday, Monday is heute-2 and Sunday is that Monday+6.
            Dim dpaoktuell = DateAdd("d", tagvergleich, heute)
            Dim dpadienstag As Object = DateAdd("d", 1, dpaoktuell)
            Dim dpamittwoch As Object = DateAdd("d", 2, dpaoktuell)
            Dim dpadonnerstag As Object = DateAdd("d", 3, dpaoktuell)
            Dim dpafreitag As Object = DateAdd("d", 4, dpaoktuell)
            Dim dpasamstag As Object = DateAdd("d", 5, dpaoktuell)
            Dim dpasonntag = DateAdd("d", 6, dpaoktuell)
            ' The week offset is applied only to Monday and Sunday, the two dates that form the
            ' file name.
            If speichernerlaubt = False Then
                dpaoktuell = DateAdd("ww", zurück, dpaoktuell)
                dpasonntag = DateAdd("ww", zurück, dpasonntag)
            Else


            End If

            ' VB turns the Date values into text using the culture's short date format. The name
            ' reads "<Monday>bis<Sunday>.txt" and has to match the name that erstelledatei and
            ' speichern produce.
            Dim datum As Object = dpaoktuell & "bis" & dpasonntag & ".txt" 'Neuer Dateiname

            Dim nameneeinspalten As Array = namenliste.Split(",") 'legt das Array fest und Trennt die Dateien durch das ",".
            Dim anzahlkunden As Object = nameneeinspalten.Length 'Prüft die Anzahl aller Kunden.
            Dim i As Integer = 0
            Dim rows As Integer = 0
            Dim nameneeingelesen As Array = namenliste.Split(",")
            ' Column of the day line that belongs to the current customer. Column 0 holds the
            ' date, so counting starts at 1.
            Dim f As Integer = 1
            Dim labelzahl As Integer = 0
            ' Layout values: the first day row sits at y=38, date boxes at x=115 and count boxes
            ' at x=240.
            Dim postop As Integer = 38
            Dim posleft1 As Integer = 115
            Dim posleft2 As Integer = 240
            ' If the week's file exists it is read here; otherwise the Else branch creates it or
            ' reports that it is missing.
            If My.Computer.FileSystem.FileExists(Form1.dateipfadwagenliste + "\" + datum) Then

                start = False


                Dim objReader As System.IO.StreamReader 'für Textdateien
                ' The file is read with the system default encoding. It must contain at least
                ' seven lines, Monday first; otherwise ReadLine returns Nothing, the Split fails
                ' and control goes to the Catch.
                objReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwagenliste + "\" + datum, System.Text.Encoding.Default)
                Dim montag As Array = objReader.ReadLine.Split(",")
                Dim dienstag As Array = objReader.ReadLine.Split(",")
                Dim mittwoch As Array = objReader.ReadLine.Split(",")
                Dim donnerstag As Array = objReader.ReadLine.Split(",")
                Dim freitag As Array = objReader.ReadLine.Split(",")
                Dim samstag As Array = objReader.ReadLine.Split(",")
                Dim sonntag As Array = objReader.ReadLine.Split(",")
                objReader.Close()

                ' Each line reads "date,c1,...,cN," and its trailing comma adds an empty last
                ' element, so Length - 2 is the number of customer columns. Example: "x,5,2,7,"
                ' splits into 5 parts, and 5-2 = 3. A mismatch with the name count shows
                ' PictureBox1.
                If nameneeinspalten.Length = montag.Length - 2 Then
                Else
                    PictureBox1.Visible = True
                End If

                endeschleife = 0
                ' Only customers covered by both the names and the file are built. Example: 4
                ' names and 3 file columns give endeschleife = 5-3 = 2, so tabs 0 to 2.
                If montag.Length - 2 < nameneeinspalten.Length Then
                    endeschleife = montag.Length - 3
                Else
                    endeschleife = nameneeinspalten.Length - 1
                End If

                Dim kunde As Integer = 0
                ' For each customer: one page, then per day a label, a read-only date box and a
                ' count box, and finally a total line.
                For i = 0 To endeschleife 'legt die Anzahl der Schleifendurchläufe fest ,für jeden Kunden.

                    ' Every page starts at the same height. postop grows by 32 per day, so rows
                    ' sit at 38, 70 and so on up to 230, and the total at 262.
                    postop = 38 'legt die Positionshöhe der erzeugten Textboxen fest.
                    ' The new page's index equals i, which the Controls.Add calls below rely on.
                    TabControl1.TabPages.Add(nameneeingelesen(i).ToString) 'Fügt dem Tabcatalog neue Register hinzu

                    '************************* TabPage 1 Aufbau Montag


                    labelTabBox(labelzahl) = New Label
                    labelTabBox(labelzahl).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBox(labelzahl).AutoSize = True 'passt die Größe des Labels selbst an.
                    labelTabBox(labelzahl).Location = New Point(110, 10) 'Positionslage des erzeugten Labels
                    ' Header line at the top of the page, built from the text in beschriftung.
                    labelTabBox(labelzahl).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern 
                    labelTabBox(labelzahl).Text = ("Datum:           " & beschriftung) 'Beschriftung des Labels

                    'Labels für die einzelnen tage der Woche 

                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Montag") 'Beschriftung des Labels


                    ' The date box takes the even index. speichern and the print handler read the
                    ' week's dates from customer 0's slots 0, 2, … 12.
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    ' Column 0 of the day line, the date as written into the file.
                    TextBoxTabBox(rows).Text = montag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBox(labelzahl)) 'fügt die erzeugten Labels ein.
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein. 
                    labelzahl = labelzahl + 1

                    ' rows now points at the count box, the odd index, of the same day.
                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    ' Counts are limited to four characters, so a single cell holds at most 9999.
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    ' An empty cell in the file shows as 0, so the box holds a number that
                    ' speichern writes back.
                    If montag(f) = "" Then

                        montag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = montag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein

                    ' Moves down one row for the next day; rows moves on to that day's date box.
                    postop = postop + 32
                    rows = rows + 1

                    '*************************** Dienstag
                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Dienstag") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = dienstag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.


                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If dienstag(f) = "" Then

                        dienstag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = dienstag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    postop = postop + 32
                    rows = rows + 1


                    '******************************** Mittwoch
                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Mittwoch") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = mittwoch(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.

                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If mittwoch(f) = "" Then

                        mittwoch(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = mittwoch(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    postop = postop + 32
                    rows = rows + 1


                    '*************************** Donnerstag
                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).AutoSize = True
                    labelTabBoxTag(rows).Text = ("Donnerstag") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = donnerstag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.

                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If donnerstag(f) = "" Then

                        donnerstag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = donnerstag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    postop = postop + 32
                    rows = rows + 1


                    '*********************** freitag

                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Freitag") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = freitag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.


                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If freitag(f) = "" Then

                        freitag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = freitag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    postop = postop + 32
                    rows = rows + 1

                    '*********************** samstag
                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Samstag") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = samstag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.


                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If samstag(f) = "" Then

                        samstag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = samstag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    postop = postop + 32
                    rows = rows + 1


                    '*********************** Sonntag
                    labelTabBoxTag(rows) = New Label
                    labelTabBoxTag(rows).BackColor = Color.Transparent 'Das TextLabel über die Textbox soll durch keinen Hintergrund überlagert werden.
                    labelTabBoxTag(rows).Location = New Point(10, postop) 'Positionslage des erzeugten Labels
                    labelTabBoxTag(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern
                    labelTabBoxTag(rows).Text = ("Sonntag") 'Beschriftung des Labels

                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).Location = New Point(posleft1, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox 
                    TextBoxTabBox(rows).Size = New Size(102, 26) 'Größe der erzeungten Textbox
                    TextBoxTabBox(rows).ReadOnly = True 'setzt die Textbox auf nur lesbar 
                    TextBoxTabBox(rows).Text = sonntag(0) 'zeigt den geteilten Text aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    TabControl1.TabPages(i).Controls.Add(labelTabBoxTag(rows)) 'fügt die erzeugten Labels ein.

                    rows = rows + 1
                    TextBoxTabBox(rows) = New TextBox 'Erzeuge eine Textbox
                    TextBoxTabBox(rows).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font Ändern
                    TextBoxTabBox(rows).BackColor = Color.White 'ändert die Farbe der Textbox
                    TextBoxTabBox(rows).MaxLength = 4 ' setzt die Maximale Zeichenanzahl 
                    TextBoxTabBox(rows).Location = New Point(posleft2, postop) 'Positionslage die erzeugte Textbox
                    TextBoxTabBox(rows).Size = New Size(47, 26) 'Größe der erzeungten Textbox
                    If sonntag(f) = "" Then

                        sonntag(f) = 0
                    End If
                    TextBoxTabBox(rows).Text = sonntag(f) 'beschreibet die erzeugte Textbox mit einem Wert aus dem Array
                    TabControl1.TabPages(i).Controls.Add(TextBoxTabBox(rows)) 'Füge die ertellte Textbox ein
                    ' After Sunday, rows has advanced by 14 since this customer began. That is the
                    ' stride speichern, the highlight loop and the print handler use.
                    rows = rows + 1
                    postop = postop + 32
                    '************************************ gesamt
                    labelTabBox(labelzahl) = New Label
                    labelTabBox(labelzahl).AutoSize = True
                    labelTabBox(labelzahl).Location = New Point(110, postop) 'Positionslage des erzeugten Labels
                    labelTabBox(labelzahl).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'Font ändern 
                    labelTabBox(labelzahl).BackColor = Color.Transparent
                    ' Val reads the leading number of each cell, so text that does not start with
                    ' a digit counts as 0. Example: 5,0,2,0,3,0,0 gives "Gesamt: 10", which is
                    ' also stored in gesamtanzahl for printing.
                    Dim m1 As Integer = Val(montag(f))
                    Dim m2 As Integer = Val(dienstag(f))
                    Dim m3 As Integer = Val(mittwoch(f))
                    Dim m4 As Integer = Val(donnerstag(f))
                    Dim m5 As Integer = Val(freitag(f))
                    Dim m6 As Integer = Val(samstag(f))
                    Dim m7 As Integer = Val(sonntag(f))
                    Dim gesamt As Integer = m1 + m2 + m3 + m4 + m5 + m6 + m7
                    labelTabBox(labelzahl).Text = "Gesamt:              " & gesamt.ToString
                    gesamtanzahl(kunde) = gesamt
                    gesamt = 0
                    TabControl1.TabPages(i).Controls.Add(labelTabBox(labelzahl)) 'fügt die erzeugten Labels ein.
                    ' This Beige is overwritten by the customer colours further down once init
                    ' reaches that step.
                    TabControl1.TabPages(i).BackColor = Color.Beige 'ändert den Hintergund des Tabblattes 

                    labelzahl = labelzahl + 1
                    ' The next customer uses the next file column and the next gesamtanzahl slot.
                    f = f + 1
                    kunde = kunde + 1
                Next 'verlasst die Schleife 

                ' Only the current week marks today's row and chooses a tab automatically.
                If speichernerlaubt = True Then

                    ' aktuelltagposi becomes customer 0's date box for today (2 × days since
                    ' Monday) and aktuelltagbis its count box, one higher. Example: wochentag 5
                    ' gives 6 and 7, and Sunday gives 12 and 13.
                    Dim aktuelltagposi As Integer = 0
                    Dim aktuelltagbis As Integer = 0
                    Dim wertfarbeposeingabe As Integer = 0
                    If (wochentag = 1) Then
                        aktuelltagposi = 12
                    End If
                    If wochentag = 2 Then
                        aktuelltagposi = 0
                    End If
                    If wochentag = 3 Then
                        aktuelltagposi = 2

                    End If
                    If wochentag = 4 Then
                        aktuelltagposi = 4
                    End If
                    If wochentag = 5 Then
                        aktuelltagposi = 6
                    End If
                    If wochentag = 6 Then
                        aktuelltagposi = 8
                    End If
                    If wochentag = 7 Then
                        aktuelltagposi = 10
                    End If
                    If (wochentag = 1) Then
                        aktuelltagbis = 13
                    End If
                    If wochentag = 2 Then
                        aktuelltagbis = 1

                    End If
                    If wochentag = 3 Then
                        aktuelltagbis = 3
                    End If
                    If wochentag = 4 Then
                        aktuelltagbis = 5
                    End If
                    If wochentag = 5 Then
                        aktuelltagbis = 7
                    End If
                    If wochentag = 6 Then
                        aktuelltagbis = 9
                    End If
                    If wochentag = 7 Then
                        aktuelltagbis = 11
                    End If

                    ' Stepping by 14 puts the yellow mark on the same day for every customer
                    ' built.
                    For wertfarbeposeingabe = 0 To endeschleife
                        TextBoxTabBox(aktuelltagposi).BackColor = System.Drawing.Color.Yellow
                        TextBoxTabBox(aktuelltagbis).BackColor = System.Drawing.Color.Yellow
                        aktuelltagposi = aktuelltagposi + 14
                        aktuelltagbis = aktuelltagbis + 14
                    Next

                    ' Picks a tab from the time of day. The checks run in order and each later
                    ' match overwrites the earlier one, so the last threshold passed wins.
                    ' Example: wochentag 4 at 10:30 passes 06:00 (tab 3) and 07:00 (tab 0) but not
                    ' 10:00, so tab 0 stays selected.
                    If My.Settings.autotagesauswahl = True Then
                        Dim jetztZeit = Form1.jetzt.TimeOfDay
                        ' Both the current time and the thresholds are parsed by CDate from a time
                        ' without a date, so they share the same date part and compare by time of
                        ' day only.
                        Dim uhrzeit = CDate(jetztZeit.ToString)

                        Dim Dienstag7 = CDate("07:00:00")
                        If wochentag = 2 And uhrzeit > Dienstag7 Then
                            TabControl1.SelectedIndex = 1
                        End If
                        Dim Dienstag9 = CDate("09:00:00")
                        If wochentag = 2 And uhrzeit > Dienstag9 Then
                            TabControl1.SelectedIndex = 0
                        End If

                        Dim mittwoch7 = CDate("07:00:00")
                        If wochentag = 3 And uhrzeit > mittwoch7 Then
                            TabControl1.SelectedIndex = 2
                        End If
                        Dim mittwoch11 = CDate("11:00:00")
                        If wochentag = 3 And uhrzeit > mittwoch11 Then
                            TabControl1.SelectedIndex = 3
                        End If
                        Dim donnerstag6 = CDate("06:00:00")
                        If wochentag = 4 And uhrzeit > donnerstag6 Then
                            TabControl1.SelectedIndex = 3
                        End If
                        Dim donnerstag7 = CDate("07:00:00")
                        If wochentag = 4 And uhrzeit > donnerstag7 Then
                            TabControl1.SelectedIndex = 0
                        End If
                        Dim donnerstag10 = CDate("10:00:00")
                        If wochentag = 4 And uhrzeit > donnerstag10 Then
                            TabControl1.SelectedIndex = 1
                        End If
                        Dim freitag7 = CDate("07:00:00")
                        If wochentag = 5 And uhrzeit > freitag7 Then
                            TabControl1.SelectedIndex = 2
                        End If
                        Dim freitag11 = CDate("11:00:00")
                        If wochentag = 5 And uhrzeit > freitag11 Then
                            TabControl1.SelectedIndex = 3
                        End If
                        Dim samstag6 = CDate("06:00:00")
                        If wochentag = 5 And uhrzeit > samstag6 Then
                            TabControl1.SelectedIndex = 3
                        End If
                        Dim sonntag7 = CDate("07:00:00")
                        If wochentag = 6 And uhrzeit > sonntag7 Then
                            TabControl1.SelectedIndex = 0
                        End If
                    End If
                Else

                End If

            Else 'Wenn keine Datein vorhanden sind


                ' On the first load a missing file is created and init runs again from inside
                ' erstelledatei. Later, while browsing weeks, a missing file is only reported.
                If start = True Then
                    erstelledatei()
                Else
                    MsgBox("unter dem Angegebenen Datum sind keine Daten vorhanden!")
                End If
                If start = True Then
                    Exit Sub
                End If

                ' Either way this call ends here; pictures and colours are applied by the nested
                ' init call, if one ran.
                Exit Sub
            End If
            If My.Settings.bilderplus = True Then


                'einfügen von Backgroundbildern wenn bilderplus akzeptiert
                Dim wertbildsichtbar As Integer = 0
                ' The same picture goes behind every built tab.
                For wertbildsichtbar = 0 To endeschleife
                    TabControl1.TabPages(wertbildsichtbar).BackgroundImage = My.Resources.strand2
                Next

            End If
            'einfügen der hintergrundfarben bei sonstigen thema Einstellungen

            Dim namensfarben As Array = Form1.farbekunden.Split(",") 'lädt Farben im Array
            Dim farbenfüllen As Integer = 0
            For farbenfüllen = 0 To endeschleife
                TabControl1.TabPages(farbenfüllen).BackColor = Color.FromArgb(namensfarben(farbenfüllen))
            Next
            ' Only runs when the matching setting is on; the result changes the form's colour and
            ' indicator controls.
            If My.Settings.manipulationprüfen = True Then
                prüfemanipulation()
            End If
        Catch ex As Exception
            ' The error is also added to My.Settings.fehlermeldungen behind a "#" separator;
            ' FormClosing saves it to disk.
            MsgBox("Fehler beim erstellen der Liste!" & Environment.NewLine & ex.Message)
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "#" & "Fehler beim erstellen der Liste (Wäschewagenliste Funktion INIT)." & Environment.NewLine & ex.Message
        End Try
    End Sub
#End Region

#Region "Speichern"

    ''' <summary>
    ''' Writes the shown week's count boxes back to its file, replacing the whole file.
    ''' </summary>
    Public Sub speichern()
        Try
            ' Outside the current week the password panel opens instead of saving. Button6 sets
            ' speichernerlaubt and calls this method again.
            If speichernerlaubt = True Then

            Else 'bei nicht aktuellen Datumsdateien paswortabfrage bevor speichern erlaubt
                Panel1.Visible = True
                MsgBox("Um Daten zu speichern die nicht die aktuelle Woche betreffen," & Environment.NewLine & "ist die Eingabe eines Passwortes ervorderlich!" & Environment.NewLine & Environment.NewLine & "Bitte geben Sie das Passwort unten ein.", MsgBoxStyle.Exclamation)
                MaskedTextBox1.Select()
                Exit Sub


            End If
            ' The dates come from customer 0's date boxes, which show column 0 of the file init
            ' read, so the rebuilt file name points at that same file.
            Dim montag As String = (TextBoxTabBox(0).Text)
            Dim dienstag As String = (TextBoxTabBox(2).Text)
            Dim mittwoch As String = (TextBoxTabBox(4).Text)
            Dim donnerstag As String = (TextBoxTabBox(6).Text)
            Dim freitag As String = (TextBoxTabBox(8).Text)
            Dim samstag As String = (TextBoxTabBox(10).Text)
            Dim sonntag As String = (TextBoxTabBox(12).Text)
            neuedatenmontag = ""
            neuedatendienstag = ""
            neuedatenmittwoch = ""
            neuedatendonnerstag = ""
            neuedatenfreitag = ""
            neuedatensamstag = ""
            neuedatensonntag = ""
            ' j is customer i's Monday count box (1, 15, 29, …); adding 2 per day reaches the
            ' other six days.
            Dim i As Integer = 0
            Dim j As Integer = 1
            For i = 0 To endeschleife
                ' Each value gets a trailing comma, giving the "date,c1,...,cN," layout that init
                ' expects. Only customers 0 to endeschleife are written.
                neuedatenmontag = neuedatenmontag & TextBoxTabBox(j).Text & ","
                neuedatendienstag = neuedatendienstag & TextBoxTabBox(j + 2).Text & ","
                neuedatenmittwoch = neuedatenmittwoch & TextBoxTabBox(j + 4).Text & ","
                neuedatendonnerstag = neuedatendonnerstag & TextBoxTabBox(j + 6).Text & ","
                neuedatenfreitag = neuedatenfreitag & TextBoxTabBox(j + 8).Text & ","
                neuedatensamstag = neuedatensamstag & TextBoxTabBox(j + 10).Text & ","
                neuedatensonntag = neuedatensonntag & TextBoxTabBox(j + 12).Text & ","
                j = j + 14
            Next
            Dim objwriter As System.IO.StreamWriter
            ' The second argument False makes the writer overwrite the file rather than append to
            ' it.
            objwriter = My.Computer.FileSystem.OpenTextFileWriter(Form1.dateipfadwagenliste & "\" & montag & "bis" & sonntag & ".txt", False)
            objwriter.WriteLine(montag & "," & neuedatenmontag)
            objwriter.WriteLine(dienstag & "," & neuedatendienstag)
            objwriter.WriteLine(mittwoch & "," & neuedatenmittwoch)
            objwriter.WriteLine(donnerstag & "," & neuedatendonnerstag)
            objwriter.WriteLine(freitag & "," & neuedatenfreitag)
            objwriter.WriteLine(samstag & "," & neuedatensamstag)
            objwriter.WriteLine(sonntag & "," & neuedatensonntag)
            objwriter.Close()
            ' Adds a time-stamped entry to Form1.datensatzlogdatei.
            Form1.datensatzlogdatei = Form1.datensatzlogdatei & Environment.NewLine & "," & Form1.jetzt.ToString & ",Wagenliste gespeichert  ,"
            Labelgespeichert.Visible = True
            ' After one save, saving again requires Buttonheute or the password.
            speichernerlaubt = False
            Form1.quellelistenspeichern = ""
            ' Set only by Button4, and it stays set, so later saves minimize the form as well.
            If autoclose = True Then
                schließen()
            End If

        Catch ex As Exception
            MsgBox("Fehler beim speichern der Datei!" & Environment.NewLine & ex.Message)
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "#" & "Fehler beim speichern der Datei Wäschewagenliste (Funktion speichern)." & Environment.NewLine & ex.Message
        End Try


    End Sub

#End Region
    ''' <summary>
    ''' Minimizes the form; it is not closed.
    ''' </summary>
    Public Sub schließen()

        Me.WindowState = FormWindowState.Minimized
    End Sub
#Region "Dateierstellung "
    ''' <summary>
    ''' Creates the zero-filled file for the week that contains heute, ignoring zurück, and then
    ''' reruns init to show it.
    ''' </summary>
    Public Sub erstelledatei()
        Try
            Dim tagvergleich As Integer
            Dim wochentagtext As String = wochentag
            If wochentag = 1 Then
                tagvergleich = -6
            End If
            If wochentag = 2 Then
                tagvergleich = 0
            End If
            If wochentag = 3 Then
                tagvergleich = -1
            End If
            If wochentag = 4 Then
                tagvergleich = -2
            End If
            If wochentag = 5 Then
                tagvergleich = -3
            End If
            If wochentag = 6 Then
                tagvergleich = -4
            End If
            If wochentag = 7 Then
                tagvergleich = -5
            End If
            Dim dpaoktuell = DateAdd("d", tagvergleich, heute)
            Dim dpadienstag As Object = DateAdd("d", 1, dpaoktuell)
            Dim dpamittwoch As Object = DateAdd("d", 2, dpaoktuell)
            Dim dpadonnerstag As Object = DateAdd("d", 3, dpaoktuell)
            Dim dpafreitag As Object = DateAdd("d", 4, dpaoktuell)
            Dim dpasamstag As Object = DateAdd("d", 5, dpaoktuell)
            Dim dpasonntag = DateAdd("d", 6, dpaoktuell)
            Dim datum As Object = dpaoktuell & "bis" & dpasonntag & ".txt" 'Neuer Dateiname
            Dim neuetexterstellung As String = ""
            Dim i As Integer = 0
            ' Adds one "0," per customer from the current Form1.kundennamen. Example: three names
            ' give "0,0,0,", so each day line becomes "date,0,0,0,".
            For i = 0 To Form1.kundennamen.Split(",").Length - 1
                neuetexterstellung = neuetexterstellung & "0" & ","
            Next
            ' If the file already exists, a message appears and the method stops before anything
            ' is written.
            If My.Computer.FileSystem.FileExists(Form1.dateipfadwagenliste & "\" & dpaoktuell & "bis" & dpasonntag & ".txt") Then
                MsgBox("Die Datei ist nicht vorhanden !", MsgBoxStyle.Exclamation)

            End If
            If My.Computer.FileSystem.FileExists(Form1.dateipfadwagenliste & "\" & dpaoktuell & "bis" & dpasonntag & ".txt") Then
                Exit Sub
            End If
            Dim objwriter As System.IO.StreamWriter
            ' Seven lines from Monday to Sunday, each starting with that day's date, in the order
            ' init reads them.
            objwriter = My.Computer.FileSystem.OpenTextFileWriter(Form1.dateipfadwagenliste & "\" & dpaoktuell & "bis" & dpasonntag & ".txt", False)
            objwriter.WriteLine(dpaoktuell & "," & neuetexterstellung)
            objwriter.WriteLine(dpadienstag + "," + neuetexterstellung)
            objwriter.WriteLine(dpamittwoch + "," + neuetexterstellung)
            objwriter.WriteLine(dpadonnerstag + "," + neuetexterstellung)
            objwriter.WriteLine(dpafreitag + "," + neuetexterstellung)
            objwriter.WriteLine(dpasamstag + "," + neuetexterstellung)
            objwriter.WriteLine(dpasonntag & "," & neuetexterstellung)
            objwriter.Close()
            ' Label1 marks a freshly created list until the user switches tabs.
            Label1.Visible = True
            ' The nested init now finds the file, sets start to False and completes the layout.
            init()
        Catch ex As Exception
            MsgBox("Fehler beim erstellen der Datei!" & Environment.NewLine & ex.Message)
            My.Settings.fehlermeldungen = My.Settings.fehlermeldungen & "#" & "Fehler beim erstellen der Datei Wäschewagenliste." & Environment.NewLine & ex.Message
        End Try

    End Sub


#End Region
    ''' <summary>
    ''' Builds a value from a yearly file's last access time and size and compares it with
    ''' My.Settings.hashwertlistewagen. A mismatch shows Label2 and turns the form red; a match
    ''' shows PictureBox3. Nothing happens when the file is absent.
    ''' </summary>
    Public Sub prüfemanipulation()


        Dim hash As String
        ' The path is Form1.dateipfadwagenliste with the year and ".txt" appended directly; no
        ' separator is inserted between them.
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwagenliste & Today.Year.ToString & ".txt") = True Then
            Dim archivDatei As IO.FileInfo
            Dim archivDatum As Date
            Dim archivStr As String
            Dim archivStr2 As String
            archivDatei = My.Computer.FileSystem.GetFileInfo(Form1.dateipfadwagenliste & Today.Year.ToString & ".txt")
            archivDatum = archivDatei.LastAccessTime
            archivStr = archivDatum.Ticks
            archivStr2 = archivDatei.Length
            ' The ticks text and the length text are joined as strings, for example "123" and "45"
            ' give "12345". The Integer from GetHashCode is then stored back as text, so the
            ' stored setting only matches a value produced the same way.
            hash = archivStr + archivStr2
            hash = hash.GetHashCode

            If My.Settings.hashwertlistewagen = hash.ToString Then
            Else
                Label2.Visible = True
            End If
            If My.Settings.hashwertlistewagen = hash.ToString Then
            Else
                Me.BackColor = Color.Red

            End If

            If My.Settings.hashwertlistewagen = hash.ToString Then
                PictureBox3.Visible = True
            Else
            End If

        Else

        End If


    End Sub
#Region "Tabelleneinstellungen"


#Region "Buttonfunktionen"
    ''' <summary>
    ''' Handles Buttonheute: returns to the current week with saving allowed.
    ''' </summary>
    Private Sub Buttonspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Buttonheute.Click

        Labelgespeichert.Visible = False
        speichernerlaubt = True
        zurück = 0
        init()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        speichern()
    End Sub

    ''' <summary>
    ''' Shows one week earlier; saving that week needs the password.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        speichernerlaubt = False
        zurück = zurück - 1
        init()
    End Sub
    ''' <summary>
    ''' Shows one week later; saving that week needs the password.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        speichernerlaubt = False
        zurück = zurück + 1
        init()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' PictureBox1 is only visible after init found a column count different from the name
        ' count.
        MsgBox("Die Anzahl der Kunden passt nicht mit der Datenbank Zusammen!")
    End Sub
#End Region
#End Region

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
        ' Makes the following speichern call minimize the form after writing.
        autoclose = True
        speichern()

    End Sub

    Private Sub HilfeToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem1.Click
        ' Hilfe reads hilfeurl to choose the page it opens.
        Hilfe.hilfeurl = "page0010"
        Hilfe.Show()
    End Sub

    Private Sub EinstellungenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem1.Click
        einstellungenwagenliste.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Hides the "file created" note as soon as the user switches tabs.
        Label1.Visible = False
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The preview draws its page through PrintDocument1_PrintPage.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Draws the shown week as plain text: a header of customer names, one line per day with every
    ''' customer's count, and a totals line, starting at (50,100). It reads the boxes init created,
    ''' so init must have built at least customer 0.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        Dim montag As String = "  "
        Dim dienstag As String = "  "
        Dim mittwoch As String = "  "
        Dim donnerstag As String = "  "
        Dim freitag As String = "  "
        Dim samstag As String = "  "
        Dim sonntag As String = "  "
        Dim gesamtanzahlliste As String


        Dim j As Integer = 0
        Dim schleifevon As Integer = 0
        gesamtanzahlliste = ""

        ' A one-digit total gets two extra spaces before its comma so columns roughly line up; the
        ' commas later turn into trenner gaps. Example: 7 becomes "7  ," and 12 becomes "12,".
        For schleifevon = 0 To gesamtanzahl.Length - 1

            If gesamtanzahl(schleifevon).ToString.Length > 1 Then
                gesamtanzahlliste = gesamtanzahlliste & gesamtanzahl(schleifevon).ToString & ","
            Else
                gesamtanzahlliste = gesamtanzahlliste & gesamtanzahl(schleifevon).ToString & "  ,"
            End If

        Next

        ' Customer names joined by dashes form the header row.
        Dim kopfzeile As String = Form1.kundennamen.Replace(",", "------")
        Dim trenner As String = "                " 'Zu Einteilung der Spaltenbreite
        Dim i As Integer = 0
        Dim zeile As Integer = 1
        Dim zeichen As String = "  "
        ' zeile steps by 14 per customer, the same stride as speichern. A one-character count gets
        ' zeichen added before the gap, matching the padding of the totals.
        For i = 0 To endeschleife
            If TextBoxTabBox(zeile).TextLength > 1 Then
                montag = montag & TextBoxTabBox(zeile).Text & trenner
            Else
                montag = montag & TextBoxTabBox(zeile).Text & zeichen & trenner

            End If

            If TextBoxTabBox(zeile + 2).TextLength > 1 Then
                dienstag = dienstag & TextBoxTabBox(zeile + 2).Text & trenner
            Else
                dienstag = dienstag & TextBoxTabBox(zeile + 2).Text & zeichen & trenner

            End If
            If TextBoxTabBox(zeile + 4).TextLength > 1 Then
                mittwoch = mittwoch & TextBoxTabBox(zeile + 4).Text & trenner
            Else
                mittwoch = mittwoch & TextBoxTabBox(zeile + 4).Text & zeichen & trenner

            End If
            If TextBoxTabBox(zeile + 6).TextLength > 1 Then
                donnerstag = donnerstag & TextBoxTabBox(zeile + 6).Text & trenner
            Else
                donnerstag = donnerstag & TextBoxTabBox(zeile + 6).Text & zeichen & trenner

            End If
            If TextBoxTabBox(zeile + 8).TextLength > 1 Then
                freitag = freitag & TextBoxTabBox(zeile + 8).Text & trenner
            Else
                freitag = freitag & TextBoxTabBox(zeile + 8).Text & zeichen & trenner

            End If
            If TextBoxTabBox(zeile + 10).TextLength > 1 Then
                samstag = samstag & TextBoxTabBox(zeile + 10).Text & trenner
            Else
                samstag = samstag & TextBoxTabBox(zeile + 10).Text & zeichen & trenner

            End If
            If TextBoxTabBox(zeile + 12).TextLength > 1 Then
                sonntag = sonntag & TextBoxTabBox(zeile + 12).Text & trenner
            Else
                sonntag = sonntag & TextBoxTabBox(zeile + 12).Text & zeichen & trenner

            End If

            zeile = zeile + 14
        Next
        Dim linie As String = "---------------------------------------------------------------------------------------------------------------"
        ' Text is the form's caption, used here as the title of the printout.
        inhalt = Text.ToString & Environment.NewLine & Environment.NewLine
        inhalt &= "                    " & kopfzeile & Environment.NewLine
        ' Each day line starts with customer 0's date box for that day.
        inhalt = inhalt & TextBoxTabBox(0).Text & " : " & montag & Environment.NewLine & TextBoxTabBox(2).Text & " : " & dienstag & Environment.NewLine & TextBoxTabBox(4).Text & " : " & mittwoch & Environment.NewLine & TextBoxTabBox(6).Text & " : " & donnerstag & Environment.NewLine & TextBoxTabBox(8).Text & " : " & freitag & Environment.NewLine & TextBoxTabBox(10).Text & " : " & samstag & Environment.NewLine & TextBoxTabBox(12).Text & " : " & sonntag & Environment.NewLine
        inhalt = inhalt & linie & Environment.NewLine & "Gesamt:          " & gesamtanzahlliste.Replace(",", trenner)
        inhalt = inhalt & Environment.NewLine & linie


        e.Graphics.DrawString(inhalt, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 50, 100)


    End Sub


    ''' <summary>
    ''' Compares the typed password's GetHashCode, as text, with My.Settings.hashwertpswlisten. On a
    ''' match speichern runs with saving allowed and the panel hides; otherwise the failed attempt
    ''' is logged to Form1.datensatzlogdatei.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Checkhash As String = MaskedTextBox1.Text
        Checkhash = Checkhash.GetHashCode

        If Checkhash.ToString = My.Settings.hashwertpswlisten.ToString Then
            speichernerlaubt = True
            ' After a successful write speichern sets speichernerlaubt back to False, so saving
            ' another week again asks for the password.
            speichern()
            Panel1.Visible = False
        Else
            Form1.datensatzlogdatei &= Environment.NewLine & "," & Form1.jetzt.ToString & ", passworteingabe Wagenliste falsch!,"
            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)


        End If
        If Checkhash = "" Then
            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
