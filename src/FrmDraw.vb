' Drawing form that exposes a label array to callers and forwards its mouse-wheel and scroll
' events to the shared handlers FormMouseWheel and FormScrool.
Option Explicit On
Public Class FrmDraw
    '動的にlblを生成する
    '座標とlblIndexを記録する配列を定義
    Public lblEdit() As System.Windows.Forms.Label
    Private Sub FrmDraw_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        FormMouseWheel(e)
    End Sub

    Public Sub FrmDraw_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        FormScrool(Me, e)
    End Sub
End Class
