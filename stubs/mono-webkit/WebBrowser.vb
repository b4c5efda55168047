' Mono の WebBrowser が読み込む WebKit エンジン (mono-webkit) の代わりをする素朴なエンジン。
' ページ (ファイルまたは http) を読んでその <title> を控え、スタイルは受け取るだけで何もレイアウトせず、
' 本文のスクロールサイズとしてコントロールの大きさを返す。
' MONO_BROWSER_ENGINE=webkit のとき、実行ファイルと同じフォルダの mono-webkit.dll が使われる。
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.WebBrowser

Namespace Mono.WebKit

    ' Mono が CreateInstance する型。実体は Engine の透過プロキシになる
    ' (VB では IWebBrowser を直接実装できないため: CreateNewWindow イベントが Boolean を返す)
    <EngineProxy>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    ''' <summary>
    ''' Creating a WebBrowser goes through EngineProxyAttribute, which returns an Engine's
    ''' transparent proxy. Every interface call then reaches Engine.Invoke as a message, and Answer
    ''' dispatches it by member name, keeping size, URL, title, style and event handlers in the
    ''' Engine. Go reads a file or an http(s) address and decodes it by the first charset= it
    ''' contains, else UTF-8. It takes the title and raises LoadStarted, LoadCommited,
    ''' ProgressChanged at 100 and LoadFinished synchronously. A cancelled LoadStarted stops the
    ''' load, and members it does not handle return default values.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public Class EngineProxyAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            Return New Engine(serverType).GetTransparentProxy()
        End Function
    End Class

    ' IWebBrowser・INavigation・IDocument・IElement (本文) への呼び出しをメンバー名で受ける
    Friend Class Engine
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Private ReadOnly Handlers As New Dictionary(Of String, [Delegate])
        Private Url As String = "about:blank"
        Private Title As String = ""
        Private Style As String = ""
        Private Width, Height As Integer

        Public Sub New(serverType As Type)
            MyBase.New(serverType)
        End Sub

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        ' Mono.WebBrowser のインターフェースにだけキャストできる
        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            Return fromType.Assembly.GetName().Name = "Mono.WebBrowser"
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(msg, GetTransparentProxy())
            End If
            Dim c As IMethodCallMessage = msg
            Return New ReturnMessage(Answer(c), Nothing, 0, c.LogicalCallContext, c)
        End Function

        Private Function Answer(c As IMethodCallMessage) As Object
            Dim a = c.Args
            Select Case c.MethodName
                Case "Load" : Width = a(1) : Height = a(2) : Return True
                Case "Resize" : Width = a(0) : Height = a(1)
                Case "Go" : If TypeOf a(0) Is String Then Go(a(0))
                Case "Reload" : Go(Url)
                Case "get_Initialized" : Return True
                Case "get_Navigation", "get_Document", "get_Body", "get_DocumentElement", "get_Owner"
                    Return GetTransparentProxy()
                Case "get_Url" : Return Url
                Case "get_Title" : Return Title
                Case "set_Title" : Title = a(0)
                Case "get_Style" : Return Style
                Case "set_Style" : Style = a(0)
                Case "get_ScrollWidth", "get_ClientWidth", "get_OffsetWidth" : Return Width
                Case "get_ScrollHeight", "get_ClientHeight", "get_OffsetHeight" : Return Height
                Case "Equals" : Return a(0) Is GetTransparentProxy()
                Case "GetHashCode" : Return RuntimeHelpers.GetHashCode(Me)
                Case "ToString" : Return GetType(WebBrowser).FullName
                Case "GetType" : Return GetType(WebBrowser)
            End Select
            ' イベントの登録・解除はイベント名ごとにデリゲートを控える
            Dim name = c.MethodName
            If name.StartsWith("add_") Then
                Handlers(name.Substring(4)) = [Delegate].Combine(Raised(name.Substring(4)), a(0))
            ElseIf name.StartsWith("remove_") Then
                Handlers(name.Substring(7)) = [Delegate].Remove(Raised(name.Substring(7)), a(0))
            End If
            ' 扱わないメンバーは既定値を返す
            Dim rt = DirectCast(c.MethodBase, MethodInfo).ReturnType
            If rt.IsValueType AndAlso rt IsNot GetType(Void) Then Return Activator.CreateInstance(rt)
            Return Nothing
        End Function

        Private Function Raised(eventName As String) As [Delegate]
            Return If(Handlers.ContainsKey(eventName), Handlers(eventName), Nothing)
        End Function

        ' 遅延バインディングで呼ぶので、ハンドラーの例外はそのまま呼び出し元へ伝わる
        Private Sub Raise(eventName As String, e As EventArgs)
            Dim d As Object = Raised(eventName)
            If d IsNot Nothing Then d.Invoke(GetTransparentProxy(), e)
        End Sub

        ' ページを読み、読み込みのイベントを呼び出し元のスレッドで順に起こす
        Private Sub Go(address As String)
            Dim u As Uri = Nothing
            If Not Uri.TryCreate(address, UriKind.Absolute, u) Then u = New Uri(Path.GetFullPath(address))
            Dim started As New LoadStartedEventArgs(u.AbsoluteUri, "")
            Raise("LoadStarted", started)
            If started.Cancel Then Return
            Dim html = ""
            Try
                Dim data As Byte() = {}
                If u.IsFile Then
                    data = File.ReadAllBytes(u.LocalPath)
                ElseIf u.Scheme = Uri.UriSchemeHttp OrElse u.Scheme = Uri.UriSchemeHttps Then
                    Using client As New WebClient
                        data = client.DownloadData(u)
                    End Using
                End If
                ' 文字コードは meta の charset に従い、無ければ UTF-8
                html = Encoding.UTF8.GetString(data)
                Dim cs = Regex.Match(html, "charset=[""']?([\w-]+)", RegexOptions.IgnoreCase)
                If cs.Success Then html = Encoding.GetEncoding(cs.Groups(1).Value).GetString(data)
            Catch
                ' 読めないページは空のページとして読み込みを終える
            End Try
            Url = u.AbsoluteUri
            Dim m = Regex.Match(html, "<title[^>]*>(.*?)</title>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Title = If(m.Success, WebUtility.HtmlDecode(m.Groups(1).Value).Trim(), "")
            Style = ""
            Raise("LoadCommited", New LoadCommitedEventArgs(Url))
            Raise("ProgressChanged", New ProgressChangedEventArgs(100, 100))
            Raise("LoadFinished", New LoadFinishedEventArgs(Url))
        End Sub
    End Class

End Namespace
