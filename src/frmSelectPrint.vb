''' <summary>
''' Dialog form holding two text fields and a save and a close button. Enter in either field moves
''' focus to the other one, and a mouse click selects all of a field's text. The form's KeyDown
''' handler maps F3 to the close button and F5 to the save button. Saving sets DialogResult to Yes
''' before closing, so a caller using ShowDialog can tell a save from a plain close.
''' </summary>
Public Class frmSelectPrint

    Private Sub txt_Y_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Y.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Each field's Enter handler points at the other field, so repeated Enter presses
            ' alternate focus between them.
            Me.ActiveControl = txt_X

        End If

    End Sub

    Private Sub txt_X_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_X.KeyDown

        If e.KeyCode = Keys.Enter Then

            Me.ActiveControl = txt_Y

        End If

    End Sub

    Private Sub txt_Y_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_Y.MouseClick

        ' Selecting everything on click means typing replaces the old value instead of inserting
        ' into it.
        txt_Y.SelectAll()

    End Sub

    Private Sub txt_X_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_X.MouseClick

        txt_X.SelectAll()

    End Sub

#Region "KeyDown"
    '******************************************************************************
    'メソッド名：キーダウンイベント
    '処 理 内 容：キー割付処理
    '******************************************************************************
    Private Sub frmSelectPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            ' These keys, and the other empty cases, are caught but do nothing.
            Case Keys.Up, Keys.Down

            Case Keys.F1

            Case Keys.F3   '閉じる
                ' Both flags must be true, so the shortcut does nothing while the button is hidden
                ' or disabled.
                If CloseButton.Visible = True And CloseButton.Enabled = True Then
                    Call CloseButton_Click(sender, e)
                End If

            Case Keys.F4


            Case Keys.F5   '保存
                If SaveButton.Visible = True And SaveButton.Enabled = True Then
                    ' The KeyEventArgs is passed on as plain EventArgs, which the click handler
                    ' does not read.
                    Call SaveButton_Click(sender, e)
                End If

            Case Keys.F6

            Case Keys.F7

            Case Keys.F9

            Case Keys.F11

            Case Keys.F12

        End Select

    End Sub

    '******************************************************************************
    'メソッド名：閉じるボタン押下
    '処 理 内 容：閉じるボタン押下時処理
    '******************************************************************************
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    '******************************************************************************
    'メソッド名：保存ボタン押下
    '処 理 内 容：保存ボタン押下時処理
    '******************************************************************************
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        ' This is set before Close, so the Yes result is in place when ShowDialog returns.
        Me.DialogResult = DialogResult.Yes
        Me.Close()

    End Sub
#End Region

End Class
