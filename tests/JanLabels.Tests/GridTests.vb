''' <summary>
''' Drives the main screen's store field and detail grid, checking names looked up from the seeded
''' database, the two pickers and the handheld-file import. Each body runs through OnUi, so any
''' forms, queued answers and recorded messages a test leaves behind are cleared before the next
''' test. A picker is answered by a handler queued in Dialogs before the key that opens it, and
''' message texts are read back from Messages. The tests expect the grid to keep one blank row after
''' the filled ones.
''' </summary>
Public Class GridTests

    <Fact>
    Public Sub StoreCodeOrPickerShowsItsNameAndUnknownClearsIt()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            ' Store 2 is seeded as 駅前店 and 9 is not seeded, so the second case expects the name
            ' label to be emptied; moving the focus away is what triggers the lookup.
            For Each strCase As String() In {New String() {"2", "駅前店"}, New String() {"9", ""}}
                frm.ActiveControl = frm.txtTenpo
                frm.txtTenpo.Text = strCase(0)
                frm.ActiveControl = frm.cboData
                Pump(Nothing, 200)
                Assert.Equal(strCase(1), frm.lblTenpoNM.Text)
            Next
            Dim lngListed As Long() = Nothing
            ' The handler records the codes the store picker lists, then picks code 2.
            Dialogs.Enqueue(Sub(f)
                                lngListed = Listed(CType(f, frmMs_Get))
                                Choose(CType(f, frmMs_Get), 2)
                            End Sub)
            frm.txtTenpo.Text = "1"
            Press(frm.txtTenpo, Keys.Home)
            ' Only stores 1 and 2 are seeded, so the list holds exactly these two.
            Assert.Equal({1L, 2L}, lngListed)
            Assert.Equal({"2", "駅前店"}, {frm.txtTenpo.Text, frm.lblTenpoNM.Text})
        End Sub)
    End Sub

    <Fact>
    Public Sub ProductPickerListsMatchingUndeletedAndFillsRow()
        OnUi(Sub()
            Dim lngListed As Long() = Nothing
            ' Both seeded ballpoint pens match the search, but the red one has a non-zero last
            ' column and must not be listed.
            Dialogs.Enqueue(Sub(f)
                                Dim frmPick As frmSYOHN_SELECT.mFrmSYOHN_SELECT = CType(f, frmSYOHN_SELECT.mFrmSYOHN_SELECT)
                                frmPick.txtNM.Text = "ボールペン"
                                frmPick.SearchButton.PerformClick()
                                lngListed = Listed(frmPick)
                                Choose(frmPick, 4901234567894)
                            End Sub)
            Dim frm As frmH0562QF = Open()
            Press(frm.txtTenpo, Keys.Return)
            Press(frm.mrsMEISAI, Keys.Home)
            Assert.Equal({4901234567894L}, lngListed)
            ' One filled row plus the blank row after it.
            Assert.Equal(2, frm.mrsMEISAI.RowCount)
            Assert.Equal({"ボールペン 黒", "BP-100", "ブラック", "150"},
                         {"JAN_NM", "HINBAN", "COLOR", "TEIKA"}.Select(Function(s) frm.mrsMEISAI(0, s).Value.ToString()))
        End Sub)
    End Sub

    <Fact>
    Public Sub RegisteredJanFillsRowAndUnregisteredIsRefused()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            Press(frm.txtTenpo, Keys.Return)
            TypeCell(frm, 0, "JAN", "4901234567894")
            Assert.Equal(2, frm.mrsMEISAI.RowCount)
            Assert.Equal({"ボールペン 黒", "BP-100", "ブラック", "150", "10"},
                         {"JAN_NM", "HINBAN", "COLOR", "TEIKA", "LOT"}.Select(Function(s) frm.mrsMEISAI(0, s).Value.ToString()))
            ' An unregistered JAN gives one message, adds no row and leaves the name cell empty.
            TypeCell(frm, 1, "JAN", "4900000000016")
            Assert.Equal({"商品未登録"}, Messages)
            Assert.Equal(2, frm.mrsMEISAI.RowCount)
            Assert.Equal("", frm.mrsMEISAI(1, "JAN_NM").Value.ToString())
        End Sub)
    End Sub

    <Fact>
    Public Sub HandyFileAddsRowsWithCountsAndKeepsBlankRow()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            ' Before any handheld file exists, F5 only reports that there is none.
            Press(frm, Keys.F5)
            Assert.Equal({"ラベル印刷用のハンディーファイルは在りません"}, Messages)
            Press(frm.txtTenpo, Keys.Return)
            TypeCell(frm, 0, "JAN", "4912345678904")
            WriteHandy("4901234567894", "00003", "4900000000016", "00002")
            ' Yes answers the import confirmation; that box is recorded in Messages too.
            Answers.Enqueue(DialogResult.Yes)
            Press(frm, Keys.F5)
            ' Row 0 was typed, rows 1 and 2 come from the file, and row 3 is the blank row with
            ' JAN 0. The unregistered JAN is still imported, named 商品未登録, and "00003" becomes the
            ' count 3.
            Assert.Equal(4, frm.mrsMEISAI.RowCount)
            Assert.Equal({"ボールペン 黒", "商品未登録", ""}, {1, 2, 3}.Select(Function(i) "" & CStr(frm.mrsMEISAI(i, "JAN_NM").Value)))
            Assert.Equal({3, 2, 0}, {1, 2, 3}.Select(Function(i) CInt(frm.mrsMEISAI(i, "MAISUU").Value)))
            Assert.Equal(0L, CLng(frm.mrsMEISAI(3, "JAN").Value))
            Press(frm, Keys.F3)
            Assert.Equal(0, frm.mrsMEISAI.RowCount)
        End Sub)
    End Sub

    <Fact>
    Public Sub MalformedHandyLineImportsNothing()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            ' The second line has an 8-digit JAN and no count, and the test expects no rows at
            ' all, not just the first line's row. The two messages are the answered confirmation
            ' plus one more box.
            WriteHandy("4901234567894", "00003", "49012345", "")
            Answers.Enqueue(DialogResult.Yes)
            Press(frm, Keys.F5)
            Assert.Equal(0, frm.mrsMEISAI.RowCount)
            Assert.Equal(2, Messages.Count)
        End Sub)
    End Sub

    Private Function Listed(ByVal frm As frmSelectList) As Long()
        Return frm.dgvList.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CLng(row.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' The handheld's fixed-width lines: 17 characters, the JAN, the count.
    ''' </summary>
    Private Sub WriteHandy(ByVal ParamArray strFields() As String)
        ' Open deletes the Handy folder, so it is made again here.
        Directory.CreateDirectory(Path.Combine(Dir, "Handy"))
        Dim strLines As New List(Of String)
        ' Fields come in pairs, JAN then count, one line per pair: the 17-character prefix is 8, 4
        ' and 2 characters, each followed by a space.
        For i As Integer = 0 To strFields.Length - 1 Step 2
            strLines.Add("20261215 0001 01 " & strFields(i) & strFields(i + 1))
        Next
        File.WriteAllLines(Path.Combine(Dir, "Handy", "HtLabel.dat"), strLines)
    End Sub

End Class
