Imports InClip

''' <summary>
''' 各ジョブが頼る CommonProcedure の規則
''' </summary>
<Collection("InClip")>
Public Class CommonProcedureTests
    ''' <summary>
    ''' Pins CommonProcedure's helpers with worked values, setting the G_ scroll globals directly
    ''' and using a throwaway Form for the cursor test.
    ''' </summary>
    <Fact>
    Public Sub VScrollFormMovesByTheWheelAndStaysOnThePage()
        G_pxPanelSizeY = 1000
        G_PDFSclY = 300
        ' With G_PDFSclY at 300, a wheel delta of 120 scrolls up to 300−120=180, and −120 scrolls
        ' down to 420.
        Assert.Equal(180, VScrollForm(120, 1000))
        Assert.Equal(420, VScrollForm(-120, 1000))
        G_PDFSclY = 950
        ' 950+120=1070 is clamped to 1000; further down, 50−120=−70 is clamped to 0.
        Assert.Equal(1000, VScrollForm(-120, 1000))
        G_PDFSclY = 50
        Assert.Equal(0, VScrollForm(120, 1000))
    End Sub

    <Fact>
    Public Sub PointsAndPixelsConvertAtThreeQuarters()
        Assert.Equal(96, PtToPx(72))
        ' Conversion is by 3/4: 96 px × 0.75 = 72 pt, 1536 × 0.75 = 1152, and 10 × 0.75 = 7.5
        ' comes out as 8.
        Assert.Equal(72, PxToPt(96))
        Assert.Equal(1152, PxToPt(1536))
        Assert.Equal(8, PxToPt(10))
    End Sub

    <Fact>
    Public Sub GetFileNameKeepsTheNameWithoutItsLastExtension()
        Assert.Equal("b", GetFileName("C:\a\b.pdf"))
        ' Only the last extension is dropped, so a.b.pdf gives a.b; the folder part is removed
        ' too.
        Assert.Equal("a.b", GetFileName("a.b.pdf"))
        Assert.Equal("b", GetFileName("C:\a\b"))
        Assert.Equal("", GetFileName(""))
    End Sub

    <Fact>
    Public Sub RtnValidFileNameReplacesEachInvalidCharacter()
        Assert.Equal("a_b_c", RtnValidFileName("a/b" & ChrW(0) & "c"))
    End Sub

    <Fact>
    Public Sub CheckURLTellsUrlsFromLocalPaths()
        Assert.Equal(1, CheckURL("http://127.0.0.1:8080/a.html?x=1"))
        Assert.Equal(1, CheckURL("https://example.com/"))
        Assert.Equal(2, CheckURL("C:\clips\a.pdf"))
        ' A text with no scheme and a space yields 0, meaning neither URL (1) nor local path (2).
        Assert.Equal(0, CheckURL("example.com/a b"))
    End Sub

    <Fact>
    Public Sub ConvertColorTurnsOnlyTheAppBlackIntoBlack()
        Assert.Equal(Color.Black, ConvertColor(SelectBlackColor()))
        Assert.Equal(Color.Red, ConvertColor(Color.Red))
    End Sub

    <Fact>
    Public Sub ChangeCursolPicksTheToolsCursor()
        Dim frm As Form = New Form
        ChangeCursol(frm, CommonConst.PenTool)
        Assert.Equal(Cursors.Cross, frm.Cursor)
        ChangeCursol(frm, CommonConst.MojiTool)
        Assert.Equal(Cursors.IBeam, frm.Cursor)
        ChangeCursol(frm, CommonConst.PdfPrint)
        Assert.Equal(Cursors.WaitCursor, frm.Cursor)
        ChangeCursol(frm, CommonConst.EraseTool)
        Assert.NotEqual(Cursors.Default, frm.Cursor)
        Assert.NotEqual(Cursors.Cross, frm.Cursor)
        ChangeCursol(frm, CommonConst.NoTool)
        Assert.Equal(Cursors.Default, frm.Cursor)
    End Sub
End Class
