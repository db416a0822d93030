Public Class liste1mindestmenge

    Private Sub liste1mindestmenge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        liste1Bestandeingeben.felderzeigen(Me, Panel1, 2, False)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If liste1Bestandeingeben.statistikspeichern(Panel1, 2, False) Then Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub
End Class
