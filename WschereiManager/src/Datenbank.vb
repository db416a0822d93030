''' <summary>
''' Captures one parts record on a form, appends each non-empty field as an "id#value" line to that
''' field's own file, and advances a persisted ID counter. init loads the labels, file names, data
''' folder and suggestion lists from Form1 and must run before speichern, which relies on them. When
''' any list checkbox is ticked, speichern calls auflistungspeichern, which appends the entered
''' texts to the suggestion lists, rewrites config.txt from Form1's fields and has Form1 reload it.
''' My.Settings.idnummerdatenbank keeps the last ID used, while the field idnummer holds the ID the
''' next save will use.
''' </summary>
Public Class Datenbank
    ''' <summary>
    ''' Starts as the stored last-used ID; init and speichern then raise it by one so it names the
    ''' record about to be saved.
    ''' </summary>
    Public idnummer As Integer = My.Settings.idnummerdatenbank
    Public namedaten1 As String = ""
    Public namedaten2 As String = ""
    Public namedaten3 As String = ""
    Public namedaten4 As String = ""
    Public namedaten5 As String = ""
    Public namedaten6 As String = ""
    Public namedaten7 As String = ""
    Public namedaten8 As String = ""
    Public namedaten9 As String = ""
    Public namedaten10 As String = ""
    ''' <summary>
    ''' init overwrites this with Form1.datenbanknamedaten(10), and it is only shown as the text of
    ''' Label7; speichern writes links to a fixed "link.kvdb" instead.
    ''' </summary>
    Public namedaten11 As String = "link.kvdb"
    Public namedatei1 As String = ""
    Public namedatei2 As String = ""
    Public namedatei3 As String = ""
    Public namedatei4 As String = ""
    Public namedatei5 As String = ""
    Public namedatei6 As String = ""
    Public namedatei7 As String = ""
    Public namedatei8 As String = ""
    Public namedatei9 As String = ""
    Public namedatei10 As String = ""
    Public namedatei11 As String = ""
    ''' <summary>
    ''' VB sizes arrays by upper bound, so this has one slot more than there are comma parts; init
    ''' replaces the whole array with the Split result anyway.
    ''' </summary>
    Public inhaltcomboboxen(Form1.datenbankcomboboxen.Split(",").Length) As Object
    ''' <summary>
    ''' Each of the nine strings holds one suggestion list whose items are separated by '.';
    ''' auflistungspeichern appends to them and writes them back joined by ','.
    ''' </summary>
    Public inhaltcombobox1 As String
    Public inhaltcombobox2 As String
    Public inhaltcombobox3 As String
    Public inhaltcombobox4 As String
    Public inhaltcombobox5 As String
    Public inhaltcombobox6 As String
    Public inhaltcombobox7 As String
    Public inhaltcombobox8 As String
    Public inhaltcombobox9 As String
    ''' <summary>
    ''' Set by speichern when any of CheckBox1 to CheckBox9 is ticked, and reset at the end of
    ''' auflistungspeichern so the next save starts unset.
    ''' </summary>
    Public auflistung As Boolean = False
    ''' <summary>
    ''' A folder path relative to the application directory; speichern builds the full path from it.
    ''' </summary>
    Public dateipfaddatenbank As String = Form1.datenbankdateipfad

    ''' <summary>
    ''' The colour set here is replaced at once by init, which uses Form1.farbetabelle1.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        Me.TextBoxInfo.Visible = False
        Me.Labelgespeichert.Visible = False
        init()
    End Sub
    ''' <summary>
    ''' Resets the form for a new record. Example: a stored 41 shows 41 in ToolStripTextBox1 and 42
    ''' in TextBox7. Form1.datenbanknamedaten needs at least 11 entries, datenbankdateinamen at
    ''' least 10 and datenbankcomboboxen at least 9 comma parts, or the indexing throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public Sub init()

        ' farbetabelle1 is read as a packed ARGB integer.
        Me.BackColor = Color.FromArgb(Form1.farbetabelle1)


        ' Reread from the settings so that a menu-triggered init also picks up a value changed
        ' elsewhere.
        idnummer = My.Settings.idnummerdatenbank
        Me.ToolStripTextBox1.Text = idnummer.ToString
        idnummer += 1
        Me.TextBox1.Text = ""
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""
        ' The Integer is converted to text implicitly.
        Me.TextBox7.Text = idnummer
        Me.TextBox8.Text = ""
        Me.TextBox9.Text = ""
        Me.TextBox10.Text = ""
        Me.TextBox11.Text = ""
        Dim i As Integer = 0
        namedaten1 = Form1.datenbanknamedaten(0)
        namedaten2 = Form1.datenbanknamedaten(1)
        namedaten3 = Form1.datenbanknamedaten(2)
        namedaten4 = Form1.datenbanknamedaten(3)
        namedaten5 = Form1.datenbanknamedaten(4)
        namedaten6 = Form1.datenbanknamedaten(5)
        namedaten7 = Form1.datenbanknamedaten(6)
        namedaten8 = Form1.datenbanknamedaten(7)
        namedaten9 = Form1.datenbanknamedaten(8)
        namedaten10 = Form1.datenbanknamedaten(9)
        namedaten11 = Form1.datenbanknamedaten(10)
        namedatei1 = Form1.datenbankdateinamen(0)
        namedatei2 = Form1.datenbankdateinamen(1)
        namedatei3 = Form1.datenbankdateinamen(2)
        namedatei4 = Form1.datenbankdateinamen(3)
        namedatei5 = Form1.datenbankdateinamen(4)
        namedatei6 = Form1.datenbankdateinamen(5)
        namedatei7 = Form1.datenbankdateinamen(6)
        namedatei8 = Form1.datenbankdateinamen(7)
        namedatei9 = Form1.datenbankdateinamen(8)
        ' The tenth file name is used for the comment field; no eleventh name is read, as links go
        ' to a fixed file.
        namedatei10 = Form1.datenbankdateinamen(9)

        Me.dateipfaddatenbank = Form1.datenbankdateipfad
        ' The split replaces the array declared above, so its length now matches the parts
        ' exactly.
        Me.inhaltcomboboxen = Form1.datenbankcomboboxen.Split(",")
        inhaltcombobox1 = inhaltcomboboxen(0)
        inhaltcombobox2 = inhaltcomboboxen(1)
        inhaltcombobox3 = inhaltcomboboxen(2)
        inhaltcombobox4 = inhaltcomboboxen(3)
        inhaltcombobox5 = inhaltcomboboxen(4)
        inhaltcombobox6 = inhaltcomboboxen(5)
        inhaltcombobox7 = inhaltcomboboxen(6)
        inhaltcombobox8 = inhaltcomboboxen(7)
        inhaltcombobox9 = inhaltcomboboxen(8)

        ' Underscores in the stored column names are removed only for display.
        Me.Label1.Text = namedaten1.Replace("_", "")
        Me.Label2.Text = namedaten2.Replace("_", "")
        Me.Label3.Text = namedaten3.Replace("_", "")
        Me.Label4.Text = namedaten4.Replace("_", "")
        Me.Label5.Text = namedaten5.Replace("_", "")
        Me.Label6.Text = namedaten6.Replace("_", "")
        ' Label7 shows its name unchanged, without removing underscores.
        Me.Label7.Text = namedaten11
        Me.Label8.Text = namedaten7.Replace("_", "")
        Me.Label9.Text = namedaten8.Replace("_", "")
        Me.Label10.Text = namedaten9.Replace("_", "")
        Me.LabelKommentar.Text = namedaten10.Replace("_", "")

    End Sub
    ''' <summary>
    ''' Writes the current record. Each field goes to the file with the matching name, with '#'
    ''' replaced by '_' because '#' separates the ID from the value. Example: ID 42 and TextBox1
    ''' "Filter#A" append the line "42#filter_a" to the file namedatei1 names.
    ''' </summary>
    Public Sub speichern()
        ' The folder must already exist; the writers below create missing files but not folders.
        Dim ordnerdatenbank As String = My.Application.Info.DirectoryPath & "\" & dateipfaddatenbank & "\"

        Dim bezeichnung As String = TextBox1.Text.Replace("#", "_").ToLowerInvariant
        Dim maschine As String = TextBox2.Text.Replace("#", "_").ToLowerInvariant
        Dim hersteller As String = TextBox3.Text.Replace("#", "_").ToLowerInvariant
        Dim artikelnummer As String = TextBox4.Text.Replace("#", "_").ToLowerInvariant
        Dim preis As String = TextBox5.Text.Replace("#", "_").ToLowerInvariant
        Dim kategorie1 As String = TextBox6.Text.Replace("#", "_").ToLowerInvariant
        Dim kategorie2 As String = TextBox8.Text.Replace("#", "_").ToLowerInvariant
        Dim kategorie3 As String = TextBox9.Text.Replace("#", "_").ToLowerInvariant
        Dim kategorie4 As String = TextBox10.Text.Replace("#", "_").ToLowerInvariant
        Dim link As String = TextBox11.Text.Replace("#", "_").ToLowerInvariant
        ' The comment keeps its case. Backslashes become '/' so that '\' can stand for a line
        ' break and the comment stays on one line. Example: "a\b", newline, "c" is stored as
        ' "a/b\c".
        Dim komentar As String = TextBoxKommentar.Text.Replace("#", "_")
        komentar = komentar.Replace("\", "/")
        komentar = komentar.Replace(Environment.NewLine, "\")


        ' Empty fields write nothing, so a record ID can be absent from some files.
        If bezeichnung = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            ' Append mode creates the file if it is missing, and each line is written in the
            ' system's default encoding.
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei1, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & bezeichnung)
            datei.Close()
        End If
        If maschine = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei2, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & maschine)
            datei.Close()
        End If
        If hersteller = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei3, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & hersteller)
            datei.Close()
        End If
        If artikelnummer = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei4, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & artikelnummer)
            datei.Close()
        End If
        If preis = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei5, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & preis)
            datei.Close()
        End If
        If kategorie1 = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei6, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & kategorie1)
            datei.Close()
        End If
        If kategorie2 = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei7, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & kategorie2)
            datei.Close()
        End If
        If kategorie3 = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei8, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & kategorie3)
            datei.Close()
        End If
        If kategorie4 = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei9, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & kategorie4)
            datei.Close()
        End If
        ' Tested after the replacements; a comment made only of line breaks is no longer empty and
        ' gets written.
        If komentar = "" Then
        Else
            Dim datei As System.IO.StreamWriter
            datei = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & namedatei10, True, System.Text.Encoding.Default)
            ' schreibt Daten in die Datei
            datei.WriteLine(idnummer.ToString & "#" & komentar)
            datei.Close()
        End If
        If link = "" Then
        Else
            Dim datein As System.IO.StreamWriter
            ' The link file name is fixed here and does not come from the configured file names.
            datein = My.Computer.FileSystem.OpenTextFileWriter(ordnerdatenbank & "link.kvdb", True, System.Text.Encoding.Default)

            datein.WriteLine(idnummer.ToString & "#" & link)
            datein.Close()
        End If

        ' Stores the ID just used, even when every field was empty and nothing was written, so
        ' that ID is consumed anyway.
        My.Settings.idnummerdatenbank = idnummer
        My.Settings.Save()

        ' Any one ticked checkbox is enough to trigger the list update.
        If Me.CheckBox1.Checked Then
            auflistung = True
        End If
        If Me.CheckBox2.Checked Then
            auflistung = True
        End If
        If Me.CheckBox3.Checked Then
            auflistung = True
        End If
        If Me.CheckBox4.Checked Then
            auflistung = True
        End If
        If Me.CheckBox5.Checked Then
            auflistung = True
        End If
        If Me.CheckBox6.Checked Then
            auflistung = True
        End If
        If Me.CheckBox7.Checked Then
            auflistung = True
        End If
        If Me.CheckBox8.Checked Then
            auflistung = True
        End If
        If Me.CheckBox9.Checked Then
            auflistung = True
        End If


        ' Runs before the fields are cleared, because auflistungspeichern reads the text boxes
        ' directly.
        If auflistung Then
            auflistungspeichern()
        End If
        ' The fields are cleared only after the lists above have taken their texts. Both branches
        ' leave idnummer at the stored ID plus one. For example, if 42 was just saved, the form
        ' shows 43.
        If Me.CheckBoxspeichern.Checked Then

            idnummer = My.Settings.idnummerdatenbank
            idnummer += 1
            Me.TextBox1.Text = ""
            Me.TextBox2.Text = ""
            Me.TextBox3.Text = ""
            Me.TextBox4.Text = ""
            Me.TextBox5.Text = ""
            Me.TextBox6.Text = ""
            Me.TextBox7.Text = idnummer
            Me.TextBox8.Text = ""
            Me.TextBox9.Text = ""
            Me.TextBox10.Text = ""
            Me.TextBox11.Text = ""
            Me.TextBoxKommentar.Text = ""
        Else
            ' The fields keep their text here, so another save writes the same values under the
            ' new ID.
            idnummer += 1
            Me.TextBox7.Text = idnummer
        End If

        Me.Labelgespeichert.Visible = True
        ' This is again the ID that was just saved, since both branches above left idnummer one
        ' higher.
        Dim gespeicherteid As Integer = idnummer - 1
        If My.Settings.datenbankloggen Then
            ' Only adds a comma-separated entry to Form1's in-memory log text; nothing is written
            ' to disk here.
            Form1.datensatzlogdatei = Form1.datensatzlogdatei & Environment.NewLine & "," & Form1.jetzt.ToString & ",Neuer Datensatz in Datenbank-Teile eingegeben, id-Nummer:," & gespeicherteid.ToString & ","
        End If
        ' When the flag is not set, the last access time of the fixed "datenbank" folder under the
        ' application directory is turned into ticks, hashed as a string and saved. That folder
        ' does not depend on dateipfaddatenbank.
        If My.Settings.datenbankmanipuliert Then
        Else
            Dim dir As System.IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\datenbank")
            Dim zugriffsticks As String = dir.LastAccessTime.Ticks
            Dim hashwertaktuell As String = zugriffsticks.GetHashCode
            My.Settings.hashwertdatenbank = hashwertaktuell
            My.Settings.Save()
        End If

    End Sub
    ''' <summary>
    ''' Appends the entered texts to the ticked suggestion lists and writes them into config.txt
    ''' together with the other settings Form1 holds. configidnummer cycles through the backup slots
    ''' 0 to 9. Example: at 9 with backups on, it becomes 10 and wraps to 0, so config0.txt is
    ''' overwritten next.
    ''' </summary>
    Public Sub auflistungspeichern()

        If Form1.statusbackupconfig Then
            Form1.configidnummer += 1
        End If
        ' The wrap also runs when backups are off, so a value above 9 read from the config is
        ' reset here.
        If Form1.configidnummer > 9 Then
            Form1.configidnummer = 0
        End If

        ' The label text needs at least four '~' parts, or the indexing below throws.
        Dim beschriftunggesamt() = Form1.datenbankbeschriftung.Split("~")

        Dim beschriftung1 As String = beschriftunggesamt(0)
        Dim beschriftung2 As String = beschriftunggesamt(1)
        Dim beschriftung3 As String = beschriftunggesamt(2)
        Dim beschriftung4 As String = beschriftunggesamt(3)

        If CheckBox1.Checked Then
            ' Items in a list are separated by '.', so any '.' in the text adds extra items, and
            ' an empty field adds an empty item. The raw text is appended here, not the lowercased
            ' value that was saved; a ',' becomes ';' because ',' separates the lists.
            inhaltcombobox1 = inhaltcombobox1 & "." & Me.TextBox1.Text.Replace(",", ";")
        End If

        If CheckBox2.Checked Then
            inhaltcombobox2 = inhaltcombobox2 & "." & Me.TextBox2.Text.Replace(",", ";")
        End If

        If CheckBox3.Checked Then
            inhaltcombobox3 = inhaltcombobox3 & "." & Me.TextBox3.Text.Replace(",", ";")
        End If

        ' Checkbox and field numbers differ from here on: CheckBox9 feeds TextBox4, CheckBox8
        ' TextBox5, CheckBox4 TextBox6, and CheckBox5 to CheckBox7 feed TextBox8 to TextBox10.
        If CheckBox9.Checked Then
            inhaltcombobox4 = inhaltcombobox4 & "." & Me.TextBox4.Text.Replace(",", ";")
        End If

        If CheckBox8.Checked Then
            inhaltcombobox5 = inhaltcombobox5 & "." & Me.TextBox5.Text.Replace(",", ";")
        End If

        If CheckBox4.Checked Then
            inhaltcombobox6 = inhaltcombobox6 & "." & Me.TextBox6.Text.Replace(",", ";")
        End If

        If CheckBox5.Checked Then
            inhaltcombobox7 = inhaltcombobox7 & "." & Me.TextBox8.Text.Replace(",", ";")
        End If

        If CheckBox6.Checked Then
            inhaltcombobox8 = inhaltcombobox8 & "." & Me.TextBox9.Text.Replace(",", ";")
        End If

        If CheckBox7.Checked Then
            inhaltcombobox9 = inhaltcombobox9 & "." & Me.TextBox10.Text.Replace(",", ";")
        End If

        ' Rebuilds the list line as three labels and nine lists, joined by '~' and then ','.
        ' Example: labels A, B, C and lists x to z give "A~B~C~x,y,z,...". Only the first three
        ' labels are written back.
        Dim funktionenliste As String = beschriftung1 & "~" & beschriftung2 & "~" & beschriftung3 & "~" & inhaltcombobox1 & "," & inhaltcombobox2 & "," & inhaltcombobox3 & "," & inhaltcombobox4 & "," & inhaltcombobox5 & "," & inhaltcombobox6 & "," & inhaltcombobox7 & "," & inhaltcombobox8 & "," & inhaltcombobox9

        Dim config As System.IO.StreamWriter
        Dim ordnerconfigdatei As String = My.Application.Info.DirectoryPath & "\" & "config.txt"
        ' Overwrites config.txt. The order of the WriteLine calls is the file layout, and the list
        ' line is the twelfth line.
        config = My.Computer.FileSystem.OpenTextFileWriter(ordnerconfigdatei, False)
        config.WriteLine(Form1.dateipfadposten)
        config.WriteLine(Form1.dateipfadstoerungen)
        config.WriteLine(Form1.dateipfadpostenpowertrans)
        config.WriteLine(Form1.dateipfadfehlerpowertrans)
        config.WriteLine(Form1.dateipfadwagenliste)
        config.WriteLine(Form1.dateipfadwartungsdaten)
        config.WriteLine(Form1.dateipfadinfomeldungen)
        config.WriteLine(Form1.configidnummer)
        config.WriteLine(Form1.pswexit)
        config.WriteLine(Form1.kundennamen)
        config.WriteLine(Form1.farbekunden)
        config.WriteLine(funktionenliste)
        config.WriteLine(Form1.backupeinstellungen)
        config.WriteLine(Form1.reservevariable3)
        config.WriteLine(Form1.nameliste1)
        config.WriteLine(Form1.produktnamen)
        config.WriteLine(Form1.farbenprodukte)
        config.WriteLine(Form1.beschriftungliste2)
        config.WriteLine(Form1.farbenliste2)
        config.WriteLine(Form1.reservevariable6)
        config.WriteLine(Form1.reservevariable7)
        config.WriteLine(Form1.reservevariable8)
        config.WriteLine(Form1.reservevariable9)
        config.WriteLine(Form1.datenbankbeschriftung0)
        config.Close()

        ' Copies the new config into the rotating slot chosen above, replacing any older copy with
        ' the same number.
        If Form1.statusbackupconfig Then
            Dim quelldatei As String = My.Application.Info.DirectoryPath & "\config.txt"
            Dim zieldatei As String = Form1.ordnerbackup & "\" & "configurationsdateien" & "\" & "config" & Form1.configidnummer.ToString & ".txt"
            My.Computer.FileSystem.CopyFile(quelldatei, zieldatei, True)
        End If

        ' Makes Form1 read the file just written, so its lists and the next init show the new
        ' items.
        Form1.funktionconfigladen()


        ' Without this reset, every later save would rewrite the config even with no checkbox
        ' ticked.
        auflistung = False
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        speichern()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the search form's default instance; repeated clicks reuse the same instance.
        Datenbank_suchen.Show()
    End Sub

    Private Sub ZurAnleitungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Every info picture puts the shared TextBoxInfo at the same position and size and only
    ''' changes its text.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Positionsnummer/Item-Nummer ein." & Environment.NewLine & "Geben Sie die Abkürzung  Pos.  und dann die Nummer ein." & Environment.NewLine & "z.B.  Pos.1234"


    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Art ein." & Environment.NewLine & "z.B. Ersatzteil oder Maschine oder Verbrauchsmaterial..."

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Typen-Nummer/Bezeichnung oder die Gerätenummer/Bezeichnung ein" & Environment.NewLine

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Art des Teiles ein." & Environment.NewLine & "z.B. Elecktrisch,Mechanisch,Flüssieg..."


    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Die ID-Nummer legt das Programm selbst fest und kann nicht geändert werden!" & Environment.NewLine & "jede ID-Nummer ist nur Einmal vorhanden und der Datensatz kann durch die ID-Nummer zugeortnet werden."


    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Bezeichnung ein." & Environment.NewLine & "z.B. Sensor oder Filter oder Schraube..."

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier den Maschinennamen ein." & Environment.NewLine & "z.B. Waschmaschine oder Trockner oder Mangel... "


    End Sub

    ''' <summary>
    ''' Despite its name, this handles Click: clicking the info box empties and hides it.
    ''' </summary>
    Private Sub TextBoxInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxInfo.Click
        Me.TextBoxInfo.Text = ""
        Me.TextBoxInfo.Visible = False
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Hier haben Sie die Möglichkeit weitere Angaben zu machen." & Environment.NewLine & "Sie können hier die Angaben vermerken die nicht einer Kategorie zuzuordnen sind. " & Environment.NewLine & "Nach diesen Angaben kann nicht gesucht werden!" & Environment.NewLine

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub SuchenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuchenToolStripMenuItem.Click
        Datenbank_suchen.Show()
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Datenbank_einstellungen.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        init()

    End Sub

    ''' <summary>
    ''' Checking or unchecking this box sets all nine list checkboxes, which overrides any boxes
    ''' that were ticked one by one.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = True Then
            Me.CheckBox1.Checked = True
            Me.CheckBox2.Checked = True
            Me.CheckBox3.Checked = True
            Me.CheckBox4.Checked = True
            Me.CheckBox5.Checked = True
            Me.CheckBox6.Checked = True
            Me.CheckBox7.Checked = True
            Me.CheckBox8.Checked = True
            Me.CheckBox9.Checked = True


        Else
            Me.CheckBox1.Checked = False
            Me.CheckBox2.Checked = False
            Me.CheckBox3.Checked = False
            Me.CheckBox4.Checked = False
            Me.CheckBox5.Checked = False
            Me.CheckBox6.Checked = False
            Me.CheckBox7.Checked = False
            Me.CheckBox8.Checked = False
            Me.CheckBox9.Checked = False

        End If
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Sie können hier einen Link eingeben." & Environment.NewLine & "z.B. http://www.Bestellung.de   oder ein Link zu einer Datei auf der Festplatte." & Environment.NewLine & "Der Standardbrowser wird beim Click automatisch geöffnet."
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Me.TextBoxInfo.Location = New System.Drawing.Point(184, 72)
        Me.TextBoxInfo.Size = New System.Drawing.Size(325, 184)
        Me.TextBoxInfo.Visible = True
        Me.TextBoxInfo.Text = "Geben Sie hier die Teile-Nummer ein." & Environment.NewLine & "z.B. 1234567 " & Environment.NewLine & "Bitte geben Sie die nummer ohne .  und / ein. "
    End Sub

    ''' <summary>
    ''' Editing the field hides the saved notice; only TextBox1, 4, 6, 8 and 9 are wired to do this.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Me.Labelgespeichert.Visible = False
    End Sub


    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Me.Labelgespeichert.Visible = False
    End Sub


    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Me.Labelgespeichert.Visible = False
    End Sub


    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        Me.Labelgespeichert.Visible = False
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        Me.Labelgespeichert.Visible = False
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        ' Text that is not a whole number is refused. The stored value is the last ID used, so
        ' the next record gets the value plus one, as after init.
        Dim idzahl As Integer
        If Not Integer.TryParse(ToolStripTextBox1.Text, idzahl) Then
            MsgBox("Falsche Eingabe!" & Environment.NewLine & "Bitte geben Sie eine ganze Zahl ein.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Saved at once, so a later init or save continues from this number.
        My.Settings.idnummerdatenbank = idzahl
        My.Settings.Save()
        idnummer = idzahl + 1
        Me.TextBox7.Text = idnummer
    End Sub

    ''' <summary>
    ''' The warning appears on every click into the box, before any text is entered.
    ''' </summary>
    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click
        MsgBox("Achtung !   geben Sie hier keine Nummer ein die niedriger ist als die Aktuelle ID-Nummer !" & Environment.NewLine & "Diese Funktion ist nur dafür gedacht, um eine Vorhandene Datenbank zu integrieren.")
    End Sub

    ''' <summary>
    ''' The logging choice is saved as soon as the box changes, and speichern reads it on each save.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        My.Settings.datenbankloggen = Me.CheckBox11.Checked
        My.Settings.Save()
    End Sub


    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' Sets the help page before showing the form so that it opens on this topic.
        Hilfe.hilfeurl = "page0028.htm"
        Hilfe.Show()
    End Sub
End Class
