' Shows and edits a weekly tally for a list of products. Each product gets a tab with a date box
' and a count box for every day from Monday to Sunday, loaded from and saved to a text file named
' after that week's Monday and Sunday dates. init works out the week from today plus the week
' offset zurück and reads the file's seven comma-separated day lines, creating a zero-filled file
' through erstelledatei for the current week when none exists yet; it then builds the controls
' into the shared arrays and sums each product's week. speichern and the print handler read those
' same arrays back by fixed index arithmetic, so the layout init creates is what both depend on.
' Saving outside the current-week view, or a second time, goes through the password panel handled
' by Button6, and prüfemanipulation compares a hash of the yearly file's access time and size with
' a stored setting.
Imports System.IO
Imports System.Drawing.Printing
Imports ObriNix.helpfunctions


''' <summary>
''' Form with one tab per product; the public fields below are shared state between init, speichern,
''' erstelledatei and the print handler, and several of them only make sense after init has run at
''' least once.
''' </summary>
Public Class liste2

    ''' <summary>
    ''' Read once when the form is created, so later changes to Form1.beschriftungliste2 are not
    ''' seen by the array sizes or tab names here, while erstelledatei and the print handler read
    ''' Form1.beschriftungliste2 directly.
    ''' </summary>
    Public namenliste As String = Form1.beschriftungliste2
    ''' <summary>
    ''' Each product tab uses 14 text boxes: per day a read-only date box at an even offset (0, 2 …
    ''' 12) followed by its count box at the next odd offset, so tab k owns indices 14k to 14k+13.
    ''' With 3 products the upper bound is 42, which covers indices 0 to 41 plus one spare slot.
    ''' </summary>
    Public TextBoxTabBox(namenliste.Split(",").Length * 14) As TextBox
    ''' <summary>
    ''' Two labels per tab: the "Datum" header at index 2k and the "Gesamt" total at 2k+1.
    ''' </summary>
    Public labelTabBox(namenliste.Split(",").Length * 2) As Label
    ''' <summary>
    ''' Day-name labels reuse the index of their day's date box, so only the even slots of this
    ''' array are filled.
    ''' </summary>
    Public labelTabBoxTag(namenliste.Split(",").Length * 14) As Label
    Public beschriftung As String = "Beschriftung"
    ''' <summary>
    ''' Fixed when the form is created; every week calculation and the today highlight start from
    ''' this value, not from the current clock.
    ''' </summary>
    Public heute = Today
    ''' <summary>
    ''' With Sunday as the first day this yields Sunday=1, Monday=2 … Saturday=7, which the offset
    ''' tables in init and erstelledatei rely on.
    ''' </summary>
    Public wochentag = Weekday(heute, FirstDayOfWeek.Sunday)
    ''' <summary>
    ''' Week offset from the current week, negative for earlier weeks; init only applies it while
    ''' speichernerlaubt is False.
    ''' </summary>
    Public zurück As Integer = 0
    ''' <summary>
    ''' True while the current week is shown and saving needs no password; navigating to another
    ''' week or completing a save sets it to False.
    ''' </summary>
    Public speichernerlaubt As Boolean = True
    ''' <summary>
    ''' Index of the last tab init built; speichern, the colour loop, the highlight loop and the
    ''' print rows all use it as their upper bound.
    ''' </summary>
    Public endeschleife As Integer = 0
    Public autoclose As Boolean = False
    Public dateipfad = My.Application.Info.DirectoryPath & "\liste2\"
    ''' <summary>
    ''' Stays True until init has found a week file once; while True a missing file is created,
    ''' afterwards a missing file only produces a message.
    ''' </summary>
    Public start As Boolean = True
    ''' <summary>
    ''' Weekly total per product tab, filled by init and read by the print handler.
    ''' </summary>
    Public gesamtanzahl(namenliste.Split(",").Length) As Integer
    Public inhalt As String = ""


    ''' <summary>
    ''' Rebuilds all tabs for the selected week from the week file. It is called on load, by the
    ''' week buttons, and again by erstelledatei after it writes a new file.
    ''' </summary>
    Sub init()

        Me.Text = My.Settings.nameliste2

        ' IndexOf returns -1 when there is no comma and 0 when the list starts with one, so fewer
        ' than two named products gives the message, opens the settings form and asks this form to
        ' close.
        If Form1.beschriftungliste2.IndexOf(",") < 1 Then
            MsgBox("Es müssen mindestens zwei Produkte eingegeben werden!")
        End If

        If Form1.beschriftungliste2.IndexOf(",") < 1 Then
            einstellungenliste2.Show()
        End If

        If Form1.beschriftungliste2.IndexOf(",") < 1 Then
            Me.Close()
        End If

        PictureBox1.Visible = False


        Dim i As Integer
        ' Clearing the tab pages drops the old controls from view; the arrays themselves are
        ' simply overwritten from index 0 by the loop below.
        TabControl1.TabPages.Clear()

        Dim v As String = wochentag
        ' Offset from today back to Monday. Sunday (1) goes back 6 days and Monday (2) stays; from
        ' Tuesday on it is 2 minus the weekday, e.g. Thursday (5) gives -3.
        If wochentag = 1 Then
            i = -6
        End If
        If wochentag = 2 Then
            i = 0
        End If
        If wochentag = 3 Then
            i = -1
        End If
        If wochentag = 4 Then
            i = -2
        End If
        If wochentag = 5 Then
            i = -3
        End If
        If wochentag = 6 Then
            i = -4
        End If
        If wochentag = 7 Then
            i = -5
        End If
        ' Monday and Sunday of the current week; the files are keyed on these two dates.
        Dim datum As Date = DateAdd("d", i, heute)
        Dim dienstag = DateAdd("d", 1, datum)
        Dim mittwoch = DateAdd("d", 2, datum)
        Dim donnerstag = DateAdd("d", 3, datum)
        Dim freitag = DateAdd("d", 4, datum)
        Dim samstag = DateAdd("d", 5, datum)
        Dim sonntag As Date = DateAdd("d", 6, datum)

        ' When browsing, both ends of the range move by whole weeks ("ww"), e.g. zurück = -1 turns
        ' the current Monday and Sunday into those of the previous week.
        If speichernerlaubt = False Then
            datum = DateAdd("ww", zurück, datum)
            sonntag = DateAdd("ww", zurück, sonntag)
        Else

        End If


        ' File name built as Monday & "bis" & Sunday & ".txt", with the dates converted to text by
        ' the current culture's default date format; erstelledatei builds it the same way and
        ' speichern rebuilds it from the date text shown in the boxes.
        Dim datumTage = datum & "bis" & sonntag & ".txt"

        Dim beschriftungen() As String = namenliste.Split(","c)
        Dim labelpunkt = beschriftungen.Length
        Dim r As Integer = 0
        Dim s As Integer = 0

        ' Fixed layout: count boxes at x=240, date boxes at x=115 (positiony), and rows starting
        ' at y=38 and stepping by 32.
        Dim y As Integer = 240


        Dim tabnamen() As String = namenliste.Split(","c)
        ' Column of the current product in every day line; it starts at 1 because column 0 holds
        ' the date, and it rises by one per tab.
        Dim labelnun As Integer = 1
        Dim jvtag As Integer = 0
        Dim positionstagy As Integer = 38

        Dim positiony As Integer = 115


        ' A file for this week exists: load it and build the tabs.
        If My.Computer.FileSystem.FileExists(dateipfad + datumTage) = True Then
            start = False
            Dim read As StreamReader
            read = My.Computer.FileSystem.OpenTextFileReader(dateipfad + datumTage, System.Text.Encoding.Default)
            ' Expects at least seven lines, Monday to Sunday, each of the form
            ' date,count1,…,countN, with a trailing comma that produces an empty last field.
            Dim a() As String = read.ReadLine().Split(",")
            Dim b() As String = read.ReadLine().Split(",")
            Dim c() As String = read.ReadLine().Split(",")
            Dim d() As String = read.ReadLine().Split(",")
            Dim e() As String = read.ReadLine().Split(",")
            Dim f() As String = read.ReadLine().Split(",")
            Dim g() As String = read.ReadLine().Split(",")
            read.Close()

            ' A line for N products splits into N+2 fields (date, N counts, trailing empty field),
            ' so any difference from the configured product count shows the warning picture.
            If beschriftungen.Length = a.Length - 2 Then
            Else
                PictureBox1.Visible = True
            End If

            ' Builds only as many tabs as both the file and the configuration provide. Example: a
            ' file line with 3 counts has 5 fields; with 4 configured products 3 < 4, so
            ' endeschleife = 5-3 = 2 and tabs 0 to 2 are built.
            endeschleife = 0
            If a.Length - 2 < beschriftungen.Length Then
                endeschleife = a.Length - 3
            Else
                endeschleife = beschriftungen.Length - 1
            End If

            ' Each pass creates one tab with seven day rows (label, read-only date box, count box)
            ' and a total label; r grows by 2 and s by 14 per pass, which keeps the index layout
            ' described at the arrays.
            For labelj As Integer = 0 To endeschleife
                ' Rows restart at the top for every tab.
                positionstagy = 38
                TabControl1.TabPages.Add(tabnamen(labelj).ToString())
                labelTabBox(r) = New Label
                labelTabBox(r).BackColor = Color.Transparent
                labelTabBox(r).AutoSize = True
                labelTabBox(r).Location = New System.Drawing.Point(110, 10)
                labelTabBox(r).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBox(r).Text = "Datum:           " & tabnamen(labelj).ToString()

                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Montag"

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                ' The date text comes straight from column 0 of the day line, so every tab shows
                ' the same seven dates.
                TextBoxTabBox(s).Text = a(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBox(r))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                r = r + 1
                s = s + 1

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                ' Counts are limited to four characters by the text box.
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                ' An empty field is shown as 0; the array itself is changed too, so the total
                ' below reads the same value.
                If a(labelnun) = "" Then
                    a(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = a(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                positionstagy = positionstagy + 32
                s = s + 1


                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Dienstag"

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = b(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If b(labelnun) = "" Then
                    b(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = b(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                positionstagy = positionstagy + 32
                s = s + 1


                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Mittwoch"



                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = c(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If c(labelnun) = "" Then
                    c(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = c(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                positionstagy = positionstagy + 32
                s = s + 1

                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).AutoSize = True
                labelTabBoxTag(s).Text = "Donnerstag"


                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = d(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If d(labelnun) = "" Then
                    d(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = d(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))

                positionstagy = positionstagy + 32
                s = s + 1


                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Freitag"

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = e(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If e(labelnun) = "" Then
                    e(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = e(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                positionstagy = positionstagy + 32
                s = s + 1

                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Samstag"

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = f(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1


                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If f(labelnun) = "" Then
                    f(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = f(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                positionstagy = positionstagy + 32
                s = s + 1


                labelTabBoxTag(s) = New Label
                labelTabBoxTag(s).Location = New System.Drawing.Point(10, positionstagy)
                labelTabBoxTag(s).BackColor = Color.Transparent
                labelTabBoxTag(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                labelTabBoxTag(s).Text = "Sonntag"

                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).Location = New System.Drawing.Point(positiony, positionstagy)
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).Size = New System.Drawing.Size(102, 26)
                TextBoxTabBox(s).ReadOnly = True
                TextBoxTabBox(s).Text = g(0)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                TabControl1.TabPages(labelj).Controls.Add(labelTabBoxTag(s))
                s = s + 1


                TextBoxTabBox(s) = New TextBox
                TextBoxTabBox(s).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                TextBoxTabBox(s).BackColor = Color.White
                TextBoxTabBox(s).MaxLength = 4
                TextBoxTabBox(s).Location = New System.Drawing.Point(y, positionstagy)
                TextBoxTabBox(s).Size = New System.Drawing.Size(47, 26)
                If g(labelnun) = "" Then
                    g(labelnun) = 0
                End If
                TextBoxTabBox(s).Text = g(labelnun)
                TabControl1.TabPages(labelj).Controls.Add(TextBoxTabBox(s))
                s = s + 1


                positionstagy = positionstagy + 32

                labelTabBox(r) = New Label
                labelTabBox(r).AutoSize = True
                labelTabBox(r).BackColor = Color.Transparent
                labelTabBox(r).Location = New System.Drawing.Point(110, positionstagy)
                labelTabBox(r).Font = New System.Drawing.Font("Microsoft Sans Serif", 12, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

                ' Val reads the leading number of each count, so "12" gives 12 and text without a
                ' leading number gives 0; the sum of the seven days is the weekly total.
                Dim zahlmo As Integer = Val(a(labelnun))
                Dim zahldi As Integer = Val(b(labelnun))
                Dim zahlmi As Integer = Val(c(labelnun))
                Dim zahldo As Integer = Val(d(labelnun))
                Dim zahlfr As Integer = Val(e(labelnun))
                Dim zahlsa As Integer = Val(f(labelnun))
                Dim zahlso As Integer = Val(g(labelnun))
                Dim textlb As Integer
                textlb = zahlmo + zahldi + zahlmi + zahldo + zahlfr + zahlsa + zahlso
                labelTabBox(r).Text = "Gesamt:              " & textlb.ToString
                ' Kept per tab so the print handler can print the totals without recalculating
                ' them.
                gesamtanzahl(labelj) = textlb
                textlb = 0

                TabControl1.TabPages(labelj).Controls.Add(labelTabBox(r))
                TabControl1.TabPages(labelj).BackColor = Color.Beige
                r = r + 1
                labelnun = labelnun + 1

            Next


            ' In the current-week view, today's row is highlighted on every tab.
            If speichernerlaubt = True Then


                Dim aktuelltagposi As Integer = 0
                Dim aktuelltagbis As Integer = 0
                Dim schleifespeichern As Integer = 0

                ' Maps the weekday to today's date-box offset within a tab (Monday 0 … Sunday 12),
                ' with its count box one index higher; e.g. Wednesday (4) gives 4 and 5, the third
                ' row.
                If wochentag = 1 Then aktuelltagposi = 12
                If wochentag = 2 Then aktuelltagposi = 0
                If wochentag = 3 Then aktuelltagposi = 2
                If wochentag = 4 Then aktuelltagposi = 4
                If wochentag = 5 Then aktuelltagposi = 6
                If wochentag = 6 Then aktuelltagposi = 8
                If wochentag = 7 Then aktuelltagposi = 10

                If wochentag = 1 Then aktuelltagbis = 13
                If wochentag = 2 Then aktuelltagbis = 1
                If wochentag = 3 Then aktuelltagbis = 3
                If wochentag = 4 Then aktuelltagbis = 5
                If wochentag = 5 Then aktuelltagbis = 7
                If wochentag = 6 Then aktuelltagbis = 9
                If wochentag = 7 Then aktuelltagbis = 11

                ' Adding 14 moves to the same row on the next tab.
                For schleifespeichern = 0 To endeschleife
                    TextBoxTabBox(aktuelltagposi).BackColor = Color.Yellow
                    TextBoxTabBox(aktuelltagbis).BackColor = Color.Yellow
                    aktuelltagposi = aktuelltagposi + 14
                    aktuelltagbis = aktuelltagbis + 14
                Next
            Else

            End If
        Else
            ' No file: on the first run the current week's file is created, and erstelledatei
            ' calls init again to load it; after a file has been found once, a missing week only
            ' gives a message and the tabs stay empty.
            If start = True Then
                erstelledatei()
            Else
                MsgBox("unter dem Angegebenen Datum sind keine Daten vorhanden!")
            End If

            ' Both branches leave init, so without a week file no background image, colouring or
            ' manipulation check is applied.
            If start = True Then
                Exit Sub
            Else
                Exit Sub
            End If
        End If


        ' Optional background image on every built tab.
        If My.Settings.bilderplus = True Then
            Dim scheifenbild As Integer = 0
            For z As Integer = 0 To endeschleife
                TabControl1.TabPages(scheifenbild).BackgroundImage = My.Resources.see1
                scheifenbild = scheifenbild + 1
            Next
        Else

        End If

        ' Tab colours come from a comma-separated list of ARGB integers, one per tab in product
        ' order; the text is converted to Integer for Color.FromArgb, and the list needs at least
        ' endeschleife+1 entries. These colours replace the beige set in the build loop.
        Dim jvf = Form1.farbenliste2

        Dim jvf1() As String = jvf.Split(","c)

        Dim labelfar As Integer = 0

        For z As Integer = 0 To endeschleife
            TabControl1.TabPages(labelfar).BackColor = Color.FromArgb(jvf1(labelfar))
            labelfar = labelfar + 1
        Next
        ' The manipulation check runs only when enabled in the settings and only after a week has
        ' been loaded.
        If My.Settings.manipulationprüfen = True Then
            prüfemanipulation()
        End If

    End Sub


#Region "Speichern"
    ''' <summary>
    ''' Writes the displayed counts back to the week file named after the displayed dates.
    ''' </summary>
    Sub speichern()
        ' Outside the current-week view, or after a save, the password panel is shown and saving
        ' stops here; Button6 calls this again after a correct password.
        If speichernerlaubt = True Then
        Else
            Panel1.Visible = True
            MsgBox("Um Daten zu speichern die nicht die aktuelle Woche betreffen," & Environment.NewLine &
                   "ist die Eingabe eines Passwortes ervorderlich!" & Environment.NewLine &
                   Environment.NewLine &
                   "Bitte geben Sie das Passwort unten ein.", MsgBoxStyle.Exclamation)
            MaskedTextBox1.Select()
            Exit Sub
        End If

        ' Dates are taken from the first tab's date boxes; every tab shows the same dates, so the
        ' first one is enough.
        Dim montagDatum As String = TextBoxTabBox(0).Text
        Dim dienstagDatum As String = TextBoxTabBox(2).Text
        Dim mittwochDatum As String = TextBoxTabBox(4).Text
        Dim donnerstagDatum As String = TextBoxTabBox(6).Text
        Dim freitagDatum As String = TextBoxTabBox(8).Text

        Dim samstagDatum As String = TextBoxTabBox(10).Text
        Dim sonntagDatum As String = TextBoxTabBox(12).Text

        Dim montagordner As String = ""
        Dim dienstagordner As String = ""
        Dim mittwochordner As String = ""
        Dim donnerstagordner As String = ""
        Dim freitagordner As String = ""
        Dim samstagordner As String = ""
        Dim sonntagordner As String = ""


        ' Count box for tab k and day d sits at 1 + 14k + 2d; e.g. tab 1, Wednesday gives 1 + 14 +
        ' 4 = 19.
        Dim positionspeichern1 As Integer = 1
        Dim schleifespeichern As Integer = 0
        ' Each day line gets one count per built tab followed by a comma, which reproduces the
        ' date,count…, layout that init reads. Only endeschleife+1 columns are written, so a file
        ' holding more products than are configured keeps only the first ones.
        For schleifespeichern = 0 To endeschleife
            montagordner = montagordner & TextBoxTabBox(positionspeichern1).Text & ","
            dienstagordner = dienstagordner & TextBoxTabBox(positionspeichern1 + 2).Text & ","
            mittwochordner = mittwochordner & TextBoxTabBox(positionspeichern1 + 4).Text & ","
            donnerstagordner = donnerstagordner & TextBoxTabBox(positionspeichern1 + 6).Text & ","
            freitagordner = freitagordner & TextBoxTabBox(positionspeichern1 + 8).Text & ","
            samstagordner = samstagordner & TextBoxTabBox(positionspeichern1 + 10).Text & ","
            sonntagordner = sonntagordner & TextBoxTabBox(positionspeichern1 + 12).Text & ","

            positionspeichern1 = positionspeichern1 + 14

        Next

        Dim strmWriter As StreamWriter

        ' Overwrites (append = False) the file whose name comes from the displayed Monday and
        ' Sunday text, which is the file init read as long as the date format has not changed.
        strmWriter = My.Computer.FileSystem.OpenTextFileWriter(dateipfad & montagDatum & "bis" & sonntagDatum & ".txt", False)


        strmWriter.WriteLine(montagDatum & "," & montagordner)
        strmWriter.WriteLine(dienstagDatum & "," & dienstagordner)
        strmWriter.WriteLine(mittwochDatum & "," & mittwochordner)
        strmWriter.WriteLine(donnerstagDatum & "," & donnerstagordner)
        strmWriter.WriteLine(freitagDatum & "," & freitagordner)
        strmWriter.WriteLine(samstagDatum & "," & samstagordner)
        strmWriter.WriteLine(sonntagDatum & "," & sonntagordner)

        strmWriter.Close()

        ' Adds an entry to Form1's in-memory log text.
        Form1.datensatzlogdatei = Form1.datensatzlogdatei & Environment.NewLine & "," & Form1.jetzt.ToString & ", " & Form1.nameliste2 & " gespeichert ,"
        Labelgespeichert.Visible = True
        ' After a save, further saves need the password until the "today" button resets this flag.
        speichernerlaubt = False

        Form1.quellelistenspeichern = ""


        ' Set by Button4, so "save and close" also closes the form after a save completed through
        ' the password panel.
        If autoclose = True Then
            Close()
        Else
        End If
    End Sub
#End Region

#Region "Erstelle Datei fall keine Datei vorhanden"

    ''' <summary>
    ''' Creates a zero-filled file for the current week only; zurück is ignored here.
    ''' </summary>
    Sub erstelledatei()
        Dim v As String = wochentag


        Dim i As Integer
        If wochentag = 1 Then
            i = -6
        End If
        If wochentag = 2 Then
            i = 0
        End If
        If wochentag = 3 Then
            i = -1
        End If
        If wochentag = 4 Then
            i = -2
        End If
        If wochentag = 5 Then
            i = -3
        End If
        If wochentag = 6 Then
            i = -4
        End If
        If wochentag = 7 Then
            i = -5
        End If

        Dim montag As Date = DateAdd("d", i, heute)
        Dim dienstag = DateAdd("d", 1, montag)
        Dim mittwoch = DateAdd("d", 2, montag)
        Dim donnestag = DateAdd("d", 3, montag)
        Dim freitag = DateAdd("d", 4, montag)
        Dim samstag = DateAdd("d", 5, montag)
        Dim sonntag As Date = DateAdd("d", 6, montag)
        Dim datumTage = montag & "bis" & sonntag & ".txt"


        ' One "0," per configured product, e.g. 3 products give "0,0,0,", so each line splits into
        ' N+2 fields just like a saved file.
        Dim quelleleerliste As String = ""
        Dim e As Integer = 0
        For e = 0 To Form1.beschriftungliste2.Split(",").Length - 1
            quelleleerliste = quelleleerliste & "0,"
        Next

        If My.Computer.FileSystem.FileExists(dateipfad & montag & "bis" & sonntag & ".txt") Then
            MsgBox("Datei nicht vorhanden!", MsgBoxStyle.Exclamation)
        End If

        ' An existing file is left untouched; only a missing one is written.
        If My.Computer.FileSystem.FileExists(dateipfad & montag & "bis" & sonntag & ".txt") Then

        Else

            Dim strmWriter As StreamWriter

            strmWriter = My.Computer.FileSystem.OpenTextFileWriter(dateipfad & montag & "bis" & sonntag & ".txt", False)

            strmWriter.WriteLine(montag & "," & quelleleerliste)
            strmWriter.WriteLine(dienstag & "," & quelleleerliste)
            strmWriter.WriteLine(mittwoch & "," & quelleleerliste)
            strmWriter.WriteLine(donnestag & "," & quelleleerliste)
            strmWriter.WriteLine(freitag & "," & quelleleerliste)
            strmWriter.WriteLine(samstag & "," & quelleleerliste)
            strmWriter.WriteLine(sonntag & "," & quelleleerliste)


            strmWriter.Close()
            ' Reloads through init; the file now exists, so init takes the loading branch and sets
            ' start to False instead of coming back here.
            init()
        End If
    End Sub
#End Region

#Region "Manipulationcheck"
    ''' <summary>
    ''' Compares a fingerprint of the yearly file with the value stored in the settings and marks
    ''' the form accordingly.
    ''' </summary>
    Sub prüfemanipulation()


        If My.Computer.FileSystem.FileExists(Form1.dateipfadliste2 & Today.Year.ToString & ".txt") Then
            Dim datumsstring, dateisize, hashstring As String

            Dim dateiinfo As FileInfo = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste2\" & Today.Year.ToString & ".txt")

            ' The fingerprint joins the last-access ticks and the byte length as decimal text,
            ' e.g. ticks "100" and length "25" give "10025", then takes String.GetHashCode of that
            ' text and compares it as a string.
            Dim dt As Date = dateiinfo.LastAccessTime
            datumsstring = dt.Ticks
            dateisize = dateiinfo.Length
            hashstring = datumsstring & dateisize

            hashstring = hashstring.GetHashCode()

            ' A mismatch shows Label1 and turns the form background red; a match shows
            ' PictureBox3.
            If My.Settings.hashwertliste2 = hashstring.ToString Then
            Else
                Label1.Visible = True
            End If

            If My.Settings.hashwertliste2 = hashstring.ToString Then
            Else
                BackColor = Color.Red
            End If
            If My.Settings.hashwertliste2 = hashstring.ToString Then
                PictureBox3.Visible = True
            End If
        Else

        End If


    End Sub
#End Region

    ''' <summary>
    ''' Returns to the current week: zurück is reset, saving without a password is allowed again and
    ''' the tabs are rebuilt.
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
    ''' Previous week. Turning off speichernerlaubt makes init apply zurück, and any save of that
    ''' week then goes through the password panel.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        speichernerlaubt = False
        zurück = zurück - 1
        init()

    End Sub

    ''' <summary>
    ''' Next week, with the same effect on saving as the previous-week button.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        speichernerlaubt = False
        zurück = zurück + 1
        init()
    End Sub

    ''' <summary>
    ''' Explains the warning picture that init shows when the file and the configuration disagree on
    ''' the product count.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        MsgBox("Die Anzahl der Produkte passt nicht mit der Datenbank Zusammen!" & Environment.NewLine &
               "Möglicherweise werden nicht alle Produkte angezeigt!")
    End Sub

#Region "Menüleiste"

    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        einstellungenliste2.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Close()
    End Sub

#End Region

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Close()
    End Sub

    ''' <summary>
    ''' Save and close. If the password panel is needed, autoclose stays set, so the form closes
    ''' after the password save in Button6.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        autoclose = True
        speichern()
    End Sub

#Region "druck"
    ''' <summary>
    ''' Opening the preview raises PrintPage on PrintDocument1, which renders the current tabs.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a plain-text table (title, product header, seven day rows, total row) from the arrays
    ''' filled by init and draws it as one string on a single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim z1 As String = "  "
        Dim z2 As String = "  "
        Dim z3 As String = "  "
        Dim z4 As String = "  "
        Dim z5 As String = "  "
        Dim z6 As String = "  "
        Dim z7 As String = "  "

        Dim gesamt As Integer = 0

        Dim gesamtanzahlliste As String = ""
        ' Totals for each configured product; a one-character total gets two extra spaces so the
        ' columns roughly line up, e.g. 7 becomes "7  ,". The commas are later replaced by the
        ' column gap.
        For x As Integer = 0 To Form1.beschriftungliste2.Split(",").Length - 1
            If gesamtanzahl(x).ToString.Length > 1 Then
                gesamtanzahlliste = gesamtanzahlliste & gesamtanzahl(x).ToString & ","
            Else
                gesamtanzahlliste = gesamtanzahlliste & gesamtanzahl(x).ToString & "  ,"
            End If

        Next

        ' Header names longer than 7 characters are cut to 6; names of 4 to 6 characters are then
        ' padded with dashes to 8, e.g. "Kaffee" becomes "Kaffee--". Names of exactly 7
        ' characters, or 3 or fewer, keep their length. Each name is followed by "-----", and the
        ' rule line grows by 17 dashes per product.
        Dim beschriftungkopf() = Form1.beschriftungliste2.Split(",")
        beschriftungkopf = Form1.beschriftungliste2.Split(",")
        Dim linie As String = "-----------------"
        Dim kopfzeile As String = ""
        For x As Integer = 0 To beschriftungkopf.Length - 1
            If beschriftungkopf(x).ToString.Length > 7 Then
                beschriftungkopf(x) = beschriftungkopf(x).ToString.Substring(0, 6)
            Else
                beschriftungkopf(x) = beschriftungkopf(x)

            End If
            If beschriftungkopf(x).ToString.Length = 6 Then
                beschriftungkopf(x) = beschriftungkopf(x).ToString & "--"
            End If
            If beschriftungkopf(x).ToString.Length = 5 Then
                beschriftungkopf(x) = beschriftungkopf(x).ToString & "---"
            End If
            If beschriftungkopf(x).ToString.Length = 4 Then
                beschriftungkopf(x) = beschriftungkopf(x).ToString & "----"
            End If
            kopfzeile = kopfzeile & beschriftungkopf(x).ToString & "-----"
            linie = linie & "-----------------"
        Next
        Dim getrennt As String = "                "


        ' z1 to z7 are the Monday to Sunday rows. Each tab adds its count for that day, padded
        ' with two spaces when it has at most one character, then the 16-space gap, using the same
        ' 1 + 14k + 2d indexing as speichern.
        Dim positionspeichern1 As Integer = 1
        Dim schleifespeichern As Integer = 0
        Dim text As String = "  "
        For schleifespeichern = 0 To endeschleife

            If TextBoxTabBox(positionspeichern1).TextLength > 1 Then
                z1 = z1 & TextBoxTabBox(positionspeichern1).Text & getrennt
            Else
                z1 = z1 & TextBoxTabBox(positionspeichern1).Text & text & getrennt
            End If
            If TextBoxTabBox(positionspeichern1 + 2).TextLength > 1 Then
                z2 = z2 & TextBoxTabBox(positionspeichern1 + 2).Text & getrennt
            Else
                z2 = z2 & TextBoxTabBox(positionspeichern1 + 2).Text & text & getrennt
            End If

            If TextBoxTabBox(positionspeichern1 + 4).TextLength > 1 Then
                z3 = z3 & TextBoxTabBox(positionspeichern1 + 4).Text & getrennt
            Else
                z3 = z3 & TextBoxTabBox(positionspeichern1 + 4).Text & text & getrennt

            End If

            If TextBoxTabBox(positionspeichern1 + 6).TextLength > 1 Then
                z4 = z4 & TextBoxTabBox(positionspeichern1 + 6).Text & getrennt
            Else
                z4 = z4 & TextBoxTabBox(positionspeichern1 + 6).Text & text & getrennt

            End If

            If TextBoxTabBox(positionspeichern1 + 8).TextLength > 1 Then
                z5 = z5 & TextBoxTabBox(positionspeichern1 + 8).Text & getrennt
            Else
                z5 = z5 & TextBoxTabBox(positionspeichern1 + 8).Text & text & getrennt

            End If

            If TextBoxTabBox(positionspeichern1 + 10).TextLength > 1 Then
                z6 = z6 & TextBoxTabBox(positionspeichern1 + 10).Text & getrennt
            Else
                z6 = z6 & TextBoxTabBox(positionspeichern1 + 10).Text & text & getrennt

            End If

            If TextBoxTabBox(positionspeichern1 + 12).TextLength > 1 Then
                z7 = z7 & TextBoxTabBox(positionspeichern1 + 12).Text & getrennt
            Else
                z7 = z7 & TextBoxTabBox(positionspeichern1 + 12).Text & text & getrennt

            End If

            positionspeichern1 = positionspeichern1 + 14
        Next

        inhalt = ""
        inhalt = inhalt & Me.Text.ToString & Environment.NewLine & Environment.NewLine
        inhalt = inhalt & "                    " & kopfzeile & Environment.NewLine

        ' Each row is prefixed with its date from the first tab's date boxes.
        Me.inhalt = inhalt & TextBoxTabBox(0).Text & " : " & z1 & Environment.NewLine &
         TextBoxTabBox(2).Text & " : " & z2 & Environment.NewLine &
         TextBoxTabBox(4).Text & " : " & z3 & Environment.NewLine &
         TextBoxTabBox(6).Text & " : " & z4 & Environment.NewLine &
         TextBoxTabBox(8).Text & " : " & z5 & Environment.NewLine &
         TextBoxTabBox(10).Text & " : " & z6 & Environment.NewLine &
         TextBoxTabBox(12).Text & " : " & z7 & Environment.NewLine
        Me.inhalt = inhalt & linie & Environment.NewLine & "Gesamt:          " & gesamtanzahlliste.Replace(",", getrennt)
        inhalt = inhalt & Environment.NewLine & linie
        ' Drawn at (50, 100) in Arial 10; no further pages are requested, so the table always
        ' prints as one page.
        e.Graphics.DrawString(inhalt, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 50, 100)


    End Sub

#End Region


    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        Hilfe.hilfeurl = "page0010"
        Hilfe.Show()

    End Sub

    ''' <summary>
    ''' Applies the colour and picture settings, then builds the tabs; init afterwards sets the
    ''' title again from My.Settings.nameliste2.
    ''' </summary>
    Private Sub liste2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        PictureBox2.Visible = My.Settings.bilderlight
        Me.Text = Form1.nameliste2
        Labelgespeichert.Visible = False
        PictureBox1.Visible = False
        init()

    End Sub

    Private Sub ListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListeToolStripMenuItem.Click


        Hilfe.hilfeurl = "page0010" & ".htm"
        Hilfe.Show()

    End Sub

    Private Sub EinstellungenListeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenListeToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0001" & ".htm"
        Hilfe.Show()
    End Sub

    ''' <summary>
    ''' The typed text is hashed with String.GetHashCode and compared as text with the integer
    ''' stored in the settings. On a match the save is allowed and run (honouring autoclose) and the
    ''' panel is hidden; otherwise the failed attempt is added to Form1's log and a message is
    ''' shown.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim tempstr As String = MaskedTextBox1.Text
        tempstr = tempstr.GetHashCode
        Dim hash As String
        hash = tempstr.ToString

        Dim h As Integer = My.Settings.hashwertpswlisten
        If hash = h.ToString Then
            speichernerlaubt = True
            speichern()
            Panel1.Visible = False

        Else

            Form1.datensatzlogdatei = Form1.datensatzlogdatei & Environment.NewLine & "," & Form1.jetzt.ToString & ", passworteingabe LISTE 2 falsch!,"

            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)
        End If
        If tempstr = "" Then
            MsgBox("Passwort falsch !", MsgBoxStyle.Exclamation)

        End If
    End Sub
End Class
