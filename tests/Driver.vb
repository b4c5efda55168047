Imports System.Net
Imports InClip

''' <summary>
''' テストの道具：127.0.0.1 でページを配り、モーダルダイアログに答え、Main と同じ順でアプリを起動する
''' </summary>
Friend Module Driver
    Private server As HttpListener
    Public Port As Integer

    ''' <summary>
    ''' 127.0.0.1 のページの URL(初回にサーバーを始める)
    ''' </summary>
    Public Function PageUrl(ByVal title As String) As String
        If server Is Nothing Then
            ' Random.Next's upper bound is exclusive, so the port falls in 20000–39999.
            Port = New Random().Next(20000, 40000)
            server = New HttpListener
            server.Prefixes.Add("http://127.0.0.1:" & Port & "/")
            server.Start()
            ' The serving loop runs on a background thread, so it does not keep the test process
            ' alive; GetContext blocks until the next request arrives.
            Dim loop_ As New Threading.Thread(
                Sub()
                    While True
                        Dim ctx = server.GetContext()
                        ' The URL path becomes the page title and heading: /Reload%20One serves a
                        ' page titled Reload One.
                        Dim name = Uri.UnescapeDataString(ctx.Request.Url.AbsolutePath.Trim("/"c))
                        ' The meta charset=utf-8 is what the mono-webkit engine's charset regex
                        ' picks up to decode the page.
                        Dim body = Text.Encoding.UTF8.GetBytes("<html><head><meta charset=""utf-8""><title>" & name &
                                                               "</title></head><body><h1>" & name & "</h1></body></html>")
                        ctx.Response.ContentType = "text/html; charset=utf-8"
                        ctx.Response.OutputStream.Write(body, 0, body.Length)
                        ctx.Response.Close()
                    End While
                End Sub)
            loop_.IsBackground = True
            loop_.Start()
        End If
        Return "http://127.0.0.1:" & Port & "/" & Uri.EscapeDataString(title)
    End Function

    Public ReadOnly Property Folder As String
        Get
            Return InClip.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    ''' <summary>
    ''' アプリの作業用PDF(Temp\RenderedPage.pdf)
    ''' </summary>
    Public ReadOnly Property WorkingCopy As String
        Get
            Return IO.Path.Combine(Folder, "Temp", "RenderedPage.pdf")
        End Get
    End Property

    ''' <summary>
    ''' 開いているフォームから型で探す
    ''' </summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' アプリの既定のフォーム(FrmDraw など)
    ''' </summary>
    Friend ReadOnly Property Forms As InClip.My.MyProject.MyForms
        Get
            Return InClip.My.MyProject.Forms
        End Get
    End Property

    Private frame As FrmMainFrame

    ''' <summary>
    ''' Main と同じ順で起動したメイン画面(ページ未取得なら取得し、閉じていれば、または fresh なら開き直す)
    ''' </summary>
    Public Function Started(Optional ByVal fresh As Boolean = False) As FrmMainFrame
        ' When fresh is set, the old frame is disposed, so the IsDisposed check below falls
        ' through to opening a new one.
        If fresh AndAlso frame IsNot Nothing Then frame.Dispose()
        If frame IsNot Nothing AndAlso Not frame.IsDisposed Then Return frame
        ' The page is captured only when there is no current URL or no working PDF; disposing
        ' FrmCreatePDF makes My.Forms create a new instance on the next access.
        If G_CrtURL = "" OrElse Not IO.File.Exists(WorkingCopy) Then
            G_CrtURL = PageUrl("InClip Page")
            Forms.FrmCreatePDF.ShowDialog()
            Forms.FrmCreatePDF.Dispose()
        End If
        frame = New FrmMainFrame
        frame.Show()
        ' DoEvents lets the window messages queued by Show run before the test touches the frame.
        Application.DoEvents()
        Return frame
    End Function

    ''' <summary>
    ''' コントロールのイベントを起こす(Protected の OnXxx を呼ぶ)
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' NonPublic | Instance finds the protected OnXxx method, so invoking it runs the control's
        ' event handlers without real input.
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Public Function Mouse(ByVal x As Integer, ByVal y As Integer, Optional ByVal delta As Integer = 0) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, delta)
    End Function

    ''' <summary>
    ''' 押してなぞって離す
    ''' </summary>
    Public Sub Drag(ByVal target As Control, ByVal x1 As Integer, ByVal x2 As Integer, ByVal y As Integer)
        ' There is one move between press and release, so the stroke is a single segment from x1
        ' to x2 at height y.
        Raise(target, "OnMouseDown", Mouse(x1, y))
        Raise(target, "OnMouseMove", Mouse(x2, y))
        Raise(target, "OnMouseUp", Mouse(x2, y))
    End Sub

    ''' <summary>
    ''' 描画レイヤー(FrmDraw)のビットマップの色
    ''' </summary>
    Public Function Pixel(ByVal x As Integer, ByVal y As Integer) As Color
        Return Forms.FrmMain.bmpFrmDrow.GetPixel(x, y)
    End Function
    ''' <summary>
    ''' ツリーに並ぶファイル名
    ''' </summary>
    Public Function Nodes(ByVal frame As FrmMainFrame) As List(Of String)
        Return frame.TreeView1.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToList()
    End Function
End Module

''' <summary>
''' モーダルダイアログに順に答えるタイマー。答えたダイアログの文言を Seen に残す。
''' 答えが尽きたあとのダイアログはキャンセルで閉じる。
''' </summary>
Public Class Answers
    Implements IDisposable
    ''' <summary>
    ''' Holds the caption or message of each newly answered modal, in order; tests read index 1 for
    ''' the second dialog.
    ''' </summary>
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly replies As Queue(Of Action(Of Form))
    Private answered As Form
    Private current As Action(Of Form)
    Private waited As Integer
    ''' <summary>
    ''' A WinForms Timer ticks on the UI thread, so it keeps firing inside ShowDialog's modal loop
    ''' while the test thread waits in Raise.
    ''' </summary>
    Private WithEvents tick As New Timer With {.Interval = 200}

    Public Sub New(ParamArray replies() As Action(Of Form))
        Me.replies = New Queue(Of Action(Of Form))(replies)
        tick.Start()
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
        Dim modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If modal Is Nothing Then Return
        If modal Is answered Then
            ' 開いた直後の答えが届かないことがあるので、閉じないときは同じ答えを繰り返す
            waited += 1
            ' At 200 ms per tick, every fifth tick re-applies the same reply, about once a second.
            If waited Mod 5 = 0 Then current(modal)
            Return
        End If
        answered = modal
        waited = 0
        ' VisibleChanged fires when the dialog hides, clearing answered so that a later dialog,
        ' even the same Form reused, counts as new.
        AddHandler modal.VisibleChanged, AddressOf OnClosed
        Seen.Add(TextOf(modal))
        current = If(replies.Count > 0, replies.Dequeue(), Reply(DialogResult.Cancel))
        current(modal)
    End Sub

    Private Sub OnClosed(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler DirectCast(sender, Form).VisibleChanged, AddressOf OnClosed
        answered = Nothing
    End Sub

    ''' <summary>
    ''' ダイアログの文言(MessageBox は内部の本文)
    ''' </summary>
    Private Shared Function TextOf(ByVal f As Form) As String
        ' Forms that have a non-public msgbox_text field report that body text; other forms report
        ' their caption.
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field IsNot Nothing Then Return CStr(field.GetValue(f))
        Return f.Text
    End Function

    ''' <summary>
    ''' 答え：DialogResult を設定する
    ''' </summary>
    Public Shared Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        tick.Stop()
        tick.Dispose()
    End Sub
End Class

''' <summary>
''' すべてのテストは一つのアプリ(既定のフォームと G_ 変数)を共有するので一つのコレクションで順に走らせ、
''' 最後に開いているフォームを閉じる(ファイナライザーに任せると Mono が終了時に落ちる)
''' </summary>
<CollectionDefinition("InClip")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class

''' <summary>
''' xUnit creates this once before the collection's first test and disposes it after the last one.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    ''' <summary>
    ''' Main と同じく、最初にプログラム配置パスを決める(CommonConst の一時フォルダ名はこれから作られる)
    ''' </summary>
    Public Sub New()
        G_PgmFolder = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because disposing a form removes it from OpenForms during
        ' the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
