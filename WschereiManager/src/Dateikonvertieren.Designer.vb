<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dateikonvertieren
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxQuelle = New System.Windows.Forms.TextBox()
        Me.ButtonQuelle = New System.Windows.Forms.Button()
        Me.RadioButtonPosten = New System.Windows.Forms.RadioButton()
        Me.RadioButtonStörungen = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxZiel = New System.Windows.Forms.TextBox()
        Me.ButtonZiel = New System.Windows.Forms.Button()
        Me.ButtonKonvertieren = New System.Windows.Forms.Button()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Exportdatei der Maschine:"
        '
        'TextBoxQuelle
        '
        Me.TextBoxQuelle.Location = New System.Drawing.Point(12, 33)
        Me.TextBoxQuelle.Name = "TextBoxQuelle"
        Me.TextBoxQuelle.Size = New System.Drawing.Size(400, 20)
        Me.TextBoxQuelle.TabIndex = 1
        '
        'ButtonQuelle
        '
        Me.ButtonQuelle.Location = New System.Drawing.Point(418, 31)
        Me.ButtonQuelle.Name = "ButtonQuelle"
        Me.ButtonQuelle.Size = New System.Drawing.Size(30, 23)
        Me.ButtonQuelle.TabIndex = 2
        Me.ButtonQuelle.Text = "..."
        Me.ButtonQuelle.UseVisualStyleBackColor = True
        '
        'RadioButtonPosten
        '
        Me.RadioButtonPosten.AutoSize = True
        Me.RadioButtonPosten.Checked = True
        Me.RadioButtonPosten.TabStop = True
        Me.RadioButtonPosten.Location = New System.Drawing.Point(12, 64)
        Me.RadioButtonPosten.Name = "RadioButtonPosten"
        Me.RadioButtonPosten.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonPosten.TabIndex = 3
        Me.RadioButtonPosten.Text = "Postendatei"
        Me.RadioButtonPosten.UseVisualStyleBackColor = True
        '
        'RadioButtonStörungen
        '
        Me.RadioButtonStörungen.AutoSize = True
        Me.RadioButtonStörungen.Location = New System.Drawing.Point(140, 64)
        Me.RadioButtonStörungen.Name = "RadioButtonStörungen"
        Me.RadioButtonStörungen.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonStörungen.TabIndex = 4
        Me.RadioButtonStörungen.Text = "Störungsdatei"
        Me.RadioButtonStörungen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(250, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Zieldatei (die Zeilen werden angehängt):"
        '
        'TextBoxZiel
        '
        Me.TextBoxZiel.Location = New System.Drawing.Point(12, 110)
        Me.TextBoxZiel.Name = "TextBoxZiel"
        Me.TextBoxZiel.Size = New System.Drawing.Size(400, 20)
        Me.TextBoxZiel.TabIndex = 6
        '
        'ButtonZiel
        '
        Me.ButtonZiel.Location = New System.Drawing.Point(418, 108)
        Me.ButtonZiel.Name = "ButtonZiel"
        Me.ButtonZiel.Size = New System.Drawing.Size(30, 23)
        Me.ButtonZiel.TabIndex = 7
        Me.ButtonZiel.Text = "..."
        Me.ButtonZiel.UseVisualStyleBackColor = True
        '
        'ButtonKonvertieren
        '
        Me.ButtonKonvertieren.Location = New System.Drawing.Point(12, 145)
        Me.ButtonKonvertieren.Name = "ButtonKonvertieren"
        Me.ButtonKonvertieren.Size = New System.Drawing.Size(90, 23)
        Me.ButtonKonvertieren.TabIndex = 8
        Me.ButtonKonvertieren.Text = "konvertieren"
        Me.ButtonKonvertieren.UseVisualStyleBackColor = True
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(373, 145)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 9
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'Dateikonvertieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 180)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.ButtonKonvertieren)
        Me.Controls.Add(Me.ButtonZiel)
        Me.Controls.Add(Me.TextBoxZiel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadioButtonStörungen)
        Me.Controls.Add(Me.RadioButtonPosten)
        Me.Controls.Add(Me.ButtonQuelle)
        Me.Controls.Add(Me.TextBoxQuelle)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Dateikonvertieren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datei konvertieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxQuelle As System.Windows.Forms.TextBox
    Friend WithEvents ButtonQuelle As System.Windows.Forms.Button
    Friend WithEvents RadioButtonPosten As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonStörungen As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZiel As System.Windows.Forms.TextBox
    Friend WithEvents ButtonZiel As System.Windows.Forms.Button
    Friend WithEvents ButtonKonvertieren As System.Windows.Forms.Button
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
