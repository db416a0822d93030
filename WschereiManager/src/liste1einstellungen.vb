Public Class liste1einstellungen

    Private Sub liste1einstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        TextBox1.Text = Form1.nameliste1
        einstellungenwagenliste.tabellefüllen(DataGridView1, Form1.produktnamen, Form1.farbenprodukte)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If einstellungenwagenliste.tabellelesen(DataGridView1, Form1.produktnamen, Form1.farbenprodukte) Then
            Form1.nameliste1 = TextBox1.Text
            ' The menus and the list's title read the setting.
            My.Settings.nameliste1 = TextBox1.Text
            Form1.configschreiben()
            Close()
            ' An open list is built anew from the saved names.
            If Application.OpenForms.OfType(Of liste1).Any Then
                liste1.Close()
                liste1.Show()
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
