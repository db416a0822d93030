Public Class liste7

    Private Sub liste7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        Label1.Visible = False
        DataGridView1.Rows.Clear()
        For i As Integer = 1 To 10
            DataGridView1.Rows.Add(i, My.Settings("seite" & i))
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        For i As Integer = 1 To 10
            My.Settings("seite" & i) = CStr(DataGridView1.Rows(i - 1).Cells(1).Value)
        Next
        My.Settings.Save()
        Label1.Visible = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' öffnen
        Dim adresse As String = CStr(DataGridView1.CurrentRow.Cells(1).Value)
        If adresse <> "" Then
            Process.Start(adresse)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click ' zurück
        Close()
    End Sub
End Class
