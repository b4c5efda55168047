Option Explicit On
''' <summary>
''' PDF表示レイヤー。FrmMainFrame の Panel2 の中に置かれ、作業用PDFの1ページ目を表示する。
''' </summary>
Public Class FrmPDF
    ''' <summary>
    ''' 作業用PDF(CON_PDF_FILE1)を用紙サイズで表示
    ''' </summary>
    Public Sub PDFDisp()
        ' Sizes the PDF control to the panel pixel size held in G_pxPanelSizeX/Y and then loads
        ' the working PDF into it; any exception goes to ErrEnd. Wheel and scroll events on this
        ' form are handed to the shared scrolling helpers.
        Try
            AxAcroPDF1.Size = New Size(G_pxPanelSizeX, G_pxPanelSizeY)
            AxAcroPDF1.LoadFile(CON_PDF_FILE1)
        Catch ex As Exception
            ErrEnd(ex)
        End Try
    End Sub

    Private Sub FrmPDF_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        FormMouseWheel(e)
    End Sub

    Private Sub FrmPDF_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        FormScrool(Me, e)
    End Sub
End Class
