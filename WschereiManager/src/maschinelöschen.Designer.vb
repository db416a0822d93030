<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class maschinelöschen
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
        Me.ListBoxMaschine = New System.Windows.Forms.ListBox()
        Me.ButtonLöschen = New System.Windows.Forms.Button()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welche Maschine löschen?"
        '
        'ListBoxMaschine
        '
        Me.ListBoxMaschine.FormattingEnabled = True
        Me.ListBoxMaschine.Location = New System.Drawing.Point(12, 32)
        Me.ListBoxMaschine.Name = "ListBoxMaschine"
        Me.ListBoxMaschine.Size = New System.Drawing.Size(260, 160)
        Me.ListBoxMaschine.TabIndex = 1
        '
        'ButtonLöschen
        '
        Me.ButtonLöschen.Location = New System.Drawing.Point(12, 202)
        Me.ButtonLöschen.Name = "ButtonLöschen"
        Me.ButtonLöschen.Size = New System.Drawing.Size(90, 23)
        Me.ButtonLöschen.TabIndex = 2
        Me.ButtonLöschen.Text = "löschen"
        Me.ButtonLöschen.UseVisualStyleBackColor = True
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(197, 202)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 3
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'maschinelöschen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 237)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.ButtonLöschen)
        Me.Controls.Add(Me.ListBoxMaschine)
        Me.Controls.Add(Me.Label1)
        Me.Name = "maschinelöschen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maschine löschen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBoxMaschine As System.Windows.Forms.ListBox
    Friend WithEvents ButtonLöschen As System.Windows.Forms.Button
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
