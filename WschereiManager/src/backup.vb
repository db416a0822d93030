''' <summary>
''' A form for backup options that loads settings from Form1's comma-separated backupeinstellungen
''' string into four groups of a checkbox and three radio buttons, three more checkboxes and a
''' target folder, and takes its captions from Form1's text table. speichern joins the same 20
''' fields back in the same order and rewrites config.txt in the program folder, with Form1's other
''' settings on the lines around it. When Form1.statusbackupconfig is True, it then copies that file
''' into a numbered file in the backup folder, and finally has Form1 run funktionconfigladen.
''' Button3 changes the folder only in memory until speichern runs.
''' </summary>
Public Class backup
    ''' <summary>
    ''' Holds field 18 of the settings string; init fills it and speichern writes it back in the
    ''' same position.
    ''' </summary>
    Public neuerdateipfad As String = ""
    Private Sub Backup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        init()

    End Sub
    ''' <summary>
    ''' Form1.backupeinstellungen must split into at least 20 parts, or an index here fails. Each
    ''' part is converted implicitly from text such as "True" to Boolean, so any other text in a
    ''' Boolean slot throws.
    ''' </summary>
    Sub init()
        Me.BackColor = My.Settings.farbe1
        Label1.Visible = False
        ' PictureBox1 is shown only when Form1.backupja is True.
        If Form1.backupja = True Then PictureBox1.Visible = True Else PictureBox1.Visible = False


        ' Indices 0 to 15 are four blocks of one checkbox followed by three radio buttons. Indices
        ' 16, 17, 18 and 19 are CheckBox5, CheckBox6, the folder path and CheckBox7.
        Dim daten As Array = Form1.backupeinstellungen.Split(",")
        CheckBox1.Checked = daten(0)
        RadioButton1.Checked = daten(1)
        RadioButton2.Checked = daten(2)
        RadioButton3.Checked = daten(3)
        CheckBox2.Checked = daten(4)
        RadioButton4.Checked = daten(5)
        RadioButton5.Checked = daten(6)
        RadioButton6.Checked = daten(7)
        CheckBox3.Checked = daten(8)
        RadioButton7.Checked = daten(9)
        RadioButton8.Checked = daten(10)
        RadioButton9.Checked = daten(11)
        CheckBox4.Checked = daten(12)
        RadioButton10.Checked = daten(13)
        RadioButton11.Checked = daten(14)
        RadioButton12.Checked = daten(15)
        CheckBox5.Checked = daten(16)
        CheckBox6.Checked = daten(17)
        neuerdateipfad = daten(18)
        CheckBox7.Checked = daten(19)

        ' Captions are read by fixed index. Every radio button trio reuses texts 72 to 74, and
        ' CheckBox1 to CheckBox4 share text 75.
        Me.Text = Form1.beschriftungstext(71).ToString
        RadioButton1.Text = Form1.beschriftungstext(72).ToString
        RadioButton2.Text = Form1.beschriftungstext(73).ToString
        RadioButton3.Text = Form1.beschriftungstext(74).ToString
        CheckBox1.Text = Form1.beschriftungstext(75).ToString
        CheckBox2.Text = Form1.beschriftungstext(75).ToString
        CheckBox3.Text = Form1.beschriftungstext(75).ToString
        CheckBox4.Text = Form1.beschriftungstext(75).ToString
        RadioButton4.Text = Form1.beschriftungstext(72).ToString
        RadioButton5.Text = Form1.beschriftungstext(73).ToString
        RadioButton6.Text = Form1.beschriftungstext(74).ToString
        RadioButton7.Text = Form1.beschriftungstext(72).ToString
        RadioButton8.Text = Form1.beschriftungstext(73).ToString
        RadioButton9.Text = Form1.beschriftungstext(74).ToString
        RadioButton10.Text = Form1.beschriftungstext(72).ToString
        RadioButton11.Text = Form1.beschriftungstext(73).ToString
        RadioButton12.Text = Form1.beschriftungstext(74).ToString
        CheckBox5.Text = Form1.beschriftungstext(76).ToString
        CheckBox6.Text = Form1.beschriftungstext(77).ToString
        CheckBox7.Text = Form1.beschriftungstext(78).ToString
        GroupBox1.Text = Form1.beschriftungstext(79).ToString
        GroupBox2.Text = Form1.beschriftungstext(80).ToString
        GroupBox3.Text = Form1.beschriftungstext(81).ToString
        GroupBox4.Text = Form1.beschriftungstext(82).ToString
        GroupBox5.Text = Form1.beschriftungstext(83).ToString
        GroupBox6.Text = Form1.beschriftungstext(84).ToString
        GroupBox7.Text = Form1.beschriftungstext(85).ToString
        Button1.Text = Form1.beschriftungstext(87).ToString
        Button2.Text = Form1.beschriftungstext(60).ToString
        Button3.Text = Form1.beschriftungstext(86).ToString
        HilfeToolStripMenuItem.Text = Form1.beschriftungstext(28).ToString

    End Sub
    ''' <summary>
    ''' Any change to the field order here must match the order init reads, because both sides use
    ''' positions only.
    ''' </summary>
    Sub speichern()

        If Form1.statusbackupconfig = True Then Form1.configidnummer += 1
        If Form1.configidnummer > 9 Then Form1.configidnummer = 0

        ' The 39 slots hold the 20 values at even indices and commas at the odd ones. Joining them
        ' gives exactly 20 comma-separated fields for init to split.
        Dim daten(38) As String

        Dim programmordner As Object
        Dim configdatei As String

        Dim datenstring As String

        daten(0) = CheckBox1.Checked.ToString
        daten(1) = ","
        daten(2) = RadioButton1.Checked.ToString
        daten(3) = ","
        daten(4) = RadioButton2.Checked.ToString
        daten(5) = ","
        daten(6) = RadioButton3.Checked.ToString
        daten(7) = ","
        daten(8) = CheckBox2.Checked.ToString
        daten(9) = ","
        daten(10) = RadioButton4.Checked.ToString
        daten(11) = ","
        daten(12) = RadioButton5.Checked.ToString
        daten(13) = ","
        daten(14) = RadioButton6.Checked.ToString
        daten(15) = ","
        daten(16) = CheckBox3.Checked.ToString
        daten(17) = ","
        daten(18) = RadioButton7.Checked.ToString
        daten(19) = ","
        daten(20) = RadioButton8.Checked.ToString
        daten(21) = ","
        daten(22) = RadioButton9.Checked.ToString
        daten(23) = ","
        daten(24) = CheckBox4.Checked.ToString
        daten(25) = ","
        daten(26) = RadioButton10.Checked.ToString
        daten(27) = ","
        daten(28) = RadioButton11.Checked.ToString
        daten(29) = ","
        daten(30) = RadioButton12.Checked.ToString
        daten(31) = ","
        daten(32) = CheckBox5.Checked.ToString
        daten(33) = ","
        daten(34) = CheckBox6.Checked.ToString
        daten(35) = ","
        daten(36) = neuerdateipfad
        daten(37) = ","
        daten(38) = CheckBox7.Checked.ToString

        ' Example: with only CheckBox1 and RadioButton1 checked and the path D:\b\, the result
        ' starts "True,True,False,False,False," and ends ",D:\b\,False".
        datenstring = daten(0) & daten(1) & daten(2) & daten(3) & daten(4) & daten(5) & daten(6) & daten(7) & daten(8) & daten(9) & daten(10) & daten(11) & daten(12) & daten(13) & daten(14) & daten(15) & daten(16) & daten(17) & daten(18) & daten(19) & daten(20) & daten(21) & daten(22) & daten(23) & daten(24) & daten(25) & daten(26) & daten(27) & daten(28) & daten(29) & daten(30) & daten(31) & daten(32) & daten(33) & daten(34) & daten(35) & daten(36) & daten(37) & daten(38)

        ' programmordner is an Object, so + joins it with the string literals by string
        ' concatenation.
        programmordner = My.Application.Info.DirectoryPath
        configdatei = programmordner + "\" + "config.txt"
        Dim sw As System.IO.StreamWriter
        ' The False argument opens the file for overwriting rather than appending.
        sw = My.Computer.FileSystem.OpenTextFileWriter(configdatei, False)
        sw.WriteLine(Form1.dateipfadposten)
        sw.WriteLine(Form1.dateipfadstoerungen)
        sw.WriteLine(Form1.dateipfadpostenpowertrans)
        sw.WriteLine(Form1.dateipfadfehlerpowertrans)
        sw.WriteLine(Form1.dateipfadwagenliste)
        sw.WriteLine(Form1.dateipfadwartungsdaten)
        sw.WriteLine(Form1.dateipfadinfomeldungen)

        sw.WriteLine(Form1.configidnummer)

        sw.WriteLine(Form1.pswexit)
        sw.WriteLine(Form1.kundennamen)
        sw.WriteLine(Form1.farbekunden)
        sw.WriteLine(Form1.datenbankbeschriftung)
        sw.WriteLine(datenstring)
        sw.WriteLine(Form1.reservevariable3)
        sw.WriteLine(Form1.nameliste1)
        sw.WriteLine(Form1.produktnamen)
        sw.WriteLine(Form1.farbenprodukte)
        sw.WriteLine(Form1.beschriftungliste2)
        sw.WriteLine(Form1.farbenliste2)
        sw.WriteLine(Form1.reservevariable6)
        sw.WriteLine(Form1.reservevariable7)
        sw.WriteLine(Form1.reservevariable8)
        sw.WriteLine(Form1.reservevariable9)
        sw.WriteLine(Form1.datenbankbeschriftung0)

        ' Close flushes the writer, so the file is complete before it is copied and before Form1
        ' reloads it.
        sw.Close()

        ' Trace with backups on: a starting value of 4 becomes 5 and is written, then becomes 6,
        ' and the copy is config6.txt. A starting value of 9 becomes 10, wraps to 0 and is
        ' written, then becomes 1. The wrap check runs only before the write, so a starting value
        ' of 8 writes 9 and copies to config10.txt.
        If Form1.statusbackupconfig = True Then Form1.configidnummer += 1

        ' The copy runs only after sw.Close, so the whole file is copied; an older copy of the same
        ' number is overwritten.
        If Form1.statusbackupconfig = True Then My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath + "\config.txt", Form1.ordnerbackup + "\configurationsdateien\config" + Form1.configidnummer.ToString + ".txt", True)
        ' Label1, which init hides, is shown only after the file has been written.
        Label1.Visible = True

        ' This call runs last, so funktionconfigladen starts only after config.txt and any copy
        ' are finished.
        Form1.funktionconfigladen()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Show is non-modal, so this form stays open and usable alongside pswbackup.
        pswbackup.Show()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This button closes the form without calling speichern, so it writes nothing to
        ' config.txt.
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' A backslash is appended to the chosen path. A cancelled dialog keeps the previous
            ' path.
            neuerdateipfad = FolderBrowserDialog1.SelectedPath + "\"
        End If

    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' The page name is assigned before Show, so Hilfe already holds it when it is displayed.
        Hilfe.hilfeurl = "page0051.htm"
        Hilfe.Show()
    End Sub
End Class
