<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Datenbank_einstellungen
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelFeld1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LabelFeld2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.LabelFeld3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.LabelFeld4 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.LabelFeld5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.LabelFeld6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.LabelFeld7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.LabelFeld8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.LabelFeld9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.LabelFeld10 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.LabelFeld11 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.Labelgespeichert = New System.Windows.Forms.Label()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Beschriftung der Datenbank-Felder:"
        '
        'LabelFeld1
        '
        Me.LabelFeld1.AutoSize = True
        Me.LabelFeld1.Location = New System.Drawing.Point(12, 40)
        Me.LabelFeld1.Name = "LabelFeld1"
        Me.LabelFeld1.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld1.TabIndex = 1
        Me.LabelFeld1.Text = "Feld 1:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(70, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(270, 20)
        Me.TextBox1.TabIndex = 2
        '
        'LabelFeld2
        '
        Me.LabelFeld2.AutoSize = True
        Me.LabelFeld2.Location = New System.Drawing.Point(12, 67)
        Me.LabelFeld2.Name = "LabelFeld2"
        Me.LabelFeld2.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld2.TabIndex = 3
        Me.LabelFeld2.Text = "Feld 2:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(70, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(270, 20)
        Me.TextBox2.TabIndex = 4
        '
        'LabelFeld3
        '
        Me.LabelFeld3.AutoSize = True
        Me.LabelFeld3.Location = New System.Drawing.Point(12, 94)
        Me.LabelFeld3.Name = "LabelFeld3"
        Me.LabelFeld3.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld3.TabIndex = 5
        Me.LabelFeld3.Text = "Feld 3:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(70, 91)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(270, 20)
        Me.TextBox3.TabIndex = 6
        '
        'LabelFeld4
        '
        Me.LabelFeld4.AutoSize = True
        Me.LabelFeld4.Location = New System.Drawing.Point(12, 121)
        Me.LabelFeld4.Name = "LabelFeld4"
        Me.LabelFeld4.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld4.TabIndex = 7
        Me.LabelFeld4.Text = "Feld 4:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(70, 118)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(270, 20)
        Me.TextBox4.TabIndex = 8
        '
        'LabelFeld5
        '
        Me.LabelFeld5.AutoSize = True
        Me.LabelFeld5.Location = New System.Drawing.Point(12, 148)
        Me.LabelFeld5.Name = "LabelFeld5"
        Me.LabelFeld5.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld5.TabIndex = 9
        Me.LabelFeld5.Text = "Feld 5:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(70, 145)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(270, 20)
        Me.TextBox5.TabIndex = 10
        '
        'LabelFeld6
        '
        Me.LabelFeld6.AutoSize = True
        Me.LabelFeld6.Location = New System.Drawing.Point(12, 175)
        Me.LabelFeld6.Name = "LabelFeld6"
        Me.LabelFeld6.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld6.TabIndex = 11
        Me.LabelFeld6.Text = "Feld 6:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(70, 172)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(270, 20)
        Me.TextBox6.TabIndex = 12
        '
        'LabelFeld7
        '
        Me.LabelFeld7.AutoSize = True
        Me.LabelFeld7.Location = New System.Drawing.Point(12, 202)
        Me.LabelFeld7.Name = "LabelFeld7"
        Me.LabelFeld7.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld7.TabIndex = 13
        Me.LabelFeld7.Text = "Feld 7:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(70, 199)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(270, 20)
        Me.TextBox7.TabIndex = 14
        '
        'LabelFeld8
        '
        Me.LabelFeld8.AutoSize = True
        Me.LabelFeld8.Location = New System.Drawing.Point(12, 229)
        Me.LabelFeld8.Name = "LabelFeld8"
        Me.LabelFeld8.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld8.TabIndex = 15
        Me.LabelFeld8.Text = "Feld 8:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(70, 226)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(270, 20)
        Me.TextBox8.TabIndex = 16
        '
        'LabelFeld9
        '
        Me.LabelFeld9.AutoSize = True
        Me.LabelFeld9.Location = New System.Drawing.Point(12, 256)
        Me.LabelFeld9.Name = "LabelFeld9"
        Me.LabelFeld9.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld9.TabIndex = 17
        Me.LabelFeld9.Text = "Feld 9:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(70, 253)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(270, 20)
        Me.TextBox9.TabIndex = 18
        '
        'LabelFeld10
        '
        Me.LabelFeld10.AutoSize = True
        Me.LabelFeld10.Location = New System.Drawing.Point(12, 283)
        Me.LabelFeld10.Name = "LabelFeld10"
        Me.LabelFeld10.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld10.TabIndex = 19
        Me.LabelFeld10.Text = "Feld 10:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(70, 280)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(270, 20)
        Me.TextBox10.TabIndex = 20
        '
        'LabelFeld11
        '
        Me.LabelFeld11.AutoSize = True
        Me.LabelFeld11.Location = New System.Drawing.Point(12, 310)
        Me.LabelFeld11.Name = "LabelFeld11"
        Me.LabelFeld11.Size = New System.Drawing.Size(40, 13)
        Me.LabelFeld11.TabIndex = 21
        Me.LabelFeld11.Text = "Feld 11:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(70, 307)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(270, 20)
        Me.TextBox11.TabIndex = 22
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(12, 342)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSpeichern.TabIndex = 23
        Me.ButtonSpeichern.Text = "speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'Labelgespeichert
        '
        Me.Labelgespeichert.AutoSize = True
        Me.Labelgespeichert.Location = New System.Drawing.Point(110, 347)
        Me.Labelgespeichert.Name = "Labelgespeichert"
        Me.Labelgespeichert.Size = New System.Drawing.Size(67, 13)
        Me.Labelgespeichert.TabIndex = 24
        Me.Labelgespeichert.Text = "gespeichert!"
        Me.Labelgespeichert.Visible = False
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(265, 342)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 25
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'Datenbank_einstellungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 377)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.Labelgespeichert)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.LabelFeld11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.LabelFeld10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.LabelFeld9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.LabelFeld8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.LabelFeld7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.LabelFeld6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.LabelFeld5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.LabelFeld4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.LabelFeld3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.LabelFeld2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.LabelFeld1)
        Me.Controls.Add(Me.Label12)
        Me.Name = "Datenbank_einstellungen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datenbank Einstellungen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelFeld1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelFeld11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents Labelgespeichert As System.Windows.Forms.Label
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
