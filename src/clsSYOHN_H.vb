''' <summary>
''' Order data (発注商品): element 0 of mudtSYOHN_H is looked up by company, store and JAN code.
''' </summary>
Public Class clsSYOHN_H

    Public Structure typeSYOHN_H
        Dim mintKAISYA As Integer
        Dim mintTENPO As Integer
        Dim mlngCD As Long
        Dim mdblHALOT As Double                     '発注ロット
    End Structure

    Public mudtSYOHN_H() As typeSYOHN_H

    Public Function fnc発注商品_get() As Boolean
        Dim dtb As DataTable
        With mudtSYOHN_H(0)
            dtb = gobjCommDB.fncSelect("SELECT halot FROM t_syohn_h WHERE kaisya = @p0 AND tenpo = @p1 AND cd = @p2", .mintKAISYA, .mintTENPO, .mlngCD)
            If dtb.Rows.Count = 0 Then
                Return False
            End If
            .mdblHALOT = CDbl(dtb.Rows(0)("halot"))
        End With
        Return True
    End Function

End Class
