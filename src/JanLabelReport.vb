Public Class JanLabelReport

    Dim mintI As Integer = 0

    Private Sub rpt3_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("HINBAN")        '品番(掲載図書哲番)
        Fields.Add("JAN_NM")        '商品名
        Fields.Add("MAKER_NM")       '売価
        Fields.Add("BAR")           'バーコード
        Fields.Add("JAN")
        Fields.Add("TEIKA")
        Fields.Add("KISETU_NM")           '季節
        Fields.Add("COLOR")
        Fields.Add("LOT")

        Dim t As Single
        Dim l As Single

        ' Offsets are divided by 10 and added to a 0.9 cm base, so a Y correction of 5 gives a 1.4
        ' cm top margin.
        t = 0.9F + modH0562QF.gsng補正値_Y / 10
        l = 0.9F + modH0562QF.gsng補正値_X / 10

        ' Margins never go below zero, whatever the correction.
        If t < 0 Then t = 0
        If l < 0 Then l = 0

        Me.PageSettings.Margins.Top = CmToInch(t)
        Me.PageSettings.Margins.Left = CmToInch(l)

        ' Resets the index so each run starts from the first item.
        mintI = 0
    End Sub

    Private Sub rpt3_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim clsItem As clsLabelTag.typeSATO.Item

        ' EOF once the list is used up; an empty list prints no labels.
        If mintI > glstItem.Count - 1 Then
            eArgs.EOF = True
            Exit Sub
        End If

        clsItem = glstItem.Item(mintI)
        Fields.Item("HINBAN").Value = clsItem.strHINBAN                                     '品番
        Fields.Item("JAN_NM").Value = clsItem.strNM                                         '商品名
        Fields.Item("MAKER_NM").Value = clsItem.strMAKER_NM                                 '売価
        ' The EAN-13 barcode needs 13 digits, so leading zeros lost in the Long are restored.
        Fields.Item("BAR").Value = clsItem.lngJAN.ToString.PadLeft(13, "0"c)                'バーコード
        Fields.Item("JAN").Value = clsItem.lngJAN                                           'バーコードの下の数字
        Fields.Item("KISETU_NM").Value = clsItem.strKISETU_NM         '定価
        Fields.Item("COLOR").Value = clsItem.strCOLOR_NM

        Fields.Item("LOT").Value = clsItem.strSIZE_NM

        mintI = mintI + 1

        eArgs.EOF = False
    End Sub
End Class
