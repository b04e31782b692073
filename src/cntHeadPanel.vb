Namespace cntHaedPanel

    ''' <summary>
    ''' Header panel. mcntHP_NAME holds 0 title, 1 program ID, 2 version, 3 "店舗番号:", 4 store,
    ''' 5 "端末番号:", 6 terminal, 7 "担当者:", 8 staff code, 9 staff name; mcntHP_Disp shows them.
    ''' </summary>
    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(9) As String
        Private mlblNAME(9) As Label

        Public Sub New()
            Dim intX() As Integer = {12, 760, 880, 12, 100, 200, 288, 380, 450, 530}
            Font = New Font(Font.FontFamily, 12)
            For i As Integer = 0 To 9
                mlblNAME(i) = New Label With {.AutoSize = True, .Location = New Point(intX(i), If(i < 3, 16, 64))}
                Controls.Add(mlblNAME(i))
            Next
            mlblNAME(0).Font = New Font(Font.FontFamily, 20, FontStyle.Bold)
            mcntHP_Init()
        End Sub

        ''' <summary>
        ''' Clears the texts; the staff code becomes "0" so that CLng can read it.
        ''' </summary>
        Public Sub mcntHP_Init()
            For i As Integer = 0 To 9
                mcntHP_NAME(i) = ""
            Next
            mcntHP_NAME(8) = "0"
            mcntHP_Disp()
        End Sub

        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 9
                mlblNAME(i).Text = mcntHP_NAME(i)
            Next
        End Sub

    End Class

End Namespace
