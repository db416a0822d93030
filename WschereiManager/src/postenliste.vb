Public Class postenliste

    Private Sub postenliste_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        ComboBox1.Items.Clear()
        For Each datei As String In IO.Directory.GetFiles(Form1.dateipfadposten, "*.txt")
            If IO.Path.GetFileName(datei) <> "init.txt" Then
                ComboBox1.Items.Add(IO.Path.GetFileName(datei))
            End If
        Next
        ComboBox1.SelectedItem = Today & ".txt"
        ComboBox2.Items.Clear()
        ComboBox2.Items.AddRange(voreinstellungen())
        ComboBox2.SelectedItem = "Standart"
    End Sub

    ''' <summary>
    ''' The lines of init.txt: line 1 the 77 column names, then one preset a line
    ''' (name, 77 × True/False), as FelderPosten writes them.
    ''' </summary>
    Public Shared Function initzeilen() As String()
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\postenliste\init.txt") Then
            Return IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\postenliste\init.txt", System.Text.Encoding.Default)
        End If
        Return New String() {""}
    End Function

    ''' <summary>The preset names of init.txt, in file order (lines 2 and on).</summary>
    Public Shared Function voreinstellungen() As String()
        Dim zeilen() As String = initzeilen()
        Dim namen(zeilen.Length - 2) As String
        For i As Integer = 1 To zeilen.Length - 1
            namen(i - 1) = zeilen(i).Split(",")(0)
        Next
        Return namen
    End Function

    ''' <summary>
    ''' Shows the records of the chosen batch file, with the columns the chosen preset marks True.
    ''' </summary>
    Sub anzeigen()
        Dim zeilen() As String = initzeilen()
        Dim namen() As String = zeilen(0).Split(",")
        Dim auswahl() As String = zeilen(ComboBox2.SelectedIndex + 1).Split(",")
        Dim spalten As New List(Of Integer)
        DataGridView1.Rows.Clear()
        DataGridView1.Columns.Clear()
        For i As Integer = 0 To 76
            If auswahl(i + 1) = "True" Then
                spalten.Add(i)
                DataGridView1.Columns.Add("Spalte" & i, namen(i))
            End If
        Next
        For Each posten As String In IO.File.ReadAllLines(Form1.dateipfadposten & ComboBox1.Text, System.Text.Encoding.Default)
            If posten <> "" Then
                Dim feld() As String = posten.Split(",")
                Dim zelle As New List(Of String)
                For Each i As Integer In spalten
                    zelle.Add(If(i < feld.Length, feld(i), ""))
                Next
                DataGridView1.Rows.Add(zelle.ToArray)
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' anzeigen
        If ComboBox1.SelectedIndex < 0 Or ComboBox2.SelectedIndex < 0 Then Return
        anzeigen()
    End Sub

    Private Sub ComboBox2_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDown
        ' Presets saved or deleted in FelderPosten meanwhile show up.
        ComboBox2.Items.Clear()
        ComboBox2.Items.AddRange(voreinstellungen())
    End Sub

    Private Sub FelderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FelderToolStripMenuItem.Click
        FelderPosten.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Close()
    End Sub
End Class
