Public Class leerfächer

    Private Sub leerfächer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.farbe1
        ListBox1.Items.Clear()
        ' Today's batch file, named as kopierepostenausBAKordner names it.
        Dim datei As String = Form1.dateipfadposten & Today & ".txt"
        If My.Computer.FileSystem.FileExists(datei) Then
            For Each zeile As String In IO.File.ReadAllLines(datei, System.Text.Encoding.Default)
                Dim feld() As String = zeile.Split(",")
                ' Field 7 is the weight: 0 or empty means the compartment went through empty.
                If feld.Length > 7 AndAlso Val(feld(7)) = 0 Then
                    ListBox1.Items.Add(feld(1) & "    Posten " & feld(4) & "    Programm " & feld(5))
                End If
            Next
        End If
        Label1.Text = "Leere Fächer am " & Today & ": " & ListBox1.Items.Count
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' zurück
        Close()
    End Sub
End Class
