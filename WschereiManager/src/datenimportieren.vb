''' <summary>
''' Offers the settings export and import of optionen (optionen.export, optionen.import) on their
''' own. The key goes into optionen's key box, which both routines read.
''' </summary>
Public Class datenimportieren

    Private Sub datenimportieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
        LabelStatus.Text = ""
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        optionen.TextBox10.Text = TextBoxSchlüssel.Text
        optionen.export()
        LabelStatus.Text = "Export beendet."
    End Sub

    Private Sub ButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImport.Click
        optionen.TextBox10.Text = TextBoxSchlüssel.Text
        optionen.import()
        LabelStatus.Text = "Import beendet."
    End Sub

    Private Sub ButtonZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonZurück.Click
        Me.Close()
    End Sub
End Class
