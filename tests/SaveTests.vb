Imports System.Text.RegularExpressions
Imports InClip

''' <summary>
''' ジョブ7(保存)・8(保存先)・9(保存済みを開く)・10(再読込)・11(タグ)・13(終了)
''' </summary>
<Collection("InClip")>
Public Class SaveTests
    ' CheckURL がローカルパスと認めるよう、保存先の名前にドライブ部分 "C:\" を持たせる
    Private ReadOnly Clips As String = IO.Path.Combine(Folder, "C:\clips")
    ''' <summary>
    ''' Drives saving, the save-folder setting, opening saved PDFs from the tree, reload, tags and
    ''' exit against a real folder under the app directory. Fresh empties Clips, optionally seeds it
    ''' with copies of the working PDF under given names, points the setting at it and restarts the
    ''' frame with a newly captured page. Save clicks the save button inside an Answers scope and
    ''' returns the texts of the dialogs it met. Saved files are checked through poppler's tools and
    ''' iTextSharp, with user as the name expected in file names and tags.
    ''' </summary>
    Private ReadOnly user As String = Environment.UserName
    Private ReadOnly confirmed As Action(Of Form) = Answers.Reply(DialogResult.Yes)
    Private ReadOnly savedOk As Action(Of Form) = Sub(f) DirectCast(f, FrmMessageBox).btnOk.PerformClick()

    ''' <summary>
    ''' 空の保存先で開き直したメイン画面
    ''' </summary>
    Private Function Fresh(ParamArray files() As String) As FrmMainFrame
        ' Calling Started() first guarantees a working PDF to copy into the seeded files.
        Started()
        If IO.Directory.Exists(Clips) Then IO.Directory.Delete(Clips, True)
        IO.Directory.CreateDirectory(Clips)
        For Each name In files
            IO.File.Copy(WorkingCopy, IO.Path.Combine(Clips, name))
        Next
        InClip.My.MySettings.Default.SaveFolderSetting = Clips
        ' ページから取り直す
        G_CrtURL = ""
        ' Reopening makes the new frame start from the folder that was just set.
        Return Started(fresh:=True)
    End Function

    Private Function Saved() As String()
        Return IO.Directory.GetFiles(Clips, "*.pdf")
    End Function

    ''' <summary>
    ''' poppler の道具の出力(PDF は空白のない一時ファイルにコピーして渡す)
    ''' </summary>
    Private Shared Function Poppler(ByVal tool As String, ByVal file As String, ByVal args As String) As String
        Dim copy = IO.Path.GetTempFileName()
        IO.File.Copy(file, copy, True)
        Dim info As New ProcessStartInfo(tool, String.Format(args, copy)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    Private Shared Function PdfText(ByVal file As String) As String
        Return Poppler("pdftotext", file, "{0} -")
    End Function

    Private Shared Sub Stroke(ByVal frame As FrmMainFrame)
        G_SelColor = Color.Red
        Raise(frame.pctBtnPen, "OnClick", EventArgs.Empty)
        ' Draws a red stroke from 10,20 to 60,20 on pctBase, so pixel 35,20 is red until something
        ' clears the drawing.
        Drag(Forms.FrmMain.pctBase, 10, 60, 20)
    End Sub

    Private Shared Function Save(ByVal frame As FrmMainFrame, ParamArray replies() As Action(Of Form)) As List(Of String)
        Using answers As New Answers(replies)
            ' Raise returns only after the dialogs it opened have closed, so Seen is complete
            ' here.
            Raise(frame.pctBtnPdfSave, "OnClick", EventArgs.Empty)
            Return answers.Seen
        End Using
    End Function

    <Fact>
    Public Sub SaveWritesThePageTheDrawingAndTheHiddenTags()
        Dim frame = Fresh()
        Stroke(frame)
        ' Answering No at the confirm means nothing after the first dialog appears and no file is
        ' written.
        Assert.Empty(Save(frame, Answers.Reply(DialogResult.No)).Skip(1))
        Assert.Empty(Saved())

        ' Answering Yes leads to the FrmMessageBox notice, which is closed with its OK button; its
        ' caption is the second text.
        Assert.Equal({"PDFファイルを保存しますか？", "InClip( PDF保存 )"}, Save(frame, confirmed, savedOk))
        Dim file = Assert.Single(Saved())
        ' The expected name is the page title, an underscore, 14 digits, the user in parentheses
        ' and .pdf.
        Assert.Matches("^" & Regex.Escape(G_CrtWebTitle) & "_\d{14}\(" & user & "\)\.pdf$", IO.Path.GetFileName(file))
        Dim text = PdfText(file)
        Assert.Contains(G_CrtWebTitle, text)
        ' The tags are written as page text with spaces inside the markers, so pdftotext finds
        ' them.
        Assert.Contains("<InClipURL> " & G_CrtURL & " </InClipURL>", text)
        Assert.Contains("<InClipCreUser> " & user & " </InClipCreUser>", text)
        Dim reader As New iTextSharp.text.pdf.PdfReader(file)
        Assert.Equal(user, reader.Info("Author"))
        Dim png = IO.Path.GetTempFileName()
        ' -singlefile appends .png to the given prefix; at 96 dpi the stroke's pixel 35,20 lands
        ' where it was drawn on screen.
        Poppler("pdftoppm", file, "-png -r 96 -singlefile {0} " & png)
        Using page As New Bitmap(png & ".png")
            Assert.Equal(Color.Red.ToArgb(), page.GetPixel(35, 20).ToArgb())
        End Using
        Assert.Contains(IO.Path.GetFileNameWithoutExtension(file), Nodes(frame))

        InClip.My.MySettings.Default.SaveFolderSetting = IO.Path.Combine(Clips, "gone")
        ' With a missing folder, the second dialog says it does not exist and is closed with OK,
        ' and no second file appears.
        Dim seen = Save(frame, confirmed, Answers.Reply(DialogResult.OK))
        Assert.Contains("存在しません", seen(1))
        Assert.Single(Saved())
    End Sub

    <Fact>
    Public Sub SaveFolderButtonKeepsTheChosenFolder()
        Dim frame = Fresh()
        Dim other = IO.Path.Combine(Folder, "other clips")
        IO.Directory.CreateDirectory(other)
        IO.File.Copy(WorkingCopy, IO.Path.Combine(other, "Other_20260101000000(x).pdf"), True)
        Using answers As New Answers(Answers.Reply(DialogResult.Cancel))
            Raise(frame.pctBtnSaveSet, "OnClick", EventArgs.Empty)
        End Using
        Assert.Equal(Clips, InClip.My.MySettings.Default.SaveFolderSetting)
        Using answers As New Answers(Sub(f)
                                         frame.FolderBrowserDialog1.SelectedPath = other
                                         f.DialogResult = DialogResult.OK
                                     End Sub)
            Raise(frame.pctBtnSaveSet, "OnClick", EventArgs.Empty)
        End Using
        ' Reload reads the stored settings again, so the match shows the chosen folder was saved,
        ' not only set in memory.
        InClip.My.MySettings.Default.Reload()
        Assert.Equal(other, InClip.My.MySettings.Default.SaveFolderSetting)
        Assert.Equal({"Other_20260101000000(x)"}, Nodes(frame))
    End Sub

    <Fact>
    Public Sub OpeningASavedPdfStartsAnEditOfThatFile()
        Dim frame = Fresh("Gone_20260101120000(someone).pdf", "Old Title_20260101120000(someone).pdf")
        Dim old = Saved().Single(Function(f) f.Contains("Old Title"))
        Dim click = Sub(name As String)
                        Dim node = frame.TreeView1.Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text.StartsWith(name))
                        Raise(frame.TreeView1, "OnMouseDown", Mouse(node.Bounds.X + 2, node.Bounds.Y + 2))
                    End Sub
        frame.TreeView1.Enabled = True
        ' The file is removed after the tree has listed it, so its node points at nothing.
        IO.File.Delete(Saved().Single(Function(f) f.Contains("Gone")))
        ' Answers Yes to the confirm, then OK on the error; the unreadable entry is then dropped
        ' from the tree.
        Using answers As New Answers(confirmed, Answers.Reply(DialogResult.OK))
            click("Gone")
            Assert.StartsWith("ファイルが開けません。", answers.Seen(1))
        End Using
        Assert.Equal({"Old Title_20260101120000(someone)"}, Nodes(frame))

        Stroke(frame)
        ' A stroke and a label are added so the open can be shown to clear both.
        Forms.FrmDraw.PictureBox1.Controls.Add(New Label With {.Text = "メモ"})
        Using answers As New Answers(confirmed)
            click("Old Title")
        End Using
        ' The opened file becomes the working copy byte for byte, and the title is its name before
        ' the underscore.
        Assert.Equal(IO.File.ReadAllBytes(old), IO.File.ReadAllBytes(WorkingCopy))
        Assert.Equal("Old Title", G_CrtWebTitle)
        Assert.Equal(0, Pixel(35, 20).A)
        Assert.Empty(Forms.FrmDraw.PictureBox1.Controls)

        Save(frame, confirmed, savedOk)
        ' The new save is the one carrying the current user; an edit of an opened file records
        ' InClipModUser and no InClipURL.
        Dim text = PdfText(Saved().Single(Function(f) f.Contains("(" & user & ")")))
        Assert.Contains("<InClipModUser> " & user & " </InClipModUser>", text)
        Assert.DoesNotContain("<InClipURL>", text)

        ' 再読込は取り直さず作業用PDFを表示し直す(InputBox には開いたファイルのパス)
        Stroke(frame)
        ' Reloading with the opened file's path keeps the working copy equal to that file and
        ' wipes the drawing.
        Using answers As New Answers(Typed(old))
            Raise(frame.pctBtnReload, "OnClick", EventArgs.Empty)
        End Using
        Assert.Equal(old, G_CrtURL)
        Assert.Equal("Old Title", G_CrtWebTitle)
        Assert.Equal(IO.File.ReadAllBytes(old), IO.File.ReadAllBytes(WorkingCopy))
        Assert.Equal(0, Pixel(35, 20).A)
    End Sub

    ''' <summary>
    ''' 答え：InputBox に入力して OK
    ''' </summary>
    Private Shared Function Typed(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   ' The first TextBox gets the text, and the button whose DialogResult is OK
                   ' submits it.
                   Dim controls = GetAllControls(f)
                   controls.OfType(Of TextBox)().First().Text = text
                   controls.OfType(Of Button)().First(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ReloadCapturesTheGivenPageAgain()
        Dim frame = Fresh()
        Stroke(frame)
        ' Each reload of a served URL captures it again, so title and URL follow the page.
        For Each title In {"Reload One", "Reload Two"}
            Using answers As New Answers(Typed(PageUrl(title)))
                Raise(frame.pctBtnReload, "OnClick", EventArgs.Empty)
            End Using
            Assert.Equal(PageUrl(title), G_CrtURL)
            Assert.Equal(title, G_CrtWebTitle)
        Next
        Assert.Equal(0, Pixel(35, 20).A)

        ' Text that is not a URL is rejected with a second dialog, which is answered OK.
        Using answers As New Answers(Typed("no url"), Answers.Reply(DialogResult.OK))
            Raise(frame.pctBtnReload, "OnClick", EventArgs.Empty)
            Assert.Equal("URLの形式が無効です。", answers.Seen(1))
        End Using
        Using answers As New Answers(Answers.Reply(DialogResult.Cancel))
            Raise(frame.pctBtnReload, "OnClick", EventArgs.Empty)
        End Using
        Assert.Equal(PageUrl("Reload Two"), G_CrtURL)
        Assert.Equal("Reload Two", G_CrtWebTitle)
    End Sub

    <Fact>
    Public Sub KeywordsBecomeATagLine()
        Dim frame = Fresh()
        frame.txtTag.Enabled = True
        frame.txtTag.Text = "旅行 メモ"
        Save(frame, confirmed, savedOk)
        Assert.Contains("<InClipTag> 旅行 メモ </InClipTag>", PdfText(Saved().Single()))
        ' The first save is deleted so that the second is the only file.
        IO.File.Delete(Saved().Single())
        frame.txtTag.Text = "   "
        Save(frame, confirmed, savedOk)
        Assert.DoesNotContain("<InClipTag>", PdfText(Saved().Single()))
    End Sub

    ''' <summary>
    ''' 消せない一時ファイルがあっても、終了はエラーを一度出してプロセスを終える
    ''' (プロセスごと終わるので、終了そのものは別のテスト実行で走らせる)
    ''' </summary>
    <Fact>
    Public Sub ExitEndsWhenATempFileCannotBeDeleted()
        Started()
        ' chattr +i makes the working PDF immutable, so deleting it fails; Finally clears the flag
        ' even when an assertion fails.
        Dim chattr = Sub(flag As String) Process.Start("chattr", flag & " """ & WorkingCopy & """").WaitForExit()
        chattr("+i")
        Try
            ' Reruns this assembly under the same xUnit console runner in a child mono process,
            ' filtered to tests with the Run=Child trait, such as ExitSystemInAChildRun.
            Dim args = String.Format("""{0}"" ""{1}"" -noshadow -trait Run=Child",
                                     IO.Path.GetFullPath(Environment.GetCommandLineArgs()(0)), GetType(SaveTests).Assembly.Location)
            Using child = Process.Start(New ProcessStartInfo("mono", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim ended = child.WaitForExit(60000)
                If Not ended Then child.Kill()
                Assert.True(ended)
                ' テストの途中で Kill により終わった(128 + SIGKILL)
                Assert.Equal(137, child.ExitCode)
            End Using
        Finally
            chattr("-i")
        End Try
    End Sub

    <Fact, Trait("Run", "Child")>
    Public Sub ExitSystemInAChildRun()
        Using answers As New Answers(Answers.Reply(DialogResult.OK))
            ' OK answers the error dialog, and ExitSystem then ends the child process.
            ExitSystem()
        End Using
    End Sub

    <Fact>
    Public Sub ClosingBeforeAnySaveAsksAndNoKeepsTheWindow()
        Dim frame = Fresh()
        ' Answering No to the quit-without-saving question keeps the frame open and undisposed.
        Using answers As New Answers(Answers.Reply(DialogResult.No))
            Raise(frame.pctBtnExit, "OnClick", EventArgs.Empty)
            Assert.Equal({"保存せず終了しますか？"}, answers.Seen)
        End Using
        Assert.True(frame.Visible)
        Assert.False(frame.IsDisposed)
    End Sub
End Class
