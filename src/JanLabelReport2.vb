Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' Each record is one fixed-height label, filled three across and then down.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class JanLabelReport2
    Inherits GrapeCity.ActiveReports.SectionReport

    ''SATOのラベル
    Dim mintI As Integer = 0            ''作成したOrder分のインデックス

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Both page header and footer are set to zero height, so each page holds only Detail bands:
    ''' fixed 1.574803-inch labels that cannot grow and are kept whole.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Detail runs three columns across then down; PrintWidth 7.480315 / 3 gives about 2.49 inches
    ''' per column, which the 2.480315-inch border lines fit inside.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(JanLabelReport2))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtHINBAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Barcode = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.txtJAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtJAN_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKISETU_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt特売価 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtColor = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLot = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtHINBAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJAN_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKISETU_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt特売価, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnCount = 3
        Me.Detail.ColumnDirection = GrapeCity.ActiveReports.SectionReportModel.ColumnDirection.AcrossDown
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtHINBAN, Me.Barcode, Me.txtJAN, Me.txtJAN_NM, Me.txtKISETU_NM, Me.txt特売価, Me.Line1, Me.Line2, Me.txtColor, Me.TextBox1, Me.txtLot, Me.TextBox2, Me.Line3, Me.Line4, Me.Line5, Me.Line7, Me.Line8, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.Detail.Height = 1.574803!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txtHINBAN
        '
        Me.txtHINBAN.CanGrow = False
        Me.txtHINBAN.DataField = "HINBAN"
        Me.txtHINBAN.Height = 0.1259843!
        Me.txtHINBAN.Left = 0.07874016!
        Me.txtHINBAN.Name = "txtHINBAN"
        Me.txtHINBAN.Style = "font-family: ＭＳ ゴシック; font-size: 9pt"
        Me.txtHINBAN.Text = "123456789A12345"
        Me.txtHINBAN.Top = 0.07874016!
        Me.txtHINBAN.Width = 1.141732!
        '
        'Barcode
        '
        Me.Barcode.DataField = "BAR"
        Me.Barcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode.Height = 0.3149606!
        Me.Barcode.Left = 1.377953!
        Me.Barcode.Name = "Barcode"
        Me.Barcode.QuietZoneBottom = 0.0!
        Me.Barcode.QuietZoneLeft = 0.0!
        Me.Barcode.QuietZoneRight = 0.0!
        Me.Barcode.QuietZoneTop = 0.0!
        Me.Barcode.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.EAN_13
        Me.Barcode.Tag = ""
        Me.Barcode.Text = "17"
        Me.Barcode.Top = 1.082678!
        Me.Barcode.Width = 0.9842521!
        Me.Barcode.QRCode.Encoding = System.Text.Encoding.GetEncoding(932)
        '
        'txtJAN
        '
        Me.txtJAN.CanGrow = False
        Me.txtJAN.DataField = "JAN"
        Me.txtJAN.Height = 0.1181103!
        Me.txtJAN.Left = 1.535433!
        Me.txtJAN.Name = "txtJAN"
        Me.txtJAN.Style = "font-family: ＭＳ ゴシック; font-size: 6.75pt"
        Me.txtJAN.Text = "1234567890123"
        Me.txtJAN.Top = 1.397638!
        Me.txtJAN.Width = 0.7874014!
        '
        'txtJAN_NM
        '
        Me.txtJAN_NM.CanGrow = False
        Me.txtJAN_NM.DataField = "JAN_NM"
        Me.txtJAN_NM.Height = 0.1574804!
        Me.txtJAN_NM.Left = 0.07874016!
        Me.txtJAN_NM.Name = "txtJAN_NM"
        Me.txtJAN_NM.Style = "font-family: MS UI Gothic; font-size: 9pt"
        Me.txtJAN_NM.Text = "生花用ブーケホルダー（太傾き）"
        Me.txtJAN_NM.Top = 0.3149607!
        Me.txtJAN_NM.Width = 2.362205!
        '
        'txtKISETU_NM
        '
        Me.txtKISETU_NM.CanGrow = False
        Me.txtKISETU_NM.DataField = "KISETU_NM"
        Me.txtKISETU_NM.Height = 0.1771654!
        Me.txtKISETU_NM.Left = 0.6692914!
        Me.txtKISETU_NM.Name = "txtKISETU_NM"
        Me.txtKISETU_NM.OutputFormat = resources.GetString("txtKISETU_NM.OutputFormat")
        Me.txtKISETU_NM.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; font-weight: bold; text-align: right; vertica" &
    "l-align: bottom"
        Me.txtKISETU_NM.Text = "オープン"
        Me.txtKISETU_NM.Top = 0.5708662!
        Me.txtKISETU_NM.Width = 0.984252!
        '
        'txt特売価
        '
        Me.txt特売価.CanGrow = False
        Me.txt特売価.DataField = "MAKER_NM"
        Me.txt特売価.Height = 0.2165355!
        Me.txt特売価.Left = 0.7874016!
        Me.txt特売価.Name = "txt特売価"
        Me.txt特売価.OutputFormat = resources.GetString("txt特売価.OutputFormat")
        Me.txt特売価.Style = "font-family: ＭＳ ゴシック; font-size: 12pt; font-weight: bold; text-align: right; vertica" &
    "l-align: bottom"
        Me.txt特売価.Text = "1,234"
        Me.txt特売価.Top = 0.7874017!
        Me.txt特売価.Width = 0.8661422!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineColor = System.Drawing.Color.DeepPink
        Me.Line1.LineWeight = 4.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 2.480315!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 2.480315!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.0!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line2.LineWeight = 4.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 1.535433!
        Me.Line2.Width = 2.480315!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 2.480315!
        Me.Line2.Y1 = 1.535433!
        Me.Line2.Y2 = 1.535433!
        '
        'txtColor
        '
        Me.txtColor.CanGrow = False
        Me.txtColor.DataField = "COLOR"
        Me.txtColor.Height = 0.1259843!
        Me.txtColor.Left = 1.259843!
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Style = "font-family: ＭＳ ゴシック; font-size: 9pt"
        Me.txtColor.Text = "123456789A12345"
        Me.txtColor.Top = 0.07874016!
        Me.txtColor.Width = 1.141732!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.1574804!
        Me.TextBox1.Left = 0.1968504!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; font-weight: bold"
        Me.TextBox1.Text = "定価"
        Me.TextBox1.Top = 0.5708662!
        Me.TextBox1.Width = 0.354331!
        '
        'txtLot
        '
        Me.txtLot.CanGrow = False
        Me.txtLot.DataField = "LOT"
        Me.txtLot.Height = 0.1574803!
        Me.txtLot.Left = 0.1181102!
        Me.txtLot.Name = "txtLot"
        Me.txtLot.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; font-weight: bold"
        Me.txtLot.Text = "ロット　30"
        Me.txtLot.Top = 1.082677!
        Me.txtLot.Width = 1.141732!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Height = 0.1574803!
        Me.TextBox2.Left = 0.1181102!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; font-weight: bold"
        Me.TextBox2.Text = "Ｍ"
        Me.TextBox2.Top = 1.338583!
        Me.TextBox2.Width = 0.3543307!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.07874016!
        Me.Line3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.2362205!
        Me.Line3.Width = 2.322835!
        Me.Line3.X1 = 0.07874016!
        Me.Line3.X2 = 2.401575!
        Me.Line3.Y1 = 0.2362205!
        Me.Line3.Y2 = 0.2362205!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.07874016!
        Me.Line4.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.492126!
        Me.Line4.Width = 2.322835!
        Me.Line4.X1 = 0.07874016!
        Me.Line4.X2 = 2.401575!
        Me.Line4.Y1 = 0.492126!
        Me.Line4.Y2 = 0.492126!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.07874016!
        Me.Line5.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.7480315!
        Me.Line5.Width = 2.322835!
        Me.Line5.X1 = 0.07874016!
        Me.Line5.X2 = 2.401575!
        Me.Line5.Y1 = 0.7480315!
        Me.Line5.Y2 = 0.7480315!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.07874016!
        Me.Line7.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.003937!
        Me.Line7.Width = 2.322835!
        Me.Line7.X1 = 0.07874016!
        Me.Line7.X2 = 2.401575!
        Me.Line7.Y1 = 1.003937!
        Me.Line7.Y2 = 1.003937!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.07874016!
        Me.Line8.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 1.279528!
        Me.Line8.Width = 1.141732!
        Me.Line8.X1 = 0.07874016!
        Me.Line8.X2 = 1.220472!
        Me.Line8.Y1 = 1.279528!
        Me.Line8.Y2 = 1.279528!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Height = 0.1574803!
        Me.TextBox3.Left = 1.732284!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; font-weight: bold"
        Me.TextBox3.Text = "円（税抜）"
        Me.TextBox3.Top = 0.5708662!
        Me.TextBox3.Width = 0.6299212!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Height = 0.1574803!
        Me.TextBox4.Left = 0.1968504!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Red; font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; font-weight: bold"
        Me.TextBox4.Text = "割引価格"
        Me.TextBox4.Top = 0.8267717!
        Me.TextBox4.Width = 0.5905513!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Height = 0.1574803!
        Me.TextBox5.Left = 1.732284!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Red; font-family: ＭＳ Ｐゴシック; font-size: 9.75pt; font-weight: bold"
        Me.TextBox5.Text = "円（税抜）"
        Me.TextBox5.Top = 0.8267717!
        Me.TextBox5.Width = 0.6299212!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'JanLabelReport2
        '
        Me.MasterReport = False
        Me.PageSettings.Collate = GrapeCity.ActiveReports.PageSettings.PrinterCollate.Collated
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Duplex = System.Drawing.Printing.Duplex.Simplex
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.3346457!
        Me.PageSettings.Margins.Right = 0.3937007!
        Me.PageSettings.Margins.Top = 0.1574803!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.480315!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; color: " &
            "Black; font-family: ""ＭＳ ゴシック""; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; font-family: ""MS UI Gothic""; ddo-char-set: 128", "He" &
            "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; font-style: inherit; font-family: ""MS UI Gothic""; ddo" &
            "-char-set: 128", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128", "Heading3", "Normal"))
        CType(Me.txtHINBAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJAN_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKISETU_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt特売価, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Filled from the HINBAN field, top-left of the label; txtColor sits beside it on the same
    ''' row.
    ''' </summary>
    Private WithEvents txtHINBAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Draws the BAR field as EAN-13 with all quiet zones at zero, so the bars start at the
    ''' control's edges.
    ''' </summary>
    Private WithEvents Barcode As GrapeCity.ActiveReports.SectionReportModel.Barcode
    Private WithEvents txtJAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtJAN_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKISETU_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt特売価 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txtColor As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' TextBox1 to TextBox5 have no DataField and print the same fixed captions on every label.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLot As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line3 to Line8 are thin rules that split the label into rows; Line1 and Line2 are the thick
    ''' top and bottom borders.
    ''' </summary>
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' This runs before FetchData. It registers the fields that FetchData fills and the controls
    ''' bind by DataField. It also restarts the item index so every run prints from the first item.
    ''' </summary>
    Private Sub JanLabelReport2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Both values are held in centimetres until CmToInch converts them into margins.
        Dim sng補正値_Y As Single       ''Y座標印字補正値        '[%aa]
        Dim sng補正値_X As Single       ''X座標印字補正値        '[%aa]

        With Me
            ''フィールド設定
            .Fields.Add("HINBAN")               ''品番
            .Fields.Add("JAN_NM")               ''商品名
            ' This field is bound to txt特売価, so the price line prints strMAKER_NM.
            .Fields.Add("MAKER_NM")             ''メーカー名
            .Fields.Add("BAR")                  ''バーコード（１３ｹﾀ）
            .Fields.Add("JAN")                  ''バーコード
            .Fields.Add("TEIKA")                ''定価
            .Fields.Add("KISETU_NM")            ''傾斜
            .Fields.Add("COLOR")                ''色
            .Fields.Add("LOT")                  ''ロット
        End With

        ' The stored offset is in millimetres and /10 turns it into centimetres on top of the
        ' base. For example, an offset of 2 gives 0.9 + 0.2 = 1.1 cm before CmToInch.
        sng補正値_Y = 0.9F + (gsng補正値_Y / 10)   ''範囲は９．０ｍｍ～１０．８ｍｍ（０．２ｍｍステップ）
        ' For example, an X offset of 6 gives 0.8 + 0.6 = 1.4 cm.
        sng補正値_X = 0.8F + (gsng補正値_X / 10)   ''範囲は０．８ｍｍ～　２．０ｍｍ（０．２ｍｍステップ）

        ' Offsets below -9 (Y) or -8 (X) would give a negative margin, so they are held at 0.
        If sng補正値_Y < 0 Then sng補正値_Y = 0
        ' Only the lower bound is held; a large positive offset passes through unchanged.
        If sng補正値_X < 0 Then sng補正値_X = 0

        ''マージン設定()
        MyBase.PageSettings.Margins.Top = MyBase.CmToInch(sng補正値_Y)      ''上        
        ' These margins replace the ones set in the designer each time data is initialised.
        MyBase.PageSettings.Margins.Left = MyBase.CmToInch(sng補正値_X)     ''左（PCMでは、この設定は-0.4986)

        ''SATOのラベル
        mintI = 0

    End Sub


    ''' <summary>
    ''' Runs once per label and fills the fields registered in DataInitialize from glstItem at
    ''' position mintI. With four items, fetches use indices 0 to 3, and the fifth fetch finds 4
    ''' &gt; 3 and ends the report.
    ''' </summary>
    Private Sub JanLabelReport2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim typItem As clsLabelTag.typeSATO.Item    ''ラベル情報レイアウト

        ' An empty list ends the report on the first fetch, so no labels print.
        If mintI > glstItem.Count - 1 Then         ''SATOが呼び出したorder分のデータがすべて設定されたか
            ' Setting EOF stops further fetches, so the Detail band is not printed again for a
            ' record that does not exist.
            eArgs.EOF = True
            Exit Sub
        End If

        ' The check above guarantees mintI is within the list here, because the index only grows
        ' from 0 by one per fetch.
        typItem = glstItem.Item(mintI)

        ' Each value goes into the field whose name a control's DataField uses, so a renamed field
        ' here must match both the Fields.Add call and the control.
        Me.Fields("HINBAN").Value = typItem.strHINBAN
        Me.Fields("JAN_NM").Value = typItem.strNM
        Me.Fields("MAKER_NM").Value = typItem.strMAKER_NM
        ' EAN_13 needs 13 digits, so the number is zero-padded. For example, 123456789012 becomes
        ' "0123456789012". The JAN text field gets the raw number without padding.
        Me.Fields("BAR").Value = typItem.lngJAN.ToString.PadLeft(13, "0")
        Me.Fields("JAN").Value = typItem.lngJAN
        Me.Fields("KISETU_NM").Value = typItem.strKISETU_NM
        Me.Fields("COLOR").Value = typItem.strCOLOR_NM
        ' The LOT field, shown by txtLot, takes strSIZE_NM.
        Me.Fields("LOT").Value = typItem.strSIZE_NM

        ' The index is advanced only after the fields are filled, so the next fetch reads the next
        ' item and the EOF check sees the new count.
        mintI = mintI + 1       ''作成したOrder分のインデックス
        ' Leaving EOF False tells the report this fetch produced a record to print.
        eArgs.EOF = False       ''すべてのレコードを表示していないときは FetchEventArgs を False に設定します。

    End Sub

End Class
