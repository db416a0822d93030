' Lists machines from indexmaschinen.txt in the folder held by Form1.dateipfadwartungsdaten, and
' sorts that file's lines by the machine picked in ListBoxMaschine. On load, indexlesen counts the
' lines and then fills the list box with the first comma-separated field of each line. Button1
' runs datenlesen, which reads the same file again and shows the matching and non-matching lines
' in two message boxes. Both stop reading at the first empty line or at the end of the file.
Imports System.IO
Public Class wartungsdatenändern

    Private Sub wartungsdatenändern_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        indexlesen()
    End Sub
    Sub indexlesen()
        Dim anzahlmaschinen As Integer = 0
        Dim i As Integer
        Dim anzahldatenstrings As String
        Dim einelesedatei As StreamReader
        Dim zeile As String
        Dim alllesedatei As StreamReader
        Dim alllesedateizeile As String
        Dim maschinenname As String

        ' If the index file is missing, the list box stays empty.
        If Not My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt") Then
            Exit Sub
        End If
        einelesedatei = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt", System.Text.Encoding.Default)
        ' At end of file ReadLine returns Nothing, which VB treats as equal to "", so the count
        ' includes that final read: three machine lines give anzahlmaschinen 4.
        For i = 0 To 1000 Step 1
            zeile = einelesedatei.ReadLine()
            anzahlmaschinen = anzahlmaschinen + 1
            If zeile = "" Then
                Exit For
            End If
        Next
        einelesedatei.Close()
        ' Subtracting 2 gives the last loop index for the second pass. A count of 4 becomes 2, so
        ' a runs 0 to 2 and reads exactly three lines. An empty file gives -1, and no items are
        ' added.
        anzahldatenstrings = anzahlmaschinen - 2
        Dim a As Integer = 0
        If My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt") Then
            alllesedatei = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt", System.Text.Encoding.Default)
            For a = 0 To anzahldatenstrings Step 1 'hier den string vom leser einlesen
                alllesedateizeile = alllesedatei.ReadLine
                'hier den einlesedatei wenn er alle zeichen durch hat in einem array schreiben
                Dim einlesearray = alllesedateizeile.Split(",")
                maschinenname = einlesearray(0)
                ListBoxMaschine.Items.Add(maschinenname)
            Next

            alllesedatei.Close()
        End If
    End Sub
    Sub datenlesen()
        Dim i As Integer
        Dim alllesedatei As StreamReader
        Dim alllesedateiZeile As String
        Dim maschinenname As String
        Dim altestring As String = ""
        Dim neustring As String = ""
        ' The current list box selection is compared with each line's first field.
        Dim klickedmaschinenname As String = ListBoxMaschine.Text

        If Not My.Computer.FileSystem.FileExists(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt") Then
            Exit Sub
        End If
        alllesedatei = My.Computer.FileSystem.OpenTextFileReader(Form1.dateipfadwartungsdaten & "\indexmaschinen.txt", System.Text.Encoding.Default)
        For i = 0 To 1000 Step 1 'hier den string vom leser einlesen
            alllesedateiZeile = alllesedatei.ReadLine()
            If alllesedateiZeile = "" Then
                Exit For
            End If
            'hier den einlesedatei wenn er alle zeichen durch hat in einem array schreiben
            Dim einlesearray As Array = alllesedateiZeile.Split(",")
            maschinenname = einlesearray(0)
            ' Lines for the selected machine build neustring and all others build altestring, each
            ' line ending in a newline.
            If maschinenname = klickedmaschinenname Then
                neustring = neustring & alllesedateiZeile & Environment.NewLine
            Else
                altestring = altestring & alllesedateiZeile & Environment.NewLine
            End If
        Next
        alllesedatei.Close()
        MsgBox("ALT: " & Environment.NewLine & altestring)
        MsgBox("NEU: " & Environment.NewLine & neustring)

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        datenlesen()
    End Sub
End Class
