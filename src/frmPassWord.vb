''' <summary>
''' Asks the staff member's password; the number typed is left in mintPassWord.
''' </summary>
Public Class frmPassWord

    Public mintPassWord As Integer

    Private Sub frmPassWord_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The dialog is reused, so each showing starts empty.
        If Me.Visible Then
            mintPassWord = 0
            txtPassWord.Text = ""
            Me.ActiveControl = txtPassWord
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButton.Click
        mintPassWord = fncCheck_CInt(txtPassWord.Text)
        Me.Close()
    End Sub

End Class
