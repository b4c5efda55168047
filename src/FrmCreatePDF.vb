' Loads the page at G_CrtURL in an offscreen WebBrowser, measures its full body size, and converts
' that URL to a PDF file in the application's startup folder. Shown drives the whole run.
' Timer1_Tick only sets WebWaitTimeOut, which the load loop polls so that it stops waiting. The
' measured size may be clamped or replaced by saved settings, and is then written to shared
' globals and used as the PDF page size in points.
Option Explicit On
Public Class FrmCreatePDF
    'Printingに貼り付け用のForm
    Const CON_READY_MAX As Integer = 100000
    ''' <summary>
    ''' The browser is never added to the form; it is used only to load the page and read its title
    ''' and scrollable size.
    ''' </summary>
    Dim webBrowserForPrinting As New System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' Pixel cap on the captured page height; taller pages are cut to this height.
    ''' </summary>
    Const CON_HEIGHT_MAX As Integer = 19000
    Dim WebWaitTimeOut As Boolean = False

    Private Sub FrmCreatePDF_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim blIsShift As Boolean
        Dim pageSize As Size

        ' Any held modifier key counts, not only Shift; the flag later forces both panel
        ' dimensions from the saved settings.
        If Control.ModifierKeys And (Keys.KeyCode Or Keys.Modifiers) Then
            blIsShift = True
        Else
            blIsShift = False
        End If
        Timer1.Enabled = False
        ' 10000 ms, so the load wait below gives up after about ten seconds.
        Timer1.Interval = 10000

        Try
            If G_CrtURL = "" Then
                AplErrEnd("PDF作成対象がありません。")
                Exit Sub
            End If
            ' A zero result from CheckURL means the URL is rejected, and the form ends through
            ' AplErrEnd.
            If CheckURL(G_CrtURL) = 0 Then
                AplErrEnd("URLの形式が無効です。")
                Exit Sub
            End If

            With webBrowserForPrinting
                .Url = New System.Uri(G_CrtURL)
                Timer1.Enabled = True

                ' DoEvents lets navigation progress on this UI thread. The loop ends when the
                ' browser is idle and the page is complete, or when Timer1 times out.
                While (.IsBusy = True) Or (.ReadyState <> WebBrowserReadyState.Complete)
                    Application.DoEvents()
                    If WebWaitTimeOut = True Then
                        Timer1.Enabled = False
                        MsgBox("このページは全体を読み込むことができません。最大サイズでPDFを作成します。", MsgBoxStyle.Critical)
                        Exit While
                    End If
                End While
                Timer1.Enabled = False

                ''スクロールバー消去
                .Document.Body.Style = "overflow-x:hidden;overflow-y:hidden"

                ' After a timeout the document may be incomplete, so this size reflects only what
                ' had loaded by then.
                Dim clientArea As Rectangle = .Document.Body.ScrollRectangle
                pageSize = New Size(clientArea.Width, clientArea.Height)
                G_CrtWebTitle = .Document.Title

            End With

            ''////////////////////////////////////////
            ''    PDF作成
            ''////////////////////////////////////////
            ''初期設定
            G_PDFSclX = 0   '作給時の表示サイズ (ノーマル)
            G_PDFSclY = 0   '作給時の表示サイズ (ノーマル)
            G_pxPanelSizeX = pageSize.Width

            ' Example: a body 25000 px high gets a panel height of 19000 after the warning.
            If pageSize.Height > CON_HEIGHT_MAX Then
                MsgBox("このページはクリップ可能な最大サイズを超えています。情報が途中で切れることをご了承ください。", MsgBoxStyle.Critical)

                G_pxPanelSizeY = CON_HEIGHT_MAX
            Else
                G_pxPanelSizeY = pageSize.Height
            End If

            ' Small pages fall back to the saved size; for example, a 640 px wide body uses
            ' PdfSizeWidth instead, and with the flag set both settings apply.
            If G_pxPanelSizeX <= 800 Or blIsShift = True Then
                G_pxPanelSizeX = Convert.ToInt32(My.Settings.PdfSizeWidth)
            End If
            If G_pxPanelSizeY <= 600 Or blIsShift = True Then
                G_pxPanelSizeY = Convert.ToInt32(My.Settings.PdfSizeHeight)
            End If

            If IO.Directory.Exists(CON_TMP_FOLDER) = False Then
                IO.Directory.CreateDirectory(CON_TMP_FOLDER)

                ' The save folder setting is reset to the temp folder only when that folder had to
                ' be created.
                My.Settings.SaveFolderSetting = CON_TMP_FOLDER
                My.Settings.Save()
            End If

            Dim pdfFileName As String = ""
            pdfFileName = IO.Path.Combine(Application.StartupPath, CON_PDF_FILE1)
            Dim tmpHTML_Printing As New HTMLtoPDF(G_pxPanelSizeX, G_pxPanelSizeY)

            Dim pageMargin As PDFMargins = 0
            Dim pdfPageWidthPt As Double = 0
            Dim pdfPageHeightPt As Double = 0
            ' The PDF page size is given in points, so the pixel panel size is converted before
            ' use.
            pdfPageWidthPt = PxToPt(G_pxPanelSizeX)
            pdfPageHeightPt = PxToPt(G_pxPanelSizeY)

            With tmpHTML_Printing
                .PDFSettings.PDFMargins = pageMargin
                .PDFSettings.FitWidth = True
                .PDFSettings.PDFPageSize = New System.Drawing.SizeF(pdfPageWidthPt, pdfPageHeightPt)

                ' The converter loads G_CrtURL again by itself; the browser above served only to
                ' measure the page and read its title.
                .ConvertURLtoPDF(G_CrtURL, pdfFileName)
            End With
            ''////////////////////////////////////////

            blIsShift = False
            Me.Close()

        Catch ex As Exception
            ' Any exception, including one from the conversion, goes to ErrEnd, and the form is
            ' not closed here.
            ErrEnd(ex)
        End Try


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Sets the flag polled by the load loop in Shown; disabling the timer means it fires
            ' once.
            WebWaitTimeOut = True
            Timer1.Enabled = False

        Catch ex As Exception
            ErrEnd(ex)
        End Try

    End Sub
End Class
