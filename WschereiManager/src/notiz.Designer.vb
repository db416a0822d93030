<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class notiz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(notiz))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.speichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchriftÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CooperBlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreestyleScryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GigiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarletToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PapyrusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimHeiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Lucida Handwriting", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 25)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(331, 255)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.speichern, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(351, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'speichern
        '
        Me.speichern.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernToolStripMenuItem, Me.SchriftÄndernToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.speichern.Name = "speichern"
        Me.speichern.Size = New System.Drawing.Size(45, 20)
        Me.speichern.Text = "Menü"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SpeichernToolStripMenuItem.Text = "speichern"
        '
        'SchriftÄndernToolStripMenuItem
        '
        Me.SchriftÄndernToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.CooperBlackToolStripMenuItem, Me.FreestyleScryptToolStripMenuItem, Me.GigiToolStripMenuItem, Me.MarletToolStripMenuItem, Me.PapyrusToolStripMenuItem, Me.SimHeiToolStripMenuItem})
        Me.SchriftÄndernToolStripMenuItem.Name = "SchriftÄndernToolStripMenuItem"
        Me.SchriftÄndernToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SchriftÄndernToolStripMenuItem.Text = "Schrift ändern"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem2.Text = "Arial"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem1.Text = "Lucida"
        '
        'CooperBlackToolStripMenuItem
        '
        Me.CooperBlackToolStripMenuItem.Name = "CooperBlackToolStripMenuItem"
        Me.CooperBlackToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CooperBlackToolStripMenuItem.Text = "Cooper Black"
        '
        'FreestyleScryptToolStripMenuItem
        '
        Me.FreestyleScryptToolStripMenuItem.Name = "FreestyleScryptToolStripMenuItem"
        Me.FreestyleScryptToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.FreestyleScryptToolStripMenuItem.Text = "Freestyle Scrypt"
        '
        'GigiToolStripMenuItem
        '
        Me.GigiToolStripMenuItem.Name = "GigiToolStripMenuItem"
        Me.GigiToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.GigiToolStripMenuItem.Text = "Gigi"
        '
        'MarletToolStripMenuItem
        '
        Me.MarletToolStripMenuItem.Name = "MarletToolStripMenuItem"
        Me.MarletToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MarletToolStripMenuItem.Text = "Marlet"
        '
        'PapyrusToolStripMenuItem
        '
        Me.PapyrusToolStripMenuItem.Name = "PapyrusToolStripMenuItem"
        Me.PapyrusToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PapyrusToolStripMenuItem.Text = "Papyrus"
        '
        'SimHeiToolStripMenuItem
        '
        Me.SimHeiToolStripMenuItem.Name = "SimHeiToolStripMenuItem"
        Me.SimHeiToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.SimHeiToolStripMenuItem.Text = "Sim Hei"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BeendenToolStripMenuItem.Text = "beenden+speichern"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(40, 20)
        Me.ToolStripMenuItem3.Text = "Hilfe"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(231, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Im Vordergrund holen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(151, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Im Hintegrund"
        '
        'notiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(351, 284)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(359, 318)
        Me.MinimumSize = New System.Drawing.Size(359, 318)
        Me.Name = "notiz"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Notiz"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents speichern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchriftÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CooperBlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreestyleScryptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GigiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarletToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PapyrusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimHeiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
