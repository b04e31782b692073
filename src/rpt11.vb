''' <summary>
''' A4 tag sheet for print type 14: two labels across, then down.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class rpt11
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' This is the index of the next glstItem entry that FetchData hands out. DataInitialize sets
    ''' it back to 0, so a rerun starts again at the first label.
    ''' </summary>
    Dim mintI As Integer = 0            ''作成したOrder分のインデックス

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents txtJAN_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtHINBAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtColor As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLot As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKISETU_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt特売価 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Barcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtJAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtJAN_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtJAN_NM", .DataField = "JAN_NM", .Left = 0.07874016!, .Top = 0.07874016!, .Width = 3.543307!, .Height = 0.1968504!, .Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: bold"}
        Me.txtHINBAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtHINBAN", .DataField = "HINBAN", .Left = 0.07874016!, .Top = 0.3149606!, .Width = 1.574803!, .Height = 0.1574803!, .Style = "font-family: ＭＳ ゴシック; font-size: 9pt"}
        Me.txtColor = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtColor", .DataField = "COLOR", .Left = 1.771654!, .Top = 0.3149606!, .Width = 1.850394!, .Height = 0.1574803!, .Style = "font-family: ＭＳ ゴシック; font-size: 9pt"}
        Me.txtLot = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtLot", .DataField = "LOT", .Left = 0.07874016!, .Top = 0.5118110!, .Width = 1.574803!, .Height = 0.1574803!, .Style = "font-family: ＭＳ ゴシック; font-size: 9pt"}
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "TextBox1", .Text = "定価", .Left = 0.07874016!, .Top = 0.7086614!, .Width = 0.4330709!, .Height = 0.2362205!, .Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: bold; vertical-align: bottom"}
        Me.txtKISETU_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtKISETU_NM", .DataField = "KISETU_NM", .Left = 0.5511811!, .Top = 0.7086614!, .Width = 0.9842520!, .Height = 0.2362205!, .Style = "font-family: ＭＳ ゴシック; font-size: 12pt; font-weight: bold; text-align: right; vertical-align: bottom"}
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "TextBox2", .Text = "円", .Left = 1.574803!, .Top = 0.7086614!, .Width = 0.2755906!, .Height = 0.2362205!, .Style = "font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: bold; vertical-align: bottom"}
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "TextBox3", .Text = "特価", .Left = 0.07874016!, .Top = 0.9842520!, .Width = 0.4330709!, .Height = 0.2362205!, .Style = "color: Red; font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: bold; vertical-align: bottom"}
        Me.txt特売価 = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txt特売価", .DataField = "MAKER_NM", .Left = 0.5511811!, .Top = 0.9842520!, .Width = 0.9842520!, .Height = 0.2362205!, .Style = "color: Red; font-family: ＭＳ ゴシック; font-size: 12pt; font-weight: bold; text-align: right; vertical-align: bottom"}
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "TextBox4", .Text = "円", .Left = 1.574803!, .Top = 0.9842520!, .Width = 0.2755906!, .Height = 0.2362205!, .Style = "color: Red; font-family: ＭＳ ゴシック; font-size: 10pt; font-weight: bold; vertical-align: bottom"}
        Me.Barcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode() With {.Name = "Barcode", .DataField = "BAR", .Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.EAN_13, .Font = New System.Drawing.Font("Courier New", 8.0!), .Left = 2.047244!, .Top = 0.5511811!, .Width = 1.496063!, .Height = 0.4724409!}
        Me.txtJAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtJAN", .DataField = "JAN", .Left = 2.047244!, .Top = 1.062992!, .Width = 1.496063!, .Height = 0.1574803!, .Style = "font-family: ＭＳ ゴシック; font-size: 8pt; text-align: center"}
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line() With {.Name = "Line1", .LineColor = System.Drawing.Color.Gray, .LineWeight = 1.0!, .Left = 0.07874016!, .Top = 1.299213!, .Width = 3.543307!, .X1 = 0.07874016!, .X2 = 3.622047!, .Y1 = 1.299213!, .Y2 = 1.299213!}
        '
        'Detail
        '
        Me.Detail.ColumnCount = 2
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtJAN_NM, Me.txtHINBAN, Me.txtColor, Me.txtLot, Me.TextBox1, Me.txtKISETU_NM, Me.TextBox2, Me.TextBox3, Me.txt特売価, Me.TextBox4, Me.Barcode, Me.txtJAN, Me.Line1})
        Me.Detail.Height = 1.377953!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'rpt11
        '
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.3149606!
        Me.PageSettings.Margins.Right = 0.3937007!
        Me.PageSettings.Margins.Top = 0.3543307!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.480315!
        Me.Sections.Add(Me.Detail)
    End Sub

    ''' <summary>
    ''' Declares the unbound fields that FetchData fills. It also replaces the designer's top and
    ''' left margins with values taken from the print offsets.
    ''' </summary>
    Private Sub rpt11_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        Dim sng補正値_Y As Single       ''Y座標印字補正値
        Dim sng補正値_X As Single       ''X座標印字補正値

        With Me
            ''フィールド設定
            .Fields.Add("HINBAN")               ''品番
            .Fields.Add("JAN_NM")               ''商品名
            .Fields.Add("MAKER_NM")             ''特価
            .Fields.Add("BAR")                  ''バーコード（１３ｹﾀ）
            .Fields.Add("JAN")                  ''バーコードの下の数字
            .Fields.Add("KISETU_NM")            ''定価
            .Fields.Add("COLOR")                ''色
            .Fields.Add("LOT")                  ''ロット
        End With

        ' Same rule as JanLabelReport2: base 0.9 cm (top) / 0.8 cm (left) plus offset/10, never below 0.
        sng補正値_Y = 0.9F + (gsng補正値_Y / 10)
        ' An X offset of 3 mm gives 0.8 + 0.3 = 1.1 cm. An offset of -10 mm gives -0.2, which the
        ' next lines raise to 0.
        sng補正値_X = 0.8F + (gsng補正値_X / 10)
        If sng補正値_Y < 0 Then sng補正値_Y = 0
        If sng補正値_X < 0 Then sng補正値_X = 0

        ''マージン設定
        Me.PageSettings.Margins.Top = Me.CmToInch(sng補正値_Y)
        ' Margins are in inches, so the centimetre values are converted here.
        Me.PageSettings.Margins.Left = Me.CmToInch(sng補正値_X)

        mintI = 0

    End Sub

    ''' <summary>
    ''' Runs once per label. EOF True ends the report, so an empty glstItem prints no labels. The
    ''' two columns fill across and then down, so entries 0 and 1 share the first row.
    ''' </summary>
    Private Sub rpt11_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim typItem As clsLabelTag.typeSATO.Item    ''ラベル情報レイアウト

        If mintI > glstItem.Count - 1 Then
            eArgs.EOF = True
            Exit Sub
        End If

        typItem = glstItem.Item(mintI)

        Me.Fields("HINBAN").Value = typItem.strHINBAN
        Me.Fields("JAN_NM").Value = typItem.strNM
        Me.Fields("MAKER_NM").Value = typItem.strMAKER_NM
        ' The EAN-13 barcode needs 13 digits: the 8-digit JAN 49012349 becomes 0000049012349. The
        ' JAN field below gets the bare number, so its leading zeros are not shown.
        Me.Fields("BAR").Value = typItem.lngJAN.ToString.PadLeft(13, "0")
        Me.Fields("JAN").Value = typItem.lngJAN
        Me.Fields("KISETU_NM").Value = typItem.strKISETU_NM
        Me.Fields("COLOR").Value = typItem.strCOLOR_NM
        ' The LOT box shows strSIZE_NM.
        Me.Fields("LOT").Value = typItem.strSIZE_NM

        mintI = mintI + 1
        eArgs.EOF = False

    End Sub

End Class
