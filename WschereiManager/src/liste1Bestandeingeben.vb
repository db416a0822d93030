Public Class liste1Bestandeingeben

    Private Sub liste1Bestandeingeben_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        felderzeigen(Me, Panel1, 1, False)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If statistikspeichern(Panel1, 1, False) Then Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub

    ''' <summary>
    ''' The three lines of statistik.txt (0 fill amount, 1 stock, 2 minimum) with one value per
    ''' product of Form1.produktnamen; a missing file, line or value reads as 0.
    ''' </summary>
    Public Shared Function statistiklesen() As String()()
        Dim anzahl As Integer = Form1.produktnamen.Split(",").Length
        Dim datei() As String = {}
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\statistik.txt") Then
            datei = IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\statistik.txt", System.Text.Encoding.Default)
        End If
        Dim zeilen(2)() As String
        For z As Integer = 0 To 2
            Dim alt() As String = If(z < datei.Length, datei(z).Split(","), New String() {})
            ReDim zeilen(z)(anzahl - 1)
            For p As Integer = 0 To anzahl - 1
                zeilen(z)(p) = If(p < alt.Length AndAlso alt(p) <> "", alt(p), "0")
            Next
        Next
        Return zeilen
    End Function

    ''' <summary>
    ''' Shows one box per product in the panel: the value of the given line of statistik.txt, or
    ''' 0 when the entry is added to it (new delivery).
    ''' </summary>
    Public Shared Sub felderzeigen(ByVal fenster As Form, ByVal panel As Panel, ByVal zeile As Integer, ByVal addieren As Boolean)
        fenster.BackColor = My.Settings.farbe1
        Dim werte()() As String = statistiklesen()
        Dim produkte() As String = Form1.produktnamen.Split(",")
        panel.Controls.Clear()
        For p As Integer = 0 To produkte.Length - 1
            panel.Controls.Add(New Label With {.Text = produkte(p), .Location = New Point(5, 8 + p * 26), .AutoSize = True})
            panel.Controls.Add(New TextBox With {.Text = If(addieren, "0", werte(zeile)(p)), .Location = New Point(150, 5 + p * 26), .Width = 80})
        Next
    End Sub

    ''' <summary>
    ''' Puts the numbers of the panel's boxes into the given line (or adds them to it) and writes
    ''' all three lines. A box that holds no whole number stops it with a message; nothing is written.
    ''' </summary>
    Public Shared Function statistikspeichern(ByVal panel As Panel, ByVal zeile As Integer, ByVal addieren As Boolean) As Boolean
        Dim werte()() As String = statistiklesen()
        Dim p As Integer = 0
        Dim zahl As Integer
        For Each feld As TextBox In panel.Controls.OfType(Of TextBox)()
            If Not Integer.TryParse(feld.Text.Trim, zahl) Then
                MsgBox("Bitte nur ganze Zahlen eingeben!" & Environment.NewLine & """" & feld.Text & """ ist keine Zahl.")
                Return False
            End If
            If addieren Then zahl += Val(werte(zeile)(p))
            werte(zeile)(p) = zahl.ToString
            p += 1
        Next
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(My.Application.Info.DirectoryPath & "\statistik.txt", False, System.Text.Encoding.Default)
        For Each z As String() In werte
            sw.WriteLine(String.Join(",", z))
        Next
        sw.Close()
        Return True
    End Function
End Class
