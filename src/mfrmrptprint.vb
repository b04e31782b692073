Public Class mfrmrptprint

    Private mobjReport As GrapeCity.ActiveReports.SectionReport
    Private mintPage As Integer             ''表示中のページ
    Private mintPrintPage As Integer        ''印刷中のページ

    Public Sub New(ByVal objReport As GrapeCity.ActiveReports.SectionReport)

        InitializeComponent()
        mobjReport = objReport

    End Sub

    Private Sub mfrmrptprint_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Pages exist only after Run, so Run must come before the first ShowPage.
        mobjReport.Run()
        mintPage = 0
        ShowPage()

    End Sub

    '******************************************************************************
    'メソッド名：ページ画像作成
    '処 理 内 容：指定ページを指定 dpi の画像に描く
    '******************************************************************************
    Private Function PageImage(ByVal intPage As Integer, ByVal intDpi As Integer) As Bitmap

        ' The paper size is in inches. For A4 (8.267716 by 11.69291) this gives 794 x 1123 pixels
        ' at 96 dpi and 1654 x 2339 at 200 dpi.
        Dim bmpPage As New Bitmap(CInt(mobjReport.PageSettings.PaperWidth * intDpi), CInt(mobjReport.PageSettings.PaperHeight * intDpi))

        bmpPage.SetResolution(intDpi, intDpi)
        Using g As Graphics = Graphics.FromImage(bmpPage)
            g.Clear(Color.White)
            mobjReport.Pages(intPage).Draw(g)
        End Using
        Return bmpPage

    End Function

    Private Sub ShowPage()

        ' The old bitmap is disposed before it is replaced, so paging through the report does not
        ' pile up undisposed images.
        If picPage.Image IsNot Nothing Then picPage.Image.Dispose()
        picPage.Image = PageImage(mintPage, 96)

        lblPage.Text = (mintPage + 1) & " / " & mobjReport.Pages.Count
        PrevButton.Enabled = mintPage > 0
        NextButton.Enabled = mintPage < mobjReport.Pages.Count - 1

    End Sub

    Private Sub PrevButton_Click(sender As Object, e As EventArgs) Handles PrevButton.Click

        mintPage = mintPage - 1
        ShowPage()

    End Sub

    Private Sub NextButton_Click(sender As Object, e As EventArgs) Handles NextButton.Click

        mintPage = mintPage + 1
        ShowPage()

    End Sub

#Region "KeyDown"
    Private Sub mfrmrptprint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F3   '閉じる
                Call CloseButton_Click(sender, e)

            Case Keys.F5   '印刷
                Call PrintButton_Click(sender, e)

        End Select

    End Sub

    '******************************************************************************
    'メソッド名：閉じるボタン押下
    '******************************************************************************
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    '******************************************************************************
    'メソッド名：印刷ボタン押下
    '処 理 内 容：プリンターを選んで全ページを印刷する
    '******************************************************************************
    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click

        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub
#End Region

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint

        mintPrintPage = 0

    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The page goes to the printer as an image: Mono's printer Graphics misplaces text drawn on it.
        Using bmpPage As Bitmap = PageImage(mintPrintPage, 200)
            ' The printer Graphics measures in hundredths of an inch by default, so width times
            ' 100 stretches the 200 dpi bitmap over the whole paper, about 827 x 1169 for A4.
            e.Graphics.DrawImage(bmpPage, 0, 0, mobjReport.PageSettings.PaperWidth * 100, mobjReport.PageSettings.PaperHeight * 100)
        End Using
        mintPrintPage = mintPrintPage + 1
        ' With 3 pages, indexes 0, 1 and 2 print; after the third, the counter is 3, which is not
        ' below 3, so printing stops.
        e.HasMorePages = mintPrintPage < mobjReport.Pages.Count

    End Sub

End Class
