Namespace NnsTextBox

    ''' <summary>
    ''' Numeric input box: filters keys, selects all on entry and checks the value on leaving.
    ''' </summary>
    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            NULL
            ｶﾅ_かな混在可
        End Enum

        ''' <summary>
        ''' Both modes take numbers only.
        ''' </summary>
        Public Enum USE_MODE
            NUMERIC_ONLY
            ﾌﾟﾗｽもあり
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim c As Char = e.KeyChar
            If Not ((c >= "0"c AndAlso c <= "9"c) OrElse Char.IsControl(c) OrElse (c = "-"c AndAlso Nnsﾏｲﾅｽ) OrElse (c = "."c AndAlso NnsDecimal > 0)) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then
                SelectAll()
            End If
        End Sub

        ''' <summary>
        ''' An empty box takes NnsDefault; a value that is not a number or is out of range is
        ''' refused with NnsMsg and the focus stays.
        ''' </summary>
        Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
            Dim decValue As Decimal
            If NnsExitCheck Then
                If Text = "" Then
                    Text = NnsDefault
                End If
                If Not Decimal.TryParse(Text, decValue) OrElse decValue < NnsMinValue OrElse NnsMaxValue < decValue Then
                    MessageBox.Show(NnsMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    e.Cancel = True
                ElseIf NnsFormat <> "" Then
                    Text = decValue.ToString(NnsFormat)
                End If
            End If
            MyBase.OnValidating(e)
        End Sub

    End Class

End Namespace
