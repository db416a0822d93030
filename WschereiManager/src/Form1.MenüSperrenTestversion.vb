' Menu, tool-button and status-icon click handlers for the main form, plus the trial locking of
' its menus. Most handlers just show another form or a message built from entries of the shared
' beschriftungstext label array. sperren disables a fixed group of menu items, and entsperren
' enables the same group, then narrows it by the beta and license-model settings.
' TimerTestversion_Tick uses the My.Settings flags aktiviert, registriert and testdatum to choose
' between the two, and saves the settings. The two language handlers refill beschriftungstext from
' a stored text and then relabel the menus through menübeschriften.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "ToolstripEvent"

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        notiz.Show()
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' A fresh GehaltRechner instance is tried first; if creating or showing it throws, the
        ' handler falls back to the form's default instance instead.
        Try
            Dim rechner As New GehaltRechner
            rechner.Show()
        Catch ex As Exception
            GehaltRechner.Show()
        End Try

    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        ' The prompt joins label entries 37 to 39 with an update address; only Yes starts
        ' programmupdate, and No leaves everything unchanged.
        Select Case MsgBox(beschriftungstext(37).ToString & Environment.NewLine & beschriftungstext(38).ToString & Environment.NewLine & beschriftungstext(39).ToString & Environment.NewLine & "Updates auf: www.updates.example", MsgBoxStyle.YesNo)


            Case MsgBoxResult.Yes
                programmupdate()
            Case MsgBoxResult.No


        End Select

    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        datenimportieren.Show()
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        MsgBox(beschriftungstext(40).ToString & Environment.NewLine & meldungenpowertrans)
        ' The icon is hidden and the text cleared once its message has been read.
        meldungenpowertrans = ""
        PictureBox5.Visible = False
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        ' The help page key is stored on the Hilfe default instance before that form is shown.
        Hilfe.hilfeurl = ("page0001")
        Hilfe.Show()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Störmeldungen.Show()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' TopMost is set to the opposite of the item's Checked value as read inside this handler.
        If ToolStripMenuItem16.Checked = True Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Dateikonvertieren.Show()
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        liste1neuelieferung.Show()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        liste1Bestandeingeben.Show()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        logdateiansehen.Show()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Datenbank_suchen.Show()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Datenbank.Show()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        liste1Statistik.Show()
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        liste1füllmengeeingeben.Show()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        liste1mindestmenge.Show()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Unlike the other two status icons, this one hides the icon but keeps meldungvorschau
        ' unchanged.
        MsgBox(meldungvorschau)
        PictureBox6.Visible = False
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        ' Opens the same statistics form as ToolStripMenuItem12.
        liste1Statistik.Show()
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        registrieren.Show()
    End Sub

    ''' <summary>
    ''' Sperrt als Testversion die Funktionen im Programm.
    ''' </summary>
    Public Sub sperren()

        ' These are the items that entsperren enables again, so a change to one list must be made
        ' in the other too.
        Me.PostenlisteToolStripMenuItem.Enabled = False
        Me.ToolStripMenuItem9.Enabled = False

        Me.ToolStripMenuItem21.Enabled = False


        Me.ToolStripMenuItem15.Enabled = False
        Me.ToolStripMenuItem12.Enabled = False
        Me.InfoMeldungenToolStripMenuItem.Enabled = False

        Me.ToolStripMenuItem3.Enabled = False
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem17.Enabled = False


        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem1.Enabled = False

        Me.ProgrammToolStripMenuItem.Enabled = False

        ' The items are disabled whatever the settings say; the testversion flag only controls
        ' whether a message follows.
        If My.MySettings.Default.testversion = False Then Exit Sub


        ' Label 41 is shown only when ersterstart is False.
        If My.MySettings.Default.ersterstart = False Then MsgBox(beschriftungstext(41).ToString)

    End Sub

    Public Sub entsperren()
        Me.PostenlisteToolStripMenuItem.Enabled = True
        Me.ToolStripMenuItem9.Enabled = True

        Me.ToolStripMenuItem21.Enabled = True

        Me.ToolStripMenuItem15.Enabled = True
        Me.ToolStripMenuItem12.Enabled = True
        Me.InfoMeldungenToolStripMenuItem.Enabled = True

        Me.ToolStripMenuItem3.Enabled = True
        Me.ToolStripMenuItem4.Enabled = True
        Me.ToolStripMenuItem17.Enabled = True

        Me.ToolStripMenuItem2.Enabled = True
        Me.ToolStripMenuItem1.Enabled = True

        Me.ProgrammToolStripMenuItem.Enabled = True

        ' These three lines must stay after the blanket enable above, because they overwrite items
        ' 4, 17 and 12 with the betafunktionen setting.
        Me.ToolStripMenuItem4.Enabled = My.Settings.betafunktionen
        Me.ToolStripMenuItem17.Enabled = My.Settings.betafunktionen
        Me.ToolStripMenuItem12.Enabled = My.Settings.betafunktionen

        ' License model 1 disables ToolStripMenuItem35, which opens the license key form; model 2
        ' disables ToolStripMenuItem29, which opens the activation form. Any other value leaves
        ' both items in their current state.
        If My.Settings.lizenzmodel = 1 Then

            Me.ToolStripMenuItem35.Enabled = False
        End If


        If My.Settings.lizenzmodel = 2 Then

            Me.ToolStripMenuItem29.Enabled = False
        End If


    End Sub


    ''' <summary>
    ''' An aktiviert flag unlocks the menus and stops the timer, but the tick then continues to the
    ''' date check below. Only registriert ends the tick early.
    ''' </summary>
    Private Sub TimerTestversion_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTestversion.Tick
        If My.MySettings.Default.aktiviert Then entsperren()
        If My.MySettings.Default.aktiviert Then TimerTestversion.Stop()

        ' Registration implies activation, so aktiviert is set here and persisted by the Save call
        ' below.
        If My.MySettings.Default.registriert Then My.MySettings.Default.aktiviert = True

        If My.MySettings.Default.registriert Then entsperren()
        If My.MySettings.Default.registriert Then TimerTestversion.Stop()
        My.MySettings.Default.Save()

        If My.MySettings.Default.registriert Then Exit Sub

        Dim Datum, Datum2 As Date
        Dim zusatzzeit As Integer

        ' After the first tick the timer runs once a day: 3,600,000 ms per hour times 24 gives
        ' 86,400,000 ms.
        zusatzzeit = 3600000
        zusatzzeit = zusatzzeit * 24

        TimerTestversion.Interval = zusatzzeit


        Datum2 = My.MySettings.Default.testdatum

        ' Today's date goes through its string form into a Date, and that value is compared
        ' against the stored trial date.
        Datum = Today.ToString

        ' The menus are locked only when today is strictly later than testdatum, so on the last
        ' trial day itself they stay enabled.
        If Datum > My.MySettings.Default.testdatum Then

            sperren()

        End If

        ' For an unregistered copy this message appears on every tick, whether or not the menus
        ' were just locked.
        MsgBox(beschriftungstext(42).ToString)


        ' Reloads the function configuration after each unregistered tick.
        funktionconfigladen()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        aktivierung.Show()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        MsgBox(beschriftungstext(44).ToString & Environment.NewLine & textwochenlisten)
        textwochenlisten = ""
        PictureBox7.Visible = False
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        My.MySettings.Default.anderesprache = False
        My.MySettings.Default.Save()

        Dim sprache As String
        ' Switching back to the built-in English text clears the anderesprache flag first, so an
        ' external language file is no longer flagged as in use.
        sprache = My.MySettings.Default.beschriftungenglisch

        ' The stored texts may break their lines with CR LF or with LF alone.
        Dim parts As Array = sprache.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        Dim i As Integer

        i = 0

        ' The loop fills indices 0 to zeilensprachdatei inclusive, so beschriftungstext must have
        ' at least zeilensprachdatei + 1 slots. For example, with 3 stored lines and
        ' zeilensprachdatei = 5, the entries for indices 3, 4 and 5 throw on parts(i) and receive
        ' the placeholder with their index.
        For i = 0 To zeilensprachdatei
            Try
                beschriftungstext(i) = parts(i)

            Catch ex As Exception
                beschriftungstext(i) = " Error!  no Text!  Line: " & i.ToString
            End Try

        Next

        ' The menu captions are rebuilt only after every label entry has been filled.
        menübeschriften(True)
        My.MySettings.Default.Save()
        MsgBox("Default-englisch")
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click

        My.MySettings.Default.anderesprache = False
        My.MySettings.Default.Save()

        Dim sprache As String
        ' This handler works like the English one, but reads the built-in German text and uses a
        ' German placeholder.
        sprache = My.MySettings.Default.beschriftungdeutsch

        Dim parts As Array = sprache.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        Dim i As Integer

        i = 0

        For i = 0 To zeilensprachdatei
            Try
                beschriftungstext(i) = parts(i)

            Catch ex As Exception
                ' Each missing line gets this placeholder with its index, so a short stored text
                ' still leaves every slot filled.
                beschriftungstext(i) = " Fehler!  kein Text!  Zeile: " & i.ToString
            End Try

        Next

        menübeschriften(True)
        My.MySettings.Default.Save()
        MsgBox("Default-Sprache Deutsch")


    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Fehlermeldungen.Show()
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        optionen.Show()
    End Sub


    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click
        MsgBox("Java-Script-Datei wird automatisch erstellt.", MsgBoxStyle.Information)
    End Sub

    Private Sub ToolStripSplitButton2_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton2.ButtonClick
        MsgBox("Das Programm wurde registriert.", MsgBoxStyle.Information)
    End Sub


    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Lizenzschlüssel.Show()
    End Sub

    Private Sub DatenExportierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Label 43 may hold the literal text "+ Environment.NewLine", and each occurrence is
        ' turned into a real line break before display.
        MsgBox(beschriftungstext(43).ToString.Replace("+ Environment.NewLine", Environment.NewLine))
    End Sub

#End Region

End Class
