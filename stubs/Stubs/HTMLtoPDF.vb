'代替部品：HTML→PDF 変換ライブラリ(HTMLtoPDF / PDFSettings / PDFMargins)の代わり。
'変換そのものは Debian の wkhtmltopdf に任せ、PDFPageSize(pt)の用紙に PDFMargins(pt)の余白で書き出す。
Public Class PDFMargins
    ''' <summary>
    ''' ConvertURLtoPDF passes the margins and page size to wkhtmltopdf in points, adds
    ''' --disable-smart-shrinking unless FitWidth is set, and copies the temp PDF over the target.
    ''' </summary>
    Public Left As Single
    Public Top As Single
    Public Right As Single
    Public Bottom As Single

    '数値 1 つから四辺同じ余白を作る(Dim m As PDFMargins = 0)
    Public Shared Widening Operator CType(ByVal all As Integer) As PDFMargins
        Return New PDFMargins With {.Left = all, .Top = all, .Right = all, .Bottom = all}
    End Operator
End Class

Public Class PDFSettings
    Public PDFMargins As PDFMargins = 0
    Public FitWidth As Boolean
    Public PDFPageSize As Drawing.SizeF
End Class

Public Class HTMLtoPDF
    Public ReadOnly PDFSettings As New PDFSettings

    ''' <summary>
    ''' width / height はページを表示したときの大きさ(px)。wkhtmltopdf には渡せないので使わない。
    ''' </summary>
    Public Sub New(ByVal width As Integer, ByVal height As Integer)
    End Sub

    ''' <summary>
    ''' URL のページを PDF ファイルに変換
    ''' </summary>
    Public Sub ConvertURLtoPDF(ByVal url As String, ByVal fileName As String)
        Dim work As String = IO.Path.Combine(IO.Path.GetTempPath(), "HTMLtoPDF" & Guid.NewGuid().ToString("N") & ".pdf")
        Dim m As PDFMargins = PDFSettings.PDFMargins
        Dim args As String = String.Format(Globalization.CultureInfo.InvariantCulture,
            "-q -T {0}pt -B {1}pt -L {2}pt -R {3}pt --page-width {4}pt --page-height {5}pt {6}""{7}"" ""{8}""",
            m.Top, m.Bottom, m.Left, m.Right, PDFSettings.PDFPageSize.Width, PDFSettings.PDFPageSize.Height,
            If(PDFSettings.FitWidth, "", "--disable-smart-shrinking "), url, work)
        Dim info As New Diagnostics.ProcessStartInfo("wkhtmltopdf", args)
        info.UseShellExecute = False
        Using proc As Diagnostics.Process = Diagnostics.Process.Start(info)
            proc.WaitForExit()
        End Using
        '読めない部品があると終了コードは 1 になるが、PDF ができていれば成功とする
        If IO.File.Exists(work) = False Then
            Throw New IO.IOException("PDFに変換できません: " & url)
        End If
        IO.File.Copy(work, fileName, True)
        IO.File.Delete(work)
    End Sub
End Class
