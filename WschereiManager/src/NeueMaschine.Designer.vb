<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NeueMaschine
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
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxTitel1 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl1 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl2 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl3 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl4 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl5 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl6 = New System.Windows.Forms.TextBox()
        Me.TextBoxAuswahl7 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxTitel2 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit1 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit2 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit3 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit4 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit5 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit6 = New System.Windows.Forms.TextBox()
        Me.TextBoxNacharbeit7 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxTitel3 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe1 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe2 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe3 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe4 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe5 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe6 = New System.Windows.Forms.TextBox()
        Me.TextBoxListe7 = New System.Windows.Forms.TextBox()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Maschinenname:"
        '
        'TextBoxName
        '
        Me.TextBoxName.Location = New System.Drawing.Point(112, 12)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxName.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxTitel1)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl1)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl2)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl3)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl4)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl5)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl6)
        Me.GroupBox1.Controls.Add(Me.TextBoxAuswahl7)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 240)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gruppe 1 (Auswahlknöpfe)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Überschrift:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Beschriftungen:"
        '
        'TextBoxTitel1
        '
        Me.TextBoxTitel1.Location = New System.Drawing.Point(100, 19)
        Me.TextBoxTitel1.Name = "TextBoxTitel1"
        Me.TextBoxTitel1.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxTitel1.TabIndex = 2
        Me.TextBoxTitel1.Text = "Kategorie"
        '
        'TextBoxAuswahl1
        '
        Me.TextBoxAuswahl1.Location = New System.Drawing.Point(100, 46)
        Me.TextBoxAuswahl1.Name = "TextBoxAuswahl1"
        Me.TextBoxAuswahl1.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl1.TabIndex = 3
        Me.TextBoxAuswahl1.Text = "Wartung"
        '
        'TextBoxAuswahl2
        '
        Me.TextBoxAuswahl2.Location = New System.Drawing.Point(100, 72)
        Me.TextBoxAuswahl2.Name = "TextBoxAuswahl2"
        Me.TextBoxAuswahl2.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl2.TabIndex = 4
        Me.TextBoxAuswahl2.Text = "Reinigung"
        '
        'TextBoxAuswahl3
        '
        Me.TextBoxAuswahl3.Location = New System.Drawing.Point(100, 98)
        Me.TextBoxAuswahl3.Name = "TextBoxAuswahl3"
        Me.TextBoxAuswahl3.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl3.TabIndex = 5
        Me.TextBoxAuswahl3.Text = "Austausch (Gebrauchtes Teil)"
        '
        'TextBoxAuswahl4
        '
        Me.TextBoxAuswahl4.Location = New System.Drawing.Point(100, 124)
        Me.TextBoxAuswahl4.Name = "TextBoxAuswahl4"
        Me.TextBoxAuswahl4.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl4.TabIndex = 6
        Me.TextBoxAuswahl4.Text = "Austausch (Neues Teil)"
        '
        'TextBoxAuswahl5
        '
        Me.TextBoxAuswahl5.Location = New System.Drawing.Point(100, 150)
        Me.TextBoxAuswahl5.Name = "TextBoxAuswahl5"
        Me.TextBoxAuswahl5.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl5.TabIndex = 7
        Me.TextBoxAuswahl5.Text = "Reperatur"
        '
        'TextBoxAuswahl6
        '
        Me.TextBoxAuswahl6.Location = New System.Drawing.Point(100, 176)
        Me.TextBoxAuswahl6.Name = "TextBoxAuswahl6"
        Me.TextBoxAuswahl6.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl6.TabIndex = 8
        Me.TextBoxAuswahl6.Text = "Überprüfung"
        '
        'TextBoxAuswahl7
        '
        Me.TextBoxAuswahl7.Location = New System.Drawing.Point(100, 202)
        Me.TextBoxAuswahl7.Name = "TextBoxAuswahl7"
        Me.TextBoxAuswahl7.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxAuswahl7.TabIndex = 9
        Me.TextBoxAuswahl7.Text = "Inspektion"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBoxTitel2)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit1)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit2)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit3)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit4)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit5)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit6)
        Me.GroupBox2.Controls.Add(Me.TextBoxNacharbeit7)
        Me.GroupBox2.Location = New System.Drawing.Point(320, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 240)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gruppe 2 (Kontrollkästchen)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Überschrift:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Beschriftungen:"
        '
        'TextBoxTitel2
        '
        Me.TextBoxTitel2.Location = New System.Drawing.Point(100, 19)
        Me.TextBoxTitel2.Name = "TextBoxTitel2"
        Me.TextBoxTitel2.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxTitel2.TabIndex = 2
        Me.TextBoxTitel2.Text = "Feld 3"
        '
        'TextBoxNacharbeit1
        '
        Me.TextBoxNacharbeit1.Location = New System.Drawing.Point(100, 46)
        Me.TextBoxNacharbeit1.Name = "TextBoxNacharbeit1"
        Me.TextBoxNacharbeit1.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit1.TabIndex = 3
        Me.TextBoxNacharbeit1.Text = "Nacharbeiten ervorderlich"
        '
        'TextBoxNacharbeit2
        '
        Me.TextBoxNacharbeit2.Location = New System.Drawing.Point(100, 72)
        Me.TextBoxNacharbeit2.Name = "TextBoxNacharbeit2"
        Me.TextBoxNacharbeit2.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit2.TabIndex = 4
        Me.TextBoxNacharbeit2.Text = "CheckBox9"
        '
        'TextBoxNacharbeit3
        '
        Me.TextBoxNacharbeit3.Location = New System.Drawing.Point(100, 98)
        Me.TextBoxNacharbeit3.Name = "TextBoxNacharbeit3"
        Me.TextBoxNacharbeit3.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit3.TabIndex = 5
        Me.TextBoxNacharbeit3.Text = "CheckBox10"
        '
        'TextBoxNacharbeit4
        '
        Me.TextBoxNacharbeit4.Location = New System.Drawing.Point(100, 124)
        Me.TextBoxNacharbeit4.Name = "TextBoxNacharbeit4"
        Me.TextBoxNacharbeit4.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit4.TabIndex = 6
        Me.TextBoxNacharbeit4.Text = "CheckBox11"
        '
        'TextBoxNacharbeit5
        '
        Me.TextBoxNacharbeit5.Location = New System.Drawing.Point(100, 150)
        Me.TextBoxNacharbeit5.Name = "TextBoxNacharbeit5"
        Me.TextBoxNacharbeit5.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit5.TabIndex = 7
        Me.TextBoxNacharbeit5.Text = "CheckBox12"
        '
        'TextBoxNacharbeit6
        '
        Me.TextBoxNacharbeit6.Location = New System.Drawing.Point(100, 176)
        Me.TextBoxNacharbeit6.Name = "TextBoxNacharbeit6"
        Me.TextBoxNacharbeit6.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit6.TabIndex = 8
        Me.TextBoxNacharbeit6.Text = "CheckBox13"
        '
        'TextBoxNacharbeit7
        '
        Me.TextBoxNacharbeit7.Location = New System.Drawing.Point(100, 202)
        Me.TextBoxNacharbeit7.Name = "TextBoxNacharbeit7"
        Me.TextBoxNacharbeit7.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxNacharbeit7.TabIndex = 9
        Me.TextBoxNacharbeit7.Text = "CheckBox14"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBoxTitel3)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe1)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe2)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe3)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe4)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe5)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe6)
        Me.GroupBox3.Controls.Add(Me.TextBoxListe7)
        Me.GroupBox3.Location = New System.Drawing.Point(628, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 240)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gruppe 3 (Listen, Einträge mit . trennen)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Überschrift:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Auswahllisten:"
        '
        'TextBoxTitel3
        '
        Me.TextBoxTitel3.Location = New System.Drawing.Point(100, 19)
        Me.TextBoxTitel3.Name = "TextBoxTitel3"
        Me.TextBoxTitel3.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxTitel3.TabIndex = 2
        Me.TextBoxTitel3.Text = "Feld 2"
        '
        'TextBoxListe1
        '
        Me.TextBoxListe1.Location = New System.Drawing.Point(100, 46)
        Me.TextBoxListe1.Name = "TextBoxListe1"
        Me.TextBoxListe1.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe1.TabIndex = 3
        Me.TextBoxListe1.Text = ""
        '
        'TextBoxListe2
        '
        Me.TextBoxListe2.Location = New System.Drawing.Point(100, 72)
        Me.TextBoxListe2.Name = "TextBoxListe2"
        Me.TextBoxListe2.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe2.TabIndex = 4
        Me.TextBoxListe2.Text = ""
        '
        'TextBoxListe3
        '
        Me.TextBoxListe3.Location = New System.Drawing.Point(100, 98)
        Me.TextBoxListe3.Name = "TextBoxListe3"
        Me.TextBoxListe3.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe3.TabIndex = 5
        Me.TextBoxListe3.Text = ""
        '
        'TextBoxListe4
        '
        Me.TextBoxListe4.Location = New System.Drawing.Point(100, 124)
        Me.TextBoxListe4.Name = "TextBoxListe4"
        Me.TextBoxListe4.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe4.TabIndex = 6
        Me.TextBoxListe4.Text = ""
        '
        'TextBoxListe5
        '
        Me.TextBoxListe5.Location = New System.Drawing.Point(100, 150)
        Me.TextBoxListe5.Name = "TextBoxListe5"
        Me.TextBoxListe5.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe5.TabIndex = 7
        Me.TextBoxListe5.Text = ""
        '
        'TextBoxListe6
        '
        Me.TextBoxListe6.Location = New System.Drawing.Point(100, 176)
        Me.TextBoxListe6.Name = "TextBoxListe6"
        Me.TextBoxListe6.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe6.TabIndex = 8
        Me.TextBoxListe6.Text = ""
        '
        'TextBoxListe7
        '
        Me.TextBoxListe7.Location = New System.Drawing.Point(100, 202)
        Me.TextBoxListe7.Name = "TextBoxListe7"
        Me.TextBoxListe7.Size = New System.Drawing.Size(190, 20)
        Me.TextBoxListe7.TabIndex = 9
        Me.TextBoxListe7.Text = ""
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(12, 292)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSpeichern.TabIndex = 5
        Me.ButtonSpeichern.Text = "speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(853, 292)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 6
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'NeueMaschine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 327)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.Label1)
        Me.Name = "NeueMaschine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Neue Maschine"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitel1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAuswahl7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitel2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNacharbeit7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitel3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxListe7 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
