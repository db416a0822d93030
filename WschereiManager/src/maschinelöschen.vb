''' <summary>
''' Deletes a machine after PasswortMaschineLöschen: its row in indexmaschinen.txt and its data file
''' &lt;name&gt;.txt.
''' </summary>
Public Class maschinelöschen

    Private Sub maschinelöschen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        listeladen()
    End Sub

    Private Sub listeladen()
        ListBoxMaschine.Items.Clear()
        ListBoxMaschine.Items.AddRange(NeueMaschine.maschinennamen().ToArray)
    End Sub

    Public Sub löschen()
        Dim name As String = ListBoxMaschine.Text
        If name = "" Then Return
        If MsgBox("Maschine " & name & " mit allen Wartungsdaten löschen?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Return
        Dim index As String = Form1.dateipfadwartungsdaten & "\indexmaschinen.txt"
        Dim bleiben = IO.File.ReadAllLines(index, System.Text.Encoding.Default).Where(Function(zeile) zeile <> "" AndAlso zeile.Split(",")(0) <> name)
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(index, False, System.Text.Encoding.Default)
        For Each zeile As String In bleiben
            sw.WriteLine(zeile)
        Next
        sw.Close()
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten & "\" & name & ".txt") Then
            My.Computer.FileSystem.DeleteFile(Form1.dateipfadwartungsdaten & "\" & name & ".txt")
        End If
        NeueMaschine.hashwertspeichern()
        listeladen()
        MsgBox("Maschine " & name & " gelöscht!")
    End Sub

    Private Sub ButtonLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLöschen.Click
        löschen()
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
