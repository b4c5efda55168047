Imports InClip

''' <summary>
''' ジョブ1(起動)・2(メイン画面)・14(スクロール)
''' </summary>
<Collection("InClip")>
Public Class StartTests
    <Fact>
    Public Sub MainCapturesThePageGivenOnTheCommandLine()
        Dim url = PageUrl("InClip Start")
        ' Main opens a new frame, so recording the current one lets the timer tell when that new
        ' frame is up.
        Dim before = OpenForm(Of FrmMainFrame)()
        Dim frameUp As New Timer With {.Interval = 200}
        ' Every 200 ms, once a frame other than the recorded one is open, the timer stops itself
        ' and ends the message loop so that Main returns.
        AddHandler frameUp.Tick, Sub()
                                     If OpenForm(Of FrmMainFrame)() Is before Then Return
                                     frameUp.Stop()
                                     Application.ExitThread()
                                 End Sub
        frameUp.Start()
        ' The call blocks until the timer ends the loop, so the assertions below see the state as
        ' it was at start-up.
        CommonProcedure.Main(New String() {url})

        Assert.Equal(url, G_CrtURL)
        Assert.Equal("InClip Start", G_CrtWebTitle)
        Assert.Equal(1536, G_pxPanelSizeX)
        Assert.Equal(3000, G_pxPanelSizeY)
        ' The expected page size is the panel size times 0.75, the points-per-pixel ratio at 96
        ' dpi: 1536 px becomes 1152 pt and 3000 px becomes 2250 pt.
        Dim page = New iTextSharp.text.pdf.PdfReader(WorkingCopy).GetPageSize(1)
        Assert.Equal(1152.0F, page.Width)
        Assert.Equal(2250.0F, page.Height)
    End Sub

    <Fact>
    Public Sub MainWindowLaysTheLayersOverThePage()
        ' A copy of the working PDF in the save folder, with this name pattern, must show up as a
        ' node in the tree after a fresh start.
        Dim saved = IO.Path.Combine(IO.Path.GetDirectoryName(WorkingCopy), "Saved_20261215120000(user).pdf")
        Started()
        IO.File.Copy(WorkingCopy, saved, True)
        InClip.My.MySettings.Default.SaveFolderSetting = IO.Path.GetDirectoryName(WorkingCopy)
        Dim frame = Started(fresh:=True)
        IO.File.Delete(saved)
        ' The three layers stack up this way: the PDF form sits in Panel2, FrmMain is owned by the
        ' frame, and FrmDraw is owned by FrmMain.
        Assert.Same(frame.Panel2, Forms.FrmPDF.Parent)
        Assert.Equal(New Size(1536, 3000), Forms.FrmPDF.AxAcroPDF1.Image.Size)
        Assert.True(Forms.FrmMain.Visible)
        Assert.Same(frame, Forms.FrmMain.Owner)
        Assert.Same(Forms.FrmMain, Forms.FrmDraw.Owner)
        Assert.Equal(New Size(1536, 3000), Forms.FrmMain.pctBase.Size)
        Assert.Contains("Saved_20261215120000(user)", Nodes(frame))
        Assert.DoesNotContain("RenderedPage", Nodes(frame))
        ' 最小化で重ねたレイヤーを隠し、元に戻すと表示する
        ' (ウィンドウマネージャーのない X では最小化できないので、ハンドルのないメイン画面で)
        Using minimized As New FrmMainFrame With {.WindowState = FormWindowState.Minimized}
            Raise(minimized, "OnResize", EventArgs.Empty)
            Assert.False(Forms.FrmDraw.Visible)
            Assert.False(Forms.FrmMain.Visible)
            minimized.WindowState = FormWindowState.Normal
            Raise(minimized, "OnResize", EventArgs.Empty)
            Assert.True(Forms.FrmDraw.Visible)
            Assert.True(Forms.FrmMain.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WheelScrollsTheThreeLayersTogether()
        Started()
        G_PDFSclX = 0
        G_PDFSclY = 0
        ' A wheel delta of -120 scrolls down by 120; AutoScrollPosition reports that offset as
        ' negative, so each of the three layers reads -120.
        Raise(Forms.FrmPDF, "OnMouseWheel", Mouse(0, 0, -120))
        Assert.Equal(120, G_PDFSclY)
        Assert.Equal(-120, Forms.FrmMain.AutoScrollPosition.Y)
        Assert.Equal(-120, Forms.FrmDraw.AutoScrollPosition.Y)
        Assert.Equal(-120, Forms.FrmPDF.AutoScrollPosition.Y)
        ' スクロールバー: Monoは向きのないScrollEventArgsを渡す
        Forms.FrmDraw.AutoScrollPosition = New Point(0, 160)
        ' The position is set as a positive 160, and the other layers follow it and read back
        ' -160.
        Raise(Forms.FrmDraw, "OnScroll", New ScrollEventArgs(ScrollEventType.EndScroll, 160))
        Assert.Equal(New Point(0, -160), Forms.FrmMain.AutoScrollPosition)
        Assert.Equal(New Point(0, -160), Forms.FrmPDF.AutoScrollPosition)
    End Sub
End Class
