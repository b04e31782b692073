''' <summary>
''' Staff (担当者): looked up by company and code.
''' </summary>
Public Class clsTANTO

    Public mintKAISYA As Integer
    Public mlngCD As Long
    Public mstrTANTO_Name As String
    Public mintLevel As Integer
    Public mintPassWord As Integer                 '0:パスワードなし

    ''' <summary>
    ''' The caller sets mintKAISYA and mlngCD first. The name, level and password are filled from
    ''' the first matching row; with no match the result is False and the old values stay.
    ''' </summary>
    Public Function fncTANTO_Check() As Boolean
        Dim dtb As DataTable = gobjCommDB.fncSelect("SELECT nm, level, password FROM m_tanto WHERE kaisya = @p0 AND cd = @p1", mintKAISYA, mlngCD)
        If dtb.Rows.Count = 0 Then
            Return False
        End If
        mstrTANTO_Name = dtb.Rows(0)("nm").ToString()
        mintLevel = CInt(dtb.Rows(0)("level"))
        mintPassWord = CInt(dtb.Rows(0)("password"))
        Return True
    End Function

End Class
