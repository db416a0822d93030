Public Class einstellungpostenlistelöschen

    Private Sub einstellungpostenlistelöschen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(postenliste.voreinstellungen())
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' löschen
        If ListBox1.SelectedIndex < 0 Then Return
        ' Line 1 (the column names) stays; preset n of the list is line n + 1.
        Dim zeilen As New List(Of String)(postenliste.initzeilen())
        zeilen.RemoveAt(ListBox1.SelectedIndex + 1)
        IO.File.WriteAllLines(My.Application.Info.DirectoryPath & "\postenliste\init.txt", zeilen, System.Text.Encoding.Default)
        ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub
End Class
