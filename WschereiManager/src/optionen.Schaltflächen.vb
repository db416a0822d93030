' Handles the buttons, check boxes and picture box of the options form. Most handlers write a
' value into My.Settings and call Save right away, so a choice is stored without any separate
' confirm step. Several handlers also apply the setting at once, to this form or to Form1, such as
' the background colour, the status bar and the window size. Others open further forms, end or
' restart explorer processes, clear the stored error text, or call export.
Partial Public Class optionen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used by Button4, which sets FullOpen before each showing so the custom-colour area opens
    ''' already expanded.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' When CheckBox25 is checked, the colour is reset to the system control colour and no
        ' dialog appears. Otherwise the user picks a colour.
        If CheckBox25.Checked = True Then
            My.Settings.farbe1 = SystemColors.Control
            My.Settings.Save()
            Me.BackColor = My.Settings.farbe1

        ElseIf CheckBox25.Checked = False Then

            ColorDialog1.FullOpen = True
            ' Only OK stores and applies the picked colour. Abort, Cancel and any other result
            ' leave farbe1 and the background as they were.
            Select Case ColorDialog1.ShowDialog
                Case DialogResult.Abort
                Case DialogResult.Cancel
                Case DialogResult.OK
                    My.Settings.farbe1 = ColorDialog1.Color
                    My.Settings.Save()
                    Me.BackColor = My.Settings.farbe1
                Case Else
            End Select

        End If


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Without a window of that title (e.g. after Button6 ended explorer) there is nothing to
        ' activate, and explorer is started all the same.
        Try
            AppActivate("explorer")
        Catch ex As ArgumentException
        End Try
        ' AppWinStyle.Hide: the new explorer process starts without a visible window.
        Shell("explorer.EXE", AppWinStyle.Hide)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim prozess As Process
        ' A message box follows each killed process, so two running instances give two messages.
        ' With none running, nothing is shown.
        For Each prozess In Process.GetProcessesByName("explorer")
            prozess.Kill()
            MsgBox("explorer beendet !")
        Next


    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The status bar is applied and its setting changed before the size fields are parsed. On
        ' empty or non-numeric size text that change is saved alone and the input refused.
        Form1.StatusStrip1.Visible = CheckBox6.Checked
        My.Settings.status = CheckBox6.Checked
        ' Both IsNumeric checks run, and if either fails neither size is stored. For example,
        ' "800" and "abc" give True And False, so the message appears and breite keeps its old
        ' value.
        If Not (IsNumeric(TextBox8.Text) And IsNumeric(TextBox9.Text)) Then
            My.Settings.Save()
            MsgBox("Falsche Eingabe!" & Environment.NewLine & "Bitte geben Sie für Breite und Höhe eine Zahl ein.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' CInt turns the checked text into whole numbers, and a fractional entry is rounded.
        My.Settings.breite = CInt(TextBox8.Text)
        My.Settings.höhe = CInt(TextBox9.Text)

        My.Settings.Save()

        ' Form1 is sized from the saved values rather than the raw text, so the window and the
        ' stored settings agree.
        Form1.Height = My.Settings.höhe
        Form1.Width = My.Settings.breite
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        aktivierung.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button9.Click
        Try

            ' If creating the editor throws DllNotFoundException, Button9 is disabled and the
            ' message shown. The options form closes only after the editor dialog returns.
            Dim form = New ObriNix.AppTextEditor
            form.ShowDialog()
            Me.Close()
        Catch ex As DllNotFoundException
            Button9.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles PictureBox15.Click
        Try

            ' Same steps as Button9, and a failure here also disables Button9 rather than the
            ' picture box.
            Dim form = New ObriNix.AppTextEditor
            form.ShowDialog()
            Me.Close()
        Catch ex As DllNotFoundException
            Button9.Enabled = False
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Fehlermeldungen.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Select Case MessageBox.Show("Möchten Sie wirklich alle Fehlermeldungen löschen?", "löschen?", MessageBoxButtons.OKCancel)

            Case DialogResult.OK
                ' OK empties the stored error text and shows Label15. Cancel changes nothing.
                My.Settings.fehlermeldungen = ""
                My.Settings.Save()
                Label15.Visible = True
            Case DialogResult.Cancel
        End Select
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so loading values into these boxes saves
    ''' settings too.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        My.Settings.autotagesauswahl = CheckBox7.Checked
        My.Settings.Save()

    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        My.Settings.quickende = CheckBox8.Checked
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Hover and leave switch the border between 3D and single as a cue that the picture can be
    ''' clicked.
    ''' </summary>
    Private Sub PictureBox15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseHover

        PictureBox15.BorderStyle = BorderStyle.Fixed3D

    End Sub

    Private Sub PictureBox15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseLeave
        PictureBox15.BorderStyle = BorderStyle.FixedSingle


    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        My.Settings.browser = CheckBox9.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        My.Settings.betafunktionen = CheckBox10.Checked
        My.Settings.Save()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        export()
    End Sub

End Class
