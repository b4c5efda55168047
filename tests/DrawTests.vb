Imports InClip

''' <summary>
''' ジョブ3(ペン)・4(消しゴム)・5(文字)・6(色)
''' </summary>
<Collection("InClip")>
Public Class DrawTests
    ''' <summary>
    ''' Selects a tool by raising OnClick on its toolbar picture, then fakes mouse input on
    ''' FrmDraw's PictureBox and reads back the layer bitmap or the Label controls placed on it.
    ''' Dialogs that the tools open, such as font entry and the colour picker, are answered by an
    ''' Answers timer created before the triggering event. The tests reuse the shared frame from
    ''' Started(), so they set G_SelColor and the tool themselves.
    ''' </summary>
    <Fact>
    Public Sub PenDrawsAndEraserClears()
        Dim frame = Started()
        G_SelColor = Color.Red
        Raise(frame.pctBtnPen, "OnClick", EventArgs.Empty)
        Drag(Forms.FrmDraw.PictureBox1, 10, 60, 20)
        ' The drag runs from x 10 to x 60 at y 20, so 35,20 lies on the stroke, while 35,40 is
        ' untouched and keeps alpha 0.
        Assert.Equal(Color.Red.ToArgb(), Pixel(35, 20).ToArgb())
        Assert.Equal(0, Pixel(35, 40).A)

        Raise(frame.pctBtnEraser, "OnClick", EventArgs.Empty)
        ' The eraser cursor is applied when the pointer enters pctBase, hence the OnMouseEnter.
        Raise(Forms.FrmMain.pctBase, "OnMouseEnter", EventArgs.Empty)
        Assert.NotEqual(Cursors.Default, Forms.FrmMain.Cursor)
        Assert.NotEqual(Cursors.Cross, Forms.FrmMain.Cursor)
        Drag(Forms.FrmDraw.PictureBox1, 10, 60, 20)
        Assert.Equal(0, Pixel(35, 20).A)

        Dim url = G_CrtURL
        ' With no current URL the pen leaves nothing at y 40; the URL is put back before the
        ' assertion so later tests still have a page.
        G_CrtURL = ""
        Raise(frame.pctBtnPen, "OnClick", EventArgs.Empty)
        Drag(Forms.FrmDraw.PictureBox1, 10, 60, 40)
        G_CrtURL = url
        Assert.Equal(0, Pixel(35, 40).A)
    End Sub

    Private Shared Function TypeText(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   Dim font = DirectCast(f, FrmFont)
                   font.txtFont.Text = text
                   font.btnOk.PerformClick()
               End Sub
    End Function

    Private Shared Function Labels() As List(Of Label)
        Return Forms.FrmDraw.PictureBox1.Controls.OfType(Of Label)().ToList()
    End Function

    <Fact>
    Public Sub TextToolPlacesEditsAndMovesALabel()
        Dim frame = Started()
        G_SelColor = Color.Blue
        Raise(frame.pctBtnMoji, "OnClick", EventArgs.Empty)
        Dim before = Labels().Count
        ' Three mouse-downs meet three answers in turn: Cancel, then OK with empty text, neither
        ' of which adds a label, then OK with メモ.
        Using answers As New Answers(Sub(f) DirectCast(f, FrmFont).btnCancel.PerformClick(), TypeText(""), TypeText("メモ"))
            Raise(Forms.FrmDraw.PictureBox1, "OnMouseDown", Mouse(50, 60))
            Raise(Forms.FrmDraw.PictureBox1, "OnMouseDown", Mouse(50, 60))
            Assert.Equal(before, Labels().Count)
            Raise(Forms.FrmDraw.PictureBox1, "OnMouseDown", Mouse(50, 60))
        End Using
        Dim label = Labels().Last()
        Assert.Equal(before + 1, Labels().Count)
        Assert.Equal("メモ", label.Text)
        Assert.Equal(New Point(50, 60), label.Location)
        Assert.Equal(Color.Blue.ToArgb(), label.ForeColor.ToArgb())

        Using answers As New Answers(TypeText("書き直し"))
            Raise(label, "OnDoubleClick", EventArgs.Empty)
        End Using
        Assert.Equal("書き直し", label.Text)

        Raise(label, "OnMouseDown", Mouse(5, 3))
        Raise(label, "OnMouseUp", Mouse(45, 23))
        ' A press at 5,3 and a release at 45,23 shift the label by 40,20, from 50,60 to 90,80.
        Assert.Equal(New Point(90, 80), label.Location)
        ' 右ボタンや、文字ツール以外で押して離しても動かない
        Raise(label, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 3, 0))
        Raise(label, "OnMouseUp", New MouseEventArgs(MouseButtons.Right, 1, 45, 23, 0))
        Raise(frame.pctBtnPen, "OnClick", EventArgs.Empty)
        Raise(label, "OnMouseDown", Mouse(5, 3))
        Raise(label, "OnMouseUp", Mouse(45, 23))
        Assert.Equal(New Point(90, 80), label.Location)
    End Sub

    <Fact>
    Public Sub ChosenColourIsKeptAndPureBlackIsSwapped()
        Dim frame = Started()
        Raise(frame.pctBtnPen, "OnClick", EventArgs.Empty)
        ' Mono の色ダイアログは選んだ色を Color.FromArgb で返す
        Dim pick = Function(c As Color) CType(Sub(f As Form)
                                                  frame.ColorDialog1.Color = c
                                                  f.DialogResult = DialogResult.OK
                                              End Sub, Action(Of Form))
        Using answers As New Answers(pick(Color.FromArgb(0, 128, 0)), pick(Color.FromArgb(0, 0, 0)))
            Raise(frame.pctBtnColor, "OnClick", EventArgs.Empty)
            Assert.Equal(Color.FromArgb(0, 128, 0), G_SelColor)
            Assert.Equal(G_SelColor, frame.pctBtnSelColor.BackColor)
            Assert.Equal(CommonConst.PenTool, G_ToolType)
            ' The second queued answer is pure black, which the app stores as its own
            ' SelectBlackColor() instead.
            Raise(frame.pctBtnSelColor, "OnClick", EventArgs.Empty)
            Assert.Equal(SelectBlackColor(), G_SelColor)
        End Using
    End Sub
End Class
