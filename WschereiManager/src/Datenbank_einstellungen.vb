''' <summary>
''' Edits the eleven field captions of Datenbank: the second '~' part of config line 12. Folder,
''' file names and suggestion lists are kept. Datenbank shows them after "Neue Einstellungen
''' übernehmen" or when it opens again.
''' </summary>
Public Class Datenbank_einstellungen

    Private Sub Datenbank_einstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        Labelgespeichert.Visible = False
        Dim beschriftung() As String = Form1.datenbankbeschriftung.Split("~")(1).Split(",")
        Dim i As Integer = 0
        For Each feld As TextBox In felder()
            If i < beschriftung.Length Then feld.Text = beschriftung(i)
            i += 1
        Next
    End Sub

    Private Function felder() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11}
    End Function

    Public Sub speichern()
        Dim teile() As String = Form1.datenbankbeschriftung.Split("~")
        ' ',' separates the captions and '~' the parts of the line, so neither may stay in a caption.
        teile(1) = String.Join(",", felder().Select(Function(feld) feld.Text.Replace(",", ";").Replace("~", "-")))
        Form1.datenbankbeschriftung = String.Join("~", teile)
        Form1.configschreiben()
        Labelgespeichert.Visible = True
    End Sub

    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        speichern()
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
