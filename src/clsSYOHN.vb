''' <summary>
''' Products (商品): element 0 of mudtSYOHN is looked up by company, store and JAN code.
''' </summary>
Public Class clsSYOHN

    ''' <summary>
    ''' The caller fills mintKAISYA, mintTENPO and mlngCD as the key; fnc商品_get overwrites the other
    ''' fields from the row it finds.
    ''' </summary>
    Public Structure typeSYOHN
        Dim mintKAISYA As Integer
        Dim mintTENPO As Integer
        Dim mlngCD As Long                          'JAN
        Dim mstrNM As String
        Dim mstrHINBAN As String
        Dim mstrCOLOR As String
        Dim mdecTEIKA As Decimal
        Dim mstrOPEN1 As String                     '空白以外:オープン価格
        Dim mintDELDATE As Integer                  '0:未削除
    End Structure

    Public mudtSYOHN() As typeSYOHN

    ''' <summary>
    ''' Precondition: the caller has already sized mudtSYOHN, for example with ReDim. Only the first
    ''' row returned is read. When no row matches, the result is False and the non-key fields keep
    ''' their earlier values.
    ''' </summary>
    Public Function fnc商品_get() As Boolean
        Dim dtb As DataTable
        ' With on an array element of a structure works on the element itself, so the assignments
        ' below change mudtSYOHN(0) and not a copy.
        With mudtSYOHN(0)
            dtb = gobjCommDB.fncSelect("SELECT nm, hinban, color, teika, open1, deldate FROM m_syohn WHERE kaisya = @p0 AND tenpo = @p1 AND cd = @p2", .mintKAISYA, .mintTENPO, .mlngCD)
            If dtb.Rows.Count = 0 Then
                Return False
            End If
            .mstrNM = dtb.Rows(0)("nm").ToString()
            .mstrHINBAN = dtb.Rows(0)("hinban").ToString()
            .mstrCOLOR = dtb.Rows(0)("color").ToString()
            .mdecTEIKA = CDec(dtb.Rows(0)("teika"))
            .mstrOPEN1 = dtb.Rows(0)("open1").ToString()
            .mintDELDATE = CInt(dtb.Rows(0)("deldate"))
        End With
        Return True
    End Function

End Class
