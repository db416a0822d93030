''' <summary>
''' Converts a washing-machine export file chosen by hand into batch or fault lines by the rules of
''' the automatic copy (Form1.exportumwandeln) and appends them to a file the user chooses.
''' </summary>
Public Class Dateikonvertieren

    Private Sub Dateikonvertieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
    End Sub

    Public Sub konvertieren()
        Try
            ' Batch lines get commas in their first 32 characters, fault lines in their first 20.
            Dim text As String = Form1.exportumwandeln(TextBoxQuelle.Text, If(RadioButtonPosten.Checked, 32, 20))
            Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(TextBoxZiel.Text, True, System.Text.Encoding.Default)
            sw.Write(text)
            sw.Close()
            MsgBox("Datei konvertiert: " & TextBoxZiel.Text)
        Catch ex As Exception
            MsgBox("Fehler beim Konvertieren der Datei!" & Environment.NewLine & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub ButtonQuelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuelle.Click
        Dim dialog As New OpenFileDialog
        If dialog.ShowDialog = DialogResult.OK Then TextBoxQuelle.Text = dialog.FileName
    End Sub

    Private Sub ButtonZiel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZiel.Click
        ' The lines are appended, so an existing file is no reason to ask.
        Dim dialog As New SaveFileDialog With {.OverwritePrompt = False, .DefaultExt = "txt"}
        If dialog.ShowDialog = DialogResult.OK Then TextBoxZiel.Text = dialog.FileName
    End Sub

    Private Sub ButtonKonvertieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKonvertieren.Click
        konvertieren()
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
