Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Runtime.InteropServices 'APIを使用

Public Module CommonProcedure

    ''' <summary>
    ''' メイン処理
    ''' </summary>
    ''' <param name="CmdArgs">コマンドライン引数</param>
    Public Sub Main(ByVal CmdArgs() As String)
        Try
            'アプリパス取得
            CommonVariables.G_PgmFolder = My.Application.Info.DirectoryPath

            Dim CrtURL As String = ""   'コマンドライン引数保存領域
            If CmdArgs.Length > 0 Then CrtURL = CmdArgs(0)

            'コマンドライン引数がない場合(=URLを空白に)
            If Trim(CrtURL) = "" Then
                '起動元URLを取得
                Dim handle As IntPtr = GetHtmlObject.GetForegroundWindow()
                ' When no document is found, G_CrtURL is left unchanged.
                Dim doc As Object = GetHtmlObject.GetIEDocument(handle)
                If doc Is Nothing Then
                Else
                    'IEドキュメントのURLを取得
                    CommonVariables.G_CrtURL = CStr(doc.url)
                End If
                'コマンドライン引数がある場合
            Else
                '起動元URLを設定
                CommonVariables.G_CrtURL = CrtURL
            End If

            ' ShowDialog returns only after the dialog closes, so other instances are killed and
            ' the main frame started only after that.
            FrmCreatePDF.ShowDialog()
            FrmCreatePDF.Dispose()

            '起動済みの同名プロセスを終了
            ProcEnd()
            'ユーザー定義のメインフォーム(コントロール非表示)を作成し起動
            Application.Run(New FrmMainFrame)
        Catch ex As Exception
            ErrEnd(ex)
        End Try

    End Sub


    ''' <summary>
    ''' 削除当処理
    ''' </summary>
    Public Sub ExitSystem()
        ' The temp files and the Acrobat control are cleaned up first because the process is ended
        ' with Kill below, which runs no close handlers or Finally blocks.
        ' 削除に失敗してErrEndから再び呼ばれたときは、削除せずにプロセスを終了する
        Static blnExiting As Boolean
        If blnExiting = False Then
            blnExiting = True
            DeleteFile(CON_PDF_FILE1)
            DeleteFile(CON_PDF_FILE2)
            DeleteFile(CON_PDF_FILE3)
            DeleteFile(CON_DRAW_IMG)
            FrmPDF.AxAcroPDF1.Dispose()
        End If

        '自分自身のプロセスを終了
        System.Diagnostics.Process.GetCurrentProcess().Kill()
    End Sub

    ''' <summary>
    ''' プロセス終了
    ''' </summary>
    Private Sub ProcEnd()
        Dim myId As Integer
        Dim ps() As System.Diagnostics.Process
        Dim p As System.Diagnostics.Process
        Try
            ps = System.Diagnostics.Process.GetProcessesByName( _
            System.Diagnostics.Process.GetCurrentProcess().ProcessName)

            '自分自身のプロセスのIDを取得する
            myId = System.Diagnostics.Process.GetCurrentProcess().Id

            ' Every other process with the same name is killed, so only the instance just started
            ' keeps running.
            For Each p In ps
                '見つかったプロセスのIDが、自分自身のIDと異なるとき
                If p.Id <> myId Then
                    '処理を行う
                    p.Kill()
                End If
            Next p
        Catch ex As Exception
            ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' システムエラー時の処理
    ''' </summary>
    ''' <param name="ex">Exception</param>
    Public Sub ErrEnd(ByVal ex As Exception)
        '■メッセージ表示
        MsgBox(ex.Message, MsgBoxStyle.Critical, "エラー")
        ' Every error ends the application, so callers that catch into ErrEnd never continue.
        ExitSystem()

    End Sub

    ''' <summary>
    ''' ユーザーエラー時の処理
    ''' </summary>
    ''' <param name="errMsg">メッセージ</param>
    Public Sub AplErrEnd(ByVal errMsg As String)
        '■メッセージ表示
        MsgBox(errMsg, MsgBoxStyle.Critical, "エラー")
        ExitSystem()

    End Sub

    ''' <summary>
    ''' 未保存確認無しでの削除当処理
    ''' </summary>
    Public Function NoSaveEnd(ByVal strFileName As String) As Boolean

        ' Returns False only when the user declines; every other path ends the application.
        NoSaveEnd = True

        ' An empty file name means the PDF has not been saved, so the user is asked first; No is
        ' the default button.
        If strFileName = "" Then
            If MessageBox.Show("保存せず終了しますか？", _
                                "", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2 _
                                ) <> System.Windows.Forms.DialogResult.Yes Then
                NoSaveEnd = False
            Else
                ExitSystem()
            End If
        Else
            ExitSystem()
        End If

    End Function

    ''' <summary>
    ''' スクロール時Pdfour再描画処理
    ''' </summary>
    ''' <param name="sclCnt">スクロール量</param>
    ''' <param name="maxY">最大値</param>
    ''' <returns>スクロール後の位置</returns>
    Public Function VScrollForm(ByVal sclCnt As Integer, ByVal maxY As Integer) As Integer

        VScrollForm = sclCnt

        ' A positive wheel delta moves up. With G_PDFSclY 300: delta 120 gives 180, delta -120
        ' gives 420.
        If VScrollForm > 0 Then
            VScrollForm = G_PDFSclY + Math.Abs(sclCnt) * -1
        Else
            VScrollForm = G_PDFSclY + Math.Abs(sclCnt)
        End If

        '最大値以上の場合は用紙サイズ高さにする
        '移動後の左上座標が0より小さい場合は0にする
        If maxY <= VScrollForm Then VScrollForm = G_pxPanelSizeY
        ' A position at or past maxY is set to G_pxPanelSizeY, and a negative one to 0.
        If VScrollForm < 0 Then VScrollForm = 0

    End Function

    ''' <summary>
    ''' スクロールバーハンドル処理
    ''' </summary>
    ''' <param name="frm">スクロールしたフォーム</param>
    ''' <param name="e">スクロールイベント</param>
    Public Sub FormScrool(ByVal frm As Form, ByVal e As System.Windows.Forms.ScrollEventArgs)
        Try
            '■前回処理時スクロール量と比した結果で処理を分岐
            If e.NewValue = e.OldValue Then Exit Sub
            '■スクロールしたフォームの座標を保存(どちらのスクロールバーでも同じ)
            ' The position is stored so that later wheel scrolling starts from here.
            G_PDFSclX = -frm.AutoScrollPosition.X
            G_PDFSclY = -frm.AutoScrollPosition.Y
            '■全コントロールのスクロール位置をセット
            FrmMain.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            ' The same position is applied to all three forms so that the PDF and the drawing stay
            ' in step.
            FrmPDF.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            FrmDraw.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)

        Catch ex As Exception
            ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールスクロール処理
    ''' </summary>
    Public Sub FormMouseWheel(ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            G_PDFSclY = VScrollForm(e.Delta, CommonVariables.G_pxPanelSizeY)
            '■全コントロールのスクロール位置をセット
            FrmMain.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            FrmPDF.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)
            FrmDraw.AutoScrollPosition = New Point(G_PDFSclX, G_PDFSclY)

        Catch ex As Exception
            ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' pt→pxへ変換処理
    ''' </summary>
    ''' <param name="fromValue">変換前数値(ptベース)</param>
    ''' <returns>変換後数値</returns>
    Public Function PtToPx(ByVal fromValue As Integer) As Integer

        ' Multiplies by 4/3, and the Double result is rounded to Integer with halves going to
        ' even: 72 pt gives 96 px, 10 pt gives 13 px.
        PtToPx = fromValue * (1 / (3 / 4))

    End Function

    ''' <summary>
    ''' px→ptへ状態変換処理
    ''' </summary>
    ''' <param name="fromValue">変換前数値(pxベース)</param>
    ''' <returns>変換後数値</returns>
    Public Function PxToPt(ByVal fromValue As Integer) As Integer

        ' Multiplies by 3/4, with halves rounded to even: 96 px gives 72 pt, 10 px gives 8 pt, 6
        ' px gives 4 pt.
        PxToPt = fromValue * (3 / 4)

    End Function

    ''' <summary>
    ''' ファイルパスからファイル名を取得
    ''' </summary>
    ''' <param name="filePath">ファイルパス</param>
    ''' <returns>ファイル名(拡張子なし)</returns>
    Public Function GetFileName(ByVal filePath As String) As String
        Dim haveValue As String = ""
        Try
            If filePath = "" Then
            Else
                Dim fileName As String
                Dim len As Integer
                Dim idx As Integer
                Dim truncTo As Integer

                len = filePath.Length()
                ' For "C:\a\b.pdf", len 10 and idx 4 give "b.pdf"; "/" and "\" both count as the
                ' separator where the system takes both. With no separator, idx is -1 and the whole
                ' string is kept.
                idx = filePath.LastIndexOfAny(New Char() {Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar})
                truncTo = len - idx
                fileName = filePath.Substring(idx + 1, truncTo - 1)

                ' Only the last extension is removed, so "a.b.pdf" gives "a.b". A name without "."
                ' is kept whole.
                idx = fileName.LastIndexOf(".")
                If idx >= 0 Then fileName = fileName.Substring(0, idx)

                haveValue = fileName
            End If
        Catch ex As Exception
            ErrEnd(ex)
        End Try
        Return haveValue
    End Function

    ''' <summary>
    ''' 削除当処理
    ''' </summary>
    Public Sub DeleteFile(ByVal filePath As String)

        Try
            ' A missing file is not an error.
            If System.IO.File.Exists(filePath) = True Then
                System.IO.File.Delete(filePath)
            End If
        Catch ex As Exception
            ErrEnd(ex)
        End Try

    End Sub

    ''' <summary>
    ''' 黒選択
    ''' </summary>
    ''' <returns>カラー</returns>
    Public Function SelectBlackColor() As Color

        '黒(に近い色)を返す
        SelectBlackColor = System.Drawing.Color.FromArgb(255, 0, 0, 1)

    End Function

    ''' <summary>
    ''' 特殊カラー⇒黒変換(pdf保存対応のため)
    ''' </summary>
    ''' <param name="chkcol">変換元カラー</param>
    ''' <returns>変換後カラー</returns>
    Public Function ConvertColor(ByVal chkcol As Color) As Color

        ' Color equality also compares the named state, so only an unnamed ARGB (255,0,0,1)
        ' matches, and a known color with the same value would not.
        If chkcol = SelectBlackColor() Then
            ConvertColor = Color.Black
        Else
            ConvertColor = chkcol
        End If

    End Function

    ''' <summary>
    ''' ツール選択
    ''' </summary>
    ''' <param name="CrtForm">対象フォーム</param>
    ''' <param name="SelTool">ツールの種類</param>
    Public Sub ChangeCursol(ByRef CrtForm As Form, ByVal SelTool As Integer)

        Select Case SelTool
            Case CommonConst.PenTool, CommonConst.LineTool, CommonConst.ShapeTool
                CrtForm.Cursor = Cursors.Cross
            Case CommonConst.MojiTool
                CrtForm.Cursor = Cursors.IBeam
            Case CommonConst.EraseTool
                ' CurSquare.cur has to be in the program folder; it is loaded from disk on each
                ' call.
                CrtForm.Cursor = New Cursor(G_PgmFolder & "\CurSquare.cur")
            Case CommonConst.PdfPrint
                CrtForm.Cursor = Cursors.WaitCursor
            Case Else
                CrtForm.Cursor = Cursors.Default
        End Select

    End Sub

    ''' <summary>
    ''' 子コントロール含む全てのコントロール取得処理
    ''' </summary>
    ''' <param name="top">設定するForm(自身Formを指定)</param>
    ''' <returns>コントロール配列</returns>
    Function GetAllControls(ByVal top As Control) As Control()
        Dim controls As New ArrayList
        For Each c As Control In top.Controls
            controls.Add(c)
            ' Depth first, with each parent listed before its children.
            controls.AddRange(GetAllControls(c))
        Next
        Return DirectCast(controls.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Form初期表示時の描画対象PictureBox設定
    ''' </summary>
    Public Sub FrmMainPctBaseSetting()
        'PictureBoxに表示された画面の大きさを設定
        FrmMain.pctBase.Size = New Size(CommonVariables.G_pxPanelSizeX, CommonVariables.G_pxPanelSizeY)
        'PictureBoxの左上を指定
        FrmMain.pctBase.Location = New Point(0, 0)
    End Sub

    Public Sub FrmDrawPictureBoxSetting()
        'PictureBoxに表示された画面の大きさを設定
        FrmDraw.PictureBox1.Size = New Size(CommonVariables.G_pxPanelSizeX, CommonVariables.G_pxPanelSizeY)
        'PictureBoxの左上を指定
        FrmDraw.PictureBox1.Location = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' ポップ文字ツールヘルプ表示
    ''' </summary>
    ''' <param name="sender">文字ポップ元コントロール</param>
    Public Sub DispPopMojiHelp(ByVal sender As Control)
        FrmMain.ToolTip1.SetToolTip(sender, "Ｗクリックで再編集" & vbLf & _
                                "ドラッグで移動")
    End Sub

    ''' <summary>
    ''' 無効文字変換処理
    ''' </summary>
    ''' <param name="strFrom">変換元文字列</param>
    ''' <returns>変換後文字列</returns>
    Public Function RtnValidFileName(ByVal strFrom As String) As String

        '■保存ファイル名に使用できない文字を_に変換
        Dim strValid As String = strFrom
        ' Each invalid character becomes one "_", so the length stays the same: "a/b:c" gives
        ' "a_b_c".
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            strValid = strValid.Replace(c, "_")
        Next

        Return strValid

    End Function

    ''' <summary>
    ''' URLチェック処理
    ''' </summary>
    ''' <param name="res">チェック内容</param>
    ''' <returns>判定結果 0:エラー 1:URL 2:ローカルファイルパス</returns>
    Public Function CheckURL(ByVal res As String) As Integer
        CheckURL = 0
        'パターン1...URL
        'パターン2...ローカルファイルパス
        'の場合
        If Regex.IsMatch(res, "^s?https?://[-_.!~*'()a-zA-Z0-9;/?:@&=+$,%#]+$") Then
            CheckURL = 1
        ElseIf Regex.IsMatch(res, "[a-zA-Z]:\\") Then
            CheckURL = 2
        End If
    End Function

End Module
