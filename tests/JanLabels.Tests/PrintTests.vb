Imports GrapeCity.ActiveReports

''' <summary>
''' Checks label printing through the printer-control stub, which appends one line per copy to a
''' .txt beside the layout file, and A4 printing through the report handed to the preview.
''' </summary>
Public Class PrintTests

    <Fact>
    Public Sub LabelPrintWritesEachRowItsCountLeavingDeletedRowsAndTestPrintOneLabel()
        OnUi(Sub()
            Dim frm As frmH0562QF = OpenWith({"4901234567894", "2", ""}, {"4912345678904", "3", ""}, {"4912345678904", "1", "120"})
            ' Row 1's three copies are marked deleted, leaving 2 + 1 = 3 printed lines.
            frm.mrsMEISAI(1, "chkDelete").Value = True
            Press(frm, Keys.F12)
            Assert.Equal({"印刷処理を終了しました。"}, Messages)
            Dim strLines As String() = Printed()
            Assert.Equal(3, strLines.Length)
            Assert.All(strLines.Take(2), Sub(s) Assert.StartsWith("JAN=4901234567894 | NM=ボールペン 黒", s))
            ' The sale price is padded to eight characters: five spaces and "120".
            Assert.Contains("CM1=特価 | TOKUBAIKA=     120 | CM2=円", strLines(2))
            ' Removing the output file lets Printed count only the test print.
            File.Delete(Directory.GetFiles(Path.Combine(Dir, "Label"), "*.txt").Single())
            Press(frm, Keys.F9)
            Assert.Equal(1, Printed().Length)
        End Sub)
    End Sub

    <Fact>
    Public Sub LabelPrintStopsAtFirstFailedOutputAndAtF3()
        OnUi(Sub()
            Dim frm As frmH0562QF = OpenWith({"4901234567894", "2", ""}, {"4912345678904", "1", "120"}, {"4912345678904", "1", ""})
            ' This layout lacks the sale-price fields, so the stub's Output returns 4 for the row
            ' with a sale price; only the first row's two copies reach the file, and the third row
            ' is never printed.
            File.WriteAllLines(Path.Combine(Dir, "Label", "JANLABEL.mllay"), {"JAN", "NM", "HINBAN", "COLOR", "TEIKA"})
            Press(frm, Keys.F12)
            Assert.Equal(2, Printed().Length)
            Assert.Equal({"ラベルの印刷に失敗しました。 ｴﾗｰｺｰﾄﾞ = 4", "印刷処理を終了しました。"}, Messages)
            ' Restores the shipped layout so the next print can succeed.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Label", "JANLABEL.mllay"), Path.Combine(Dir, "Label", "JANLABEL.mllay"), True)
            File.Delete(Directory.GetFiles(Path.Combine(Dir, "Label"), "*.txt").Single())
            ' The F3 press is posted, so it runs from the message loop while the F12 print is
            ' pumping; the test expects two lines and an emptied grid.
            frm.BeginInvoke(New Action(Sub() Press(frm, Keys.F3)))
            Press(frm, Keys.F12)
            Assert.Equal(2, Printed().Length)
            Assert.Equal(0, frm.mrsMEISAI.RowCount)
        End Sub)
    End Sub

    <Fact>
    Public Sub A4PrintMakesOneLabelPerCopyForEachPrintType()
        OnUi(Sub()
            Dim frm As frmH0562QF = OpenWith({"4901234567894", "2", "120"}, {"4912345678904", "1", ""})
            For i As Integer = 0 To 2
                frm.cboData.SelectedIndex = i
                Dim objReport As SectionReport = Preview(frm)
                Dim lstItems = objReport.Pages.SelectMany(Function(p) p.Items).ToList()
                ' Three copies in all, 2 + 1, each with a barcode.
                Assert.Equal(3, lstItems.Where(Function(it) TypeOf it.Control Is SectionReportModel.Barcode).Count())
                ' Only the notebook is seeded with 'OPEN', and it has one copy.
                Assert.Equal(1, lstItems.Where(Function(it) it.Text = "オープン").Count())
                ' The pen's sale price of 120 shows once on each of its two copies.
                Assert.Equal(2, lstItems.Where(Function(it) it.Text = "120").Count())
            Next
            ' With every count at 0, F6 refuses with a message.
            For i As Integer = 0 To 1
                frm.mrsMEISAI(i, "MAISUU").Value = 0
            Next
            Press(frm, Keys.F6)
            Assert.Equal({"印刷枚数の指定がありません"}, Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub PrintPositionIsSavedRoundedAndMovesTheReportMargins()
        OnUi(Sub()
            Dim frm As frmH0562QF = OpenWith({"4901234567894", "1", ""})
            Dialogs.Enqueue(Sub(f)
                                Dim dlg As frmSelectPrint = CType(f, frmSelectPrint)
                                ' The dialog's values are saved to one decimal: 2.04 as 2.0 and
                                ' -1.46 as -1.5.
                                dlg.txt_Y.Text = "2.04"
                                dlg.txt_X.Text = "-1.46"
                                dlg.SaveButton.PerformClick()
                            End Sub)
            Press(frm, Keys.F7)
            Dim strXml As String = File.ReadAllText(Path.Combine(Dir, "Ini", "H0562QF_印字補正.xml"))
            Assert.Contains("<Xml補正値_Y>2.0</Xml補正値_Y>", strXml)
            Assert.Contains("<Xml補正値_X>-1.5</Xml補正値_X>", strXml)
            Dim objReport As SectionReport = Preview(frm)
            ' The expected margins are a base plus the saved value divided by 10, in inches: Y 2.0
            ' gives (0.9 + 0.2) / 2.54 ≈ 0.433, and X -1.5 gives (0.8 - 0.15) / 2.54 ≈ 0.256,
            ' compared to 3 decimals.
            Assert.Equal((0.9 + 0.2) / 2.54, objReport.PageSettings.Margins.Top, 3)
            Assert.Equal((0.8 - 0.15) / 2.54, objReport.PageSettings.Margins.Left, 3)
        End Sub)
    End Sub

    <Fact>
    Public Sub ReportMarginsStayAtZeroForLargeNegativeOffsets()
        ' Runs without OnUi and sets the globals directly; an offset of -20 exceeds the bases seen
        ' above, yet all three reports must keep their margins at 0.
        gsng補正値_X = -20
        gsng補正値_Y = -20
        glstItem.Clear()
        For Each objReport As SectionReport In {New JanLabelReport, New JanLabelReport2, New rpt11}
            objReport.Run()
            Assert.Equal({0.0F, 0.0F}, {objReport.PageSettings.Margins.Top, objReport.PageSettings.Margins.Left})
        Next
    End Sub

    <Fact>
    Public Sub LayoutEditorRunsOrIsReportedMissing()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            ' F4 launches LKanri.exe from the Label folder and shows no message; once that file is
            ' deleted, F4 reports it missing.
            Press(frm, Keys.F4)
            Assert.Equal(New String() {}, Messages)
            File.Delete(Path.Combine(Dir, "Label", "LKanri.exe"))
            Press(frm, Keys.F4)
            Assert.Equal({"アプリケーション LKanri.exe がありません"}, Messages)
        End Sub)
    End Sub

    ''' <summary>
    ''' Opens the screen and enters rows of JAN, count and sale price (blank for none).
    ''' </summary>
    Private Function OpenWith(ByVal ParamArray strRows()() As String) As frmH0562QF
        Dim frm As frmH0562QF = Open()
        ' Return on the store field moves the focus on before any cell is typed.
        Press(frm.txtTenpo, Keys.Return)
        For i As Integer = 0 To strRows.Length - 1
            TypeCell(frm, i, "JAN", strRows(i)(0))
            TypeCell(frm, i, "MAISUU", strRows(i)(1))
            ' A blank third field leaves the sale price untouched.
            If strRows(i)(2) <> "" Then TypeCell(frm, i, "TOKUBAIKA", strRows(i)(2))
        Next
        Return frm
    End Function

    Private Function Printed() As String()
        ' Single expects exactly one printer output file in the Label folder.
        Return File.ReadAllLines(Directory.GetFiles(Path.Combine(Dir, "Label"), "*.txt").Single())
    End Function

    ''' <summary>
    ''' F6, and the report that the preview was given, once the preview has run it.
    ''' </summary>
    Private Function Preview(ByVal frm As frmH0562QF) As SectionReport
        Dim objReport As SectionReport = Nothing
        Dialogs.Enqueue(Sub(f)
                            ' The report is read from the preview's private mobjReport field
                            ' before the handler closes the preview.
                            objReport = CType(f.GetType().GetField("mobjReport", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), SectionReport)
                            f.Close()
                        End Sub)
        Press(frm, Keys.F6)
        Return objReport
    End Function

End Class
