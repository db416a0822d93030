Public Class einstellungenliste2

    Private Sub einstellungenliste2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        TextBox1.Text = My.Settings.nameliste2
        einstellungenwagenliste.tabellefüllen(DataGridView1, Form1.beschriftungliste2, Form1.farbenliste2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If einstellungenwagenliste.tabellelesen(DataGridView1, Form1.beschriftungliste2, Form1.farbenliste2) Then
            ' The name of list 2 is kept in the setting only (config.txt has no line for it).
            Form1.nameliste2 = TextBox1.Text
            My.Settings.nameliste2 = TextBox1.Text
            Form1.configschreiben()
            Close()
            ' An open list is built anew from the saved names.
            If Application.OpenForms.OfType(Of liste2).Any Then
                liste2.Close()
                liste2.Show()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        einstellungenwagenliste.farbewählen(DataGridView1, e.RowIndex, e.ColumnIndex)
    End Sub
End Class
