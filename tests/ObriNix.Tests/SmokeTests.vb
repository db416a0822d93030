Public Class SmokeTests
    <Fact>
    Public Sub NeueSeite()
        Dim f As New ObriNix.AppTextEditor()
        f.Show()
        Assert.Equal(1, f.TabControl1.TabPages.Count)
        f.Close()
    End Sub
End Class
