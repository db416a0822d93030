''' <summary>
''' Searches the database files of Datenbank: one field's file is searched for a text, and every
''' field of each record found is shown.
''' </summary>
Public Class Datenbank_suchen

    Private Sub Datenbank_suchen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        ' The nine fields that have suggestion lists; the comment (field 10) is not searched.
        ComboBoxFeld.Items.Clear()
        For i As Integer = 0 To 8
            ComboBoxFeld.Items.Add(Form1.datenbanknamedaten(i).Replace("_", ""))
        Next
        ComboBoxFeld.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxFeld_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFeld.SelectedIndexChanged
        ' The suggestion list of field i is the i-th comma part, its entries separated by '.'.
        ComboBoxText.Items.Clear()
        For Each vorschlag As String In Form1.datenbankcomboboxen.Split(",")(ComboBoxFeld.SelectedIndex).Split(".")
            If vorschlag <> "" Then ComboBoxText.Items.Add(vorschlag)
        Next
    End Sub

    ''' <summary>
    ''' Lists the IDs whose value in the chosen field contains the search text. Datenbank stores
    ''' the values lower-cased, so the text is lower-cased too.
    ''' </summary>
    Public Sub suchen()
        Dim suchtext As String = ComboBoxText.Text.ToLowerInvariant
        ListBoxID.Items.Clear()
        TextBoxErgebnis.Text = ""
        For Each zeile As String In dateilesen(Form1.datenbankdateinamen(ComboBoxFeld.SelectedIndex))
            Dim teile() As String = zeile.Split(New Char() {"#"c}, 2)
            If teile.Length = 2 AndAlso teile(1).Contains(suchtext) AndAlso Not ListBoxID.Items.Contains(teile(0)) Then
                ListBoxID.Items.Add(teile(0))
            End If
        Next
        If ListBoxID.Items.Count = 0 Then
            TextBoxErgebnis.Text = "Keine Daten gefunden."
            Return
        End If
        Dim ausgabe As String = ""
        For Each id As String In ListBoxID.Items
            ausgabe = ausgabe & Form1.datenbanknamedaten(10).Replace("_", "") & " " & id & Environment.NewLine
            For i As Integer = 0 To 9
                ' The comment keeps its line breaks as '\' (Datenbank.speichern).
                ausgabe = ausgabe & Form1.datenbanknamedaten(i).Replace("_", "") & " " & wertlesen(Form1.datenbankdateinamen(i), id).Replace("\", Environment.NewLine) & Environment.NewLine
            Next
            ausgabe = ausgabe & "Link: " & wertlesen("link.kvdb", id) & Environment.NewLine & "----------" & Environment.NewLine
        Next
        TextBoxErgebnis.Text = ausgabe
    End Sub

    ''' <summary>
    ''' The lines "ID#value" of one field's file; none if the file does not exist yet (Datenbank
    ''' writes a file only once a value was entered in it).
    ''' </summary>
    Private Function dateilesen(ByVal dateiname As String) As String()
        Dim pfad As String = My.Application.Info.DirectoryPath & "\" & Form1.datenbankdateipfad & "\" & dateiname
        If Not My.Computer.FileSystem.FileExists(pfad) Then Return New String() {}
        Return IO.File.ReadAllLines(pfad, System.Text.Encoding.Default)
    End Function

    Private Function wertlesen(ByVal dateiname As String, ByVal id As String) As String
        For Each zeile As String In dateilesen(dateiname)
            If zeile.StartsWith(id & "#") Then Return zeile.Substring(id.Length + 1)
        Next
        Return ""
    End Function

    Private Sub ButtonSuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSuchen.Click
        suchen()
    End Sub

    ''' <summary>
    ''' Opens the link of the chosen record with the program registered for it, e.g. the browser.
    ''' </summary>
    Private Sub ButtonLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLink.Click
        Dim link As String = wertlesen("link.kvdb", CStr(ListBoxID.SelectedItem))
        If link = "" Then
            MsgBox("Kein Link vorhanden!")
        Else
            Process.Start(link)
        End If
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
