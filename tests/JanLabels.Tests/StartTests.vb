''' <summary>
''' Checks what the main screen shows on opening (store, staff and print types), the staff picker
''' with its password check, how the cut settings set the two cut check boxes, and the JAN check.
''' Settings are changed through SetIni inside Open's callback, so they are written after the fresh
''' copy and before the form loads.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsStoreStaffPrintTypesAndF7()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open()
            Assert.Equal("本店", frm.lblTenpoNM.Text)
            Assert.Equal("山田 太郎", frm.CntHP.mcntHP_NAME(9))
            Assert.Equal({"A4タグ 3列 (小)", "A4タグ 3列 (大)", "A4タグ 2列"}, frm.cboData.Items.Cast(Of String)())
            Assert.True(frm.btn07.Visible)
            Assert.Empty(Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub UnknownStaffOpensPickerAndWrongPasswordIsRefused()
        OnUi(Sub()
            ' Staff 99 is not seeded, so a picker opens and chooses 2. The wrong password 1111 is
            ' refused, and the second pick with 1234, staff 2's seeded value, succeeds.
            Dialogs.Enqueue(Sub(f) Choose(CType(f, frmMs_Get), 2))
            Dialogs.Enqueue(Sub(f) Password(CType(f, frmPassWord), "1111"))
            Dialogs.Enqueue(Sub(f) Choose(CType(f, frmMs_Get), 2))
            Dialogs.Enqueue(Sub(f) Password(CType(f, frmPassWord), "1234"))
            Dim frm As frmH0562QF = Open(Sub() SetIni("初期設定.xml", "Xml担当者", "99"))
            Assert.Equal({"パスワードが違います。担当者入力できません"}, Messages)
            Assert.Equal("佐藤 花子", frm.CntHP.mcntHP_NAME(9))
            Press(frm, Keys.F1)
            Assert.Contains("<Xml担当者>2</Xml担当者>", File.ReadAllText(Path.Combine(Dir, "Ini", "初期設定.xml")))
        End Sub)
    End Sub

    <Fact>
    Public Sub CutSettingsLockTheCheckBoxes()
        OnUi(Sub()
            Dim frm As frmH0562QF = Open(Sub()
                                             SetIni("H0562QF_商品ラベル印刷.xml", "XmlCut_Jan", "1")
                                             SetIni("H0562QF_商品ラベル印刷.xml", "XmlCut_1Mai", "10")
                                         End Sub)
            Assert.Equal({True, False}, {frm.chkOutCut.Checked, frm.chkOutCut.Enabled})
            Assert.Equal({False, True}, {frm.chkCut.Checked, frm.chkCut.Enabled})
            Close(frm)
            ' XmlCut_Jan 1 checks and locks chkOutCut, while 11 unchecks and locks it and checks
            ' chkCut.
            frm = Open(Sub() SetIni("H0562QF_商品ラベル印刷.xml", "XmlCut_Jan", "11"))
            Assert.Equal({False, False}, {frm.chkOutCut.Checked, frm.chkOutCut.Enabled})
            Assert.Equal({True, True}, {frm.chkCut.Checked, frm.chkCut.Enabled})
        End Sub)
    End Sub

    <Fact>
    Public Sub JanCheckTakesEightOrThirteenDigitsWithCheckDigit()
        OnUi(Sub()
            ' For 4901234567894, weighting digits 1, 3, 1… from the left gives 126, so the check
            ' digit is 4; for 45678905, weighting 3, 1, 3… gives 75, so it is 5. Other cases fail
            ' for a changed last digit, 12 digits, a full-width digit or an empty string.
            Assert.True(fncCheckJAN_Tool("4901234567894", True))
            Assert.True(fncCheckJAN_Tool("45678905", True))
            Assert.False(fncCheckJAN_Tool("4901234567895", True))
            Assert.False(fncCheckJAN_Tool("490123456789", True))
            Assert.False(fncCheckJAN_Tool("49012345678９4", True))
            Assert.False(fncCheckJAN_Tool("", True))
        End Sub)
    End Sub

    Private Sub Password(ByVal frm As frmPassWord, ByVal strPassWord As String)
        frm.txtPassWord.Text = strPassWord
        frm.OKButton.PerformClick()
    End Sub

End Class
