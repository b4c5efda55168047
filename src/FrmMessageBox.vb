''' <summary>
''' PDF保存完了の通知ダイアログ
''' </summary>
Public Class FrmMessageBox
    ''' <summary>
    ''' The OK button closes this save-complete notice form.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
