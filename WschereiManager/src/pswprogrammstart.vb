Public Class pswprogrammstart

    ''' <summary>
    ''' Prüft wie PasswortMaschineLöschen.pswprüfen, hier mit dem Hash in hashwertpswadmin; ein
    ''' leerer Hash oder ein falsches Passwort meldet "Passwort falsch !". Auch pswbackup prüft so.
    ''' </summary>
    Public Shared Function pswrichtig(ByVal eingabe As String) As Boolean
        Dim psw As String = My.Settings.hashwertpswadmin
        If psw <> "" AndAlso CStr(eingabe.GetHashCode) = psw Then Return True
        MsgBox("Passwort falsch !")
        Return False
    End Function

    Public Sub pswprüfen()
        If pswrichtig(MaskedTextBox1.Text) Then
            Form1.entsperren()
            Close()
        Else
            ' Form1 bleibt gesperrt; der Versuch kommt wie in den Listen in die Logdatei.
            Form1.datensatzlogdatei += System.Environment.NewLine + "," + Form1.jetzt.ToString + ", passworteingabe Programmstart falsch!,"
        End If
    End Sub

    Private Sub MaskedTextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then pswprüfen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ok button
        pswprüfen()
    End Sub

    Private Sub pswprogrammstart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.farbe1
        MaskedTextBox1.Select()
    End Sub
End Class
