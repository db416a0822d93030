Public Class SmokeTests
    <Fact>
    Public Sub NeueSeite()
        Dim f As New ObriNix.AppTextEditor()
        f.Show()
        Dim m = MitMeldungen(Sub() Microsoft.VisualBasic.MsgBox("x"))
        Assert.Equal(1, m.Count)
        Assert.Equal(1, f.TabControl1.TabPages.Count)
        f.Close()
    End Sub
End Class
