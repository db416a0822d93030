Public Class PasswortMaschineLöschen
    Public hashzeigen As Boolean
    Sub New()
        hashzeigen = False

        InitializeComponent()
    End Sub

    Private Sub MaskedTextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox1.KeyDown
        If e.KeyCode = Keys.Pause Then
            hashzeigen = True
        End If
        If e.KeyCode = Keys.Enter Then ' enter ausgelöst
            pswprüfen()
        End If
    End Sub
    Public Sub pswprüfen()
        Dim pswhash As String

        Dim psw As String = ""
        If hashzeigen = True Then
            MsgBox(MaskedTextBox1.Text.GetHashCode)
        End If
        hashzeigen = False

        psw = My.Settings.hashwertpswlöschen ' ist einfach mit gesetztem Hash Wert der Dafault, also : Tasten Pfund Druck ist initialwert der Hashwert

        If psw = "" Then
            MsgBox("Passwort falsch !")
        End If
        If psw = "" Then Return
        pswhash = MaskedTextBox1.Text
        pswhash = pswhash.GetHashCode
        If pswhash = psw Then
            maschinelöschen.Show()
            Close()

        Else
            MsgBox("Passwort falsch !")

        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' zurück
        Close()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' ok button
        pswprüfen()
    End Sub


    Private Sub PasswortMaschineLöschen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MaskedTextBox1.Select()
    End Sub
End Class
