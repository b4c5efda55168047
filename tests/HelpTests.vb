Imports InClip

''' <summary>
''' ジョブ12(ヘルプ)
''' </summary>
<Collection("InClip")>
Public Class HelpTests
    ''' <summary>
    ''' Clicks the help button and, inside the reply to the modal FrmHelp, records its tab captions
    ''' and save-help label before closing it with its button.
    ''' </summary>
    <Fact>
    Public Sub HelpButtonShowsTheTabsAndCloses()
        Dim frame = Started()
        ' These are filled inside the reply, while the dialog is still open, because FrmHelp is
        ' closed by the time Raise returns.
        Dim tabs As New List(Of String)
        Dim saveHelp = ""
        Using answers As New Answers(Sub(f)
                                         Dim help = DirectCast(f, FrmHelp)
                                         tabs.AddRange(help.TabHelp.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text))
                                         saveHelp = help.lblSaveHelp.Text
                                         Assert.Equal("閉じる", help.btnOk.Text)
                                         help.btnOk.PerformClick()
                                     End Sub)
            Raise(frame.pctBtnHelp, "OnClick", EventArgs.Empty)
        End Using
        Assert.Equal(9, tabs.Count)
        Assert.Contains("らくがき", tabs)
        Assert.Equal("【保存】", saveHelp)
        ' Visible being False confirms that the close button hid the default instance.
        Assert.False(Forms.FrmHelp.Visible)
    End Sub
End Class
