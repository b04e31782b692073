''' <summary>
''' Label data handed to the SATO printer control (typeSATO) and to the A4 reports (glstItem).
''' </summary>
Public Class clsLabelTag

    Public Class typeSATO

        ''' <summary>
        ''' One label's values. A Structure, so an Item added to a list is a copy.
        ''' </summary>
        Public Structure Item
            Dim lngJAN As Long
            Dim strNM As String
            Dim strHINBAN As String
            Dim strCOLOR_NM As String
            Dim strSIZE_NM As String
            Dim strCM1 As String
            Dim strCM2 As String
            Dim strMAKER_NM As String
            Dim strKISETU_NM As String
            Dim decTEIKA As Decimal
            Dim intMAISUU As Integer
        End Structure

        Private mobjMLme As AxMLMECONTROLLib.AxMLmeControl

        Public Sub New(ByVal objMLme As AxMLMECONTROLLib.AxMLmeControl)
            mobjMLme = objMLme
        End Sub

        ''' <summary>
        ''' Hands one label's values and copy count to the control. Returns 0 or the control's code.
        ''' The field names are those of Label\JANLABEL.mllay.
        ''' </summary>
        Public Function SetItemData(ByVal udtItem As Item) As Integer
            Dim intRet As Integer
            Dim strNames() As String = {"JAN", "NM", "HINBAN", "COLOR", "TEIKA", "CM1", "TOKUBAIKA", "CM2"}
            Dim strValues() As String = {udtItem.lngJAN.ToString("0000000000000"), udtItem.strNM, udtItem.strHINBAN, udtItem.strCOLOR_NM,
                udtItem.decTEIKA.ToString("#,##0"), udtItem.strCM1, udtItem.strMAKER_NM, udtItem.strCM2}
            ' Blank values, such as the sale price of an item without one, are not handed over.
            For i As Integer = 0 To strNames.Length - 1
                If "" & strValues(i) <> "" Then
                    intRet = mobjMLme.SetField(strNames(i), strValues(i))
                    If intRet <> 0 Then
                        Return intRet
                    End If
                End If
            Next
            mobjMLme.Copies = udtItem.intMAISUU
            Return 0
        End Function

    End Class

End Class
