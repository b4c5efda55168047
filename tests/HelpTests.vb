<Collection("InClip")>
Public Class HelpTests
    <Fact>
    Public Sub HelpOpensWithTabsAndCloses()
        Dim help = InClip.My.MyProject.Forms.FrmHelp
        help.Show()
        Assert.True(help.TabHelp.TabPages.Count > 0)
        Assert.Equal("閉じる", help.btnOk.Text)
        help.btnOk.PerformClick()
        Assert.False(help.Visible)
    End Sub
End Class
