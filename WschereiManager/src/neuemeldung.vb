Public Class neuemeldung

    Private Sub neuemeldung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Appends the message as one line of nine comma fields to infomeldungen.txt, the format
    ''' Form1.meldungsuchen reads; commas and line breaks in the texts would split the fields.
    ''' </summary>
    Public Sub speichern()
        If TextBox1.Text = "" Then
            MsgBox("Bitte in der ersten Zeile einen Text eingeben!")
            Return
        End If
        Dim zeitpunkt As Date = DateTimePicker1.Value.Date.Add(DateTimePicker2.Value.TimeOfDay)
        Dim zeile As String = CStr(zeitpunkt) & "," & ComboBox1.Text
        For Each feld As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6}
            zeile = zeile & "," & feld.Text.Replace(",", " ").Replace(vbCr, "").Replace(vbLf, " ")
        Next
        zeile = zeile & "," & CheckBox1.Checked.ToString

        Dim ordner As String = My.Application.Info.DirectoryPath & "\infomeldungen"
        If My.Computer.FileSystem.DirectoryExists(ordner) = False Then My.Computer.FileSystem.CreateDirectory(ordner)
        Dim ausgabe As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(ordner & "\infomeldungen.txt", True, System.Text.Encoding.Default)
        ausgabe.WriteLine(zeile)
        ausgabe.Close()
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        speichern()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub
End Class
