Public Class beenden

    ''' <summary>
    ''' Form1_FormClosed sets beendenB and shows this window too: then, or with quickende, it
    ''' asks nothing.
    ''' </summary>
    Private Sub beenden_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        If My.Settings.quickende = True Or Form1.beendenB = True Then
            programmbeenden()
        End If
    End Sub

    Sub programmbeenden()
        schlusseintrag()
        End
    End Sub

    ''' <summary>
    ''' Writes the closing record with the other waiting records to the log and saves the
    ''' settings. erstellelogdatei closes Form1 when beendenB is set (its FormClosed then shows
    ''' this window again, which is already open); a Form1 that is closing already, with
    ''' beendenB set before, is not closed a second time.
    ''' </summary>
    Public Sub schlusseintrag()
        Dim form1offen As Boolean = Not Form1.beendenB
        Form1.datensatzlogdatei = Form1.datensatzlogdatei & vbNewLine & "---->Programm beendet am: ," & Now.ToString & ",ende,"
        Form1.beendenB = form1offen
        Form1.erstellelogdatei()
        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ja
        programmbeenden()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' nein
        Close()
    End Sub
End Class
