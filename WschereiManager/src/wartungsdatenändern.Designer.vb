<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wartungsdatenändern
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBoxMaschine = New System.Windows.Forms.ListBox()
        Me.Labelmaschinen = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Labelmaschinen)
        Me.GroupBox1.Controls.Add(Me.ListBoxMaschine)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(390, 97)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auswahl Maschine"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(238, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'ListBoxMaschine
        '
        Me.ListBoxMaschine.FormattingEnabled = True
        Me.ListBoxMaschine.Location = New System.Drawing.Point(6, 19)
        Me.ListBoxMaschine.Name = "ListBoxMaschine"
        Me.ListBoxMaschine.Size = New System.Drawing.Size(199, 56)
        Me.ListBoxMaschine.TabIndex = 1
        '
        'Labelmaschinen
        '
        Me.Labelmaschinen.AutoSize = True
        Me.Labelmaschinen.Location = New System.Drawing.Point(6, 78)
        Me.Labelmaschinen.Name = "Labelmaschinen"
        Me.Labelmaschinen.Size = New System.Drawing.Size(39, 13)
        Me.Labelmaschinen.TabIndex = 2
        Me.Labelmaschinen.Text = "Label1"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(284, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'wartungsdatenändern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 516)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "wartungsdatenändern"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "wartungsdatenändern"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBoxMaschine As System.Windows.Forms.ListBox
    Friend WithEvents Labelmaschinen As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
