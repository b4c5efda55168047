''' <summary>
''' Holds status codes, tool numbers, temp file paths and messages shared by the program.
''' ChangeCursol picks a cursor from the tool numbers, and ExitSystem deletes the temp files named
''' here. The paths are built from G_PgmFolder when this module first initializes, so Main sets that
''' folder before anything else.
''' </summary>
Module CommonConst
    Public Const CON_OK As Integer = 0
    Public Const CON_NG As Integer = 9

    Public Const CON_PEN_DEFAULT As Integer = 2

    '隠ツール
    Public NoTool As Integer = 0
    ''' <summary>
    ''' ChangeCursol matches these with Select Case, so each value must stay distinct; NoTool and
    ''' other unlisted values get the default cursor.
    ''' </summary>
    Public ShapeTool As Integer = 1
    Public PenTool As Integer = 2
    Public MojiTool As Integer = 3
    Public LineTool As Integer = 4
    Public ColorTool As Integer = 5
    Public EraseTool As Integer = 6
    Public PdfSave As Integer = 7
    Public PdfSaveSet As Integer = 8
    Public PdfPrint As Integer = 10
    Public PdfReload As Integer = 11
    Public TagTool As Integer = 12

    Public HelpTool As Integer = 99

    '一時フォルダー名
    Public CON_TMP_FOLDER As String = CommonVariables.G_PgmFolder & "\Temp"
    'PDF変換時一時ファイル名
    Public CON_TMP_FILENAME As String = "RenderedPage"
    'PDF変換時一時ファイル名1
    Public CON_PDF_FILE1 As String = CON_TMP_FOLDER & "\" & CON_TMP_FILENAME & ".pdf"
    'PDF保存変換時一時ファイル名1
    Public CON_PDF_FILE2 As String = CON_TMP_FOLDER & "\" & CON_TMP_FILENAME & "2.pdf"
    'PDFコピー変換時一時ファイル名1
    Public CON_PDF_FILE3 As String = CON_TMP_FOLDER & "\" & CON_TMP_FILENAME & "3.pdf"
    'PDF描画時一時ファイル名1
    Public CON_DRAW_IMG As String = CON_TMP_FOLDER & "\" & "SaveRakugaki.png"
    'メイン画面PictureBoxコントロール名
    Public CON_PIC_BOX As String = "PictureBox1"

    Public Const CON_OUTOF_MEMORY_MSG As String = "メモリが不足しています。" & vbCrLf & "アプリケーションを終了します(T_T)"
    Public Const CON_BROKEN_FILE_MSG As String = "このPDFファイルは壊れているため開けません。"

End Module
