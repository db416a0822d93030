<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Konfiguration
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPosten = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxStörungen = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxPostenExport = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxFehlerExport = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxWagenliste = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxWartungsdaten = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxTitel = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDownX = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownY = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxTopMost = New System.Windows.Forms.CheckBox()
        Me.CheckBoxControlBox = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCSV = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxJs = New System.Windows.Forms.TextBox()
        Me.CheckBoxJs = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDownJs = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxLog = New System.Windows.Forms.CheckBox()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.Labelgespeichert = New System.Windows.Forms.Label()
        Me.ButtonBackup = New System.Windows.Forms.Button()
        Me.ButtonZurück = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownJs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxPosten)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxStörungen)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxPostenExport)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBoxFehlerExport)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxWagenliste)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxWartungsdaten)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 190)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dateipfade"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Postenliste (Ordner):"
        '
        'TextBoxPosten
        '
        Me.TextBoxPosten.Location = New System.Drawing.Point(200, 22)
        Me.TextBoxPosten.Name = "TextBoxPosten"
        Me.TextBoxPosten.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxPosten.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Störmeldungen (Ordner):"
        '
        'TextBoxStörungen
        '
        Me.TextBoxStörungen.Location = New System.Drawing.Point(200, 49)
        Me.TextBoxStörungen.Name = "TextBoxStörungen"
        Me.TextBoxStörungen.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxStörungen.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Posten-Export der Maschine (Datei):"
        '
        'TextBoxPostenExport
        '
        Me.TextBoxPostenExport.Location = New System.Drawing.Point(200, 76)
        Me.TextBoxPostenExport.Name = "TextBoxPostenExport"
        Me.TextBoxPostenExport.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxPostenExport.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Störungs-Export der Maschine (Datei):"
        '
        'TextBoxFehlerExport
        '
        Me.TextBoxFehlerExport.Location = New System.Drawing.Point(200, 103)
        Me.TextBoxFehlerExport.Name = "TextBoxFehlerExport"
        Me.TextBoxFehlerExport.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxFehlerExport.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Wäschewagenliste (Ordner):"
        '
        'TextBoxWagenliste
        '
        Me.TextBoxWagenliste.Location = New System.Drawing.Point(200, 130)
        Me.TextBoxWagenliste.Name = "TextBoxWagenliste"
        Me.TextBoxWagenliste.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxWagenliste.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Wartungsdaten (Ordner):"
        '
        'TextBoxWartungsdaten
        '
        Me.TextBoxWartungsdaten.Location = New System.Drawing.Point(200, 157)
        Me.TextBoxWartungsdaten.Name = "TextBoxWartungsdaten"
        Me.TextBoxWartungsdaten.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxWartungsdaten.TabIndex = 11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBoxTitel)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownX)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownY)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTopMost)
        Me.GroupBox2.Controls.Add(Me.CheckBoxControlBox)
        Me.GroupBox2.Controls.Add(Me.CheckBoxCSV)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBoxJs)
        Me.GroupBox2.Controls.Add(Me.CheckBoxJs)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownJs)
        Me.GroupBox2.Controls.Add(Me.CheckBoxLog)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(560, 215)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Fenstertitel:"
        '
        'TextBoxTitel
        '
        Me.TextBoxTitel.Location = New System.Drawing.Point(200, 22)
        Me.TextBoxTitel.Name = "TextBoxTitel"
        Me.TextBoxTitel.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxTitel.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Fensterposition X / Y:"
        '
        'NumericUpDownX
        '
        Me.NumericUpDownX.Location = New System.Drawing.Point(200, 49)
        Me.NumericUpDownX.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownX.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.NumericUpDownX.Name = "NumericUpDownX"
        Me.NumericUpDownX.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownX.TabIndex = 3
        '
        'NumericUpDownY
        '
        Me.NumericUpDownY.Location = New System.Drawing.Point(280, 49)
        Me.NumericUpDownY.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownY.Minimum = New Decimal(New Integer() {10000, 0, 0, -2147483648})
        Me.NumericUpDownY.Name = "NumericUpDownY"
        Me.NumericUpDownY.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownY.TabIndex = 4
        '
        'CheckBoxTopMost
        '
        Me.CheckBoxTopMost.AutoSize = True
        Me.CheckBoxTopMost.Location = New System.Drawing.Point(9, 76)
        Me.CheckBoxTopMost.Name = "CheckBoxTopMost"
        Me.CheckBoxTopMost.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxTopMost.TabIndex = 5
        Me.CheckBoxTopMost.Text = "Fenster im Vordergrund"
        Me.CheckBoxTopMost.UseVisualStyleBackColor = True
        '
        'CheckBoxControlBox
        '
        Me.CheckBoxControlBox.AutoSize = True
        Me.CheckBoxControlBox.Location = New System.Drawing.Point(200, 76)
        Me.CheckBoxControlBox.Name = "CheckBoxControlBox"
        Me.CheckBoxControlBox.Size = New System.Drawing.Size(170, 17)
        Me.CheckBoxControlBox.TabIndex = 6
        Me.CheckBoxControlBox.Text = "Fensterknöpfe (ControlBox)"
        Me.CheckBoxControlBox.UseVisualStyleBackColor = True
        '
        'CheckBoxCSV
        '
        Me.CheckBoxCSV.AutoSize = True
        Me.CheckBoxCSV.Location = New System.Drawing.Point(9, 99)
        Me.CheckBoxCSV.Name = "CheckBoxCSV"
        Me.CheckBoxCSV.Size = New System.Drawing.Size(300, 17)
        Me.CheckBoxCSV.TabIndex = 7
        Me.CheckBoxCSV.Text = "Export der Maschine ist CSV (unverändert übernehmen)"
        Me.CheckBoxCSV.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Ordner der js-Datei:"
        '
        'TextBoxJs
        '
        Me.TextBoxJs.Location = New System.Drawing.Point(200, 124)
        Me.TextBoxJs.Name = "TextBoxJs"
        Me.TextBoxJs.Size = New System.Drawing.Size(350, 20)
        Me.TextBoxJs.TabIndex = 9
        '
        'CheckBoxJs
        '
        Me.CheckBoxJs.AutoSize = True
        Me.CheckBoxJs.Location = New System.Drawing.Point(9, 153)
        Me.CheckBoxJs.Name = "CheckBoxJs"
        Me.CheckBoxJs.Size = New System.Drawing.Size(160, 17)
        Me.CheckBoxJs.TabIndex = 10
        Me.CheckBoxJs.Text = "js-Datei regelmäßig erstellen"
        Me.CheckBoxJs.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(200, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Intervall (ms):"
        '
        'NumericUpDownJs
        '
        Me.NumericUpDownJs.Location = New System.Drawing.Point(280, 151)
        Me.NumericUpDownJs.Maximum = New Decimal(New Integer() {86400000, 0, 0, 0})
        Me.NumericUpDownJs.Name = "NumericUpDownJs"
        Me.NumericUpDownJs.Size = New System.Drawing.Size(90, 20)
        Me.NumericUpDownJs.TabIndex = 12
        '
        'CheckBoxLog
        '
        Me.CheckBoxLog.AutoSize = True
        Me.CheckBoxLog.Location = New System.Drawing.Point(9, 180)
        Me.CheckBoxLog.Name = "CheckBoxLog"
        Me.CheckBoxLog.Size = New System.Drawing.Size(190, 17)
        Me.CheckBoxLog.TabIndex = 13
        Me.CheckBoxLog.Text = "Logdatei regelmäßig schreiben"
        Me.CheckBoxLog.UseVisualStyleBackColor = True
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(12, 435)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(90, 23)
        Me.ButtonSpeichern.TabIndex = 2
        Me.ButtonSpeichern.Text = "speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'Labelgespeichert
        '
        Me.Labelgespeichert.AutoSize = True
        Me.Labelgespeichert.Location = New System.Drawing.Point(110, 440)
        Me.Labelgespeichert.Name = "Labelgespeichert"
        Me.Labelgespeichert.Size = New System.Drawing.Size(67, 13)
        Me.Labelgespeichert.TabIndex = 3
        Me.Labelgespeichert.Text = "gespeichert!"
        Me.Labelgespeichert.Visible = False
        '
        'ButtonBackup
        '
        Me.ButtonBackup.Location = New System.Drawing.Point(300, 435)
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.Size = New System.Drawing.Size(120, 23)
        Me.ButtonBackup.TabIndex = 4
        Me.ButtonBackup.Text = "Datensicherung ..."
        Me.ButtonBackup.UseVisualStyleBackColor = True
        '
        'ButtonZurück
        '
        Me.ButtonZurück.Location = New System.Drawing.Point(497, 435)
        Me.ButtonZurück.Name = "ButtonZurück"
        Me.ButtonZurück.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZurück.TabIndex = 5
        Me.ButtonZurück.Text = "zurück"
        Me.ButtonZurück.UseVisualStyleBackColor = True
        '
        'Konfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 470)
        Me.Controls.Add(Me.ButtonZurück)
        Me.Controls.Add(Me.ButtonBackup)
        Me.Controls.Add(Me.Labelgespeichert)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Konfiguration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Konfiguration"
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownJs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPosten As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStörungen As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPostenExport As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFehlerExport As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWagenliste As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWartungsdaten As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTitel As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownX As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownY As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxControlBox As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCSV As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxJs As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxJs As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownJs As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxLog As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents Labelgespeichert As System.Windows.Forms.Label
    Friend WithEvents ButtonBackup As System.Windows.Forms.Button
    Friend WithEvents ButtonZurück As System.Windows.Forms.Button
End Class
