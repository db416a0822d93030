Imports System.Collections.Generic

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Message boxes in tests: each one is closed as soon as it opens, and its text is kept.
''' </summary>
Public Module TestMeldungen
    Public Meldungen As New List(Of String)
    Private WithEvents Wächter As Timer

    ''' <summary>Runs the action; each message box it opens is answered with the given button.</summary>
    Public Function MitMeldungen(aktion As Action, Optional antwort As DialogResult = DialogResult.OK) As List(Of String)
        Meldungen.Clear()
        Antwortknopf = antwort
        Wächter = New Timer With {.Interval = 50}
        Wächter.Start()
        Try
            aktion()
            Application.DoEvents()
        Finally
            Wächter.Stop()
        End Try
        Return New List(Of String)(Meldungen)
    End Function

    Private Antwortknopf As DialogResult

    Private Sub Wächter_Tick(sender As Object, e As EventArgs) Handles Wächter.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" Then
                Meldungen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Antwortknopf
                f.Close()
                Exit For
            End If
            ' A file dialog is cancelled; its title is kept.
            If f.Modal AndAlso f.GetType().Name = "DialogForm" Then
                Meldungen.Add(f.Text)
                f.Close()
                Exit For
            End If
        Next
    End Sub
End Module
