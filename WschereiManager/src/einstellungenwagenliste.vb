Public Class einstellungenwagenliste

    Private Sub einstellungenwagenliste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        tabellefüllen(DataGridView1, Form1.kundennamen, Form1.farbekunden)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If tabellelesen(DataGridView1, Form1.kundennamen, Form1.farbekunden) Then
            Form1.configschreiben()
            Close()
            ' An open list is built anew from the saved names.
            If Application.OpenForms.OfType(Of wäschewagenliste).Any Then
                wäschewagenliste.Close()
                wäschewagenliste.Show()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        farbewählen(DataGridView1, e.RowIndex, e.ColumnIndex)
    End Sub

    ''' <summary>
    ''' Fills the grid of a list's settings window: column 0 the names, column 1 each name's ARGB
    ''' colour (shown as the cell's background). Also used by liste1einstellungen and einstellungenliste2.
    ''' </summary>
    Public Shared Sub tabellefüllen(ByVal tabelle As DataGridView, ByVal namen As String, ByVal farben As String)
        Dim farbe() As String = farben.Split(",")
        Dim name() As String = namen.Split(",")
        tabelle.Rows.Clear()
        For i As Integer = 0 To name.Length - 1
            Dim f As String = If(i < farbe.Length AndAlso farbe(i) <> "", farbe(i), "0")
            tabelle.Rows.Add(name(i), f)
            tabelle.Rows(i).Cells(1).Style.BackColor = Color.FromArgb(f)
        Next
    End Sub

    ''' <summary>
    ''' Double click on a colour cell: the colour dialog sets its ARGB value.
    ''' </summary>
    Public Shared Sub farbewählen(ByVal tabelle As DataGridView, ByVal zeile As Integer, ByVal spalte As Integer)
        If spalte <> 1 Or zeile < 0 Then Return
        If tabelle.Rows(zeile).IsNewRow Then Return
        Dim dialog As New ColorDialog
        If dialog.ShowDialog = DialogResult.OK Then
            tabelle.Rows(zeile).Cells(1).Value = dialog.Color.ToArgb.ToString
            tabelle.Rows(zeile).Cells(1).Style.BackColor = dialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Reads the grid into the comma lists of names and colours (one colour per name, 0 where none
    ''' is chosen; rows without a name are left out). Fewer than two names: message, False, and the
    ''' lists stay as they were.
    ''' </summary>
    Public Shared Function tabellelesen(ByVal tabelle As DataGridView, ByRef namen As String, ByRef farben As String) As Boolean
        Dim n As New List(Of String)
        Dim f As New List(Of String)
        For Each zeile As DataGridViewRow In tabelle.Rows
            If Not zeile.IsNewRow AndAlso CStr(zeile.Cells(0).Value) <> "" Then
                ' A comma would split the name in two in config.txt.
                n.Add(CStr(zeile.Cells(0).Value).Replace(",", " "))
                f.Add(If(CStr(zeile.Cells(1).Value) = "", "0", CStr(zeile.Cells(1).Value)))
            End If
        Next
        If n.Count < 2 Then
            MsgBox("Es müssen mindestens zwei Namen eingegeben werden!")
            Return False
        End If
        namen = String.Join(",", n)
        farben = String.Join(",", f)
        Return True
    End Function
End Class
