' An options dialog that copies the main window's border style and topmost flag, plus many stored
' settings, into its controls on load. Most control changes are written straight back to Form1 or
' to My.Settings, which is saved as it goes. Load sets the border-style buttons and some check
' boxes, then calls init, which fills the labels, stored fingerprint strings, language list and
' other options. init ends with sperren when Bsperren is set. laden, run from Button1, stores
' fresh fingerprints for five current-year data files and two folders, while Button2 refreshes
' only the database folder's.
Imports System.IO

Partial Public Class optionen
    Inherits System.Windows.Forms.Form

    Friend WithEvents HilfeWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeDatenbankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeKonfigInExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Read only at the end of init, so the caller must set it before the form loads for the locked
    ''' view to apply.
    ''' </summary>
    Public Bsperren As Boolean = False

    Private Sub optionen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MaximumSize = New Size(565, 366)
        ' Checking a radio button here fires its CheckedChanged handler. That handler assigns the
        ' same border style back to Form1, and buttons 1 to 3 also cap Form1's maximum size at its
        ' current height plus 40. At most one of these seven tests matches, because the style has
        ' a single value.
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D Then RadioButton1.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog Then RadioButton2.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle Then RadioButton3.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow Then RadioButton4.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then RadioButton5.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable Then RadioButton6.Checked = True
        If Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow Then RadioButton7.Checked = True
        ' Indexes 0 to 5 need the tab control to hold at least six pages, or an
        ' ArgumentOutOfRangeException stops the load.
        TabPage.TabPages(0).BackColor = My.Settings.farbe1
        TabPage.TabPages(1).BackColor = My.Settings.farbe1
        TabPage.TabPages(2).BackColor = My.Settings.farbe1
        TabPage.TabPages(3).BackColor = My.Settings.farbe1
        TabPage.TabPages(4).BackColor = My.Settings.farbe1
        TabPage.TabPages(5).BackColor = My.Settings.farbe1
        CheckBox8.Checked = My.Settings.quickende
        CheckBox9.Checked = My.Settings.browser
        CheckBox10.Checked = My.Settings.betafunktionen

        ' Button9 and PictureBox15 stay usable only when that file sits in the program folder;
        ' otherwise both are disabled.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\" & "ObriNix.dll") Then
        Else
            Button9.Enabled = False
            PictureBox15.Enabled = False
        End If
        ' Hidden until laden finishes, so it serves as the marker that fingerprints were stored.
        Label8.Visible = False
        ' Its CheckedChanged handler saves the setting again, but only when this assignment
        ' actually changes the box.
        CheckBox1.Checked = My.Settings.manipulationprüfen
        init()
    End Sub
    ''' <summary>
    ''' Runs after init has enabled controls from settings, so it overrides them. For example,
    ''' GroupBox16 is first enabled from betafunktionen and then disabled here. The stored
    ''' fingerprints stay in their text boxes but are masked.
    ''' </summary>
    Public Sub sperren()
        GroupBox1.Enabled = False
        CheckBox1.Enabled = False
        GroupBox2.Enabled = False
        GroupBox5.Enabled = False
        GroupBox7.Enabled = False
        GroupBox14.Visible = False
        GroupBox15.Enabled = False
        GroupBox16.Enabled = False
        PictureBox16.Image = My.Resources.code1_SW
        Button8.Enabled = False
        TextBox1.UseSystemPasswordChar = True
        TextBox2.UseSystemPasswordChar = True
        TextBox3.UseSystemPasswordChar = True
        TextBox4.UseSystemPasswordChar = True
        TextBox5.UseSystemPasswordChar = True
        TextBox6.UseSystemPasswordChar = True
        TextBox7.UseSystemPasswordChar = True
        Button10.Enabled = False
    End Sub
    ''' <summary>
    ''' Fills every control not set in Load from settings or from Form1. Its last step is the lock,
    ''' so the lock wins over any state set earlier here.
    ''' </summary>
    Sub init()
        ' Checking CheckBox4 here fires its handler, which stores ComboBox1.Text as the language:
        ' the stored language goes into ComboBox1 first, so it is kept.
        If My.Settings.anderesprache = True Then ComboBox1.Text = My.Settings.sprache : CheckBox4.Checked = True
        Me.BackColor = My.Settings.farbe1

        'hinweistexte
        Label1.Text = "Wagenliste"
        ' Captions for the two middle lists come from fields on Form1, so they follow whatever
        ' names the main window holds.
        Label2.Text = Form1.nameliste1
        Label3.Text = Form1.nameliste2
        Label4.Text = "Postenliste"

        Label5.Text = "Störungen"
        Label6.Text = "Datenbank"
        Label7.Text = "Wartung"

        ' Each box shows the fingerprint string that laden or Button2 last saved, in the same
        ' order as Label1 to Label7.
        TextBox1.Text = My.Settings.hashwertlistewagen
        TextBox2.Text = My.Settings.hashwertlisteprodukt
        TextBox3.Text = My.Settings.hashwertliste2
        TextBox4.Text = My.Settings.hashwertlisteposten
        TextBox5.Text = My.Settings.hashwertstörungen
        TextBox6.Text = My.Settings.hashwertdatenbank
        TextBox7.Text = My.Settings.hashwertlistewartung
        ' PictureBox1 to 7 mark a fingerprinted file or folder, and 8 to 14 mark a missing one.
        ' laden only ever shows them, so each load starts with all fourteen hidden.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False
        PictureBox13.Visible = False
        PictureBox14.Visible = False
        ' CheckBox2's handler writes this back to Form1.TopMost, so the two stay in step.
        CheckBox2.Checked = Form1.TopMost
        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\sprachen") = True Then
            Dim dir As New DirectoryInfo(My.Application.Info.DirectoryPath & "\sprachen")
            Dim arr() As FileInfo = dir.GetFiles() 'alle datein in eingelesen

            For Each fi As FileInfo In arr
                ' Each file name in the folder becomes a language entry with ".txt" removed, so
                ' "englischdefault.txt" lists as "englischdefault". Replace removes every
                ' occurrence of ".txt" in the name, not just a trailing one.
                ComboBox1.Items.Add(fi.Name.Replace(".txt", ""))
            Next
        Else
            ComboBox1.Text = "keine Sprachen gefunden"
        End If
        ' An empty stored language defaults to "deutsch" in memory. It is saved only when a later
        ' handler calls Save.
        If My.Settings.sprache = "" Then My.Settings.sprache = "deutsch"
        Label13.Text = My.Settings.sprache
        ' Overwrites the "keine Sprachen gefunden" text set above, so the box always ends up
        ' showing the stored language.
        ComboBox1.Text = My.Settings.sprache
        ' Runs after ComboBox1.Text is set, so CheckBox4's handler, if it fires, saves the
        ' language now shown rather than an empty one. The two enabling lines below only ever turn
        ' the controls on.
        CheckBox4.Checked = My.Settings.anderesprache
        If CheckBox4.Checked = True Then Label13.Enabled = True
        If CheckBox4.Checked = True Then ComboBox1.Enabled = True



        CheckBox5.Checked = My.Settings.logan

        TextBox8.Text = My.Settings.breite
        TextBox9.Text = My.Settings.höhe
        CheckBox6.Checked = My.Settings.status
        CheckBox7.Checked = My.Settings.autotagesauswahl

        GroupBox16.Enabled = My.Settings.betafunktionen
        CheckBox24.Checked = My.Settings.fehlermeldungenanzeigen
        ' AccessDatenbanken is Boolean, so exactly one of RadioButton8 and RadioButton9 ends up
        ' checked.
        If My.Settings.AccessDatenbanken = False Then
            RadioButton8.Checked = True
        End If
        If My.Settings.AccessDatenbanken = True Then
            RadioButton9.Checked = True
        End If

        If Bsperren = True Then
            sperren()
        End If
    End Sub
    ''' <summary>
    ''' For each yearly file, the fingerprint joins LastAccessTime.Ticks and Length as text, then
    ''' stores String.GetHashCode of that text as decimal text. For example, ticks
    ''' 638000000000000000 and length 1234 give "6380000000000000001234", whose hash code, for
    ''' instance -1043567890, is saved as "-1043567890". The folders use ticks alone, without a
    ''' size. Any change in access time or size therefore gives a different stored string.
    ''' </summary>
    Sub laden()

        Dim hashwert As String
        Dim datadateigröße As String
        Dim zugriffsticks As String

        Dim hashwert2 As String
        Dim datadateigröße2 As String
        Dim zugriffsticks2 As String

        Dim hashwert3 As String
        Dim datadateigröße3 As String
        Dim zugriffsticks3 As String

        Dim hashwert4 As String
        Dim datadateigröße4 As String
        Dim zugriffsticks4 As String

        Dim hashwert5 As String
        Dim datadateigröße5 As String
        Dim zugriffsticks5 As String
        '######################
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwagenliste & Date.Today.Year.ToString & ".txt") Then
            zugriffsticks = My.Computer.FileSystem.GetFileInfo(Form1.dateipfadwagenliste & Date.Today.Year.ToString & ".txt").LastAccessTime.Ticks
            datadateigröße = My.Computer.FileSystem.GetFileInfo(Form1.dateipfadwagenliste & Date.Today.Year.ToString & ".txt").Length
            ' The Long ticks and the length become strings through implicit conversion. The
            ' Integer hash code is then stored back into the same String variable as decimal text.
            hashwert = zugriffsticks & datadateigröße
            hashwert = hashwert.GetHashCode
            My.Settings.hashwertlistewagen = hashwert.ToString
            PictureBox1.Visible = True
        Else
            PictureBox8.Visible = True
        End If
        '########################
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste1\" & Date.Today.Year.ToString & ".txt") Then
            zugriffsticks2 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste1\" & Date.Today.Year.ToString & ".txt").LastAccessTime.Ticks
            datadateigröße2 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste1\" & Date.Today.Year.ToString & ".txt").Length
            hashwert2 = zugriffsticks2 & datadateigröße2
            hashwert2 = hashwert2.GetHashCode
            My.Settings.hashwertlisteprodukt = hashwert2.ToString
            PictureBox2.Visible = True
        Else
            PictureBox9.Visible = True
        End If
        '########################
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\liste2\" & Date.Today.Year.ToString & ".txt") Then
            zugriffsticks3 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste2\" & Date.Today.Year.ToString & ".txt").LastAccessTime.Ticks
            datadateigröße3 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\liste2\" & Date.Today.Year.ToString & ".txt").Length
            hashwert3 = zugriffsticks3 & datadateigröße3
            hashwert3 = hashwert3.GetHashCode
            My.Settings.hashwertliste2 = hashwert3.ToString
            PictureBox3.Visible = True
        Else
            PictureBox10.Visible = True
        End If
        '########################
        If My.Computer.FileSystem.FileExists(Form1.dateipfadposten & Date.Today.Year.ToString & ".txt") Then
            zugriffsticks4 = My.Computer.FileSystem.GetFileInfo(Form1.dateipfadposten & Date.Today.Year.ToString & ".txt").LastAccessTime.Ticks
            datadateigröße4 = My.Computer.FileSystem.GetFileInfo(Form1.dateipfadposten & Date.Today.Year.ToString & ".txt").Length
            hashwert4 = zugriffsticks4 & datadateigröße4
            hashwert4 = hashwert4.GetHashCode
            My.Settings.hashwertlisteposten = hashwert4.ToString
            PictureBox4.Visible = True
        Else
            PictureBox11.Visible = True
        End If
        '######################
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\stoerungen\" & Date.Today.Year.ToString & ".txt") Then
            zugriffsticks5 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\stoerungen\" & Date.Today.Year.ToString & ".txt").LastAccessTime.Ticks
            datadateigröße5 = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\stoerungen\" & Date.Today.Year.ToString & ".txt").Length
            hashwert5 = zugriffsticks5 & datadateigröße5
            hashwert5 = hashwert5.GetHashCode
            My.Settings.hashwertstörungen = hashwert5.ToString
            PictureBox5.Visible = True
        Else
            PictureBox12.Visible = True
        End If
        ' ordner testen
        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\" & "wartungsdaten") = True Then
            Dim ordnerhash As String
            Dim ordnerticks As String
            ordnerticks = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\wartungsdaten").LastAccessTime.Ticks
            ordnerhash = ordnerticks.GetHashCode
            My.Settings.hashwertlistewartung = ordnerhash
            PictureBox6.Visible = True
        Else
            PictureBox13.Visible = True
        End If

        ' ordner testen
        If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\datenbank") = True Then
            Dim ordnerhash As String
            Dim ordnerticks As String

            ordnerticks = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\datenbank").LastAccessTime.Ticks
            ordnerhash = ordnerticks.GetHashCode
            My.Settings.hashwertdatenbank = ordnerhash
            ' A fresh database fingerprint also clears the manipulated flag, so the new state
            ' counts as the accepted one.
            My.Settings.datenbankmanipuliert = False
            PictureBox7.Visible = True
        Else
            PictureBox14.Visible = True
        End If
        ' Saved once after all seven checks, so fingerprints for items found missing keep their
        ' earlier stored values.
        My.Settings.Save()
        Label8.Visible = True
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        laden()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.manipulationprüfen = CheckBox1.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Refreshes only the database folder fingerprint, computed the same way as in laden, and
    ''' clears the manipulated flag. Unlike laden, it does not check whether the folder exists
    ''' first. Label11 confirms the save.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Dim hashcode As String
        Dim ordnerticks As String

        Dim ordner As DirectoryInfo
        ordner = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath & "\datenbank")
        ordnerticks = ordner.LastAccessTime.Ticks
        hashcode = ordnerticks.GetHashCode()


        My.Settings.datenbankmanipuliert = False
        My.Settings.hashwertdatenbank = hashcode
        My.Settings.Save()
        Label11.Visible = True
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Form1.TopMost = CheckBox2.Checked
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        ' Pins the main window's maximum size to its current width and its height plus 40,
        ' measured at the moment of switching.
        If RadioButton1.Checked Then Form1.MaximumSize = New Size(Form1.Width, Form1.Height + 40)
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        If RadioButton2.Checked Then Form1.MaximumSize = New Size(Form1.Width, Form1.Height + 40)
    End Sub


    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        If RadioButton3.Checked Then Form1.MaximumSize = New Size(Form1.Width, Form1.Height + 40)
    End Sub


    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.None
    End Sub


    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        If RadioButton1.Checked Then Form1.MaximumSize = New Size(Form1.Width, Form1.Height + 40)
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then Form1.FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ' Nothing in Load or init sets CheckBox3 from Form1, so it starts in its designer state.
        Form1.ControlBox = CheckBox3.Checked
    End Sub

    ''' <summary>
    ''' Saves the chosen language together with the current CheckBox4 state, so both settings always
    ''' change as a pair.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        My.Settings.sprache = ComboBox1.Text
        My.Settings.anderesprache = CheckBox4.Checked
        My.Settings.Save()
        Label13.Text = My.Settings.sprache
    End Sub

    ''' <summary>
    ''' Also stores ComboBox1.Text as the language. Unchecking saves the flag but leaves Label13 and
    ''' ComboBox1 enabled.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        My.Settings.anderesprache = CheckBox4.Checked
        My.Settings.sprache = ComboBox1.Text
        My.Settings.Save()
        If CheckBox4.Checked = True Then Label13.Enabled = True
        If CheckBox4.Checked = True Then ComboBox1.Enabled = True

    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        My.Settings.logan = CheckBox5.Checked
        My.Settings.Save()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only the two default language names are handled. Any other selection makes this button
        ' do nothing.
        If ComboBox1.Text = "deutschdefault" Then
            Dim sprachpaket As String
            sprachpaket = ""
            ' On a read error the stored text stays unchanged and the error is shown.
            Try
                Dim objReader As StreamReader
                ' Encoding.Default reads the file with the system's ANSI code page, so the file
                ' must be saved in that encoding for umlauts to come through.
                objReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\sprachen\" & "deutschdefault.txt", System.Text.Encoding.Default)
                sprachpaket = objReader.ReadToEnd
                objReader.Close()
                My.Settings.beschriftungdeutsch = sprachpaket
                My.Settings.Save()
                MsgBox("Sprachpaket (Deutsch) geladen.")
                ' Shows the whole loaded text as a check. The English branch below shows only the
                ' confirmation.
                MsgBox(My.Settings.beschriftungdeutsch)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
        If ComboBox1.Text = "englischdefault" Then
            Dim sprachpaket As String
            sprachpaket = ""
            Try
                Dim objReader As StreamReader
                objReader = My.Computer.FileSystem.OpenTextFileReader(My.Application.Info.DirectoryPath & "\sprachen\" & "englischdefault.txt", System.Text.Encoding.Default)
                sprachpaket = objReader.ReadToEnd
                objReader.Close()
                ' Stored in its own setting, apart from the German text, so loading one pack
                ' leaves the other unchanged.
                My.Settings.beschriftungenglisch = sprachpaket
                My.Settings.Save()
                MsgBox("Sprachpaket (englisch) geladen.")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If


    End Sub

End Class
