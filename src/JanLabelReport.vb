''' <summary>
''' Feeds a section report of JAN labels, one record per entry of glstItem. DataInitialize declares
''' the fields, sets the top and left margins from the offsets in modH0562QF and resets the cursor
''' mintI; FetchData then copies the item at mintI into the fields and advances until the list is
''' exhausted.
''' </summary>
Public Class JanLabelReport

    ''' <summary>
    ''' Index of the next glstItem entry to print, reset in DataInitialize so every run starts from
    ''' the first item.
    ''' </summary>
    Dim mintI As Integer = 0

    Private Sub JanLabelReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Fields.Add("HINBAN")        '品番(掲載図書哲番)
        Fields.Add("JAN_NM")        '商品名
        Fields.Add("MAKER_NM")       '売価
        Fields.Add("BAR")           'バーコード
        Fields.Add("JAN")
        Fields.Add("TEIKA")
        Fields.Add("KISETU_NM")           '季節
        Fields.Add("COLOR")
        Fields.Add("LOT")

        Dim sng補正値_Y As Single
        Dim sng補正値_X As Single

        ' Offsets are tenths of a cm added to a 0.9 cm base, so an offset of 3 gives 1.2 cm.
        sng補正値_Y = 0.9F + modH0562QF.gsng補正値_Y / 10
        sng補正値_X = 0.9F + modH0562QF.gsng補正値_X / 10

        If sng補正値_Y < 0 Then sng補正値_Y = 0
        If sng補正値_X < 0 Then sng補正値_X = 0

        Me.PageSettings.Margins.Top = CmToInch(sng補正値_Y)
        Me.PageSettings.Margins.Left = CmToInch(sng補正値_X)

        mintI = 0
    End Sub

    Private Sub JanLabelReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Dim typItem As clsLabelTag.typeSATO.Item

        ' With an empty list, the first fetch ends the report at once.
        If mintI > glstItem.Count - 1 Then
            eArgs.EOF = True
            Exit Sub
        End If

        typItem = glstItem.Item(mintI)
        Fields.Item("HINBAN").Value = typItem.strHINBAN                                     '品番
        Fields.Item("JAN_NM").Value = typItem.strNM                                         '商品名
        Fields.Item("MAKER_NM").Value = typItem.strMAKER_NM                                 '売価
        ' Padding to 13 digits turns 4901234567 into 0004901234567, a full-length JAN for the
        ' barcode.
        Fields.Item("BAR").Value = typItem.lngJAN.ToString.PadLeft(13, "0"c)                'バーコード
        Fields.Item("JAN").Value = typItem.lngJAN                                           'バーコードの下の数字
        Fields.Item("KISETU_NM").Value = typItem.strKISETU_NM         '定価
        Fields.Item("COLOR").Value = typItem.strCOLOR_NM

        Fields.Item("LOT").Value = typItem.strSIZE_NM

        mintI = mintI + 1

        ' Clearing EOF makes the report ask for another record.
        eArgs.EOF = False
    End Sub
End Class
