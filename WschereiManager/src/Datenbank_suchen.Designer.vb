<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Datenbank_suchen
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
        Me.ComboBoxFeld = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxText = New System.Windows.Forms.ComboBox()
        Me.ButtonSuchen = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListBoxID = New System.Windows.Forms.ListBox()
        Me.TextBoxErgebnis = New System.Windows.Forms.TextBox()
        Me.ButtonLink = New System.Windows.Forms.Button()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Feld:"
        '
        'ComboBoxFeld
        '
        Me.ComboBoxFeld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFeld.FormattingEnabled = True
        Me.ComboBoxFeld.Location = New System.Drawing.Point(100, 12)
        Me.ComboBoxFeld.Name = "ComboBoxFeld"
        Me.ComboBoxFeld.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxFeld.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Suchtext:"
        '
        'ComboBoxText
        '
        Me.ComboBoxText.FormattingEnabled = True
        Me.ComboBoxText.Location = New System.Drawing.Point(100, 39)
        Me.ComboBoxText.Name = "ComboBoxText"
        Me.ComboBoxText.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxText.TabIndex = 3
        '
        'ButtonSuchen
        '
        Me.ButtonSuchen.Location = New System.Drawing.Point(310, 38)
        Me.ButtonSuchen.Name = "ButtonSuchen"
        Me.ButtonSuchen.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSuchen.TabIndex = 4
        Me.ButtonSuchen.Text = "suchen"
        Me.ButtonSuchen.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "gefundene ID-Nummern:"
        '
        'ListBoxID
        '
        Me.ListBoxID.FormattingEnabled = True
        Me.ListBoxID.Location = New System.Drawing.Point(12, 90)
        Me.ListBoxID.Name = "ListBoxID"
        Me.ListBoxID.Size = New System.Drawing.Size(120, 264)
        Me.ListBoxID.TabIndex = 6
        '
        'TextBoxErgebnis
        '
        Me.TextBoxErgebnis.Multiline = True
        Me.TextBoxErgebnis.ReadOnly = True
        Me.TextBoxErgebnis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxErgebnis.Location = New System.Drawing.Point(140, 90)
        Me.TextBoxErgebnis.Name = "TextBoxErgebnis"
        Me.TextBoxErgebnis.Size = New System.Drawing.Size(368, 264)
        Me.TextBoxErgebnis.TabIndex = 7
        '
        'ButtonLink
        '
        Me.ButtonLink.Location = New System.Drawing.Point(12, 364)
        Me.ButtonLink.Name = "ButtonLink"
        Me.ButtonLink.Size = New System.Drawing.Size(120, 23)
        Me.ButtonLink.TabIndex = 8
        Me.ButtonLink.Text = "Link öffnen"
        Me.ButtonLink.UseVisualStyleBackColor = True
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(433, 364)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 9
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'Datenbank_suchen
        '
        Me.AcceptButton = Me.ButtonSuchen
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 399)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.ButtonLink)
        Me.Controls.Add(Me.TextBoxErgebnis)
        Me.Controls.Add(Me.ListBoxID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonSuchen)
        Me.Controls.Add(Me.ComboBoxText)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxFeld)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Datenbank_suchen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datenbank durchsuchen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFeld As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxText As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSuchen As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBoxID As System.Windows.Forms.ListBox
    Friend WithEvents TextBoxErgebnis As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLink As System.Windows.Forms.Button
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
