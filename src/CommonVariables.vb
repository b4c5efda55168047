Module CommonVariables
    Public G_bmpImgDisp As Bitmap = Nothing '作画データ内容
    Public G_CrtURL As String       '起動元URL
    Public G_CrtWebTitle As String  '起動元ウィンドウタイトル
    Public G_pxPanelSizeX As Integer    '用紙サイズ幅
    ''' <summary>
    ''' FormMouseWheel also passes this value as the scroll limit.
    ''' </summary>
    Public G_pxPanelSizeY As Integer    '用紙サイズ高さ
    Public G_PDFSclX As Integer     'スクロール幅
    ''' <summary>
    ''' Shared by the scrollbar and mouse wheel handlers of all three forms.
    ''' </summary>
    Public G_PDFSclY As Integer     'スクロール高さ
    Public G_ToolType As Integer    '選択ツール
    Public G_PgmFolder As String = ""   'プログラム配置パス
    Public G_SelColor As Drawing.Color  '選択色
    Public G_MojiSize As Integer = 3    '選択文字サイズ
End Module
