Public Class GehaltRechner

    Sub berechnen()
        ' Text converts to Integer by the current culture and rounds; empty or non-numeric text
        ' is refused with a message before the conversion.
        If Not (IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text) And IsNumeric(TextBox3b.Text)) Then
            MsgBox("Falsche Eingabe!" & Environment.NewLine & "Bitte geben Sie in jedes Feld eine Zahl ein.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim AV_arbeitsZeit As Integer = TextBox1.Text
        Dim MinutenZeit As Integer = TextBox2.Text
        Dim ProzentAV As Integer = TextBox3.Text
        ' Subtracts the second percentage from the first, so 20 and 5 give 15.
        Dim AVBeitrag As Integer = ProzentAV - (TextBox3b.Text)
        ' These are untyped Object variables, and / always yields a Double, so results keep
        ' fractions.
        Dim AV_Geld_Miete
        Dim ab_Geld_Brutto
        Dim AV_Geld_Eigen

        AV_Geld_Miete = AV_arbeitsZeit * MinutenZeit
        ' Adds AVBeitrag percent of the product to itself: time 10, minutes 50 and AVBeitrag 15
        ' give 75 + 500 = 575.
        ab_Geld_Brutto = (AVBeitrag * AV_Geld_Miete) / 100 + AV_Geld_Miete
        ' 575 becomes 5.75.
        AV_Geld_Eigen = ab_Geld_Brutto / 100
        ' Splits into 4/7 and 3/7 shares that together equal AV_Geld_Eigen, so 5.75 gives about
        ' 3.286 and 2.464.
        Dim br_geld_haushalt = AV_Geld_Eigen / 7 * 4
        Dim br_geld_rente = AV_Geld_Eigen / 7 * 3

        ' Shown values are scaled down by another 1000, so 5.75 appears as 0.00575.
        TextBox4.Text = AV_Geld_Eigen / 1000
        TextBox5.Text = br_geld_haushalt / 1000
        TextBox6.Text = br_geld_rente / 1000

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' If any input is non-numeric, the result fields keep their old values.
        berechnen()
    End Sub

    Private Sub GehaltRechner_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        Hilfe.hilfeurl = "page0033.htm"
        Hilfe.Show()
    End Sub

End Class
