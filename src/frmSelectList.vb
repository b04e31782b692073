''' <summary>
''' The list of the pickers: Enter, a double click or 選択 chooses the current row, 閉じる closes
''' without a choice.
''' </summary>
Public Class frmSelectList

    ''' <summary>
    ''' Takes the chosen row's values; the picker then closes.
    ''' </summary>
    Protected Overridable Sub subSelect(ByVal row As DataGridViewRow)
    End Sub

    Private Sub dgvList_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgvList.KeyDown
        If e.KeyCode = Keys.Return Then
            e.Handled = True
            SelectButton_Click(sender, e)
        End If
    End Sub

    Private Sub SelectButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectButton.Click, dgvList.DoubleClick
        If dgvList.CurrentRow Is Nothing Then
            Exit Sub
        End If
        subSelect(dgvList.CurrentRow)
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
