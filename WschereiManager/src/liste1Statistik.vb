Public Class liste1Statistik

    ''' <summary>
    ''' Product names from Form1.produktnamen, split at commas. Index j here matches grid column
    ''' j+1, liter(j) and ergebnisprodukte(j+1).
    ''' </summary>
    Public produkte As Array
    ''' <summary>
    ''' Each of these three arrays holds one string per product, in the same order as produkte, read
    ''' from statistik.txt by init. datenladen overwrites füllmenge and restmenge with computed
    ''' values, so init must run again before the next load.
    ''' </summary>
    Public füllmenge As Array
    Public restmenge As Array
    Public mindestmenge As Array
    ''' <summary>
    ''' Set by datenladen when any product's remaining stock is at or below its minimum. It decides
    ''' whether Panel1 is shown, and init resets it.
    ''' </summary>
    Public nachbestellen As Boolean = False
    Public keinedaten As String = "----"
    Public formGraphics As Graphics
    ''' <summary>
    ''' The upper bound is the product count N, so there are N+1 slots. Slot 0 matches the date
    ''' column and stays 0; slots 1..N hold the per-product totals. The size is fixed from
    ''' Form1.produktnamen when the form object is created.
    ''' </summary>
    Public ergebnisprodukte(Form1.produktnamen.Split(",").Length) As Integer
    ''' <summary>
    ''' The upper bound is N-1, so there is one 0-based slot per product. datenladen fills it with
    ''' litres and grafik sizes its pie slices from it.
    ''' </summary>
    Public liter(Form1.produktnamen.Split(",").Length - 1) As Integer
    ''' <summary>
    ''' grafik fills slots 0..N-1 with the legend labels for the chart.
    ''' </summary>
    Public labelGroupBox(Form1.produktnamen.Split(",").Length) As Label


    ''' <summary>
    ''' The grid keeps a margin of 40 in width and 140 in height; an 800x600 form gives a 760x460
    ''' grid. No resize happens while the form is exactly square.
    ''' </summary>
    Private Sub StatistikProdukt_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        Dim lastCtrl As Control = CType(sender, Control)
        If lastCtrl.Size.Height <> lastCtrl.Size.Width Then
            DataGridView2.Size = New System.Drawing.Size(Size.Width - 40, Size.Height - 140)
        End If
    End Sub

    Private Sub StatistikProdukt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        init()
    End Sub

    ''' <summary>
    ''' Puts the form back into table view, sets the year box to the current year, builds the
    ''' columns and reloads the three statistik lines. Load, Button1 and Button3 all run it.
    ''' </summary>
    Sub init()
        GroupBox1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        DataGridView2.Visible = True
        Panel1.Visible = False
        nachbestellen = False

        TextBox1.Text = Form1.jetzt.Year

        produkte = Form1.produktnamen.Split(",")

        ' Column 0 holds the date and columns 1..N hold the products, in produkte order.
        DataGridView2.ColumnCount = produkte.Length + 1
        Dim c As Integer = 0
        DataGridView2.Columns(c).HeaderText = "Datum"
        For c = 0 To produkte.Length - 1
            DataGridView2.Columns(c + 1).HeaderText = produkte(c)
            DataGridView2.Columns(c + 1).ReadOnly = True
            DataGridView2.Columns(c + 1).Width = 70
            DataGridView2.Columns(0).Width = 70
        Next

        Dim statistikdateizeile, statistikdateizeile2, statistikdateizeile3 As String
        ' With 3 products each default line is "0,0,0", so the splits below give one "0" per
        ' product.
        statistikdateizeile = String.Join(",", Enumerable.Repeat("0", produkte.Length))
        statistikdateizeile2 = statistikdateizeile
        statistikdateizeile3 = statistikdateizeile
        ' statistik.txt holds three comma lines in product order: fill amount, stock and minimum.
        ' If it is missing, all three stay 0 for each product.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/statistik.txt") Then
            Dim myFile As System.IO.StreamReader
            myFile = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "/statistik.txt", System.Text.Encoding.Default)
            statistikdateizeile = myFile.ReadLine()
            statistikdateizeile2 = myFile.ReadLine()
            statistikdateizeile3 = myFile.ReadLine()
            myFile.Close()
        Else
            MsgBox("                          Fehler ! " & System.Environment.NewLine & _
                "Die Datei STATISTIK wurde nicht gefunden!")
        End If
        ' The split results are strings; the arithmetic in datenladen converts them implicitly.
        füllmenge = statistikdateizeile.Split(",")
        restmenge = statistikdateizeile2.Split(",")
        mindestmenge = statistikdateizeile3.Split(",")

    End Sub

    ''' <summary>
    ''' Reads liste1/&lt;year&gt;.txt, one grid row per line, and adds each product's counts into
    ''' ergebnisprodukte. It then appends a gray separator row and the Gesamt, Verbrauch Liter and
    ''' Restmenge rows. Finally it raises nachbestellen and shows Button2.
    ''' </summary>
    Sub datenladen()
        Dim jahr As String = TextBox1.Text
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "/liste1/" & jahr & ".txt") Then
            Dim myFile As System.IO.StreamReader
            myFile = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "/liste1/" & jahr & ".txt", System.Text.Encoding.Default)

            Dim strzeile As String
            Dim strzerlegt As Array
            Dim iProdukt As Integer = 0
            Dim iCol As Integer = 0
            Dim iGesamt As Integer = 0
            Dim sMonat As String = ""
            Dim iRow As Integer = 0
            Dim iSpalte As Integer

            ' The loop stops at the first empty line. At end of file ReadLine gives Nothing, and
            ' VB compares Nothing equal to "", so the loop ends there too. Otherwise it stops
            ' after 10001 lines.
            For iCol = 0 To 10000
                strzeile = myFile.ReadLine()
                If strzeile = "" Then
                    Exit For
                End If
                ' The appended commas guarantee at least N+1 fields. For example, with 3 products
                ' the line "01.02.,2" becomes "01.02.,2,,," and splits into five fields, enough
                ' for indices 0..3.
                strzerlegt = (strzeile & New String(","c, produkte.Length)).Split(",")
                DataGridView2.Rows.Add()
                iRow = iRow + 1
                ' The loop runs 0 to produkte.Length inclusive. A line from before a product was added
                ' gets empty fields for it; empty fields and counts that are no number count as 0.
                For iProdukt = 0 To produkte.Length
                    DataGridView2.Columns.Item(iProdukt).Width = 70
                    ' Row index iCol is the row just added, because the grid is emptied before
                    ' each load by Button1.
                    DataGridView2.Rows(iCol).Cells(iProdukt).Value = strzerlegt(iProdukt).ToString()
                    ' Val reads the leading number, so "2" shades the cell, while "" or text gives
                    ' 0 and leaves it unshaded.
                    If iProdukt > 0 AndAlso Val(strzerlegt(iProdukt)) > 0 Then
                        DataGridView2.Rows(iCol).Cells(iProdukt).Style.BackColor = Color.LightSlateGray
                    End If
                    ' Totals add up across loads until Button1 clears the array; the date column 0 is not added.
                    If iProdukt > 0 Then ergebnisprodukte(iProdukt) += Val(strzerlegt(iProdukt))

                    If iProdukt > 0 AndAlso Val(strzerlegt(iProdukt)) = 0 Then
                        DataGridView2.Rows(iCol).Cells(iProdukt).Value = keinedaten
                    End If

                    DataGridView2.Rows(iCol).Cells(0).Style.BackColor = Color.Gray

                Next
            Next
            myFile.Close()
            ' After reading, iRow equals the number of data rows. Rows(iRow) is therefore the
            ' first of the four new rows (the separator), and iRow+1, +2 and +3 are the Gesamt,
            ' Verbrauch Liter and Restmenge rows.
            DataGridView2.Rows.Add(4)

            DataGridView2.Rows(iRow).DefaultCellStyle.BackColor = Color.Gray

            For iGesamt = 1 To produkte.Length
                DataGridView2.Rows(iRow + 1).Cells(iGesamt).Value = ergebnisprodukte(iGesamt).ToString()
                DataGridView2.Rows(iRow + 1).Cells(0).Value = "Gesamt"
                DataGridView2.Rows(iRow + 1).DefaultCellStyle.BackColor = Color.Green
            Next

            'Verbrauchsmenge in Litern berechnen---------------------------------------------
            For iSpalte = 0 To produkte.Length - 1
                ' Fill amount times the year's total count. For example, füllmenge "5" with a
                ' total of 12 gives 60, which grafik later uses as this product's slice.
                liter(iSpalte) = füllmenge(iSpalte) * ergebnisprodukte(iSpalte + 1)
                ' From here on, füllmenge holds the consumption rather than the per-unit amount,
                ' until init rereads statistik.txt.
                füllmenge(iSpalte) = füllmenge(iSpalte) * ergebnisprodukte(iSpalte + 1)

                DataGridView2.Rows(iRow + 2).Cells(iSpalte + 1).Value = füllmenge(iSpalte).ToString()

                DataGridView2.Rows(iRow + 2).Cells(0).Value = "Verbrauch Liter"

                DataGridView2.Rows(iRow + 2).DefaultCellStyle.BackColor = Color.DeepSkyBlue
            Next

            'Restmenge in Litern berechnen---------------------------------------------
            For iSpalte = 0 To produkte.Length - 1
                ' The stock from statistik.txt minus the year's total count; a stock of 20 with a
                ' total of 12 leaves 8.
                restmenge(iSpalte) = restmenge(iSpalte) - ergebnisprodukte(iSpalte + 1)

                DataGridView2.Rows(iRow + 3).Cells(iSpalte + 1).Value = restmenge(iSpalte).ToString()

                DataGridView2.Rows(iRow + 3).Cells(0).Value = "Restmenge"

                DataGridView2.Rows(iRow + 3).DefaultCellStyle.BackColor = Color.Yellow
                ' Equality already counts as too low. A remainder of 8 against a minimum of 10, or
                ' of 10 against 10, turns the cell red and sets nachbestellen.
                If Val(restmenge(iSpalte)) <= Val(mindestmenge(iSpalte)) Then
                    DataGridView2.Rows(iRow + 3).Cells(iSpalte + 1).Style.BackColor = Color.Red
                End If

                If Val(restmenge(iSpalte)) <= Val(mindestmenge(iSpalte)) Then
                    nachbestellen = True
                End If

            Next
        Else
            MsgBox("        Fehler ! " & System.Environment.NewLine & _
                   "keine Datei gefunden")
        End If

        ' Panel1 is the reorder warning; clicking PictureBox1 or Label1 hides it again.
        If nachbestellen = True Then
            Panel1.Visible = True
        End If
        ' Button2 is shown after every load attempt, including when the year file is missing.
        Button2.Visible = True
    End Sub

    ''' <summary>
    ''' Draws a pie chart of liter straight onto the form and adds one percentage label per product
    ''' to GroupBox1.
    ''' </summary>
    Sub grafik()
        ' Both tables hold 22 entries in the same order, so label colour j matches slice colour j.
        ' Because both are indexed by product number, they cover at most 22 products.
        Dim brush(21) As Brush
        Dim pencolor(21) As Color
        brush(0) = Brushes.AliceBlue
        brush(1) = Brushes.AntiqueWhite
        brush(2) = Brushes.Aqua
        brush(3) = Brushes.Aquamarine
        brush(4) = Brushes.Azure
        brush(5) = Brushes.Beige
        brush(6) = Brushes.Red
        brush(7) = Brushes.LavenderBlush
        brush(8) = Brushes.Black
        brush(9) = Brushes.Blue
        brush(10) = Brushes.BlueViolet
        brush(11) = Brushes.Brown
        brush(12) = Brushes.BurlyWood
        brush(13) = Brushes.CadetBlue
        brush(14) = Brushes.Chartreuse
        brush(15) = Brushes.Chocolate
        brush(16) = Brushes.Coral
        brush(17) = Brushes.CornflowerBlue
        brush(18) = Brushes.Cornsilk
        brush(19) = Brushes.Crimson
        brush(20) = Brushes.Cyan
        brush(21) = Brushes.DarkBlue

        pencolor(0) = Color.AliceBlue
        pencolor(1) = Color.AntiqueWhite
        pencolor(2) = Color.Aqua
        pencolor(3) = Color.Aquamarine
        pencolor(4) = Color.Azure
        pencolor(5) = Color.Beige
        pencolor(6) = Color.Red
        pencolor(7) = Color.LavenderBlush
        pencolor(8) = Color.Black
        pencolor(9) = Color.Blue
        pencolor(10) = Color.BlueViolet
        pencolor(11) = Color.Brown
        pencolor(12) = Color.BurlyWood
        pencolor(13) = Color.CadetBlue
        pencolor(14) = Color.Chartreuse
        pencolor(15) = Color.Chocolate
        pencolor(16) = Color.Coral
        pencolor(17) = Color.CornflowerBlue
        pencolor(18) = Color.Cornsilk
        pencolor(19) = Color.Crimson
        pencolor(20) = Color.Cyan
        pencolor(21) = Color.DarkBlue
        Dim myBrush As Brush
        Dim j As Integer
        Dim x As Integer = 0
        Dim y As Integer = 0
        ' The circle's bounding box starts at (50, 90) and is 340 wide and high.
        Dim w As Integer = 50
        Dim h As Integer = 90
        Dim x1 As Integer = 340
        Dim winkel As Integer
        Dim produktwinkel(liter.Length - 1) As Integer
        Dim gesamt As Integer = 0
        Dim startwinkel As Integer
        Dim prozent As Integer
        Dim labeltop As Integer

        For y = 0 To liter.Length - 1
            gesamt += liter(y)
        Next y
        ' Without litres (no year loaded, or only zeros) there is no chart: the angles would divide by 0.
        If gesamt = 0 Then Exit Sub

        For x = 0 To liter.Length - 1
            ' With liter values 60 and 30, gesamt is 90 and the angles are 240 and 120. CInt
            ' rounds each angle, so the sum can differ slightly from 360.
            produktwinkel(x) = CInt(liter(x) * 360 / gesamt)
        Next x

        ' Drawing through CreateGraphics is lost on the next repaint, so the repaint of the hidden
        ' table is done first.
        Application.DoEvents()
        formGraphics = Me.CreateGraphics
        myBrush = Brushes.Coral
        formGraphics.DrawEllipse(Pens.Black, w, h, x1, x1)

        labeltop = 20
        startwinkel = 0
        winkel = produktwinkel(0)
        prozent = 0
        ' startwinkel takes produktwinkel(0) before the first slice. Each slice still starts where the
        ' one before ended, but the whole pie is turned by the first angle.
        For j = 0 To liter.Length - 1
            startwinkel += winkel
            winkel = produktwinkel(j)
            formGraphics.FillPie(brush(j), w, h, x1, x1, startwinkel, winkel)

            ' The percentage comes from the already rounded angle: 240 * 100 / 360 = 66.67, which
            ' becomes 67.
            prozent = CInt(produktwinkel(j) * 100 / 360)

            ' Every call creates new labels and adds them to GroupBox1 at the same positions,
            ' starting at a top of 20 and stepping 20.
            labelGroupBox(j) = New Label
            labelGroupBox(j).Location = New Point(10, labeltop)
            labelGroupBox(j).Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            labelGroupBox(j).Text = produkte(j) + "     " + prozent.ToString + "  %"
            labelGroupBox(j).AutoSize = True
            labelGroupBox(j).ForeColor = pencolor(j)
            GroupBox1.Controls.Add(labelGroupBox(j))

            labeltop = labeltop + 20

        Next
        ' Only the Graphics from CreateGraphics is disposed; the brushes and pens come from the
        ' shared Brushes and Pens sets.
        formGraphics.Dispose()
    End Sub


    ''' <summary>
    ''' The order matters. The year is saved because init overwrites TextBox1 with the current year.
    ''' The totals are zeroed because datenladen adds onto them. The rows are cleared because
    ''' datenladen writes to row indices that start at 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataGridView2.Rows.Clear()
        Dim jahr As String = TextBox1.Text
        init()
        TextBox1.Text = jahr
        Array.Clear(ergebnisprodukte, 0, ergebnisprodukte.Length)
        datenladen()
    End Sub

    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        ' Ctrl+C copies the selection with its headers (ClipboardCopyMode); Mono's grid does not copy by itself.
        If e.Control AndAlso e.KeyCode = Keys.C Then Clipboard.SetDataObject(DataGridView2.GetClipboardContent())
    End Sub

    ''' <summary>
    ''' Clicking either the picture or the label closes the reorder warning.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Panel1.Visible = False
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Panel1.Visible = False
    End Sub

    Private Sub NeueLieferungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueLieferungToolStripMenuItem.Click
        liste1neuelieferung.Show()
    End Sub

    ''' <summary>
    ''' The grid is hidden before grafik runs, so the repaint triggered inside grafik clears the
    ''' area the chart is drawn over.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DataGridView2.Visible = False
        Button3.Visible = True
        GroupBox1.Visible = True
        grafik()
    End Sub

    ''' <summary>
    ''' Going back to table view runs init. That rereads statistik.txt, so füllmenge and restmenge
    ''' hold raw values again, and it hides Button2 and Panel1. The grid rows are left in place.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DataGridView2.Visible = True
        GroupBox1.Visible = False
        init()
    End Sub

    Private Sub BestandEingebenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BestandEingebenToolStripMenuItem.Click
        liste1Bestandeingeben.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        liste1füllmengeeingeben.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        liste1mindestmenge.Show()
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' The help page has to be set before Show so that the Hilfe form opens on it.
        Hilfe.hilfeurl = "page0013.htm"
        Hilfe.Show()
    End Sub
End Class
