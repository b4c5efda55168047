'代替部品：Adobe Reader の ActiveX コントロール(AxAcroPDFLib.AxAcroPDF)の代わり。
'読み込んだ PDF の 1 ページ目を Debian の pdftoppm(poppler-utils)で画像にして表示するだけの簡易コントロール。
Namespace AxAcroPDFLib
    ''' <summary>
    ''' LoadFile renders only page one through pdftoppm in a throwaway temp folder and shows the
    ''' PNG; a nonzero exit returns False.
    ''' </summary>
    Public Class AxAcroPDF
        Inherits System.Windows.Forms.PictureBox

        ''' <summary>
        ''' PDF 読み込み(1 ページ目を 96dpi で表示)
        ''' </summary>
        Public Function LoadFile(ByVal fileName As String) As Boolean
            Dim work As String = IO.Path.Combine(IO.Path.GetTempPath(), "AxAcroPDF" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(work)
            Try
                '元ファイルはロックしないように作業フォルダへコピーしてから変換
                IO.File.Copy(fileName, IO.Path.Combine(work, "in.pdf"))
                Dim info As New Diagnostics.ProcessStartInfo("pdftoppm", "-png -r 96 -f 1 -l 1 -singlefile in.pdf page")
                info.WorkingDirectory = work
                info.UseShellExecute = False
                Using proc As Diagnostics.Process = Diagnostics.Process.Start(info)
                    proc.WaitForExit()
                    If proc.ExitCode <> 0 Then Return False
                End Using
                Me.Image = Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(IO.Path.Combine(work, "page.png"))))
                Return True
            Finally
                IO.Directory.Delete(work, True)
            End Try
        End Function
    End Class
End Namespace
