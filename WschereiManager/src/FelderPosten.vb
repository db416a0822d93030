''' <summary>
''' Labels 77 checkboxes from a shared text file and appends each chosen set of ticks, under a name,
''' to that same file. When the form loads, init reads the first line of postenliste\init.txt next
''' to the executable and puts its comma-separated fields on the checkbox captions in order. Saving
''' builds one line from the name in TextBox1 and the 77 checked states and appends it. The first
''' line therefore stays the caption row, and every later line is one saved setting. Menu items
''' close the form, open einstellungpostenlistelöschen or show a help page.
''' </summary>
Public Class FelderPosten

    ''' <summary>
    ''' Label1 is hidden here and made visible only at the end of a save, so it shows only after a
    ''' line has been written while this form is open.
    ''' </summary>
    Private Sub FelderPosten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        Label1.Visible = False
        init()
    End Sub

    Sub init()


        ' Without the file, the checkboxes keep whatever captions they already have.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\postenliste\init.txt") Then
            Dim inhalt As String
            Dim rausderdatei As IO.StreamReader
            Dim alles As Array
            ' The reader and the writer in neueeinstellungspeichern both use Encoding.Default, the
            ' same system code page, so captions and names go through the file in the same
            ' encoding.
            rausderdatei = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\postenliste\init.txt", System.Text.Encoding.Default)
            ' Only the first line is read. Lines appended by neueeinstellungspeichern never change
            ' the captions.
            inhalt = rausderdatei.ReadLine
            ' The reader is closed as soon as its single line is taken, so the file is released
            ' before a later save opens it for appending.
            rausderdatei.Close()
            ' Fields map by position, with index n-1 going to CheckBox n. The line needs at least
            ' 77 comma-separated fields, and anything after the 77th is ignored. Example:
            ' "a,b,c,..." puts "a" on CheckBox1 and "b" on CheckBox2.
            alles = inhalt.Split(",")
            CheckBox1.Text = alles(0)
            CheckBox2.Text = alles(1)
            CheckBox3.Text = alles(2)
            CheckBox4.Text = alles(3)
            CheckBox5.Text = alles(4)
            CheckBox6.Text = alles(5)
            CheckBox7.Text = alles(6)
            CheckBox8.Text = alles(7)
            CheckBox9.Text = alles(8)
            CheckBox10.Text = alles(9)
            CheckBox11.Text = alles(10)
            CheckBox12.Text = alles(11)
            CheckBox13.Text = alles(12)
            CheckBox14.Text = alles(13)
            CheckBox15.Text = alles(14)
            CheckBox16.Text = alles(15)
            CheckBox17.Text = alles(16)
            CheckBox18.Text = alles(17)
            CheckBox19.Text = alles(18)
            CheckBox20.Text = alles(19)
            CheckBox21.Text = alles(20)
            CheckBox22.Text = alles(21)
            CheckBox23.Text = alles(22)
            CheckBox24.Text = alles(23)
            CheckBox25.Text = alles(24)
            CheckBox26.Text = alles(25)
            CheckBox27.Text = alles(26)
            CheckBox28.Text = alles(27)
            CheckBox29.Text = alles(28)
            CheckBox30.Text = alles(29)
            CheckBox31.Text = alles(30)
            CheckBox32.Text = alles(31)
            CheckBox33.Text = alles(32)
            CheckBox34.Text = alles(33)
            CheckBox35.Text = alles(34)
            CheckBox36.Text = alles(35)
            CheckBox37.Text = alles(36)
            CheckBox38.Text = alles(37)
            CheckBox39.Text = alles(38)
            CheckBox40.Text = alles(39)
            CheckBox41.Text = alles(40)
            CheckBox42.Text = alles(41)
            CheckBox43.Text = alles(42)
            CheckBox44.Text = alles(43)
            CheckBox45.Text = alles(44)
            CheckBox46.Text = alles(45)
            CheckBox47.Text = alles(46)
            CheckBox48.Text = alles(47)
            CheckBox49.Text = alles(48)
            CheckBox50.Text = alles(49)
            CheckBox51.Text = alles(50)
            CheckBox52.Text = alles(51)
            CheckBox53.Text = alles(52)
            CheckBox54.Text = alles(53)
            CheckBox55.Text = alles(54)
            CheckBox56.Text = alles(55)
            CheckBox57.Text = alles(56)
            CheckBox58.Text = alles(57)
            CheckBox59.Text = alles(58)
            CheckBox60.Text = alles(59)
            CheckBox61.Text = alles(60)
            CheckBox62.Text = alles(61)
            CheckBox63.Text = alles(62)
            CheckBox64.Text = alles(63)
            CheckBox65.Text = alles(64)
            CheckBox66.Text = alles(65)
            CheckBox67.Text = alles(66)
            CheckBox68.Text = alles(67)
            CheckBox69.Text = alles(68)
            CheckBox70.Text = alles(69)
            CheckBox71.Text = alles(70)
            CheckBox72.Text = alles(71)
            CheckBox73.Text = alles(72)
            CheckBox74.Text = alles(73)
            CheckBox75.Text = alles(74)
            CheckBox76.Text = alles(75)
            CheckBox77.Text = alles(76)
        Else

        End If


    End Sub

    ''' <summary>
    ''' Writes one line per call: the name, then 77 "True"/"False" values in CheckBox1 to CheckBox77
    ''' order, each followed by a comma. Example: name "a,b" with only CheckBox2 ticked gives
    ''' "a;b,False,True,False,...,False,". Split on commas, that line has 79 fields, and the last
    ''' one is empty.
    ''' </summary>
    Sub neueeinstellungspeichern()
        Dim name, einstellung As String
        Dim speicherdatei As IO.StreamWriter

        ' A comma in the name would add a field, so it is stored as ";".
        name = TextBox1.Text.Replace(",", ";")

        ' Boolean.ToString yields "True" or "False". The order here must match the caption order
        ' in init, so that the k-th value belongs to CheckBox k. In the full line it is field k+1,
        ' because the name comes first.
        einstellung = CheckBox1.Checked.ToString + "," + CheckBox2.Checked.ToString + "," + CheckBox3.Checked.ToString _
        + "," + CheckBox4.Checked.ToString + "," + CheckBox5.Checked.ToString + "," + CheckBox6.Checked.ToString + "," + CheckBox7.Checked.ToString _
        + "," + CheckBox8.Checked.ToString + "," + CheckBox9.Checked.ToString + "," + CheckBox10.Checked.ToString + "," + CheckBox11.Checked.ToString + "," _
        + CheckBox12.Checked.ToString + "," + CheckBox13.Checked.ToString + "," + CheckBox14.Checked.ToString + "," + CheckBox15.Checked.ToString _
        + "," + CheckBox16.Checked.ToString + "," + CheckBox17.Checked.ToString + "," + CheckBox18.Checked.ToString + "," + CheckBox19.Checked.ToString + "," _
        + CheckBox20.Checked.ToString + "," + CheckBox21.Checked.ToString + "," + CheckBox22.Checked.ToString + "," + CheckBox23.Checked.ToString _
        + "," + CheckBox24.Checked.ToString + "," + CheckBox25.Checked.ToString + "," + CheckBox26.Checked.ToString + "," + CheckBox27.Checked.ToString + "," _
        + CheckBox28.Checked.ToString + "," + CheckBox29.Checked.ToString + "," + CheckBox30.Checked.ToString + "," + CheckBox31.Checked.ToString _
        + "," + CheckBox32.Checked.ToString + "," + CheckBox33.Checked.ToString + "," + CheckBox34.Checked.ToString + "," + CheckBox35.Checked.ToString + "," _
        + CheckBox36.Checked.ToString + "," + CheckBox37.Checked.ToString + "," + CheckBox38.Checked.ToString + "," + CheckBox39.Checked.ToString _
        + "," + CheckBox40.Checked.ToString + "," + CheckBox41.Checked.ToString + "," + CheckBox42.Checked.ToString + "," + CheckBox43.Checked.ToString + "," _
        + CheckBox44.Checked.ToString + "," + CheckBox45.Checked.ToString + "," + CheckBox46.Checked.ToString + "," + CheckBox47.Checked.ToString _
        + "," + CheckBox48.Checked.ToString + "," + CheckBox49.Checked.ToString + "," + CheckBox50.Checked.ToString + "," + CheckBox51.Checked.ToString + "," _
        + CheckBox52.Checked.ToString + "," + CheckBox53.Checked.ToString + "," + CheckBox54.Checked.ToString + "," + CheckBox55.Checked.ToString _
        + "," + CheckBox56.Checked.ToString + "," + CheckBox57.Checked.ToString + "," + CheckBox58.Checked.ToString + "," + CheckBox59.Checked.ToString + "," _
        + CheckBox60.Checked.ToString + "," + CheckBox61.Checked.ToString + "," + CheckBox62.Checked.ToString + "," + CheckBox63.Checked.ToString _
        + "," + CheckBox64.Checked.ToString + "," + CheckBox65.Checked.ToString + "," + CheckBox66.Checked.ToString + "," + CheckBox67.Checked.ToString + "," _
        + CheckBox68.Checked.ToString + "," + CheckBox69.Checked.ToString + "," + CheckBox70.Checked.ToString + "," + CheckBox71.Checked.ToString _
        + "," + CheckBox72.Checked.ToString + "," + CheckBox73.Checked.ToString + "," + CheckBox74.Checked.ToString + "," + CheckBox75.Checked.ToString + "," _
        + CheckBox76.Checked.ToString + "," + CheckBox77.Checked.ToString + ","


        ' The True argument appends instead of overwriting, so the caption line at the top and all
        ' earlier settings are kept.
        speicherdatei = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\postenliste\init.txt", True, System.Text.Encoding.Default)
        speicherdatei.WriteLine(name & "," & einstellung)
        speicherdatei.Close()
        ' Set only after Close returns, so it appears once the line has been written and the file
        ' closed.
        Label1.Visible = True


    End Sub

    ''' <summary>
    ''' Each click appends a new line even if the same name was saved before. Nothing here checks
    ''' for duplicates.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        neueeinstellungspeichern()
    End Sub


    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closes only this form.
        Me.Close()
    End Sub

    Private Sub EinstellungLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungLöschenToolStripMenuItem.Click
        einstellungpostenlistelöschen.Show()
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' The page name is set before Show, so Hilfe already holds it when the form opens.
        Hilfe.hilfeurl = "page0001.htm"
        Hilfe.Show()
    End Sub
End Class
