Public Class Meldung
    ' Form1.meldungensortieren sets its flag back to False on every later timer tick, so the
    ' window keeps the flag it opened with.
    Private pswbestätigung As Boolean

    Private Sub Meldung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        ' meldungenaktuell holds the due lines as read from infomeldungen.txt (date, repeat, five
        ' texts, help address, password flag); zeile1..5 and the flag are those of the last one.
        Dim text As String = ""
        For Each zeile As String In Form1.meldungenaktuell.Split(New String() {vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim felder() As String = zeile.Split(",")
            text = text & felder(0) & Environment.NewLine
            For i As Integer = 2 To 6
                If felder(i) <> "" Then text = text & felder(i) & Environment.NewLine
            Next
            text = text & Environment.NewLine
        Next
        TextBox1.Text = text
        pswbestätigung = Form1.pswbestätigung
        Label1.Visible = pswbestätigung
        MaskedTextBox1.Visible = pswbestätigung
    End Sub

    ''' <summary>
    ''' With a password flag OK closes only after the admin password, checked as
    ''' PasswortMaschineLöschen.pswprüfen checks its password.
    ''' </summary>
    Public Sub pswprüfen()
        If pswbestätigung = False Then
            Close()
            Return
        End If
        Dim psw As String = My.Settings.hashwertpswadmin
        If psw = "" Then
            MsgBox("Passwort falsch !")
            Return
        End If
        If CStr(MaskedTextBox1.Text.GetHashCode) = psw Then
            Close()
        Else
            MsgBox("Passwort falsch !")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' ok
        pswprüfen()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' hilfe
        Hilfe.hilfeurl = Form1.adressehilfe
        Hilfe.Show()
    End Sub

    Private Sub MaskedTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then pswprüfen()
    End Sub
End Class
