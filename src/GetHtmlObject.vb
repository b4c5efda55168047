Imports System.Runtime.InteropServices 'APIを使用

''' <summary>
''' 前面の Internet Explorer ウィンドウから HTML ドキュメントを取得(Windows API)
''' </summary>
Public Class GetHtmlObject
    ''' <summary>
    ''' Finds the HTML document shown inside a window. GetIEDocument walks the child windows of the
    ''' given handle until one has the class name held in CON_IE_SERVER. It sends that window the
    ''' registered WM_HTML_GETOBJECT message, with a 1000 ms timeout that gives up on a hung window.
    ''' It then turns the returned LRESULT into a COM object for the IHTMLDocument interface ID
    ''' through oleacc's ObjectFromLresult. Nothing is returned when no such child exists or the
    ''' reply is zero.
    ''' </summary>
    Private Const CON_IE_SERVER As String = "Internet Explorer_Server"
    Private Const SMTO_ABORTIFHUNG As Integer = &H2
    'IHTMLDocument のインターフェースID
    Private Shared IID_IHTMLDocument As New Guid("626FC520-A41E-11CF-A731-00A0C9082637")

    ''' <summary>
    ''' This is the callback shape for EnumChildWindows: returning True continues the walk and
    ''' returning False stops it.
    ''' </summary>
    Private Delegate Function EnumChildProc(ByVal hWnd As IntPtr, ByVal lParam As IntPtr) As Boolean

    <DllImport("user32.dll")> _
    Public Shared Function GetForegroundWindow() As IntPtr
    End Function

    <DllImport("user32.dll")> _
    Private Shared Function EnumChildWindows(ByVal hWndParent As IntPtr, ByVal lpEnumFunc As EnumChildProc, ByVal lParam As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function GetClassName(ByVal hWnd As IntPtr, ByVal lpClassName As System.Text.StringBuilder, ByVal nMaxCount As Integer) As Integer
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function RegisterWindowMessage(ByVal lpString As String) As Integer
    End Function

    <DllImport("user32.dll", CharSet:=CharSet.Auto)> _
    Private Shared Function SendMessageTimeout(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr, _
                                               ByVal fuFlags As Integer, ByVal uTimeout As Integer, ByRef lpdwResult As IntPtr) As IntPtr
    End Function

    <DllImport("oleacc.dll", PreserveSig:=False)> _
    Private Shared Function ObjectFromLresult(ByVal lResult As IntPtr, <MarshalAs(UnmanagedType.LPStruct)> ByVal refiid As Guid, _
                                              ByVal wParam As IntPtr) As <MarshalAs(UnmanagedType.Interface)> Object
    End Function

    ''' <summary>
    ''' ウィンドウ内の IE 表示部分からHTMLドキュメントを取得
    ''' </summary>
    ''' <param name="handle">ウィンドウハンドル</param>
    ''' <returns>HTMLドキュメント(無い場合はNothing)</returns>
    Public Shared Function GetIEDocument(ByVal handle As IntPtr) As Object
        Dim ieServer As IntPtr = IntPtr.Zero
        '子ウィンドウから IE の表示部分を探す
        EnumChildWindows(handle, Function(hWnd As IntPtr, lParam As IntPtr)
                                     Dim name As New System.Text.StringBuilder(256)
                                     GetClassName(hWnd, name, name.Capacity)
                                     ' Windows that do not match return True so enumeration goes
                                     ' on; the first match is stored in the captured ieServer, and
                                     ' False ends the walk so later matches are ignored.
                                     If name.ToString() <> CON_IE_SERVER Then Return True
                                     ieServer = hWnd
                                     Return False
                                 End Function, IntPtr.Zero)
        If ieServer = IntPtr.Zero Then Return Nothing

        'ドキュメントを要求
        Dim result As IntPtr
        ' A registered message number is the same system-wide for the same string, which is how
        ' the IE window recognises the request.
        SendMessageTimeout(ieServer, RegisterWindowMessage("WM_HTML_GETOBJECT"), IntPtr.Zero, IntPtr.Zero, _
                           SMTO_ABORTIFHUNG, 1000, result)
        If result = IntPtr.Zero Then Return Nothing
        ' PreserveSig:=False makes a failing HRESULT surface as an exception rather than a return
        ' code.
        Return ObjectFromLresult(result, IID_IHTMLDocument, IntPtr.Zero)
    End Function
End Class
