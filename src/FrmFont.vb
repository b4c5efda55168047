''' <summary>
''' Small modal dialog for entering a text string and choosing its font. The caller sets strFontText
''' before showing it, and Load copies that into txtFont. The font button edits txtFont's font and
''' color through FontDialog1. OK copies the text and font back to the public fields and returns OK;
''' Cancel returns Cancel and leaves those fields as they were.
''' </summary>
Public Class FrmFont
    Public strFontText As String
    Public Fonttxt As System.Drawing.Font
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'ボタン「フォント」が押された場合
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click

        ' Seeding the dialog with the current font keeps the existing choice if the user confirms
        ' without changes.
        FontDialog1.Font = txtFont.Font '現在のフォントをダイアログへ
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        txtFont.Font = FontDialog1.Font '入力されたフォントを反映
        txtFont.ForeColor = FontDialog1.Color '入力された色を反映
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'ボタン「OK」が押された場合
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Only the text and font are returned; the chosen color stays on txtFont alone.
        strFontText = txtFont.Text
        Fonttxt = txtFont.Font
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Exit Sub
    End Sub
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'ボタン「キャンセル」が押された場合
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FrmFont_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        txtFont.Focus()

    End Sub

    Private Sub FrmFont_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFont.Text = strFontText
        txtFont.Focus()
    End Sub
End Class
