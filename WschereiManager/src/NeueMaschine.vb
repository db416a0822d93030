''' <summary>
''' Adds a machine to indexmaschinen.txt as one row of 25 comma fields, in the order
''' Wartungsdaten.maschinexlesen reads them: name, group title and seven radio captions, group
''' title and seven check captions, group title and seven '.'-separated option lists. The boxes
''' start with the designer texts of Wartungsdaten.
''' </summary>
Public Class NeueMaschine

    Private Sub NeueMaschine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
    End Sub

    ''' <summary>
    ''' The machine names, field 0 of each row of indexmaschinen.txt.
    ''' </summary>
    Public Shared Function maschinennamen() As List(Of String)
        Dim namen As New List(Of String)
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt") Then
            For Each zeile As String In IO.File.ReadAllLines(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt", System.Text.Encoding.Default)
                If zeile <> "" Then namen.Add(zeile.Split(",")(0))
            Next
        End If
        Return namen
    End Function

    ''' <summary>
    ''' Stores the fingerprint of the maintenance folder after a change, as Wartungsdaten does after
    ''' its own writes, so that its check does not take the change for a manipulation.
    ''' </summary>
    Public Shared Sub hashwertspeichern()
        Dim d As IO.DirectoryInfo = My.Computer.FileSystem.GetDirectoryInfo(My.Application.Info.DirectoryPath + "\wartungsdaten")
        Dim zugriffsticks As String = d.LastAccessTime.Ticks
        Dim hashwert As String
        hashwert = zugriffsticks.GetHashCode
        My.Settings.hashwertlistewartung = hashwert
        My.Settings.Save()
    End Sub

    Public Sub speichern()
        Dim name As String = TextBoxName.Text.Replace(",", ";")
        If name = "" Then
            MsgBox("Bitte einen Namen für die Maschine eingeben!")
            Return
        End If
        If maschinennamen().Contains(name) Then
            MsgBox("Die Maschine " & name & " ist schon vorhanden!")
            Return
        End If
        Dim felder() As TextBox = {TextBoxTitel1, TextBoxAuswahl1, TextBoxAuswahl2, TextBoxAuswahl3, TextBoxAuswahl4, TextBoxAuswahl5, TextBoxAuswahl6, TextBoxAuswahl7,
                                   TextBoxTitel2, TextBoxNacharbeit1, TextBoxNacharbeit2, TextBoxNacharbeit3, TextBoxNacharbeit4, TextBoxNacharbeit5, TextBoxNacharbeit6, TextBoxNacharbeit7,
                                   TextBoxTitel3, TextBoxListe1, TextBoxListe2, TextBoxListe3, TextBoxListe4, TextBoxListe5, TextBoxListe6, TextBoxListe7}
        ' ',' separates the fields of the row, so it may not stay in a text.
        Dim zeile As String = name & "," & String.Join(",", felder.Select(Function(feld) feld.Text.Replace(",", ";")))
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt", True, System.Text.Encoding.Default)
        sw.WriteLine(zeile)
        sw.Close()
        hashwertspeichern()
        MsgBox("Maschine " & name & " angelegt!")
        TextBoxName.Text = ""
    End Sub

    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        speichern()
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
