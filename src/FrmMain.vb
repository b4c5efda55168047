' Turns mouse drags into freehand strokes, eraser strokes and text labels on a bitmap shown by
' FrmDraw.PictureBox1. This form is a nearly invisible layer that owns FrmDraw, and mouse events
' from its own pctBase and from FrmDraw.PictureBox1 go to the same handlers. MouseDown sets
' intEventptn and builds pen p, MouseMove draws segments through the shared Gr while the drag
' lasts, and MouseUp ends it. FrmDrawPicBoxGraphics must run before any drawing, since it creates
' bmpFrmDrow and Gr. The text tool adds Labels to the picture box, which can then be re-edited by
' double-click or moved by a left-button drag.
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Math
Imports VB = Microsoft.VisualBasic

Public Class FrmMain

#Region "定数・変数"
#Region "定数"
    ''' <summary>
    ''' Values for intEventptn. DRAW means a pen, line or eraser drag is under way and MouseMove
    ''' paints. PICT makes MouseUp draw a rectangle. NO and WRITE are idle states.
    ''' </summary>
    Const CON_NO_PTN As Integer = 0
    Const CON_WRITE_PTN As Integer = 1
    Const CON_DRAW_PTN As Integer = 2
    Const CON_PICT_PTN As Integer = 3
    ''' <summary>
    ''' Pen width in pixels for the eraser stroke.
    ''' </summary>
    Const CON_ERASE_SIZE As Integer = 10
#End Region
#Region "変数"
    ''' <summary>
    ''' Current mouse state, one of the CON_*_PTN values. MouseDown sets it and MouseUp moves it out
    ''' of DRAW or PICT.
    ''' </summary>
    Dim intEventptn As Integer
    ''' <summary>
    ''' Previous point of a drag. MouseMove draws from here to the new point and then moves it
    ''' forward, so a stroke is a chain of short segments.
    ''' </summary>
    Dim intMouseX1 As Integer
    Dim intMouseY1 As Integer
    Dim intMouseX2 As Integer
    Dim intMouseY2 As Integer

    ''' <summary>
    ''' Press position inside a text label, saved on a left MouseDown and read on MouseUp to move
    ''' that label.
    ''' </summary>
    Dim StartRect As Rectangle
    ''' <summary>
    ''' Graphics over bmpFrmDrow that all drawing goes through. RakugakiErase replaces it after each
    ''' erase step.
    ''' </summary>
    Dim Gr As Graphics
    Public bmpFrmDrow As Bitmap
    ''' <summary>
    ''' Pen made on each MouseDown for the chosen tool; the previous one is disposed first.
    ''' </summary>
    Dim p As Pen
#End Region
#End Region

#Region "フォームイベント"
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' At this opacity the main form is almost invisible but still receives mouse input,
            ' acting as the mouse layer above the drawing form.
            Me.Opacity = 0.02
            '編集フォームを重ねて表示
            Me.AddOwnedForm(FrmDraw)
            With FrmDraw
                .ShowInTaskbar = False
                .Show()
                .Location = New Point(0, 0)
            End With
            ' X11ではTransparencyKeyが効かないため、描画フォームが受けたマウス操作をマウス用レイヤーへ渡す
            AddHandler FrmDraw.PictureBox1.MouseDown, AddressOf pctBase_MouseDown
            AddHandler FrmDraw.PictureBox1.MouseMove, AddressOf pctBase_MouseMove
            AddHandler FrmDraw.PictureBox1.MouseUp, AddressOf pctBase_MouseUp
            With FrmDraw.PictureBox1
                '描画フォームのコントロール設定
                CommonProcedure.FrmDrawPictureBoxSetting()
                '描画フォームピクチャーボックスにGraphics割り当て
                FrmDrawPicBoxGraphics()
                ' The picture box stays hidden until FrmMain_Shown makes it visible.
                .Visible = False
            End With
            GC.Collect()
        Catch ex As OutOfMemoryException
            ' An OutOfMemoryException here, such as from allocating the bitmap, ends through
            ' AplErrEnd with the shared message rather than through the general handler.
            CommonProcedure.AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    Private Sub FrmMain_MouseWheel( _
                        ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                        Handles MyBase.MouseWheel
        CommonProcedure.FormMouseWheel(e)
    End Sub

    Private Sub FrmMain_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        CommonProcedure.FormScrool(Me, e)
    End Sub

    Private Sub FrmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            FrmDraw.PictureBox1.Visible = True
        Catch ex As Exception
            CommonProcedure.AplErrEnd(ex.Message)
        End Try
    End Sub


#End Region

#Region "ピクチャーボックスイベント"

    ' **********************************************
    ' * 機能：ピクチャーボックスのマウスダウン
    ' * 戻値：なし
    ' * 概要：鉛筆機能イベント
    ' **********************************************
    Private Sub pctBase_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctBase.MouseDown
        Try
            ' Nothing is drawn or placed while G_CrtURL is empty.
            If G_CrtURL = "" Then Exit Sub

            ' 始点
            intMouseX1 = e.X
            intMouseY1 = e.Y

            Select Case G_ToolType
                ' Pen and line both use the selected color, with G_MojiSize as the width.
                Case CommonConst.PenTool, CommonConst.LineTool
                    intEventptn = CON_DRAW_PTN
                    If Not p Is Nothing Then p.Dispose()
                    p = New Pen(G_SelColor, G_MojiSize)
                Case CommonConst.EraseTool
                    intEventptn = CON_DRAW_PTN
                    If Not p Is Nothing Then p.Dispose()
                    ' The eraser paints opaque black, which RakugakiErase then turns transparent.
                    p = New Pen(Color.Black, CON_ERASE_SIZE)

                Case CommonConst.MojiTool
                    ' The text tool acts at once on the press and does not start a drag.
                    RakugakiMoji(e)
            End Select
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    Private Sub pctBase_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pctBase.MouseEnter
        CommonProcedure.ChangeCursol(Me, G_ToolType)

    End Sub

    Private Sub pctBase_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctBase.MouseMove
        Try
            ' Only a drag started by MouseDown draws. Once MouseUp sets CON_WRITE_PTN, further
            ' moves are ignored.
            If intEventptn <> CON_DRAW_PTN Then Exit Sub

            intMouseX2 = e.X

            ' LineTool enters draw mode but has no case here, so it paints nothing. The start X
            ' still advances, while Y2 keeps its last value.
            Select Case G_ToolType
                Case CommonConst.PenTool
                    intMouseY2 = e.Y
                    RakugakiLine(e, intMouseX1, intMouseY1, intMouseX2, intMouseY2)
                Case CommonConst.EraseTool
                    intMouseY2 = e.Y
                    RakugakiErase(e, intMouseX1, intMouseY1, intMouseX2, intMouseY2)
            End Select
            ' The current point becomes the start of the next segment.
            intMouseX1 = intMouseX2
            intMouseY1 = intMouseY2
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub
    Private Sub pctBase_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pctBase.MouseUp
        Try
            If intEventptn = CON_DRAW_PTN Then
                intEventptn = CON_WRITE_PTN
            ElseIf intEventptn = CON_PICT_PTN Then
                intEventptn = CON_NO_PTN
                ' Draws a rectangle from the press point held in intMouseX1 and intMouseY1 to this
                ' release point.
                RakugakiShape(e)
            End If
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub
#End Region

#Region "ローカルサブルーチン・関数"
    ''' <summary>
    ''' 図形の描画処理関数
    ''' </summary>
    ''' <param name="e">System.Windows.Forms.MouseEventArgs</param>
    ''' <remarks>なし</remarks>
    Private Sub RakugakiShape(ByVal e As MouseEventArgs)
        Try

            Dim intX As Integer
            ' The left and top edges are the smaller coordinates. With a press at (50,40) and a
            ' release at (20,70), this gives x=20, y=40, width 30 and height 30.
            If intMouseX1 > e.X Then
                intX = e.X
            Else
                intX = intMouseX1
            End If
            Dim intY As Integer
            Dim intW As Integer
            Dim intH As Integer
            If intMouseY1 > e.Y Then
                intY = e.Y
            Else
                intY = intMouseY1
            End If

            intW = Abs(e.X - intMouseX1)
            intH = Abs(e.Y - intMouseY1)

            ' Uses pen p from the last MouseDown.
            Gr.DrawRectangle(p, intX, intY, intW, intH)
            ' (x, y, width, height)
            FrmDraw.PictureBox1.Refresh()
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 文字列の描画関数
    ''' </summary>
    ''' <param name="e">System.Windows.Forms.MouseEventArgs</param>
    ''' <remarks>なし</remarks>
    Private Sub RakugakiMoji(ByVal e As MouseEventArgs)
        Try
            ' number is a fresh local and is 0 on every call, so each text label goes into slot 0
            ' and is named lblEdit0.
            Dim number As Integer
            '文字入力フォームのテキストを初期化
            FrmFont.strFontText = ""
            'フォームを表示して、キャンセルが押されたら処理を抜ける
            If FrmFont.ShowDialog() = DialogResult.Cancel Then Exit Sub
            'テキストボックスの戻り値が空なら処理を抜ける
            If FrmFont.txtFont.Text = "" Then Exit Sub

            '配列lblEditにラベルコントロールのインスタンスを生成
            ReDim FrmDraw.lblEdit(number)
            '若番の番号を割り当て
            FrmDraw.SuspendLayout()
            FrmDraw.lblEdit(number) = New Label()

            ' フォントの変更
            Dim font As New Font(FrmDraw.lblEdit(number).Font.FontFamily, 18, _
    FrmDraw.lblEdit(number).Font.Style)

            With FrmDraw.lblEdit(number)
                '体裁を整える
                .Name = "lblEdit" & number.ToString
                ' The text is read from FrmFont.strFontText, which was cleared before the dialog;
                ' txtFont was only checked for being empty.
                .Text = FrmFont.strFontText
                .AutoSize = True
                .ForeColor = G_SelColor
                ' A transparent background lets the drawing beneath show around the text.
                .BackColor = Color.Transparent
                .Location = New Point(e.X, e.Y)
                ' These handlers give the label editing by double-click, dragging, and a border
                ' while hovered.
                AddHandler .DoubleClick, AddressOf lblEdit_DoubleClick
                AddHandler .MouseDown, AddressOf lblEdit_MouseDown
                AddHandler .MouseUp, AddressOf lblEdit_MouseUp
                AddHandler .MouseEnter, AddressOf lblEdit_MouseEnter
                AddHandler .MouseLeave, AddressOf lblEdit_MouseLeave

            End With

            'Label コントロールを追加
            With FrmDraw
                ' The lblEdit array is added to the picture box, so the label sits over the
                ' drawing bitmap.
                .PictureBox1.Controls.AddRange(FrmDraw.lblEdit)

                .ResumeLayout(False)
                ' The label's font is set from FrmFont.Fonttxt after layout resumes.
                .lblEdit(number).Font = FrmFont.Fonttxt
                .lblEdit(number).BringToFront()

            End With
            number = number + 1
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 線描画用の関数
    ''' </summary>
    ''' <param name="e">System.Windows.Forms.MouseEventArgs</param>
    ''' <param name="intX1"></param>
    ''' <param name="intY1"></param>
    ''' <param name="intX2"></param>
    ''' <param name="intY2"></param>
    ''' <remarks>なし</remarks>
    Private Sub RakugakiLine(ByVal e As MouseEventArgs, ByVal intX1 As Integer, ByVal intY1 As Integer, _
                            ByVal intX2 As Integer, ByVal intY2 As Integer)
        Try
            ' Gr draws into bmpFrmDrow, and Refresh repaints the picture box so the segment
            ' appears during the drag.
            Gr.DrawLine(p, intX1, intY1, intX2, intY2)
            FrmDraw.PictureBox1.Refresh()
        Catch ex As OutOfMemoryException
            CommonProcedure.AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    Private Sub RakugakiErase(ByVal e As MouseEventArgs, ByVal intX1 As Integer, ByVal intY1 As Integer, ByVal intX2 As Integer, ByVal intY2 As Integer)
        Try
            Gr.DrawLine(p, intX1, intY1, intX2, intY2)

            ' Adds a filled 7-pixel black circle at the segment start, which is also cleared by
            ' the transparency step below.
            Gr.FillEllipse(Brushes.Black, intX1, intY1, 7, 7)
            '透過処理の前に、描画に使ったGraphicsを開放
            Gr.Dispose()
            ' Every opaque black pixel in the bitmap becomes transparent, which is how the black
            ' eraser stroke clears earlier drawing. This also includes any pen stroke drawn in
            ' pure black.
            bmpFrmDrow.MakeTransparent(Color.FromArgb(255, 0, 0, 0))
            '透過色の設定
            Gr = Graphics.FromImage(bmpFrmDrow)
            GC.Collect()
            FrmDraw.PictureBox1.Refresh()
        Catch ex As OutOfMemoryException
            CommonProcedure.AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub


    Public Sub lblEdit_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Double-click edits a label only in text tool mode.
        If G_ToolType = CommonConst.MojiTool Then
            lblEdit(sender)
        End If
    End Sub

    Public Sub lblEdit(ByRef EditLabel As Label)
        Try
            ' The dialog is preset with the label's current text and font.
            FrmFont.strFontText = EditLabel.Text
            FrmFont.Fonttxt = EditLabel.Font
            'フォームを表示して、キャンセル以外ならラベルに反映
            If FrmFont.ShowDialog() <> DialogResult.Cancel Then
                EditLabel.Text = FrmFont.strFontText
                EditLabel.Font = FrmFont.Fonttxt
            End If
            EditLabel = Nothing
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    Public Sub lblEdit_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' The border is set late-bound as a hover cue, and MouseLeave removes it.
            sender.BorderStyle = BorderStyle.FixedSingle
            CommonProcedure.DispPopMojiHelp(CType(sender, Control))
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    Public Sub lblEdit_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            '左マウスボタン以外なら、関数を抜ける
            If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
            '文字描画モード以外なら、関数を抜ける
            If G_ToolType <> CommonConst.MojiTool Then Exit Sub

            '構造体Rectangleを初期化
            StartRect = New Rectangle
            '現在のマウスカーソルの座標を構造体に代入
            StartRect.X = e.X
            ' StartRect holds where the press landed inside the label. It is only updated for a
            ' left press in MojiTool, and MouseUp moves the label only for such a press.
            StartRect.Y = e.Y
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub


    Public Sub lblEdit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.BorderStyle = BorderStyle.None

    End Sub

    Public Sub lblEdit_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            '左マウスボタン以外、文字描画モード以外なら、関数を抜ける
            If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
            If G_ToolType <> CommonConst.MojiTool Then Exit Sub
            '操作対象のコントロール、マウスカーソルを押した時の座標から算出した位置に移動
            Dim ctrl As Control = CType(sender, Control)
            ' e is relative to the label, so the offset from the press point is the drag distance.
            ' For example, Left 100 with a press at X 10 and a release at X 35 gives Left 125.
            ctrl.Left = ctrl.Left + e.X - StartRect.X
            ctrl.Top = ctrl.Top + e.Y - StartRect.Y
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

    ''' <summary>
    ''' 描画フォームのPictureBoxにGraphics割り当て
    ''' </summary>
    ''' <remarks>なし</remarks>
    Public Sub FrmDrawPicBoxGraphics()
        Try
            ' The bitmap takes the picture box size at the time of the call, and Gr is bound to
            ' this new bitmap.
            GC.Collect()
            '描画フォームに適応サイズのビットマップオブジェクト生成
            bmpFrmDrow = New Bitmap(FrmDraw.PictureBox1.Width, FrmDraw.PictureBox1.Height)
            '透過色の設定
            bmpFrmDrow.MakeTransparent(Color.FromArgb(255, 0, 0, 0))
            '描画フォームに適応サイズのGraphicsオブジェクト生成
            Gr = Graphics.FromImage(bmpFrmDrow)
            '描画フォームのPictureBoxにビットマップを設定
            FrmDraw.PictureBox1.Image = bmpFrmDrow
        Catch ex As OutOfMemoryException
            CommonProcedure.AplErrEnd(CON_OUTOF_MEMORY_MSG)
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub
    ''' <summary>
    ''' 描画フォームに追加されたラベルコントロールの消去
    ''' </summary>
    ''' <remarks>なし</remarks>
    Public Sub RakugakiMojiDispose()
        ' Removes the controls placed on the drawing form, such as the text labels from
        ' RakugakiMoji. It disposes every control returned by GetAllControls except the one named
        ' CON_PIC_BOX.
        Try
            'aryControl変数に描画フォームの全コントロール割り付け
            Dim aryControl() As Control = CommonProcedure.GetAllControls(FrmDraw)
            'aryControlの全コントロールを総称する変数にて操作
            For Each c As Control In aryControl
                '総称する変数の名前がPictureBox1以外なら開放処理
                If c.Name <> CommonConst.CON_PIC_BOX Then c.Dispose()
            Next
        Catch ex As Exception
            CommonProcedure.ErrEnd(ex)
        End Try
    End Sub

#End Region

End Class
