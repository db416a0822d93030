Public Class liste1neuelieferung

    Private Sub liste1neuelieferung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        liste1Bestandeingeben.felderzeigen(Me, Panel1, 1, True)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' speichern
        If liste1Bestandeingeben.statistikspeichern(Panel1, 1, True) Then Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' zurück
        Close()
    End Sub
End Class
