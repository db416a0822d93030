' Shows and records maintenance entries for machines, kept in plain comma-separated text files
' under Form1.dateipfadwartungsdaten. indexlesen fills ListBoxMaschine from indexmaschinen.txt.
' Choosing a machine clears the form and runs maschinexlesen, which lists that machine's saved
' timestamps and relabels the controls from its index line. Choosing a timestamp runs
' datenmaschinexlesen to load that record, and speichern appends the current form as a new record.
' The order matters, since each step fills the lists the next one reads; after their reads or
' writes these methods store a hash of the wartungsdaten folder's last-access ticks in
' My.Settings.hashwertlistewartung, which indexlesen compares when My.Settings.manipulationprüfen
' is on.
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.IO

Public Class Wartungsdaten
    Public zeiley As String
    ''' <summary>
    ''' Fields of the index line last split by maschinexlesen: the selected machine's line when its
    ''' name is found, otherwise the last non-empty line read before the loop stopped.
    ''' </summary>
    Public beschriftungfeldx As Array
    Public beschriftung As String
    ''' <summary>
    ''' Name of the selected machine, taken from ListBoxMaschine; it forms the record file name
    ''' "&lt;name&gt;.txt", and speichern and datenmaschinexlesen do nothing while it is empty.
    ''' </summary>
    Public namemaschine As String

    ''' <summary>
    ''' Runs once when the form opens: the date box starts at today, ListBoxDatum gets Form1.DMJ as
    ''' a first entry, and indexlesen then fills the machine list.
    ''' </summary>
    Private Sub Wartungsdaten_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ToolStripMenuItem1.Enabled = False
        TextBoxDatum1.Text = Today
        ListBoxDatum.Items.Add(Form1.DMJ)

        indexlesen()
    End Sub

    ''' <summary>
    ''' Reads indexmaschinen.txt in two passes, first counting lines and then reading exactly that
    ''' many, adding the first comma field (the machine name) of each line to ListBoxMaschine and
    ''' the count to Label3. With the check setting on, a hash mismatch marks the form and returns
    ''' before any of this.
    ''' </summary>
    Public Sub indexlesen() 'liest den index   
        ' The hash is the string hash code of the folder's LastAccessTime ticks, kept as text, so
        ' it matches only if the folder's last access time equals the one seen when the setting
        ' was last saved.
        If My.Settings.manipulationprüfen = True Then
            Dim d As DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
            Dim zugriffsticks As String = d.LastAccessTime.Ticks
            Dim hashwert As String
            hashwert = zugriffsticks.GetHashCode

            ' On a mismatch the next three blocks show Label6, turn the form red and disable
            ' NeueMascToolStripMenuItem, and the fourth returns, so the machine list stays empty
            ' and the stored hash is not renewed.
            If My.Settings.hashwertlistewartung = hashwert Then

            Else

                Label6.Visible = True

            End If

            If My.Settings.hashwertlistewartung = hashwert Then

            Else

                BackColor = Color.Red

            End If
            If My.Settings.hashwertlistewartung = hashwert Then

            Else

                NeueMascToolStripMenuItem.Enabled = False

            End If
            If My.Settings.hashwertlistewartung = hashwert Then

            Else

                Return

            End If
            If My.Settings.hashwertlistewartung = hashwert Then

                ' Only a matching hash reaches this point, so PictureBox1 appears only when the
                ' check passes.
                PictureBox1.Visible = True   '//OK

            End If


        Else

        End If

        Dim zeilex As Integer = 0
        Dim zeilex1 As Integer = 0
        
        ' First pass: zeilex counts every ReadLine, including the one that returns an empty line
        ' or Nothing at the end (Nothing compares equal to "" in VB). Three machine lines and no
        ' blank line give zeilex = 4. At most 1001 lines are read.
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt") Then
            Dim istreamreaderx As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt", System.Text.Encoding.Default)
            Dim lese As String

            zeilex1 = 0
            For zeilex1 = 0 To 1000
                lese = istreamreaderx.ReadLine()
                zeilex = zeilex + 1
                If lese = "" Then
                    Exit For

                End If
            Next
            istreamreaderx.Close()

        Else
            ' A missing index is created empty by opening it for appending and closing it; zeilex
            ' stays 0 and the list stays empty.
            Dim swMaschinenindex As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt", True, System.Text.Encoding.Default)
            swMaschinenindex.Close()
        End If

        ' Continuing the example, zeilex = 4 gives 2, so the loop below runs for 0 to 2 and reads
        ' exactly the 3 lines. An existing empty file gives -1 and a new file -2, and For 0 To a
        ' negative value does not run at all.
        Dim abzugzeile = CStr(zeilex - 2)  '-2 weil immer eine leerzeile am ende ist, 
        '-1 weil datenfeld mit (" ")bereits aufgesplittet wurde

        Dim zaehler As Integer = 0   '

        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt") Then
            Dim istreamreader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt", System.Text.Encoding.Default)
            Dim line As String
            Dim teilex As String
            Dim datenfeldx As Object
            Dim nullfeldx As String

            zaehler = 0    'start des auslesen aus der kopfzeile, eigentlich 0
            ' Second pass: reading stops at the count from the first pass, so a blank line in the
            ' middle of the index hides every machine after it.
            For zaehler = 0 To CInt(abzugzeile)

                line = istreamreader.ReadLine()
                teilex = line
                datenfeldx = teilex.Split(",")
                nullfeldx = datenfeldx(0)
                ListBoxMaschine.Items.Add(nullfeldx)

            Next

            istreamreader.Close()

            ' abzugzeile is the machine count minus one, so 2 shows 3 and 0 shows 1. Values below
            ' 0, an empty or new index, show 0.
            Dim anzahlmaschinen = CInt(abzugzeile)
            If anzahlmaschinen < 0 Then
                anzahlmaschinen = 0
            Else
                anzahlmaschinen = anzahlmaschinen + 1
            End If

            'frame

            Label3.Text = anzahlmaschinen

            'hashwert

            Dim dd As DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
            ' Runs after the index has been read, so the hash saved here reflects the folder's
            ' access time after this read and is what the next check compares against.
            Dim zugriffsticks As String = dd.LastAccessTime.Ticks
            Dim hashwert As String
            hashwert = zugriffsticks.GetHashCode

            My.Settings.hashwertlistewartung = hashwert
            My.Settings.Save()   '///save()
        End If


    End Sub

    ''' <summary>
    ''' Lists the chosen machine's record timestamps (first field of each line) in ListBoxDatum,
    ''' then finds its line in the index and uses it for the group, radio and checkbox captions and
    ''' the seven combo choice lists. Only ComboBox1 and ComboBox2 are cleared here; the selection
    ''' handler clears ListBoxDatum and the other combos before calling, since everything here is
    ''' appended.
    ''' </summary>
    Public Sub maschinexlesen()   'liest die daten nach gewählter zellenfelebzeichnung unter gewählter zeile aus
        namemaschine = ListBoxMaschine.Text
        Dim datenfeld1, datenfeld2, datenfeld3, datenfeld4, datenfeld5, datenfeld6, datenfeld7 As Array
        Dim index As Integer = 0
        Dim zähler As Integer = 0   '

        'Daten und index einlesen

        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten + "\" + namemaschine + ".txt") Then
            Dim istreamreader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten + "\" + namemaschine + ".txt", System.Text.Encoding.Default)
            Dim line As String
            Dim teil As String
            Dim datenfeld As Object
            zähler = 0
            For zähler = 0 To 1000
                line = istreamreader.ReadLine()

                ' Records end at the first empty line or at end of file, with at most 1001 records
                ' listed.
                If line = "" Then 'dateiende aus textdatei
                    Exit For
                End If
                teil = line
                datenfeld = teil.Split(",")
                ListBoxDatum.Items.Add(datenfeld(0))
            Next
            istreamreader.Close()

        End If

        'Index einlesen der Combo- und Textboxen einlesen


        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()

        '///'feld1, wenn eine leere Zeile erreicht ende

        Dim indexzeile As Object
        ' Opened without an existence check; indexlesen creates the file on load if it is missing.
        Dim reader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten + "\indexmaschinen.txt", System.Text.Encoding.Default)

        Dim ind As Integer = 0
        For ind = 0 To 1000
            indexzeile = reader.ReadLine()
            If indexzeile = "" Then
                Exit For
            End If

            ' The search ends on a name match, an empty line or after 1001 lines; only on a match
            ' does beschriftungfeldx belong to the chosen machine.
            beschriftungfeldx = indexzeile.Split(",")

            If beschriftungfeldx(0) = namemaschine Then
                Exit For
            End If
        Next

        ' Index line layout: 0 name, 1 GroupBox1 caption, 2-8 the seven radio captions, 9
        ' GroupBox2 caption, 10-16 captions of CheckBox8-14, 17 GroupBox3 caption, 18-24
        ' dot-separated choices for ComboBox1-7. The line needs all 25 fields; CheckBox1-7 keep
        ' their designer captions.
        GroupBox1.Text = beschriftungfeldx(1)   'Kategorie
        RadioButtonWartung.Text = beschriftungfeldx(2) 'Wartung
        RadioButtonGereinigt.Text = beschriftungfeldx(3)   'Reinigung
        RadioButtonAtGebraucht.Text = beschriftungfeldx(4) 'Austausch (Gebrauchtes Teil)
        RadioButtonAtNeu.Text = beschriftungfeldx(5)  'Austausch (Neues Teil)
        RadioButtonReperatur.Text = beschriftungfeldx(6) 'Reperatur
        RadioButtonX.Text = beschriftungfeldx(7) 'Überprüfung
        RadioButtonY.Text = beschriftungfeldx(8) 'Inspektion

        GroupBox2.Text = beschriftungfeldx(9)   'Feld 3, Nacharbeiten erforderlich
        CheckBox8.Text = beschriftungfeldx(10)
        CheckBox9.Text = beschriftungfeldx(11)
        CheckBox10.Text = beschriftungfeldx(12)
        CheckBox11.Text = beschriftungfeldx(13)
        CheckBox12.Text = beschriftungfeldx(14)
        CheckBox13.Text = beschriftungfeldx(15)
        CheckBox14.Text = beschriftungfeldx(16)

        GroupBox3.Text = beschriftungfeldx(17) 'Feld 2, Tätigkeiten
        Dim vw1, vw2, vw3, vw4, vw5, vw6, vw7 As String
        vw1 = beschriftungfeldx(18)
        vw2 = beschriftungfeldx(19)
        vw3 = beschriftungfeldx(20)
        vw4 = beschriftungfeldx(21)
        vw5 = beschriftungfeldx(22)
        vw6 = beschriftungfeldx(23)
        vw7 = beschriftungfeldx(24)


        Dim zvw1, zvw2, zvw3, zvw4, zvw5, zvw6, zvw7 As Integer
        ' The added "." makes the split end with an empty element, which stops the loop.
        ' "Öl.Filter" becomes "Öl.Filter.", splits to {"Öl","Filter",""} and adds two items; an
        ' empty list adds none, and "a..b" stops at the empty middle element, so "b" is dropped.
        ' At most 33 items are read.
        vw1 = vw1 + "."
        datenfeld1 = vw1.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        ' The list order matters: speichern stores each combo's SelectedIndex, not its text, so
        ' reordering a list changes what older records show.
        zvw1 = 0
        For zvw1 = 0 To 32

            If datenfeld1(zvw1) = ("") Then
                Exit For
            Else
                ComboBox1.Items.Add(datenfeld1(zvw1).ToString())
            End If
        Next

        ' Same steps as above for each of the other six lists, filling ComboBox2 to ComboBox7.
        vw2 = vw2 + "."
        datenfeld2 = vw2.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw2 = 0
        For zvw2 = 0 To 32

            If datenfeld2(zvw2) = ("") Then
                Exit For
            Else
                ComboBox2.Items.Add(datenfeld2(zvw2).ToString())
            End If
        Next

        vw3 = vw3 + "."
        datenfeld3 = vw3.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw3 = 0
        For zvw3 = 0 To 32

            If datenfeld3(zvw3) = ("") Then
                Exit For
            Else
                ComboBox3.Items.Add(datenfeld3(zvw3).ToString())
            End If
        Next

        vw4 = vw4 + "."
        datenfeld4 = vw4.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw4 = 0
        For zvw4 = 0 To 32

            If datenfeld4(zvw4) = ("") Then
                Exit For
            Else
                ComboBox4.Items.Add(datenfeld4(zvw4).ToString())
            End If
        Next

        vw5 = vw5 + "."
        datenfeld5 = vw5.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw5 = 0
        For zvw5 = 0 To 32

            If datenfeld5(zvw5) = ("") Then
                Exit For
            Else
                ComboBox5.Items.Add(datenfeld5(zvw5).ToString())
            End If
        Next

        vw6 = vw6 + "."
        datenfeld6 = vw6.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw6 = 0
        For zvw6 = 0 To 32

            If datenfeld6(zvw6) = ("") Then
                Exit For
            Else
                ComboBox6.Items.Add(datenfeld6(zvw6).ToString())
            End If
        Next

        vw7 = vw7 + "."
        datenfeld7 = vw7.Split(".") 'schutzziffer ende, 993 hier kein einfaches '.' benutzen da sonst punkter entfernt wird


        zvw7 = 0
        For zvw7 = 0 To 32

            If datenfeld7(zvw7) = ("") Then
                Exit For
            Else
                ComboBox7.Items.Add(datenfeld7(zvw7).ToString())
            End If
        Next

        reader.Close()

        ' Renews the stored hash after the reads above.
        Dim d As DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
        Dim zugriffsticks As String = d.LastAccessTime.Ticks
        Dim hashwert As String
        hashwert = zugriffsticks.GetHashCode

        My.Settings.hashwertlistewartung = hashwert
        My.Settings.Save()   '///save()




    End Sub

    ''' <summary>
    ''' Appends one record line for the selected machine to "&lt;name&gt;.txt", creating the file if
    ''' needed. The new timestamp is not added to ListBoxDatum here; it shows up when the machine is
    ''' selected again.
    ''' </summary>
    Public Sub speichern()
        If namemaschine = "" Then Exit Sub


        ' Becomes field 0, the key that ListBoxDatum shows and datenmaschinexlesen matches
        ' exactly. Two saves within the same second produce the same key.
        Dim datum = Today & "   - " & TimeString

        Dim ausgabe2 As String = ""
        ausgabe2 = TextBoxKommentar.Text
        ' Backslashes become "/" first, so that "\" can then stand for a line break: "Öl, neu" +
        ' newline + "OK" is stored as "Öl; neu\OK". datenmaschinexlesen turns "\" back into line
        ' breaks, while the "/" stays.
        ausgabe2 = ausgabe2.Replace("\", "/")
        ausgabe2 = ausgabe2.Replace(",", ";")

        Dim newstr2 As String = ausgabe2.Replace(Environment.NewLine, "\")

        Dim kopfzeile = datum


        ' True opens the file for appending, so earlier records are never rewritten.
        Dim sw As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Form1.dateipfadwartungsdaten + "\" + namemaschine + ".txt", True, System.Text.Encoding.Default)

        ' The field order here is the layout that datenmaschinexlesen reads back by index: 0
        ' timestamp, 1-7 radio buttons, 8-21 CheckBox1-14, 22-24 dates and worker, 25 comment,
        ' 26-32 combo indexes, 33-39 TextBox1-7. The trailing comma adds an empty 41st field. A
        ' comma typed into any text box is stored as ";", as in the comment, so no field shifts.
        sw.WriteLine(kopfzeile + "," + RadioButtonWartung.Checked.ToString() + "," + RadioButtonGereinigt.Checked.ToString() + "," + RadioButtonAtGebraucht.Checked.ToString() + "," + RadioButtonAtNeu.Checked.ToString() + "," + RadioButtonReperatur.Checked.ToString() + "," + RadioButtonX.Checked.ToString() + "," + RadioButtonY.Checked.ToString() + "," + CheckBox1.Checked.ToString() + "," + CheckBox2.Checked.ToString() + "," + CheckBox3.Checked.ToString() + "," + CheckBox4.Checked.ToString() + "," + CheckBox5.Checked.ToString() + "," + CheckBox6.Checked.ToString() + "," + CheckBox7.Checked.ToString() + "," + CheckBox8.Checked.ToString() + "," + CheckBox9.Checked.ToString() + "," + CheckBox10.Checked.ToString() + "," + CheckBox11.Checked.ToString() + "," + CheckBox12.Checked.ToString() + "," + CheckBox13.Checked.ToString() + "," + CheckBox14.Checked.ToString() + "," + TextBoxDatum1.Text.Replace(",", ";") + "," + TextBoxNächsteWartung.Text.Replace(",", ";") + "," + TextBoxArbeiter.Text.Replace(",", ";") + "," + newstr2 + "," + ComboBox1.SelectedIndex.ToString() + "," + ComboBox2.SelectedIndex.ToString() + "," + ComboBox3.SelectedIndex.ToString() + "," + ComboBox4.SelectedIndex.ToString() + "," + ComboBox5.SelectedIndex.ToString() + "," + ComboBox6.SelectedIndex.ToString() + "," + ComboBox7.SelectedIndex.ToString() + "," + TextBox1.Text().Replace(",", ";") + "," + TextBox2.Text().Replace(",", ";") + "," + TextBox3.Text().Replace(",", ";") + "," + TextBox4.Text().Replace(",", ";") + "," + TextBox5.Text().Replace(",", ";") + "," + TextBox6.Text().Replace(",", ";") + "," + TextBox7.Text().Replace(",", ";") + ",")

        sw.Close()

        ' Renews the stored hash after the write.
        Dim d As DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
        Dim zugriffsticks As String = d.LastAccessTime.Ticks
        Dim hashwert As String
        hashwert = zugriffsticks.GetHashCode

        My.Settings.hashwertlistewartung = hashwert
        My.Settings.Save()   '///save()

        MsgBox("Daten von " + namemaschine + " gespeichert!")

    End Sub

    ''' <summary>
    ''' Fires whenever the machine selection changes. It resets every input except TextBoxDatum1
    ''' before maschinexlesen runs, since that method appends to the date list and combo lists
    ''' instead of replacing them.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxMaschine.SelectedIndexChanged
        Text = "Wartungsdaten von: " + ListBoxMaschine.Text
        namemaschine = ListBoxMaschine.Text
        ListBoxDatum.Items.Clear()
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        ComboBox5.Items.Clear()
        ComboBox6.Items.Clear()
        ComboBox7.Items.Clear()
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        RadioButtonWartung.Checked = False
        RadioButtonGereinigt.Checked = False
        RadioButtonAtGebraucht.Checked = False
        RadioButtonAtNeu.Checked = False
        RadioButtonReperatur.Checked = False
        RadioButtonX.Checked = False
        RadioButtonY.Checked = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        TextBoxNächsteWartung.Text = ""
        TextBoxArbeiter.Text = ""
        TextBoxKommentar.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        maschinexlesen()
    End Sub

    ''' <summary>
    ''' Opens the NeueMaschine form; the machine list here is not reloaded until Button1 is clicked.
    ''' </summary>
    Private Sub NeueMaschineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueMaschineToolStripMenuItem.Click

        NeueMaschine.Show()

    End Sub

    ''' <summary>
    ''' Scans the machine's file for lines whose first field equals the selected timestamp and
    ''' copies their fields into the controls, in the field order that speichern writes. The scan
    ''' does not stop at a match, so if two lines share a timestamp the later one wins. The
    ''' "True"/"False" strings are converted to Boolean by VB's implicit conversion.
    ''' </summary>
    Public Sub datenmaschinexlesen()
        Dim zeilennummerceb1, zeilennummerceb2, zeilennummerceb3, zeilennummerceb4, zeilennummerceb5, zeilennummerceb6, zeilennummerceb7 As Integer

        Dim suchnull As String = ""
        Dim nullfeld As String
        ' -1 is kept if no line matches, so the combos at the end are then left with no selection.
        zeilennummerceb1 = -1
        zeilennummerceb2 = -1
        zeilennummerceb3 = -1
        zeilennummerceb4 = -1
        zeilennummerceb5 = -1
        zeilennummerceb6 = -1
        zeilennummerceb7 = -1

        suchnull = ListBoxDatum.Text

        ' Checked only after the date is read; with no machine selected the file is never opened.
        If namemaschine = "" Then Exit Sub

        Dim istreamreader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten + "\" + namemaschine + ".txt", System.Text.Encoding.Default)
        Dim line As String
        Dim teil As String
        Dim datenfeld As Object
        Dim zeilenumbruchkommentar As String
        Dim zähler As Integer = 0
        For zähler = 0 To 1000

            line = istreamreader.ReadLine()

            If line = "" Then Exit For

            teil = line
            datenfeld = teil.Split(",")

            nullfeld = datenfeld(0)

            If nullfeld = suchnull Then
                RadioButtonWartung.Checked = datenfeld(1)
                RadioButtonGereinigt.Checked = datenfeld(2)
                RadioButtonAtGebraucht.Checked = datenfeld(3)
                RadioButtonAtNeu.Checked = datenfeld(4)
                RadioButtonReperatur.Checked = datenfeld(5)
                RadioButtonX.Checked = datenfeld(6)
                RadioButtonY.Checked = datenfeld(7)


                CheckBox1.Checked = datenfeld(8)
                CheckBox2.Checked = datenfeld(9)
                CheckBox3.Checked = datenfeld(10)
                CheckBox4.Checked = datenfeld(11)
                CheckBox5.Checked = datenfeld(12)
                CheckBox6.Checked = datenfeld(13)
                CheckBox7.Checked = datenfeld(14)
                CheckBox8.Checked = datenfeld(15)
                CheckBox9.Checked = datenfeld(16)
                CheckBox10.Checked = datenfeld(17)
                CheckBox11.Checked = datenfeld(18)
                CheckBox12.Checked = datenfeld(19)
                CheckBox13.Checked = datenfeld(20)
                CheckBox14.Checked = datenfeld(21)
                TextBoxDatum1.Text = datenfeld(22)
                TextBoxNächsteWartung.Text = datenfeld(23)
                TextBoxArbeiter.Text = datenfeld(24)

                zeilenumbruchkommentar = datenfeld(25)
                ' Reverses the "\" line-break encoding from speichern.
                zeilenumbruchkommentar = zeilenumbruchkommentar.Replace("\", Environment.NewLine)

                TextBoxKommentar.Text = zeilenumbruchkommentar

                ' Saved SelectedIndex values, -1 when nothing was chosen; they index the combo
                ' lists that maschinexlesen filled for this machine.
                zeilennummerceb1 = datenfeld(26)
                zeilennummerceb2 = datenfeld(27)
                zeilennummerceb3 = datenfeld(28)
                zeilennummerceb4 = datenfeld(29)
                zeilennummerceb5 = datenfeld(30)
                zeilennummerceb6 = datenfeld(31)
                zeilennummerceb7 = datenfeld(32)

                TextBox1.Text = datenfeld(33)
                TextBox2.Text = datenfeld(34)
                TextBox3.Text = datenfeld(35)
                TextBox4.Text = datenfeld(36)
                TextBox5.Text = datenfeld(37)
                TextBox6.Text = datenfeld(38)
                TextBox7.Text = datenfeld(39)

                ' Renews the stored hash after each matching line.
                Dim d As DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
                Dim zugriffsticks As String = d.LastAccessTime.Ticks
                Dim hashwert As String
                hashwert = zugriffsticks.GetHashCode

                My.Settings.hashwertlistewartung = hashwert
                My.Settings.Save()   '///save()

            End If
        Next
        ' Applied after the scan, so the last matching line decides and no match clears all seven
        ' selections.
        ComboBox1.SelectedIndex = zeilennummerceb1
        ComboBox2.SelectedIndex = zeilennummerceb2
        ComboBox3.SelectedIndex = zeilennummerceb3
        ComboBox4.SelectedIndex = zeilennummerceb4
        ComboBox5.SelectedIndex = zeilennummerceb5
        ComboBox6.SelectedIndex = zeilennummerceb6
        ComboBox7.SelectedIndex = zeilennummerceb7


        istreamreader.Close()
    End Sub

    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        speichern()
    End Sub

    ''' <summary>
    ''' Selecting a timestamp loads that record into the form.
    ''' </summary>
    Private Sub ListBoxDatum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxDatum.SelectedIndexChanged
        datenmaschinexlesen()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub MaschineLöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaschineLöschenToolStripMenuItem.Click
        PasswortMaschineLöschen.Show()
    End Sub

    ''' <summary>
    ''' Resets the form and lists, then reloads the machine list from the index, which also reruns
    ''' the hash check. TextBox1-7 are not cleared here, unlike in the machine selection handler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ListBoxMaschine.SelectedIndex = -1
        ListBoxMaschine.Items.Clear()
        ListBoxDatum.Items.Clear()
        ListBoxDatum.Items.Clear()
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        ComboBox5.Items.Clear()
        ComboBox6.Items.Clear()
        ComboBox7.Items.Clear()
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        RadioButtonWartung.Checked = False
        RadioButtonGereinigt.Checked = False
        RadioButtonAtGebraucht.Checked = False
        RadioButtonAtNeu.Checked = False
        RadioButtonReperatur.Checked = False
        RadioButtonX.Checked = False
        RadioButtonY.Checked = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        TextBoxNächsteWartung.Text = ""
        TextBoxArbeiter.Text = ""
        TextBoxKommentar.Text = ""
        indexlesen()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens wartungsdatenändern; this menu item is disabled when the form loads.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        wartungsdatenändern.Show()

    End Sub

    ''' <summary>
    ''' The preview raises PrintPage on PrintDocument1 to draw the page.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Builds a text block from whatever the controls show and draws it at (50, 10) in Arial 10.
    ''' HasMorePages is never set, so exactly one page is printed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim ausgabe As String = ""
        Dim auswahl As String = "keine Auswahl"

        ' If more than one radio button were checked, the last one tested would win; with none
        ' checked, "keine Auswahl" is printed.
        If RadioButtonWartung.Checked = True Then auswahl = RadioButtonWartung.Text
        If RadioButtonGereinigt.Checked = True Then auswahl = RadioButtonGereinigt.Text
        If RadioButtonAtGebraucht.Checked = True Then auswahl = RadioButtonAtGebraucht.Text
        If RadioButtonAtNeu.Checked = True Then auswahl = RadioButtonAtNeu.Text
        If RadioButtonReperatur.Checked = True Then auswahl = RadioButtonReperatur.Text
        If RadioButtonX.Checked = True Then auswahl = RadioButtonX.Text
        If RadioButtonY.Checked = True Then auswahl = RadioButtonY.Text

        Dim trennzeile As String = "-------------------------------------------------------------------------------------------------------------------"

        ' Without a date selected in ListBoxDatum, its line stays empty.
        ausgabe = ausgabe & Me.Text & Environment.NewLine & ListBoxDatum.Text & Environment.NewLine & trennzeile & Environment.NewLine
        ausgabe = ausgabe & GroupBox1.Text + " : " & auswahl & Environment.NewLine & trennzeile & Environment.NewLine
        ausgabe = ausgabe & "---------- " & GroupBox3.Text & " ----------" & Environment.NewLine & Environment.NewLine
        ' Each of the seven sections pairs ComboBoxN and TextBoxN with CheckBox(N+7). With
        ' "Filter", "ok" and CheckBox8 checked with caption "Nacharbeit", this prints "     Filter
        ' --> ok" and then "  --> Nacharbeit". Unchecked, the line is just "  -".
        ausgabe = ausgabe & "     " & ComboBox1.Text + " --> " & TextBox1.Text & Environment.NewLine & "  -" 'feld1

        If CheckBox8.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox8.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox2.Text + " --> " & TextBox2.Text & Environment.NewLine & "  -" 'feld2

        If CheckBox9.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox9.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox3.Text + " --> " & TextBox3.Text & Environment.NewLine & "  -" 'feld3

        If CheckBox10.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox10.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox4.Text + " --> " & TextBox4.Text & Environment.NewLine & "  -" 'feld4

        If CheckBox11.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox11.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox5.Text + " --> " & TextBox5.Text & Environment.NewLine & "  -" 'feld5

        If CheckBox12.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox12.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox6.Text + " --> " & TextBox6.Text & Environment.NewLine & "  -" 'feld6

        If CheckBox13.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox13.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & "--------------------" & Environment.NewLine & "     " & ComboBox7.Text + " --> " & TextBox7.Text & Environment.NewLine & "  -" 'feld7

        If CheckBox14.Checked = True Then
            ausgabe = ausgabe & "-> " & CheckBox14.Text & Environment.NewLine

        Else
            ausgabe = ausgabe & Environment.NewLine
        End If

        ausgabe = ausgabe & Environment.NewLine & trennzeile & Environment.NewLine
        ' The comment prints with its real line breaks, because the textbox holds the decoded
        ' text.
        ausgabe = ausgabe & "Kommentar:" & Environment.NewLine & TextBoxKommentar.Text & Environment.NewLine & trennzeile & Environment.NewLine
        ausgabe = ausgabe & "durchgeführt am: " & TextBoxDatum1.Text & Environment.NewLine
        ausgabe = ausgabe & "nächste Wartung am: " & TextBoxNächsteWartung.Text & Environment.NewLine
        ausgabe = ausgabe & "Arbeiten ausgeführt von: " & TextBoxArbeiter.Text & Environment.NewLine
        ' The print time comes from Form1.jetzt, not from the record.
        ausgabe = ausgabe & Environment.NewLine & "gedruckt am:" & Form1.jetzt.ToString()
        e.Graphics.DrawString(ausgabe, New Font("Arial", 10, FontStyle.Regular), Brushes.Black, 50, 10)

    End Sub

    ''' <summary>
    ''' Sets the help page before showing the Hilfe form, which reads hilfeurl.
    ''' </summary>
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0025.htm"
        Hilfe.Show()
    End Sub
End Class
