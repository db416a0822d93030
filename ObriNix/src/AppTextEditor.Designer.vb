<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AppTextEditor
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AppTextEditor))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsASCIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUnicodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUnicodeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUTF32ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUTF16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUTF8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsUnicodeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsASCIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ErsetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlteInhalteLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestVonSeite1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextVonSeite1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextVonSeite2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextVonSeite3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchriftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeiAllenSeitenÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NurBeiAktiviertenSeiteÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenüToolStripMenuItem, Me.EinstellungenToolStripMenuItem, Me.SchriftToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(392, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenüToolStripMenuItem
        '
        Me.MenüToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripSeparator1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.BeendenToolStripMenuItem})
        Me.MenüToolStripMenuItem.Name = "MenüToolStripMenuItem"
        Me.MenüToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.MenüToolStripMenuItem.Text = "Menü"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.AlsASCIToolStripMenuItem, Me.AlsUnicodeToolStripMenuItem, Me.AlsUnicodeToolStripMenuItem1, Me.AlsUTF32ToolStripMenuItem, Me.AlsUTF16ToolStripMenuItem, Me.AlsUTF8ToolStripMenuItem})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem7.Text = "Datei öffnen"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem8.Text = "Als Default (Standart)"
        '
        'AlsASCIToolStripMenuItem
        '
        Me.AlsASCIToolStripMenuItem.Name = "AlsASCIToolStripMenuItem"
        Me.AlsASCIToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsASCIToolStripMenuItem.Text = "Als ASCII"
        '
        'AlsUnicodeToolStripMenuItem
        '
        Me.AlsUnicodeToolStripMenuItem.Name = "AlsUnicodeToolStripMenuItem"
        Me.AlsUnicodeToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsUnicodeToolStripMenuItem.Text = "Als Unicode"
        '
        'AlsUnicodeToolStripMenuItem1
        '
        Me.AlsUnicodeToolStripMenuItem1.Name = "AlsUnicodeToolStripMenuItem1"
        Me.AlsUnicodeToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.AlsUnicodeToolStripMenuItem1.Text = "Als BigEndianUnicode"
        '
        'AlsUTF32ToolStripMenuItem
        '
        Me.AlsUTF32ToolStripMenuItem.Name = "AlsUTF32ToolStripMenuItem"
        Me.AlsUTF32ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsUTF32ToolStripMenuItem.Text = "Als UTF32"
        '
        'AlsUTF16ToolStripMenuItem
        '
        Me.AlsUTF16ToolStripMenuItem.Name = "AlsUTF16ToolStripMenuItem"
        Me.AlsUTF16ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsUTF16ToolStripMenuItem.Text = "Als UTF8"
        '
        'AlsUTF8ToolStripMenuItem
        '
        Me.AlsUTF8ToolStripMenuItem.Name = "AlsUTF8ToolStripMenuItem"
        Me.AlsUTF8ToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsUTF8ToolStripMenuItem.Text = "Als UTF7"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(169, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.AlsUnicodeToolStripMenuItem2, Me.AlsASCIIToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem2.Text = "speichern unter"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem9.Text = "Als Default (Standart)"
        '
        'AlsUnicodeToolStripMenuItem2
        '
        Me.AlsUnicodeToolStripMenuItem2.Name = "AlsUnicodeToolStripMenuItem2"
        Me.AlsUnicodeToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
        Me.AlsUnicodeToolStripMenuItem2.Text = "Als Unicode"
        '
        'AlsASCIIToolStripMenuItem
        '
        Me.AlsASCIIToolStripMenuItem.Name = "AlsASCIIToolStripMenuItem"
        Me.AlsASCIIToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.AlsASCIIToolStripMenuItem.Text = "Als ASCII"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem3.Text = "alle Seiten speichern"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem1.Text = "speichern"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(169, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.BeendenToolStripMenuItem.Text = "beenden"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripSeparator4, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripSeparator5, Me.ToolStripMenuItem11, Me.ToolStripSeparator7, Me.ToolStripMenuItem10, Me.ToolStripSeparator6, Me.AlteInhalteLadenToolStripMenuItem})
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripTextBox2, Me.ErsetzenToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem6.Text = "Text ersetzen"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 21)
        Me.ToolStripTextBox1.Text = "Wort das ersetzt werden soll"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(200, 21)
        Me.ToolStripTextBox2.Text = "Ersatz-Wort eingeben"
        '
        'ErsetzenToolStripMenuItem
        '
        Me.ErsetzenToolStripMenuItem.Name = "ErsetzenToolStripMenuItem"
        Me.ErsetzenToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ErsetzenToolStripMenuItem.Text = "ersetzen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem4.Text = "nur zwei Seiten/split"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem5.Text = "Split Aus"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem11.Text = "Einfügen"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(167, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem10.Text = "Farben"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(167, 6)
        '
        'AlteInhalteLadenToolStripMenuItem
        '
        Me.AlteInhalteLadenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleToolStripMenuItem, Me.TestVonSeite1ToolStripMenuItem, Me.TextVonSeite1ToolStripMenuItem, Me.TextVonSeite2ToolStripMenuItem, Me.TextVonSeite3ToolStripMenuItem})
        Me.AlteInhalteLadenToolStripMenuItem.Name = "AlteInhalteLadenToolStripMenuItem"
        Me.AlteInhalteLadenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AlteInhalteLadenToolStripMenuItem.Text = "Alte Inhalte laden"
        '
        'AlleToolStripMenuItem
        '
        Me.AlleToolStripMenuItem.Name = "AlleToolStripMenuItem"
        Me.AlleToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.AlleToolStripMenuItem.Text = "Alle"
        '
        'TestVonSeite1ToolStripMenuItem
        '
        Me.TestVonSeite1ToolStripMenuItem.Name = "TestVonSeite1ToolStripMenuItem"
        Me.TestVonSeite1ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TestVonSeite1ToolStripMenuItem.Text = "Text von Seite 0"
        '
        'TextVonSeite1ToolStripMenuItem
        '
        Me.TextVonSeite1ToolStripMenuItem.Name = "TextVonSeite1ToolStripMenuItem"
        Me.TextVonSeite1ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TextVonSeite1ToolStripMenuItem.Text = "Text von Seite 1"
        '
        'TextVonSeite2ToolStripMenuItem
        '
        Me.TextVonSeite2ToolStripMenuItem.Name = "TextVonSeite2ToolStripMenuItem"
        Me.TextVonSeite2ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TextVonSeite2ToolStripMenuItem.Text = "Text von Seite 2"
        '
        'TextVonSeite3ToolStripMenuItem
        '
        Me.TextVonSeite3ToolStripMenuItem.Name = "TextVonSeite3ToolStripMenuItem"
        Me.TextVonSeite3ToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TextVonSeite3ToolStripMenuItem.Text = "Text von Seite 3"
        '
        'SchriftToolStripMenuItem
        '
        Me.SchriftToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeiAllenSeitenÄndernToolStripMenuItem, Me.NurBeiAktiviertenSeiteÄndernToolStripMenuItem})
        Me.SchriftToolStripMenuItem.Name = "SchriftToolStripMenuItem"
        Me.SchriftToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.SchriftToolStripMenuItem.Text = "Schrift"
        '
        'BeiAllenSeitenÄndernToolStripMenuItem
        '
        Me.BeiAllenSeitenÄndernToolStripMenuItem.Name = "BeiAllenSeitenÄndernToolStripMenuItem"
        Me.BeiAllenSeitenÄndernToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BeiAllenSeitenÄndernToolStripMenuItem.Text = "bei allen Seiten ändern"
        '
        'NurBeiAktiviertenSeiteÄndernToolStripMenuItem
        '
        Me.NurBeiAktiviertenSeiteÄndernToolStripMenuItem.Name = "NurBeiAktiviertenSeiteÄndernToolStripMenuItem"
        Me.NurBeiAktiviertenSeiteÄndernToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.NurBeiAktiviertenSeiteÄndernToolStripMenuItem.Text = "nur bei Aktivierten Seite ändern"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 57)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(473, 300)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(465, 274)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(214, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Neue Seite"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(5, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 31)
        Me.Panel1.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(7, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Dateiname"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(182, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Gr"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Schriftart"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(295, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Seite löschen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.EnableAutoDragDrop = True
        Me.RichTextBox1.Location = New System.Drawing.Point(7, 57)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(380, 497)
        Me.RichTextBox1.TabIndex = 5
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        Me.RichTextBox1.WordWrap = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.EnableAutoDragDrop = True
        Me.RichTextBox2.Location = New System.Drawing.Point(393, 57)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(380, 497)
        Me.RichTextBox2.TabIndex = 6
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        Me.RichTextBox2.WordWrap = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(396, 25)
        Me.TrackBar1.Minimum = 2
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(119, 45)
        Me.TrackBar1.TabIndex = 7
        Me.TrackBar1.Value = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(222, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Seite gespeichert !"
        Me.Label4.Visible = False
        '
        'Timer1
        '
        '
        'AppTextEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 216)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "AppTextEditor"
        Me.Text = "Text Editor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SchriftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeiAllenSeitenÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NurBeiAktiviertenSeiteÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents AlteInhalteLadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestVonSeite1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextVonSeite1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextVonSeite2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextVonSeite3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ErsetzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AlsUnicodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsASCIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsUTF32ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsUnicodeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsUTF16ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsUTF8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsUnicodeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsASCIIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

End Class
