''' <summary>
''' The master lists of the screen: stores and misc names, each kept in a table whose row order is
''' the order of its combo box.
''' </summary>
Public Module modH0562MF_Get

    Public gdtbTENPO As New DataTable               '店舗 (CD, NM)
    Public gdtbCM As New DataTable                  'その他名 (CD, NM)

    Public Sub subMF_Index_Get_Tenpo(ByVal cbo As ComboBox)
        subMF_Index_Set(gdtbTENPO, cbo, "SELECT cd AS ""CD"", nm AS ""NM"" FROM m_tenpo WHERE kaisya = @p0 ORDER BY cd", gintIni会社)
    End Sub

    Public Sub subMF_Index_Get_その他名(ByVal dtb As DataTable, ByVal intKind As Integer, ByVal cbo As ComboBox)
        subMF_Index_Set(dtb, cbo, "SELECT cd AS ""CD"", nm AS ""NM"" FROM m_sonota WHERE kind = @p0 ORDER BY cd", intKind)
    End Sub

    Private Sub subMF_Index_Set(ByVal dtb As DataTable, ByVal cbo As ComboBox, ByVal strSQL As String, ByVal intValue As Integer)
        dtb.Clear()
        dtb.Merge(gobjCommDB.fncSelect(strSQL, intValue))
        cbo.Items.Clear()
        For Each row As DataRow In dtb.Rows
            cbo.Items.Add(row("NM").ToString())
        Next
    End Sub

    ''' <summary>
    ''' The NM of the row whose CD is intCD, "" when there is none.
    ''' </summary>
    Public Function fncGetNM_MyTable(ByVal dtb As DataTable, ByVal intCD As Integer) As String
        For Each row As DataRow In dtb.Rows
            If CInt(row("CD")) = intCD Then
                Return row("NM").ToString()
            End If
        Next
        Return ""
    End Function

End Module
