''' <summary>
''' Edits the config values no other window edits: lines 1 to 6 and the window, export, js and
''' log fields of line 7. The other comma fields of line 7 are kept as they are.
''' </summary>
Public Class Konfiguration

    Private Sub Konfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        Labelgespeichert.Visible = False
        TextBoxPosten.Text = Form1.dateipfadposten
        TextBoxStörungen.Text = Form1.dateipfadstoerungen
        TextBoxPostenExport.Text = Form1.dateipfadpostenpowertrans
        TextBoxFehlerExport.Text = Form1.dateipfadfehlerpowertrans
        TextBoxWagenliste.Text = Form1.dateipfadwagenliste
        TextBoxWartungsdaten.Text = Form1.dateipfadwartungsdaten
        Dim felder() As String = Form1.dateipfadinfomeldungen.Split(",")
        TextBoxTitel.Text = felder(0)
        NumericUpDownX.Value = felder(1)
        NumericUpDownY.Value = felder(2)
        CheckBoxTopMost.Checked = felder(3)
        CheckBoxControlBox.Checked = felder(4)
        CheckBoxCSV.Checked = felder(7)
        TextBoxJs.Text = felder(9)
        CheckBoxJs.Checked = felder(10)
        NumericUpDownJs.Value = felder(11)
        CheckBoxLog.Checked = felder(12)
    End Sub

    ''' <summary>
    ''' The folders of lines 1, 2, 5 and 6 get a closing '\', because the program appends file
    ''' names to them directly.
    ''' </summary>
    Private Function ordner(ByVal pfad As String) As String
        If pfad.EndsWith("\") Then Return pfad
        Return pfad & "\"
    End Function

    Public Sub speichern()
        Form1.dateipfadposten = ordner(TextBoxPosten.Text)
        Form1.dateipfadstoerungen = ordner(TextBoxStörungen.Text)
        Form1.dateipfadpostenpowertrans = TextBoxPostenExport.Text
        Form1.dateipfadfehlerpowertrans = TextBoxFehlerExport.Text
        Form1.dateipfadwagenliste = ordner(TextBoxWagenliste.Text)
        Form1.dateipfadwartungsdaten = ordner(TextBoxWartungsdaten.Text)
        Dim felder() As String = Form1.dateipfadinfomeldungen.Split(",")
        ' ',' separates the fields of line 7, so it may not stay in a text.
        felder(0) = TextBoxTitel.Text.Replace(",", ";")
        felder(1) = NumericUpDownX.Value.ToString
        felder(2) = NumericUpDownY.Value.ToString
        felder(3) = CheckBoxTopMost.Checked.ToString
        felder(4) = CheckBoxControlBox.Checked.ToString
        felder(7) = CheckBoxCSV.Checked.ToString
        felder(9) = TextBoxJs.Text.Replace(",", ";")
        felder(10) = CheckBoxJs.Checked.ToString
        felder(11) = NumericUpDownJs.Value.ToString
        felder(12) = CheckBoxLog.Checked.ToString
        Form1.dateipfadinfomeldungen = String.Join(",", felder)
        Form1.configschreiben()
        Labelgespeichert.Visible = True
    End Sub

    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        speichern()
    End Sub

    Private Sub ButtonBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBackup.Click
        backup.Show()
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
