Public Class Störmeldungen

    Private Sub Störmeldungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        NumericUpDown1.Value = Today.Month
        NumericUpDown2.Value = Today.Year
        anzeigen()
    End Sub

    ''' <summary>
    ''' Shows the month file that kopierestörungenausBAKordner fills: dateipfadstoerungen & M.yyyy.txt.
    ''' </summary>
    Public Sub anzeigen()
        Dim datei As String = Form1.dateipfadstoerungen & NumericUpDown1.Value.ToString & "." & NumericUpDown2.Value.ToString & ".txt"
        If My.Computer.FileSystem.FileExists(datei) Then
            TextBox1.Text = My.Computer.FileSystem.ReadAllText(datei, System.Text.Encoding.Default)
        Else
            TextBox1.Text = "Keine Störmeldungen: die Datei " & datei & " gibt es nicht."
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' anzeigen
        anzeigen()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' schließen
        Close()
    End Sub
End Class
