<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeProgrammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeAnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeHashwerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeDatenbankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeKonfigInExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeProgrammToolStripMenuItem, Me.HilfeAnsichtToolStripMenuItem, Me.HilfeHashwerteToolStripMenuItem, Me.HilfeWindowsToolStripMenuItem, Me.HilfeDatenbankToolStripMenuItem, Me.HilfeKonfigInExportToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'HilfeProgrammToolStripMenuItem
        '
        Me.HilfeProgrammToolStripMenuItem.Name = "HilfeProgrammToolStripMenuItem"
        Me.HilfeProgrammToolStripMenuItem.Text = "Programm"
        '
        'HilfeAnsichtToolStripMenuItem
        '
        Me.HilfeAnsichtToolStripMenuItem.Name = "HilfeAnsichtToolStripMenuItem"
        Me.HilfeAnsichtToolStripMenuItem.Text = "Ansicht"
        '
        'HilfeHashwerteToolStripMenuItem
        '
        Me.HilfeHashwerteToolStripMenuItem.Name = "HilfeHashwerteToolStripMenuItem"
        Me.HilfeHashwerteToolStripMenuItem.Text = "Hashwerte"
        '
        'HilfeWindowsToolStripMenuItem
        '
        Me.HilfeWindowsToolStripMenuItem.Name = "HilfeWindowsToolStripMenuItem"
        Me.HilfeWindowsToolStripMenuItem.Text = "Windows-Explorer"
        '
        'HilfeDatenbankToolStripMenuItem
        '
        Me.HilfeDatenbankToolStripMenuItem.Name = "HilfeDatenbankToolStripMenuItem"
        Me.HilfeDatenbankToolStripMenuItem.Text = "Datenbank"
        '
        'HilfeKonfigInExportToolStripMenuItem
        '
        Me.HilfeKonfigInExportToolStripMenuItem.Name = "HilfeKonfigInExportToolStripMenuItem"
        Me.HilfeKonfigInExportToolStripMenuItem.Text = "Einstellungen im-/exportieren"
        '
        'TabPage
        '
        Me.TabPage.Controls.Add(Me.TabPage1)
        Me.TabPage.Controls.Add(Me.TabPage2)
        Me.TabPage.Controls.Add(Me.TabPage3)
        Me.TabPage.Controls.Add(Me.TabPage4)
        Me.TabPage.Controls.Add(Me.TabPage5)
        Me.TabPage.Controls.Add(Me.TabPage6)
        Me.TabPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPage.Name = "TabPage"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CheckBox25)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.CheckBox6)
        Me.TabPage1.Controls.Add(Me.CheckBox3)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Ansicht"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.CheckBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Sicherheit"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Sprache"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.LinkLabel1)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox16)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Programm"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox15)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Im-/Export"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.CheckBox24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Fehlermeldungen"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Controls.Add(Me.RadioButton4)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 195)
        Me.GroupBox3.Text = "Rahmen des Hauptfensters"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "3D-Rahmen, feste Größe"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 44)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "Dialograhmen, feste Größe"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 68)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Text = "Einfacher Rahmen, feste Größe"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(10, 92)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Text = "Werkzeugfenster, feste Größe"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(10, 116)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Text = "Ohne Rahmen"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(10, 140)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Text = "Rahmen, Größe veränderbar"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(10, 164)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Text = "Werkzeugfenster, Größe veränderbar"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(258, 10)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Text = "Hauptfenster immer im Vordergrund"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(258, 33)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Text = "Hauptfenster mit Schließen-Knopf"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(258, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Text = "Statusleiste anzeigen"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(258, 90)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Breite / Höhe:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(343, 87)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(55, 20)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(403, 87)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(55, 20)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(258, 115)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(270, 25)
        Me.Button7.Text = "Statusleiste und Fenstergröße übernehmen"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(258, 155)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(270, 25)
        Me.Button4.Text = "Hintergrundfarbe wählen"
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(258, 185)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Text = "statt dessen Standardfarbe wiederherstellen"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.PictureBox14)
        Me.GroupBox1.Controls.Add(Me.PictureBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBox13)
        Me.GroupBox1.Controls.Add(Me.PictureBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.PictureBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PictureBox10)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox9)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PictureBox8)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 258)
        Me.GroupBox1.Text = "Fingerabdrücke der Dateien (Hashwerte)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 23)
        Me.Label1.Name = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(85, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.check
        Me.PictureBox1.Location = New System.Drawing.Point(242, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.alert
        Me.PictureBox8.Location = New System.Drawing.Point(262, 22)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 49)
        Me.Label2.Name = "Label2"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(85, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.check
        Me.PictureBox2.Location = New System.Drawing.Point(242, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.alert
        Me.PictureBox9.Location = New System.Drawing.Point(262, 48)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 75)
        Me.Label3.Name = "Label3"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(85, 72)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.check
        Me.PictureBox3.Location = New System.Drawing.Point(242, 74)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.alert
        Me.PictureBox10.Location = New System.Drawing.Point(262, 74)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 101)
        Me.Label4.Name = "Label4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(85, 98)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.check
        Me.PictureBox4.Location = New System.Drawing.Point(242, 100)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.alert
        Me.PictureBox11.Location = New System.Drawing.Point(262, 100)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 127)
        Me.Label5.Name = "Label5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(85, 124)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.check
        Me.PictureBox5.Location = New System.Drawing.Point(242, 126)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.alert
        Me.PictureBox12.Location = New System.Drawing.Point(262, 126)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 153)
        Me.Label6.Name = "Label6"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(85, 150)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.check
        Me.PictureBox6.Location = New System.Drawing.Point(242, 152)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.alert
        Me.PictureBox13.Location = New System.Drawing.Point(262, 152)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 179)
        Me.Label7.Name = "Label7"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(85, 176)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(150, 20)
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.check
        Me.PictureBox7.Location = New System.Drawing.Point(242, 178)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.alert
        Me.PictureBox14.Location = New System.Drawing.Point(262, 178)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(227, 25)
        Me.Button1.Text = "Fingerabdrücke neu berechnen"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Neu berechnet und gespeichert."
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(315, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Dateien auf Manipulation prüfen"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(315, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 80)
        Me.GroupBox2.Text = "Datenbank"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(190, 25)
        Me.Button2.Text = "Datenbankordner annehmen"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Datenbankordner angenommen."
        Me.Label11.Visible = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.CheckBox4)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(400, 115)
        Me.GroupBox7.Text = "Sprache"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Text = "Andere Sprache verwenden"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Aktuelle Sprache:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Enabled = False
        Me.Label13.Location = New System.Drawing.Point(110, 50)
        Me.Label13.Name = "Label13"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Location = New System.Drawing.Point(10, 77)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(220, 75)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(170, 25)
        Me.Button3.Text = "Sprachpaket importieren"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton9)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.CheckBox7)
        Me.GroupBox5.Controls.Add(Me.CheckBox10)
        Me.GroupBox5.Controls.Add(Me.CheckBox9)
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(260, 210)
        Me.GroupBox5.Text = "Programm"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Text = "Schnell beenden (ohne Nachfrage)"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(10, 44)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Text = "Browser-Funktion (Strg+I)"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(10, 68)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Text = "Beta-Funktionen freischalten"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Text = "Wagenliste: Tag automatisch wählen"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 116)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Text = "Logdatei führen"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 145)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Text = "Daten in Dateien"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(10, 169)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Text = "Daten in Access-Datenbank"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PictureBox15)
        Me.GroupBox16.Controls.Add(Me.Button9)
        Me.GroupBox16.Location = New System.Drawing.Point(275, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(250, 65)
        Me.GroupBox16.Text = "Beta-Funktionen"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(10, 20)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(190, 35)
        Me.Button9.Text = "ObriNix-Texteditor öffnen"
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Image = My.Resources.Resources.NOTEL
        Me.PictureBox15.Location = New System.Drawing.Point(205, 20)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(35, 35)
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Location = New System.Drawing.Point(275, 77)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(250, 55)
        Me.GroupBox14.Text = "Windows-Explorer"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(10, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 25)
        Me.Button5.Text = "Explorer starten"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(130, 20)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 25)
        Me.Button6.Text = "Explorer beenden"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(275, 140)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(250, 25)
        Me.Button8.Text = "Produkt aktivieren"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(275, 175)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "Hilfeportal im Internet"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Panel1)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Controls.Add(Me.PictureBox19)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.PictureBox16)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(520, 262)
        Me.GroupBox15.Text = "Einstellungen"
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(10, 18)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(32, 32)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(48, 27)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Einstellungen im-/exportieren"
        '
        'PictureBox19
        '
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Image = My.Resources.Resources.alert
        Me.PictureBox19.Location = New System.Drawing.Point(300, 18)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(32, 32)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(338, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Alle Einstellungen zurücksetzen"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.CheckBox23)
        Me.Panel1.Controls.Add(Me.CheckBox12)
        Me.Panel1.Controls.Add(Me.CheckBox22)
        Me.Panel1.Controls.Add(Me.CheckBox15)
        Me.Panel1.Controls.Add(Me.CheckBox20)
        Me.Panel1.Controls.Add(Me.CheckBox14)
        Me.Panel1.Controls.Add(Me.CheckBox19)
        Me.Panel1.Controls.Add(Me.CheckBox13)
        Me.Panel1.Controls.Add(Me.CheckBox18)
        Me.Panel1.Controls.Add(Me.CheckBox16)
        Me.Panel1.Controls.Add(Me.CheckBox17)
        Me.Panel1.Controls.Add(Me.CheckBox11)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.CheckBox21)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(10, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 200)
        Me.Panel1.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(0, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Schlüssel (100-999):"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(125, 2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(50, 20)
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(185, 3)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Text = "auch als Text speichern (exportEinstellungen.txt)"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(0, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(240, 25)
        Me.Button12.Text = "Einstellungen exportieren"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(250, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(240, 25)
        Me.Button13.Text = "Einstellungen importieren"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(0, 58)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Text = "Einstellungen"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(250, 58)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Text = "Einstellungen"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(0, 77)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Text = "Textservice"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(250, 77)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Text = "Textservice"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(0, 96)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Text = "Logdaten"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(250, 96)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Text = "Logdaten"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(0, 115)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Text = "Beschriftungen deutsch"
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(250, 115)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Text = "Beschriftungen deutsch"
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(0, 134)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Text = "Beschriftungen englisch"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(250, 134)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Text = "Beschriftungen englisch"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(0, 153)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Text = "Fehlermeldungen"
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(250, 153)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Text = "Fehlermeldungen"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(0, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Export fertig."
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(250, 172)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Import fertig."
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(340, 172)
        Me.Label23.Name = "Label23"
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Text = "Fehlermeldungen anzeigen"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(10, 40)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(220, 25)
        Me.Button11.Text = "Fehlermeldungen ansehen"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(10, 70)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(220, 25)
        Me.Button10.Text = "Alle Fehlermeldungen löschen"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(240, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Fehlermeldungen gelöscht."
        Me.Label15.Visible = False
        '
        'optionen
        '
        Me.ClientSize = New System.Drawing.Size(545, 320)
        Me.Controls.Add(Me.TabPage)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "optionen"
        Me.Text = "Optionen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeProgrammToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeAnsichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeHashwerteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
End Class
