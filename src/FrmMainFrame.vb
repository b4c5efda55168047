' Runs the main window of a PDF annotation tool: a tree of saved PDFs, a row of picture-box tool
' buttons, and Panel2, where three forms are layered. FrmPDF sits inside Panel2 and shows the
' page, while FrmMain and FrmDraw are separate windows placed over Panel2 for input and drawing.
' Picking a tree node copies that PDF to a working file and redraws every layer. Saving flattens
' FrmDraw's strokes and text controls into G_bmpImgDisp, stamps a resource image over it, and
' writes it as PNG. That PNG is merged with page 1 of the working file into a new timestamped PDF
' that carries text tags. The shared G_ToolType is set by SelectTool and AllToolsOff and read by
' ToolImgOff, and scroll offsets and sizes are pushed to all three layers on move, resize and
' activation so they stay aligned.
Option Explicit On
Imports System.Text.RegularExpressions
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Public Class FrmMainFrame
    ''' <summary>
    ''' Selector values passed to AddTag; each one picks a different tag wrapper and a different
    ''' rule for skipping.
    ''' </summary>
    Const CON_TEXT_TAG As String = "Tag"
    Const CON_URL_TAG As String = "URL"
    Const CON_USER_TAG As String = "User"
    ''' <summary>
    ''' True after a saved PDF is opened from the tree, and reset to False only in FrmMainFrameInit.
    ''' AddTag reads it to drop the URL tag and to write the user as a modifier rather than a
    ''' creator. pctBtnReload_Click reads it to skip regenerating the PDF.
    ''' </summary>
    Private blnLoadPdf As Boolean
    ''' <summary>
    ''' Full path of the last file written by a save, or Nothing before any save. It is handed to
    ''' NoSaveEnd when the form closes.
    ''' </summary>
    Dim EditFile As String
    ''' <summary>
    ''' Set while the window is minimized, so the next Resize that is not a minimize shows the
    ''' overlay forms again.
    ''' </summary>
    Dim MinimumFlg As Boolean

    ''' <summary>
    ''' Reapplies the remembered PDF scroll offset each time the window is activated, so the page
    ''' layer lines up with the drawing layers after focus returns.
    ''' </summary>
    Private Sub FrmMainFrame_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'PDFスクロール位置に戻す
        FrmPDF.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY) ' 現在のスクロール位置
    End Sub

    ''' <summary>
    ''' Builds the layered view: the PDF form goes inside Panel2, and the input form is shown as an
    ''' owned window positioned over Panel2. The tree and toolbar are then initialised.
    ''' </summary>
    Private Sub FrmMainFrame_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim bwX As Integer   '枠幅
        Dim bwY As Integer   '枠幅
        Dim x As Integer
        Dim y As Integer
        Try
            'PDF表示
            Panel2.Controls.Clear()
            ' A Form must stop being top-level before it can be added to another control's
            ' Controls collection. Without this line the Add below throws.
            FrmPDF.TopLevel = False
            Panel2.Controls.Add(FrmPDF)
            FrmPDF.Show()
            FrmPDF.PDFDisp()
            '入力レイヤー(FrmMain)をPanel2の上に重ねて表示
            Me.AddOwnedForm(FrmMain)
            FrmMain.Show()
            Call FrmMainPctBaseSetting()

            ''''''''' 描画のための位置合わせを行う為、argument値の計算を行う '''''''''
            ' 四辺のフレーム幅を求める（辺によって異なる可能性があるため、長方形の左側の枠幅を左右ともに使っていいのか不明）
            bwX = System.Windows.Forms.SystemInformation.FrameBorderSize.Width
            ' キャプションの高さ＋下側の枠幅を求める（上の枠幅を下にも適用する）
            bwY = System.Windows.Forms.SystemInformation.CaptionHeight + _
                  System.Windows.Forms.SystemInformation.FrameBorderSize.Height
            ' Converts Panel2's client position to screen coordinates for the separate overlay
            ' windows. For example, a form at X 100, a panel at X 10 and a border of 4 place the
            ' overlays at X 114. For Y, the caption height is added as well.
            x = Me.Location.X + Panel2.Location.X + bwX
            y = Me.Location.Y + Panel2.Location.Y + bwY
            'フォームの位置を設定
            FrmPDF.Location = New System.Drawing.Point(0, 0)  'PDFの位置
            FrmMain.Location = New System.Drawing.Point(x, y)   '描画開始位置移動
            FrmDraw.Location = New System.Drawing.Point(x, y)

            ' PDFツリー準備
            TreeSetPDF()

            ' フォーム初期化
            FrmMainFrameInit()
        Catch ex As Exception
            ' Any failure during startup goes to ErrEnd, so a partly built layout is never left
            ' for the user to work with.
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' コンボボックス描画
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ComboBox_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs)
        ' Owner-draw handler for the pen-size list. Each item is drawn as a sample horizontal line
        ' in the current colour instead of text.
        Try
            e.DrawBackground()
            ' 選択されている項目がない場合は描画処理を終了する
            If e.Index = -1 Then
                ' DrawItem can arrive with index -1 when nothing is selected. Only the background
                ' is painted then.
                Return
            End If

            ' Pen width is the item index plus one, so item 0 draws a 1-pixel line and item 4
            ' draws a 5-pixel line. The line is 40 pixels long and sits 7 pixels below the top of
            ' the item.
            Dim myPen As New Pen(G_SelColor, e.Index + 1)
            e.Graphics.DrawLine(myPen, e.Bounds.X + 5, e.Bounds.Y + 7, e.Bounds.X + 45, e.Bounds.Y + 7)
            ' リソースを解放する
            myPen.Dispose()
            e.DrawFocusRectangle()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrmMainFrameInit()
        ' Must run after the designer has created the controls. The DrawItem handler is attached
        ' here rather than declared with Handles, so it takes effect only after this call.
        Try
            'Panel2の割付指定
            Panel2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom _
            Or AnchorStyles.Left _
            Or AnchorStyles.Right
            ' ペンサイズ
            cmbPenSize.DropDownStyle = ComboBoxStyle.DropDownList
            ' 描画イベント(OwnerDrawFixed) 
            cmbPenSize.DrawMode = DrawMode.OwnerDrawFixed
            ' DrawItem イベントを追加
            AddHandler Me.cmbPenSize.DrawItem, AddressOf ComboBox_DrawItem
            '初期描画色設定
            cmbPenSize.SelectedIndex = CON_PEN_DEFAULT
            ' The starting drawing colour is taken from the colour swatch's back colour set in the
            ' designer.
            G_SelColor = pctBtnSelColor.BackColor

            ' A fresh start counts as not having a loaded saved PDF until a tree node is clicked.
            blnLoadPdf = False

        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仮保存フォルダのファイル一覧をツリーに表示。初期表示でも使用
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TreeSetPDF()
        ' Rebuilds the tree from the .pdf files directly in the configured save folder, without
        ' subfolders. It returns early, keeping the old nodes, when the folder is missing.
        Try
            Dim strSaveFolder As String = My.Settings.SaveFolderSetting
            If System.IO.Directory.Exists(strSaveFolder) = False Then
                Exit Sub
            End If

            '再読み込み
            TreeView1.Nodes.Clear()
            ' Each node keeps the full path in Tag and the bare file name as its text.
            ' TreeView1_MouseDown relies on both.
            Dim strSavePdfPath() As String = System.IO.Directory.GetFiles( _
                strSaveFolder, "*.pdf", _
                System.IO.SearchOption.TopDirectoryOnly)
            Dim node As TreeNode
            Dim strBufFile As String
            Dim i As Integer
            For i = 0 To strSavePdfPath.Length - 1
                '仮ファイルは表示をスキップする
                strBufFile = CommonProcedure.GetFileName(strSavePdfPath(i))
                ' The length check comes first because Substring throws when the name is shorter
                ' than the temporary-file prefix. Names that start with that prefix are left out
                ' of the tree.
                If strBufFile.Length >= CON_TMP_FILENAME.Length Then
                    If strBufFile.Substring(0, CON_TMP_FILENAME.Length) = CON_TMP_FILENAME Then
                        Continue For
                    End If
                End If
                node = New TreeNode
                'ファイルパスの保存
                node.Tag = strSavePdfPath(i)
                node.Text = strBufFile
                'ツリーに追加
                TreeView1.Nodes.Add(node)
            Next

            '再描画 
            TreeView1.Refresh()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 表示するファイルを選択した時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseDown
        ' Opens a saved PDF when any node is pressed. It confirms with the user, copies the file
        ' to the working path, resets every layer's scroll position, redraws, and derives the page
        ' title.
        Dim objNode As TreeNode
        Dim objBufNode As Object
        Try
            ' A press on empty tree space returns Nothing, and nothing happens.
            objNode = TreeView1.GetNodeAt(e.X, e.Y)
            If objNode Is Nothing Then
                Exit Sub
            End If
            'Yボタンで次へ。それ以外はダイアログを破棄
            If MessageBox.Show("ファイルを開きますか？編集中の内容は破棄されます。", _
                   "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) _
                 <> DialogResult.Yes Then
                ' The default button is No, so pressing Enter keeps the current edit.
                Exit Sub
            End If
            'ファイルの存在チェック
            If System.IO.File.Exists(CType(objNode.Tag, String)) = False Then
                MessageBox.Show("ファイルが開けません。このファイルは削除されたか、名前を変更された可能性があります。","ファイルOpen", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' The node's file no longer exists, so the tree is rebuilt from disk to drop stale
                ' entries.
                TreeSetPDF()
                Exit Sub
            End If
            ' G_CrtURL now holds a local file path rather than a web address. The save button only
            ' tests it for being empty.
            G_CrtURL = CType(objNode.Tag, String)
            blnLoadPdf = True
            'すべてのノードの背景色を戻す
            For Each objBufNode In TreeView1.Nodes
                ' Only top-level nodes are reset, which matches TreeSetPDF because it adds no
                ' child nodes.
                objBufNode.backcolor = Color.White
            Next
            '選択されたノードの背景色を変更
            objNode.BackColor = Color.LightBlue

            '選択したPDFを描画用TMPにコピー
            DeleteFile(CON_PDF_FILE1)
            ' The chosen file is copied to the working path, overwriting what is there. Display
            ' and save then read only that copy, never the original file.
            System.IO.File.Copy(CType(objNode.Tag, String), CON_PDF_FILE1, True)

            ' PDF1ページデータを描画
            FrmDraw.AutoScrollPosition = New Point(0, 0) ' 位置を左上に移動
            FrmMain.AutoScrollPosition = New Point(0, 0) ' 位置を左上に移動
            ' Scroll positions are zeroed before PDFDisp so that the new page and the cleared
            ' drawing layers start from the same origin.
            FrmPDF.AutoScrollPosition = New Point(0, 0) ' スクロール位置をゼロに戻す
            FrmPDF.PDFDisp()
            '描画イベントに必要な作業
            Call FrmMainPctBaseSetting()
            Call FrmDrawPictureBoxSetting()
            FrmDraw.PictureBox1.Refresh()

            ' Clears the tool selection, discards text and drawing from the previous document, and
            ' rebuilds the drawing graphics for the new picture box.
            Call AllToolsOff()
            FrmMain.RakugakiMojiDispose()
            FrmMain.FrmDrawPicBoxGraphics()

            'PDFファイルタイトル保存
            If Regex.IsMatch(objNode.Text, "_\d{14}\(") Then
                G_CrtWebTitle = Regex.Split(objNode.Text, "_\d{14}\(")(0)
            Else
                G_CrtWebTitle = objNode.Text
            End If
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ中
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMainFrame_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The close is cancelled whenever NoSaveEnd returns False for the last saved path.
        If NoSaveEnd(EditFile) = False Then
            e.Cancel = True
        End If
    End Sub

#Region "ペンボタン動作"
    Private Sub pctBtnPen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPen.Click
        ' Pen, text and eraser buttons all follow one pattern: a click selects the tool, and hover
        ' lights the icon. ToolImgOff leaves the icon lit on mouse leave if that tool is the
        ' active one.
        SelectTool(CommonConst.PenTool)
    End Sub

    Private Sub pctBtnPen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPen.MouseEnter
        pctBtnPen.Image = My.Resources.penON
    End Sub

    Private Sub pctBtnPen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPen.MouseLeave
        Call ToolImgOff(CommonConst.PenTool)
    End Sub
#End Region

#Region "文字ボタン動作"
    Private Sub pctBtnMoji_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnMoji.Click
        SelectTool(CommonConst.MojiTool)
    End Sub

    Private Sub pctBtnMoji_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnMoji.MouseEnter
        pctBtnMoji.Image = My.Resources.mojiON
    End Sub

    Private Sub pctBtnMoji_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnMoji.MouseLeave
        Call ToolImgOff(CommonConst.MojiTool)
    End Sub
#End Region

#Region "カラー変更ボタン動作"
    ''' <summary>
    ''' The swatch and the palette button share these three handlers, so clicking either one opens
    ''' the colour dialog.
    ''' </summary>
    Private Sub pctBtnColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnColor.Click, pctBtnSelColor.Click
        SetColor()
    End Sub

    Private Sub pctBtnColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnColor.MouseEnter, pctBtnSelColor.MouseEnter
        pctBtnColor.Image = My.Resources.ParretON
    End Sub

    Private Sub pctBtnColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnColor.MouseLeave, pctBtnSelColor.MouseLeave
        Call ToolImgOff(CommonConst.ColorTool)
    End Sub

    ''' <summary>
    ''' Highlights the palette button while the dialog is open, then returns to whichever tool was
    ''' active before, using the value saved in temtool.
    ''' </summary>
    Private Sub SetColor()
        '前回のツール保存
        Dim temtool As Integer = G_ToolType
        '描画メソッドTool
        SelectTool(CommonConst.ColorTool)

        '前回選択していたカラーパレットの復元
        G_SelColor = pctBtnSelColor.BackColor
        ColorDialog1.Color = ConvertColor(G_SelColor)
        ' The dialog result is not checked. After Cancel, ColorDialog1.Color still holds the
        ' converted previous colour, and that value is applied.
        ColorDialog1.ShowDialog()
        ' A pick equal to opaque black is replaced by SelectBlackColor's value. MakeRakugakiBitmap
        ' turns exactly opaque black pixels transparent when saving.
        If ColorDialog1.Color.ToArgb() = Color.Black.ToArgb() Then
            'アプリで設定した黒色使用
            G_SelColor = SelectBlackColor()
        Else
            G_SelColor = ColorDialog1.Color
        End If
        '選択したピクチャーボックスを描画
        pctBtnSelColor.BackColor = G_SelColor
        'カラーパレットのカラーをセット
        cmbPenSize.ForeColor = G_SelColor

        '前回のツール保存
        SelectTool(temtool)
    End Sub
#End Region

#Region "消しゴムボタン動作"
    Private Sub pctBtnEraser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnEraser.Click
        SelectTool(CommonConst.EraseTool)
    End Sub

    Private Sub pctBtnEraser_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnEraser.MouseEnter
        pctBtnEraser.Image = My.Resources.eraseON
    End Sub

    Private Sub pctBtnEraser_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnEraser.MouseLeave
        Call ToolImgOff(CommonConst.EraseTool)
    End Sub
#End Region

#Region "PDFセーブボタン"
    ''' <summary>
    ''' The save steps run in a fixed order. RakugakiMojiBitmap builds G_bmpImgDisp, AddFenteToImg
    ''' draws onto it, and MakeTagDoc writes it to disk, so the first must come first.
    ''' </summary>
    Private Sub pctBtnPdfSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPdfSave.Click
        ' Every path that reaches EndProc, including the one after the Catch, clears tool
        ' highlights and disposes the working bitmap. The first check exits before anything is
        ' selected or built.
        Try
            ' 処理可能な状態か？
            If G_CrtURL = "" Then
                ' G_CrtURL is empty until a tree node is opened or a page is loaded, so there is
                ' nothing to save.
                MessageBox.Show("保存対象がありません。")
                Exit Sub
            End If

            Dim strProcTime As String 'ファイル作成日時
            Dim strUserName As String = Environment.UserName
            SelectTool(CommonConst.PdfSave)
            'Yボタンで保存。それ以外はダイアログを破棄
            If MessageBox.Show("PDFファイルを保存しますか？", _
                "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> _
                DialogResult.Yes Then
                GoTo EndProc
            End If

            '保存先の存在する場合は処理開始
            If System.IO.Directory.Exists(My.Settings.SaveFolderSetting) = False Then
                'ファイルが存在しない場合は、その旨を表示し終了
                MessageBox.Show("保存先" & My.Settings.SaveFolderSetting & _
                                "は" & ControlChars.CrLf & "存在しません。「保存先変更」ボタンより、PDFファイルの保存先を選択してください。",
                                "PDF保存", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                GoTo EndProc
            End If

            ' The 14-digit timestamp is the part that TreeView1_MouseDown's pattern matches when
            ' it recovers the title.
            strProcTime = Now.ToString("yyyyMMddHHmmss")

            'WebTitle_yyyyMMddHHmmss(ユーザ).pdfファイル名設定
            EditFile = My.Settings.SaveFolderSetting & "\" & RtnValidFileName(G_CrtWebTitle) & "_" & strProcTime _
                       & "(" & strUserName & ").pdf"
            'ファイルパス長チェック：あふれる場合は終了
            If EditFile.Length > 256 Then
                MessageBox.Show("Webページタイトルが最長ファイル名を超えています。保存処理を中止します。",
                                "PDF保存", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                GoTo EndProc
            End If

            '作成中の画像に落書きを追加
            Call RakugakiMojiBitmap()
            ' 作成中の画像にFenteToのイメージ追加
            Call AddFenteToImg()
            'PDF保存
            Call MakeTagDoc(strUserName, EditFile)

            ' The confirmation dialog appears even when a step above has already reported its own
            ' error through ErrEnd.
            FrmMessageBox.ShowDialog()
            '保存情報が追加されるのでPDF保存先の表示も入れ替える
            TreeSetPDF()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try

EndProc:
        Call AllToolsOff()
        Call DisposeBmp()  'メモリ開放

    End Sub

    ''' <summary>
    ''' Writes the annotated file. It reads page 1 of the working PDF and saves the composed bitmap
    ''' as PNG. It then creates a document of the same page size, adds the text tags, and draws the
    ''' page with the PNG over it. Only page 1 is carried over.
    ''' </summary>
    Private Sub MakeTagDoc(ByVal userName As String, ByVal fileName As String)
        Dim readerPDF As PdfReader
        Dim pageSize As Rectangle
        Dim docWidth As Single, docHeight As Single
        Dim document As Document
        Dim writer As PdfWriter
        Dim contentByte As PdfContentByte
        Dim page1 As PdfImportedPage

        Try
            readerPDF = New PdfReader(CON_PDF_FILE1)
            pageSize = readerPDF.getPageSize(1)
            docWidth = pageSize.width()
            docHeight = pageSize.height()
            ' PNG keeps the transparency, so the PDF page shows through around the strokes.
            ' AddImgToPDF reads this file back. It is written through a FileStream, which opens
            ' the path the way every other file of the program is opened.
            Using pngFile As New System.IO.FileStream(CON_DRAW_IMG, System.IO.FileMode.Create)
                ' PNG keeps the alpha channel produced by MakeTransparent. AddImgToPDF loads this
                ' file back by its path.
                G_bmpImgDisp.Save(pngFile, Imaging.ImageFormat.Png)
            End Using

            document = New Document(pageSize)
            '3.ContentByteオブジェクトと読み込んだPDFのテンプレートを生成
            writer = PdfWriter.getInstance(document, New System.IO.FileStream(fileName, System.IO.FileMode.Create))
            ' PDFを開いた直後の表示モード
            writer.ViewerPreferences = 8208
            'ドキュメント作成者設定
            document.addAuthor(userName)
            ' The document must be open before newPage and any add. Adding to an iText Document
            ' that is not open throws.
            document.open()
            contentByte = writer.DirectContent
            '新規ページ追加（元データ１ページ分） 
            document.newPage()
            page1 = writer.getImportedPage(readerPDF, 1)

            'タグ作成：元データのＵＲＬ、元データの作成（生成）者
            AddTag(document, CON_URL_TAG, G_CrtURL)
            AddTag(document, CON_USER_TAG, userName)
            AddTag(document, CON_TEXT_TAG, txtTag.Text)

            '画像追加
            AddImgToPDF(page1, contentByte)
            'ドキュメント終了
            document.close()
            ' The reader stays open until the document is closed because the imported page still
            ' refers to it.
            readerPDF.close()
            'メモリ開放（念のため）
            GC.Collect()
        Catch ope As OutOfMemoryException
            '致命的なエラー　アプリを終了
            AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one labelled paragraph to doc. The tag text is wrapped in InClip markers chosen by
    ''' tagtype, so the values can later be found in the saved PDF's text.
    ''' </summary>
    Private Sub AddTag(ByRef doc As Document, _
                       ByVal tagtype As String, _
                       Optional ByVal tagtext As String = "")
        Dim JTagFont As Font    'iText用フォント
        Dim writeTagString As String

        Try
            writeTagString = ""
            ' Uses the first face of the TrueType collection at that Windows fonts path, embedded
            ' with Identity-H encoding so Japanese text can be written.
            JTagFont = New Font(BaseFont.createFont("c:\windows\fonts\msgothic.ttc,0",
                                                    BaseFont.IDENTITY_H, True), 10)
            '日本語が見切れ防止のため改行
            doc.add(New Paragraph(16, ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf))
            ' The spacer paragraph above has already been added when a case below exits early. An
            ' unknown tagtype adds an empty paragraph.
            Select Case tagtype
                Case CON_TEXT_TAG            '指定された種類なら追加
                    ' Free text that is empty or only spaces is skipped. Otherwise "memo" becomes
                    ' "<InClipTag> memo </InClipTag>".
                    If Trim(tagtext) = "" Then
                        '何も入っていないか、スペースのみは出力しない
                        Exit Sub
                    End If
                    writeTagString = "<InClipTag> " & tagtext & " </InClipTag>"
                Case CON_URL_TAG            '指定された種類なら追加
                    'PDFで開いた時は無視
                    If blnLoadPdf = True Then Exit Sub
                    writeTagString = "<InClipURL> " & tagtext & " </InClipURL>"
                Case CON_USER_TAG            '指定された種類なら追加
                    ' The same user name is recorded as a modifier when a saved PDF was reopened,
                    ' and as a creator otherwise.
                    If blnLoadPdf = True Then
                        writeTagString = "<InClipModUser> " & tagtext & " </InClipModUser>"
                    Else
                        writeTagString = "<InClipCreUser> " & tagtext & " </InClipCreUser>"
                    End If
            End Select

            doc.add(New Paragraph(writeTagString, JTagFont))
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    Private Sub pctBtnPdfSave_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPdfSave.MouseEnter
        pctBtnPdfSave.Image = My.Resources.pdfON
    End Sub

    Private Sub pctBtnPdfSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnPdfSave.MouseLeave
        Call ToolImgOff(CommonConst.PdfSave)
    End Sub

    ''' <summary>
    ''' Draws the imported original page at the origin, then draws the PNG overlay on top with its
    ''' lower-left corner at the page's lower-left corner, which is 0,0 in PDF coordinates.
    ''' </summary>
    Private Sub AddImgToPDF(ByRef page1 As PdfContentByte, ByRef cb As PdfContentByte)
        Try
            cb.addTemplate(page1, 0, 0)

            Dim img As Image = Image.getInstance(CON_DRAW_IMG)
            'クライアントサイズからドキュメントサイズへ変換してからセット
            img.setAbsolutePosition(0, 0)
            Dim w As Single = PxToPt(G_pxPanelSizeX)
            Dim h As Single = PxToPt(G_pxPanelSizeY)
            ' scaleToFit keeps the aspect ratio. An 800 by 600 image fitted into a 600 by 600 box
            ' becomes 600 by 450, so the overlay can fall short of the page on one side.
            img.scaleToFit(w, h)
            cb.addImage(img)
            'メモリ開放（念のため）
            img = Nothing
            GC.Collect()
        Catch ope As OutOfMemoryException
            '致命的なエラー　アプリを終了
            AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub
#End Region

#Region "保存先設定ボタン動作"
    ''' <summary>
    ''' Lets the user pick a new save folder. If the stored folder is missing, the user is warned
    ''' and the dialog opens without a starting path.
    ''' </summary>
    Private Sub pctBtnSaveset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnSaveSet.Click
        Dim strSaveFolder As String
        Try
            SelectTool(CommonConst.PdfSaveSet)
            strSaveFolder = My.Settings.SaveFolderSetting
            If System.IO.Directory.Exists(strSaveFolder) = False Then
                MessageBox.Show("保存先" & strSaveFolder & "は" & ControlChars.CrLf _
                                & "存在しません。次のダイアログで、保存先を選択し直してください。")
            Else
                ' 初期表示を設定する
                Me.FolderBrowserDialog1.SelectedPath = strSaveFolder
            End If

            If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                ' The choice is written to user settings at once, and the tree is rebuilt from the
                ' new folder.
                My.Settings.SaveFolderSetting = Me.FolderBrowserDialog1.SelectedPath
                My.Settings.Save()
                ' PDFツリー準備
                TreeSetPDF()
            End If
            Call AllToolsOff()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    Private Sub pctBtnSaveset_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnSaveSet.MouseEnter
        pctBtnSaveSet.Image = My.Resources.treeON
    End Sub

    Private Sub pctBtnSaveset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnSaveSet.MouseLeave
        Call ToolImgOff(CommonConst.PdfSaveSet)
    End Sub
#End Region

#Region "再読み込みボタン動作"

    ''' <summary>
    ''' Confirms and reloads the current source. The InputBox shows G_CrtURL and lets the user edit
    ''' it before the reload.
    ''' </summary>
    Private Sub pctBtnReload_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnReload.Click
        Dim url As String

        Try
            'PDFを選択していない場合は中止
            If (G_CrtURL = "") Then
                Exit Sub
            End If
            SelectTool(CommonConst.PdfReload)
            url = InputBox("編集中のイメージを破棄しますか？" & ControlChars.CrLf & "以下のデータを再読込します。", _
                           "再読込", G_CrtURL)
            ' InputBox returns an empty string both for Cancel and for a cleared field, and both
            ' stop the reload.
            If url = "" Then GoTo EndProce
            ' A result of 0 from CheckURL is treated as an invalid address.
            If CheckURL(url) = 0 Then
                MsgBox("URLの形式が無効です。", MsgBoxStyle.Exclamation, "エラー")
                GoTo EndProce
            End If
            ' The entered text replaces G_CrtURL even when a saved PDF is loaded, and it is later
            ' written as the URL tag on save.
            G_CrtURL = url
            'スクロールバー位置を左上に戻す
            FrmDraw.AutoScrollPosition = New Point(0, 0)
            FrmMain.AutoScrollPosition = New Point(0, 0)
            FrmPDF.AutoScrollPosition = New Point(0, 0)
            ' Only a document that did not come from the tree is rebuilt through FrmCreatePDF. A
            ' reopened saved PDF is just redisplayed from the working copy.
            If blnLoadPdf = False Then
                'UTL読み込みの場合はPDFを作る
                FrmCreatePDF.ShowDialog()
                FrmCreatePDF.Dispose()
            End If
            ' PDF1ページデータを描画
            FrmPDF.PDFDisp()
            '描画イベントに必要な作業
            Call FrmMainPctBaseSetting()
            Call FrmDrawPictureBoxSetting()
            '描画  
            FrmMain.RakugakiMojiDispose()
            FrmMain.FrmDrawPicBoxGraphics()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
EndProce:
        Call AllToolsOff()
    End Sub

    Private Sub pctBtnReload_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnReload.MouseEnter
        pctBtnReload.Image = My.Resources.reloadON
    End Sub

    Private Sub pctBtnReload_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnReload.MouseLeave
        Call ToolImgOff(CommonConst.PdfReload)
    End Sub
#End Region

#Region "終了ボタン動作"
    Private Sub pctBtnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnExit.Click
        pctBtnExit.Image = My.Resources.exitON
        ' Close goes through FrmMainFrame_FormClosing, which can still cancel it.
        Me.Close()
    End Sub

    Private Sub pctBtnExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnExit.MouseEnter
        pctBtnExit.Image = My.Resources.exitON
    End Sub

    Private Sub pctBtnExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnExit.MouseLeave
        pctBtnExit.Image = My.Resources._exit
    End Sub
#End Region
    '=================================================================================
    'Formを操作するメソッド
    '
    '
    '=================================================================================
#Region "フォーム操作メソッド"
    ''' <summary>
    ''' Keeps the overlay windows over Panel2 after the main window moves. They are separate
    ''' top-level windows and do not move with it. FrmPDF sits inside Panel2, so it stays at 0,0.
    ''' </summary>
    Private Sub FrmMainFrame_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Try
            'フォームが最小化中は処理を終了
            If Me.WindowState = FormWindowState.Minimized Then
                ' While minimized, Location reports off-screen values that would misplace the
                ' overlays.
                Exit Sub
            End If

            'フォームを移動したときの描画座標調整
            ''''''''' 描画のための位置合わせを行う為、argument値の計算を行う '''''''''
            ' 四辺のフレーム幅を求める（辺によって異なる可能性があるため、長方形の左側の枠幅を左右ともに使っていいのか不明）
            Dim bwX As Integer = System.Windows.Forms.SystemInformation.FrameBorderSize.Width
            ' キャプションの高さ＋下側の枠幅を求める（上の枠幅を下にも適用する）
            Dim bwY As Integer = System.Windows.Forms.SystemInformation.CaptionHeight + _
                                 System.Windows.Forms.SystemInformation.FrameBorderSize.Height
            ' The same calculation as in FrmMainFrame_Load: form position plus Panel2 offset plus
            ' the window frame and caption.
            Dim x As Integer = Me.Location.X + Panel2.Location.X + bwX
            Dim y As Integer = Me.Location.Y + Panel2.Location.Y + bwY
            'フォームの位置を設定
            FrmPDF.Location = New System.Drawing.Point(0, 0)  'PDFの位置
            FrmMain.Location = New System.Drawing.Point(x, y)   '描画開始位置移動
            FrmDraw.Location = New System.Drawing.Point(x, y)
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 画面サイズ変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmMainFrame_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Gives all three layers Panel2's size and the stored scroll offset, so drawing
        ' coordinates match the page after every resize.
        Try
            '最小化を無視する
            If WindowState = FormWindowState.Minimized Then
                ' The overlays are hidden while minimized and shown again on the first Resize
                ' after it.
                FrmDraw.Visible = False
                FrmMain.Visible = False
                MinimumFlg = True
            End If
            FrmMain.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            FrmDraw.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY) ' 現在のスクロール位置
            FrmPDF.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            Dim pctSize As New Size(Panel2.Size.Width, Panel2.Size.Height)
            FrmMain.Size = pctSize
            FrmDraw.Size = pctSize
            FrmPDF.Size = pctSize
            ' This runs on the first Resize that is not a minimize after MinimumFlg was set, which
            ' shows the hidden overlays again.
            If MinimumFlg = True And WindowState <> FormWindowState.Minimized Then
                FrmDraw.Visible = True
                FrmMain.Visible = True
                MinimumFlg = False
            End If
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 保存先設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSaveFolder()
        ' Asks for a save folder and then closes this form whether or not a folder was chosen.
        Dim strSaveFolder As String
        Try
            If System.IO.Directory.Exists(My.Settings.SaveFolderSetting) = False Then
                strSaveFolder = My.Settings.SaveFolderSetting
                MessageBox.Show("保存先" & strSaveFolder & "は" & ControlChars.CrLf & "存在しません。保存先を確認してください。")
            Else
                'この行をつけると選択フォルダの設定はされない。初期設定の保持のみ
                Me.FolderBrowserDialog1.SelectedPath = My.Settings.SaveFolderSetting
            End If
            Me.FolderBrowserDialog1.Description = "PDFの保存先フォルダを選択してください。"
            If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                My.Settings.SaveFolderSetting = Me.FolderBrowserDialog1.SelectedPath
                My.Settings.Save()
            End If
            ' Closing goes through FormClosing, so NoSaveEnd can still stop it.
            Me.Close()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub
#End Region

#Region "ヘルプボタン動作"
    Private Sub pctBtnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnHelp.Click
        ' Help is a selectable tool with no icon change in SelectTool. The modal dialog blocks
        ' until it closes, and then the selection is cleared.
        SelectTool(CommonConst.HelpTool)
        FrmHelp.ShowDialog()
        Call AllToolsOff()
    End Sub

    Private Sub pctBtnHelp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnHelp.MouseEnter
        pctBtnHelp.Image = My.Resources.hintON
    End Sub

    Private Sub pctBtnHelp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBtnHelp.MouseLeave
        pctBtnHelp.Image = My.Resources.hintOFF
    End Sub
#End Region

#Region "ツール選択処理"
    ''' <summary>
    ''' Resets every tool icon to its off image and clears G_ToolType. The exit button's icon is not
    ''' touched here.
    ''' </summary>
    Private Sub AllToolsOff()
        Me.Cursor = Cursors.Default
        pctBtnPen.Image = My.Resources.penOFF
        pctBtnMoji.Image = My.Resources.mojiOFF
        pctBtnColor.Image = My.Resources.parretOFF
        pctBtnEraser.Image = My.Resources.eraseOFF
        pctBtnPdfSave.Image = My.Resources.pdfOFF
        pctBtnSaveSet.Image = My.Resources.treeOFF
        pctBtnReload.Image = My.Resources.reloadOFF
        pctBtnHelp.Image = My.Resources.hintOFF
        G_ToolType = CommonConst.NoTool
    End Sub

    ''' <summary>
    ''' Exactly one icon is lit after this call, because all icons are cleared before the chosen one
    ''' is set. TagTool and HelpTool only set G_ToolType.
    ''' </summary>
    Private Sub SelectTool(ByVal SelTool As Integer)
        'ツールのOFF
        AllToolsOff()

        'グローバル変数にツールの種類設定
        G_ToolType = SelTool

        '選択されたツールをオンに 
        Select Case SelTool
            Case CommonConst.PenTool   'ペン
                pctBtnPen.Image = My.Resources.penON
            Case CommonConst.MojiTool   'モジボタン
                pctBtnMoji.Image = My.Resources.mojiON
            Case CommonConst.ColorTool   'カラーパレット
                pctBtnColor.Image = My.Resources.ParretON
            Case CommonConst.EraseTool   '消しゴム
                pctBtnEraser.Image = My.Resources.eraseON
            Case CommonConst.PdfSave   'PDF保存
                pctBtnPdfSave.Image = My.Resources.pdfON
            Case CommonConst.PdfSaveSet   'ツリー表示切り替え
                pctBtnSaveSet.Image = My.Resources.treeON
            Case CommonConst.PdfReload   '再読み込み
                pctBtnReload.Image = My.Resources.reloadON
            Case CommonConst.TagTool   'タグ
            Case CommonConst.HelpTool   'ヘルプ
        End Select
    End Sub

    ''' <summary>
    ''' Called on mouse leave. It skips the active tool, so hovering over and leaving the selected
    ''' button does not turn off its highlight.
    ''' </summary>
    Private Sub ToolImgOff(ByVal SelTool As Integer)
        '選択ツールと等しい場合は画像切り替えをしない
        If G_ToolType = SelTool Then
            Exit Sub
        End If
        '選択されたツールをオンに 
        Select Case SelTool
            Case CommonConst.PenTool   'ペン
                pctBtnPen.Image = My.Resources.penOFF
            Case CommonConst.MojiTool   'モジボタン
                pctBtnMoji.Image = My.Resources.mojiOFF
            Case CommonConst.ColorTool   'カラーパレット
                pctBtnColor.Image = My.Resources.parretOFF
            Case CommonConst.EraseTool   '消しゴム
                pctBtnEraser.Image = My.Resources.eraseOFF
            Case CommonConst.PdfSave   'PDF保存
                pctBtnPdfSave.Image = My.Resources.pdfOFF
            Case CommonConst.PdfSaveSet   'ツリー表示切り替え
                pctBtnSaveSet.Image = My.Resources.treeOFF
            Case CommonConst.PdfReload   '再読み込み
                pctBtnReload.Image = My.Resources.reloadOFF
            Case CommonConst.TagTool   'タグ
            ' HelpTool is handled here even though SelectTool lights no help icon. Its icon is lit
            ' by hover alone.
            Case CommonConst.HelpTool   'ヘルプ
                pctBtnHelp.Image = My.Resources.hintOFF
        End Select
    End Sub
#End Region

#Region "落描き引き継ぎ"
    '=================================================================================
    '   文字を除く、落描き処理引き継ぎ
    '   文字画像処理引き継ぎ
    '=================================================================================
    Private Sub MakeRakugakiBitmap()
        Try
            ' A clone is taken so that later drawing and disposal in the save path do not touch
            ' the image FrmDraw is still showing.
            G_bmpImgDisp = DirectCast(FrmDraw.PictureBox1.Image.Clone(), Bitmap)
            GC.Collect()
            G_bmpImgDisp.MakeTransparent(Color.FromArgb(255, 0, 0, 0))
            GC.Collect()
        Catch ope As OutOfMemoryException
            '致命的なエラー　アプリを終了
            AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the full overlay: strokes first through MakeRakugakiBitmap, then the text of every
    ''' FrmDraw control except the picture box, rendered onto G_bmpImgDisp. pctBtnPdfSave_Click must
    ''' call this before AddFenteToImg, which draws onto the bitmap created here.
    ''' </summary>
    Private Sub RakugakiMojiBitmap()
        Dim AllControls() As Control
        Dim AllControl As Control
        Dim myBru As Brush            '文字色
        Dim myFont As System.Drawing.Font            '文字列を描画する Font
        Dim myGra As Graphics            'form1.Graphics
        Dim myBmp As Bitmap          '模様等用バッファー
        Dim sf As StringFormat         '文字列の描画情報を格納する

        Try
            '描画済みの落書き処理を反映する
            Call MakeRakugakiBitmap()

            '文字のイメージを作る
            Dim frmGra As Graphics = Graphics.FromImage(G_bmpImgDisp)
            'フォーム上の全てのコントロールを取得
            AllControls = GetAllControls(FrmDraw)
            For Each AllControl In AllControls
                ' Every control other than the drawing picture box that has text is treated as a
                ' placed text item. Controls with empty text add nothing.
                If AllControl.Name <> CON_PIC_BOX Then
                    If AllControl.Text = "" Then
                        Continue For
                    End If
                    ' The text is rendered into a bitmap of the control's own size and centred
                    ' both ways. It is then copied to the control's location, so a 100 by 20 label
                    ' at (30,40) appears centred in that rectangle of the output.
                    myBmp = New Bitmap(AllControl.Width, AllControl.Height)
                    myGra = Graphics.FromImage(myBmp)

                    myFont = AllControl.Font   'フォントオブジェクトの作成
                    sf = New StringFormat  '文字列の描画情報を格納するStringFormatを作成
                    'Brushオブジェクトの作成
                    myBru = New SolidBrush(AllControl.ForeColor)
                    '垂直方向、中央揃え
                    sf.Alignment = StringAlignment.Center
                    sf.LineAlignment = StringAlignment.Center
                    '描画先とするImageオブジェクトの作成
                    '文字列を描画する
                    myGra.DrawString(AllControl.Text, myFont, myBru, myGra.VisibleClipBounds, sf)

                    '文字のイメージを描画済みの落ちガキイメージ上に反映する
                    frmGra.DrawImage(myBmp, AllControl.Location.X, AllControl.Location.Y, AllControl.Width, AllControl.Height)
                    myGra.Dispose()
                    myBmp.Dispose()
                    myBru.Dispose()
                    sf.Dispose()
                End If
            Next
            frmGra.Dispose()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the composed bitmap after a save attempt. The variable still refers to the disposed
    ''' object until the next MakeRakugakiBitmap assigns a new clone.
    ''' </summary>
    Private Sub DisposeBmp()
        Try
            If IsNothing(G_bmpImgDisp) = False Then
                G_bmpImgDisp.Dispose()
            End If
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Stamps an embedded resource image over the whole composed bitmap. The image is stretched to
    ''' the bitmap's full width and height at the origin, without keeping its aspect ratio.
    ''' </summary>
    Private Sub AddFenteToImg()
        Try
            Dim graphi As Graphics
            Dim koma As Bitmap
            Dim makex As Integer, makey As Integer
            Dim ww As Integer, hh As Integer

            graphi = System.Drawing.Graphics.FromImage(G_bmpImgDisp)
            'KsCommunのイメージを載せるためのコントロール設定 
            koma = New Bitmap(My.Resources.SolvenoSampleLogo)
            'ラインシェイプの背景色を透過にします。
            koma.MakeTransparent(Color.FromArgb(255, 255, 254))

            ww = G_bmpImgDisp.Width
            hh = G_bmpImgDisp.Height
            makex = 0
            makey = 0

            graphi.DrawImage(koma, makex, makey, ww, hh)
            graphi.Dispose()
            koma.Dispose()
        Catch ex As Exception
            Call ErrEnd(ex)
        End Try
    End Sub
#End Region

End Class
