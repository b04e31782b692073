' Shows a form that collects product barcodes with label counts in a MultiRow grid and prints them
' as labels. Rows can be typed, picked from a product search dialog or imported from a handheld
' file, and fncCell_JAN fills each row from the shared product objects in modH0562QF. Load and
' Shown read the start-up settings and two XML files, fill the layout, printer, store and
' label-kind lists, and insist on a valid staff code before work begins. The grid keeps an empty
' entry row at its end, so the print loops stop one row short of RowCount. F9 and F12 send rows
' one by one through the label control, with a check for an F3 cancel between rows, while F6
' builds a shared item list and hands it to an ActiveReports report chosen from the label-kind
' list.
Imports GrapeCity.Win.MultiRow
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text

Public Class frmH0562QF

#Region " 構造体定義 "

    ''' <summary>
    ''' Read by XmlSerializer from the label settings file, so each field name must match an element
    ''' name in that file. Fields declared with Dim in a Structure are public, which the serializer
    ''' needs.
    ''' </summary>
    Public Structure XmlMyIni
        ''' <summary>
        ''' Cut setting text: "1" checks and locks the box, "10" unchecks it, "11" unchecks and
        ''' locks it, and any other value leaves the designer state.
        ''' </summary>
        Dim XmlCut_Jan As String
        Dim XmlCut_1Mai As String
        ''' <summary>
        ''' Trimmed and turned into a list index with Val, so "" or a missing element selects index
        ''' 0.
        ''' </summary>
        Dim XmlKindIni As String
    End Structure
    ''' <summary>
    ''' Print offsets kept as text so they round-trip through XmlSerializer; Shown converts them
    ''' with CSng, and F7 writes them back with one decimal place.
    ''' </summary>
    Public Structure XmlPrint補正
        Dim Xml補正値_Y As String
        Dim Xml補正値_X As String
    End Structure

#End Region

#Region "フィールド"
    ''' <summary>
    ''' Cleared at the start of each PrintExecute run and set by F3; the print loop reads it after
    ''' DoEvents to stop between rows.
    ''' </summary>
    Private mblnFlgCancel As Boolean
    ''' <summary>
    ''' True while a master dialog is open in fnc検索ByMasterGet. While it is set, subTANTO_Get skips
    ''' its check and JAN validation keeps its messages quiet; subTANTO_Get clears it at its end.
    ''' </summary>
    Private mblnChk_Cancel As Boolean                  'マスタ参照中のフラグ
    ''' <summary>
    ''' Set True at the start of every staff check and on each failure path, and set False only by
    ''' subTANTO_OK.
    ''' </summary>
    Private mblnERR_On As Boolean
    Private mblnFlgUpKey As Boolean                     '↑キー
    ''' <summary>
    ''' Stays with Nothing fields when the settings file is missing or fails to load; Trim then
    ''' gives "", so no cut branch matches and the kind index becomes 0.
    ''' </summary>
    Private mudtMyIni As XmlMyIni
    ''' <summary>
    ''' Loaded in Shown and rewritten by btn07_Click; its values are copied into the module-wide
    ''' offsets that the print code uses.
    ''' </summary>
    Private mudtPrint補正 As XmlPrint補正

#End Region

#Region " コンストラクタ "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

#End Region

    ''' <summary>
    ''' fncStartMain must succeed before any shared setting is read; if it fails the process ends at
    ''' once, before the form is shown.
    ''' </summary>
    Private Sub frmH0562QF_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not modH0562QF.fncStartMain() Then
            End
        End If
        Dim strFileName As String
        Dim strMsg As String
        With Me
            ' The store box starts from the configured store, and its name label is filled later
            ' in Shown once the store table has been loaded.
            .txtTenpo.Text = modH0562QF.gintIni店舗.ToString()
            .lblTenpoNM.Text = ""
        End With
        ' The head panel is set up before the function panel because it also sets KeyPreview,
        ' which the function-key handler relies on.
        subInit_HeadPanel()
        Init_FuncPanel()
        subSet_MrsPropaty()
        strFileName = Application.StartupPath & "\Ini\H0562QF_商品ラベル印刷.xml"
        If My.Computer.FileSystem.FileExists(strFileName) Then
            ' A non-zero result (-1 missing, -2 bad content) only shows a warning; the Select Case
            ' blocks below still run on whatever the structure holds.
            If fncReadMyIni(strFileName) <> 0 Then
                strMsg = "設定ファイル(H0562QF.xml)の記述内容が不正です。"
                MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' Example: "11" leaves the box unchecked and locked, so the cut state cannot change at
            ' print time; "10" leaves it unchecked but editable.
            Select Case Trim(mudtMyIni.XmlCut_Jan)
                Case "1"
                    chkOutCut.Checked = True
                    chkOutCut.Enabled = False
                Case "10"
                    chkOutCut.Checked = False
                Case "11"
                    chkOutCut.Checked = False
                    chkOutCut.Enabled = False
            End Select
            Select Case Trim(mudtMyIni.XmlCut_1Mai)
                Case "1"
                    chkCut.Checked = True
                    chkCut.Enabled = False
                Case "10"
                    chkCut.Checked = False
                Case "11"
                    chkCut.Checked = False
                    chkCut.Enabled = False
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs after the form is first drawn, so the wait message is visible while the database and
    ''' lookup lists load.
    ''' </summary>
    Private Sub frmH0562QF_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim intKind As Integer
        Dim strDirLabel As String = Application.StartupPath & "\Label"
        CntHP.mcntHP_Disp()
        lblMessage.Text = " 初期情報を取得中・・・  しばらくお待ち下さい"
        Me.Refresh()
        Dim strFileName As String
        ' An empty string means the database started; any other text is shown and ends the
        ' process, since the lookups below need the connection.
        Dim strMsg As String = modH0562QF.fncInitDB()
        If strMsg <> "" Then
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If
        ' The layout and printer lists must be filled here, because CheckPrint refuses to print
        ' while either has no selection.
        SetLayoutFiles(strDirLabel, cboLayout)
        SetPrinterDrivers("SATO", cboPrinter)
        modH0562MF_Get.subMF_Index_Get_Tenpo(cboTenpo)
        ' Kind 71 is the category that fills the label-kind list; Print_MyA4 later reads the CD
        ' column of the gdtbCM row at the same index, so list order and table order must match.
        intKind = 71
        modH0562MF_Get.subMF_Index_Get_その他名(modH0562MF_Get.gdtbCM, intKind, cboData)
        lblTenpoNM.Text = modH0562MF_Get.fncGetNM_MyTable(modH0562MF_Get.gdtbTENPO, modH0562QF.fncCheck_CInt(txtTenpo.Text))
        subTANTO_Get(False)
        ' The stored staff code is put back into the head panel, and the loop repeats the check
        ' until it is greater than zero. subTANTO_Get opens the staff search when the code is not
        ' found, and a choice made there sets it again.
        CntHP.mcntHP_NAME(8) = modH0562QF.glngIni担当者.ToString()
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0
            subTANTO_Get(False)
        Loop
        CntHP.mcntHP_Disp()
        ' This runs before the offset file is read so that the F7 visibility set below is not
        ' hidden again here.
        sub画面初期化(False)
        ' Example: XmlKindIni "2" with 4 items selects index 2; "7" fails the test and leaves the
        ' selection unchanged.
        If Val(Trim(mudtMyIni.XmlKindIni)) < cboData.Items.Count Then
            cboData.SelectedIndex = CInt(Val(Trim(mudtMyIni.XmlKindIni)))
        End If
        strFileName = Application.StartupPath & "\Ini\H0562QF_印字補正.xml"
        If My.Computer.FileSystem.FileExists(strFileName) Then
            ' F7 appears only when the offset file exists and parses; otherwise the module offsets
            ' keep their earlier values and F7 stays hidden.
            If fncRead補正Ini(strFileName) = 0 Then
                ' CSng uses the current culture, so the file text must use that culture's decimal
                ' mark.
                modH0562QF.gsng補正値_X = CSng(mudtPrint補正.Xml補正値_X)
                modH0562QF.gsng補正値_Y = CSng(mudtPrint補正.Xml補正値_Y)
                btn07.Visible = True
                lbl07.Visible = True
            Else
                strMsg = "設定ファイル(H0562QF_印字補正.xml)の記述内容が不正です。"
                MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
        Me.ActiveControl = txtTenpo
        lblMessage.Text = ""
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The session's staff code, level and last CSV path are copied into the shared settings object
    ''' before psb共通終了 runs, and only then is the connection closed and the object released.
    ''' </summary>
    Private Sub frmH0562QF_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        modH0562QF.gobjCommDB.Xml初期設定.Xml担当者 = modH0562QF.glngIni担当者.ToString()
        modH0562QF.gobjCommDB.Xml初期設定.Xml担当Level = Format(modH0562QF.gintIni担当Level, "0")
        modH0562QF.gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = modH0562QF.gstrIniCSV_WRITE_PATHLast
        modH0562QF.gobjCommDB.psb共通終了()
        modH0562QF.gobjCommDB.mcnnMate.Close()
        modH0562QF.gobjCommDB = Nothing
    End Sub

    ''' <summary>
    ''' Sets the normal button layout. F4 and F6 are shown here although Init_FuncPanel hid them,
    ''' and F7 is hidden until Shown finds a readable offset file. The argument has no effect.
    ''' </summary>
    Private Sub sub画面初期化(ByVal blnKeyInit As Boolean)
        With Me
            .btn01.Visible = True
            .btn02.Visible = False
            .btn03.Visible = True
            .btn04.Visible = True
            .btn05.Visible = True
            .btn06.Visible = True
            .btn07.Visible = False
            .btn09.Visible = True
            .btn11.Visible = False
            .btn12.Visible = True
            .lbl01.Visible = True
            .lbl02.Visible = False
            .lbl03.Visible = True
            .lbl04.Visible = True
            .lbl05.Visible = True
            .lbl06.Visible = True
            .lbl07.Visible = False
            .lbl09.Visible = True
            .lbl11.Visible = False
            .lbl12.Visible = True
        End With
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see function keys before the focused control does. Each key calls
    ''' its click handler only while the button is both visible and enabled, so hiding a button also
    ''' turns off its key.
    ''' </summary>
    Private Sub frmH0562QF_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                ' Up only clears the flag; Down is listed with no action so that it does nothing.
                mblnFlgUpKey = False
            Case Keys.Down
            Case Keys.F1
                If btn01.Visible And btn01.Enabled Then
                    btn01_Click(sender, e)
                End If
            Case Keys.F2
                If btn02.Visible And btn02.Enabled Then
                    btn02_Click(sender, e)
                End If
            Case Keys.F3
                If btn03.Visible And btn03.Enabled Then
                    btn03_Click(sender, e)
                End If
            Case Keys.F4
                If btn04.Visible And btn04.Enabled Then
                    btn04_Click(sender, e)
                End If
            Case Keys.F5
                If btn05.Visible And btn05.Enabled Then
                    btn05_Click(sender, e)
                End If
            Case Keys.F6
                If btn06.Visible And btn06.Enabled Then
                    btn06_Click(sender, e)
                End If
            Case Keys.F7
                If btn07.Visible And btn07.Enabled Then
                    btn07_Click(sender, e)
                End If
            Case Keys.F9
                If btn09.Visible And btn09.Enabled Then
                    btn09_Click(sender, e)
                End If
            Case Keys.F11
                If btn11.Visible And btn11.Enabled Then
                    btn11_Click(sender, e)
                End If
            Case Keys.F12
                If btn12.Visible And btn12.Enabled Then
                    btn12_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub frmH0562QF_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp
    End Sub

    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click
        Me.Close()
    End Sub

    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click
    End Sub

    ''' <summary>
    ''' Setting the cancel flag before clearing the grid stops a print run that is pumping messages
    ''' in PrintExecute at its next check.
    ''' </summary>
    Private Sub btn03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click
        mblnFlgCancel = True
        mrsMEISAI.Rows.Clear()
        ' RowCount 0 removes the empty entry row too; Enter in the store box or a handheld import
        ' adds it back.
        mrsMEISAI.RowCount = 0
        lblMessage.Text = ""
        lblMessage.Refresh()
    End Sub

    Private Sub btn04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn04.Click
        CallLayoutUtilty()
    End Sub

    ''' <summary>
    ''' Imports a fixed-width handheld file after a confirmation. Each line's barcode and count are
    ''' parsed first, and only then are all rows added to the grid.
    ''' </summary>
    Private Sub btn05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn05.Click
        Dim intRow As Integer
        Dim lstJAN As List(Of Long)
        Dim lstMaisu As List(Of Integer)
        Dim strLine As String
        Dim strFile As String = Path.Combine(Application.StartupPath, "Handy\HtLabel.dat")
        Dim strMsg As String = ""
        If My.Computer.FileSystem.FileExists(strFile) Then
            strMsg = "ハンディーからのラベル用データを取り込みます。" & vbCrLf & "            よろしいですか？"
            If MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
                Exit Sub
            End If
        Else
            strMsg = "ラベル印刷用のハンディーファイルは在りません"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        lstJAN = New List(Of Long)
        lstMaisu = New List(Of Integer)
        strLine = ""
        intRow = 0
        Dim i As Integer
        Try
            Using sr As New StreamReader(strFile, Encoding.Default)
                Do While Not sr.EndOfStream
                    strLine = sr.ReadLine()
                    ' Fixed columns: 13 digits from position 17 hold the barcode and 5 digits from
                    ' 30 hold the count, so every line must be at least 35 characters. A short or
                    ' non-numeric line throws, the catch shows the message, and no row is added.
                    lstJAN.Add(CLng(strLine.Substring(17, 13)))
                    lstMaisu.Add(CInt(strLine.Substring(30, 5)))
                Loop
            End Using
            ' Example: 2 data rows plus the empty row give RowCount 3; importing 4 sets intRow 2
            ' and RowCount 7, fills rows 2–5 and leaves row 6 empty. From an empty grid, 4 items
            ' give RowCount 5 starting at row 0.
            If lstJAN.Count > 0 Then
                intRow = mrsMEISAI.RowCount - 1
                If intRow < 0 Then
                    intRow = 0
                    mrsMEISAI.RowCount += lstJAN.Count + 1
                Else
                    mrsMEISAI.RowCount += lstJAN.Count
                End If
                For i = 0 To lstJAN.Count - 1
                    ' Passing the count makes fncCell_JAN write the barcode and count itself and
                    ' fill an unknown product with a placeholder name instead of refusing it.
                    fncCell_JAN(intRow + i, lstJAN(i), lstMaisu(i))
                Next
                Me.ActiveControl = mrsMEISAI
                mrsMEISAI.CurrentCellPosition = New CellPosition(intRow, "JAN")
            End If
        Catch ex As Exception
            strMsg = ex.Message
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btn06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn06.Click
        Dim strMsg As String = ""
        ' Fewer than 2 rows means nothing but the empty entry row is there.
        If mrsMEISAI.RowCount < 2 Then
            strMsg = "データが登録されていません"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Print_MyA4()
    End Sub

    ''' <summary>
    ''' Opens the offset dialog only when the offset file exists. Yes converts both values, stores
    ''' them module-wide for printing, rounds them to one decimal place and overwrites the file.
    ''' </summary>
    Private Sub btn07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn07.Click
        Dim strFileName As String = Application.StartupPath & "\Ini\H0562QF_印字補正.xml"
        If My.Computer.FileSystem.FileExists(strFileName) Then
            Dim frm As New frmSelectPrint
            frm.txt_Y.Text = mudtPrint補正.Xml補正値_Y
            frm.txt_X.Text = mudtPrint補正.Xml補正値_X
            If frm.ShowDialog() = DialogResult.Yes Then
                ' fncCheck_CDec turns the dialog text into a decimal before the single conversion,
                ' so the shared offsets are set before the file is written.
                modH0562QF.gsng補正値_Y = Convert.ToSingle(modH0562QF.fncCheck_CDec(frm.txt_Y.Text))
                modH0562QF.gsng補正値_X = Convert.ToSingle(modH0562QF.fncCheck_CDec(frm.txt_X.Text))
                mudtPrint補正.Xml補正値_Y = modH0562QF.gsng補正値_Y.ToString("0.0")
                mudtPrint補正.Xml補正値_X = modH0562QF.gsng補正値_X.ToString("0.0")
                ' Written with Encoding.Default while fncRead補正Ini reads with Shift_JIS, so the
                ' file reads back the same only where both encodings give the same bytes.
                Dim sw As New StreamWriter(strFileName, False, Encoding.Default)
                Dim xs As New XmlSerializer(GetType(XmlPrint補正))
                xs.Serialize(sw, mudtPrint補正)
                sw.Close()
            End If
            frm.Dispose()
            Me.Refresh()
        End If
    End Sub

    Private Sub btn09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn09.Click
        Dim strMsg As String = ""
        If mrsMEISAI.RowCount < 2 Then
            strMsg = "データが登録されていません"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' True makes PrintExecute send one label for the first usable row and then stop.
        PrintExecute(True)
    End Sub

    Private Sub btn11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn11.Click
    End Sub

    Private Sub btn12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn12.Click
        Dim strMsg As String = ""
        If mrsMEISAI.RowCount < 2 Then
            strMsg = "データが登録されていません"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        PrintExecute(False)
    End Sub

    ''' <summary>
    ''' Looks up the staff code shown in the head panel. With blnCheck False it accepts any known
    ''' code; with True a code that has a password must match the entry from the shared password
    ''' dialog. Any failure opens the staff search, which calls back here with True when a code is
    ''' chosen, so the two methods can nest until a valid code or a cancel.
    ''' </summary>
    Private Sub subTANTO_Get(ByVal blnCheck As Boolean)
        mblnERR_On = True
        ' Skipped while a master dialog is open, so a check started during that dialog does not
        ' open another search.
        If Not mblnChk_Cancel Then
            Dim blnRet As Boolean
            ' CLng throws if the panel text is not numeric.
            Dim lngTANTO As Long = CLng(CntHP.mcntHP_NAME(8))
            modH0562QF.gobjTanto.mintKAISYA = modH0562QF.gintIni会社
            modH0562QF.gobjTanto.mlngCD = lngTANTO
            blnRet = modH0562QF.gobjTanto.fncTANTO_Check()
            If blnRet Then
                If Not blnCheck Then
                    subTANTO_OK(lngTANTO)
                ElseIf modH0562QF.gobjTanto.mintPassWord = 0 Then
                    subTANTO_OK(lngTANTO)
                Else
                    modH0562QF.gobjPassWord.ShowDialog()
                    If modH0562QF.gobjTanto.mintPassWord = modH0562QF.gobjPassWord.mintPassWord Then
                        subTANTO_OK(lngTANTO)
                    Else
                        Dim strMsg As String = "パスワードが違います。担当者入力できません"
                        MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        mblnERR_On = True
                        fnc検索ByMasterGet(-14, Nothing)
                    End If
                End If
            Else
                CntHP.mcntHP_NAME(9) = "担当者未登録"
                mblnERR_On = True
                fnc検索ByMasterGet(-14, Nothing)
            End If
        End If
        CntHP.mcntHP_Disp()
        ' Always cleared at the end, including after a nested search has returned.
        mblnChk_Cancel = False
    End Sub

    ''' <summary>
    ''' The code is shown with five digits, for example 42 as "00042", and becomes the session staff
    ''' code that FormClosed saves.
    ''' </summary>
    Private Sub subTANTO_OK(ByVal lngTANTO As Long)
        CntHP.mcntHP_NAME(8) = Format(lngTANTO, "00000")
        CntHP.mcntHP_NAME(9) = modH0562QF.gobjTanto.mstrTANTO_Name
        modH0562QF.glngIni担当者 = lngTANTO
        modH0562QF.gintIni担当Level = modH0562QF.gobjTanto.mintLevel
        mblnERR_On = False
    End Sub

    ''' <summary>
    ''' Prepares the shared master search form, shows it, and returns the chosen code or -1 when
    ''' nothing is chosen. A negative intMaster picks the master by its absolute value but also
    ''' marks the call for special handling afterwards; -14 feeds the choice back into the staff
    ''' check.
    ''' </summary>
    Private Function fnc検索ByMasterGet(ByVal intMaster As Integer, Optional ByVal lblNM As Label = Nothing) As Long
        Dim lngRet As Long = -1
        With modH0562QF.gFrmMs_Get
            ' Both filter conditions are reset first because the search form is shared and keeps
            ' values from its last use.
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0
            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0
            If intMaster < 0 Then
                .mintInMaster = intMaster * -1
            Else
                .mintInMaster = intMaster
            End If
            .mintInKaisya = modH0562QF.gintIni会社
            ' Example: 3 shows a store filter from 0 to 999 and makes the form 500 tall; 14 sets
            ' no filter and keeps the form's current height.
            Select Case .mintInMaster
                Case 3
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "店舗:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 999
                Case 5
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "部門:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 9999
                Case 8
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "ブランド:"
                    .mlngInCond1_From = 1
                    .mlngInCond1_To = 999999
                Case 31
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "仕入事業部:"
                    .mlngInCond1_From = 1
                    .mlngInCond1_To = 999999
            End Select
            If .mblnInCond1_Flag Then
                .Height = 500
                If .mblnInCond2_Flag Then
                    .Height = 525
                End If
            End If
        End With
        ' Set while the dialog is modal so validation and staff checks started by focus changes
        ' meanwhile do nothing.
        mblnChk_Cancel = True
        modH0562QF.gFrmMs_Get.ShowDialog()
        mblnChk_Cancel = False
        With modH0562QF.gFrmMs_Get
            If .mblnOutFlag Then
                Select Case intMaster
                    ' Matched on the signed value, so a plain 14 would not trigger the staff
                    ' check.
                    Case -14
                        CntHP.mcntHP_NAME(8) = .mlngOutCD.ToString()
                        subTANTO_Get(True)
                End Select
                lngRet = .mlngOutCD
                If lblNM IsNot Nothing Then
                    lblNM.Text = .mstrOutNM.TrimEnd()
                End If
            End If
        End With
        Return lngRet
    End Function

    ''' <summary>
    ''' Builds one entry in the shared item list for each copy of each row not marked for deletion,
    ''' then shows the report chosen by the label-kind list in the preview form. It returns -2 when
    ''' no copies are asked for and -1 when the kind has no report.
    ''' </summary>
    Private Function Print_MyA4() As Integer
        Dim decTokka As Decimal
        Dim dlgResult As DialogResult
        Dim frmPrint As mfrmrptprint
        Dim intCnt As Integer, intRet As Integer
        Dim objReport As GrapeCity.ActiveReports.SectionReport
        Dim strMsg As String = ""
        decTokka = 0
        lblMessage.Text = "ラベルデータ作成中・・・"
        Me.Refresh()
        Me.Cursor = Cursors.WaitCursor
        Dim udtItem As clsLabelTag.typeSATO.Item
        udtItem = New clsLabelTag.typeSATO.Item
        intCnt = 0
        modH0562QF.glstItem.Clear()
        Dim i As Integer, j As Integer
        ' Stops at RowCount - 2 to leave out the empty entry row.
        For i = 0 To mrsMEISAI.RowCount - 2
            If CBool(mrsMEISAI(i, "chkDelete").Value) Then
                Continue For
            End If
            udtItem.lngJAN = CLng(mrsMEISAI(i, "JAN").Value)
            udtItem.strNM = mrsMEISAI(i, "JAN_NM").Value.ToString()
            udtItem.decTEIKA = CLng(mrsMEISAI(i, "TEIKA").Value)
            udtItem.strHINBAN = mrsMEISAI(i, "HINBAN").Value.ToString()
            udtItem.strCOLOR_NM = mrsMEISAI(i, "COLOR").Value.ToString()
            udtItem.strSIZE_NM = mrsMEISAI(i, "LOT").Value.ToString()
            udtItem.strCM1 = ""
            udtItem.strCM2 = ""
            udtItem.strMAKER_NM = ""
            ' A blank OPEN cell prints the list price with separators, for example 1980 as
            ' "1,980"; any other text prints the fixed open-price wording.
            If Trim(mrsMEISAI(i, "OPEN").Value.ToString()) = "" Then
                udtItem.strKISETU_NM = udtItem.decTEIKA.ToString("#,##0")
            Else
                udtItem.strKISETU_NM = "オープン"
            End If
            decTokka = CDec(mrsMEISAI(i, "TOKUBAIKA").Value)
            ' A special price above zero fills three fields, for example 1500 gives "1,500" in the
            ' maker field; zero or less leaves them empty.
            If decTokka > 0 Then
                udtItem.strCM1 = "特価"
                udtItem.strCM2 = "円"
                udtItem.strMAKER_NM = decTokka.ToString("#,##0")
            End If
            udtItem.intMAISUU = CInt(mrsMEISAI(i, "MAISUU").Value)
            ' A count of 0 or less adds nothing, which is how a row ends with no labels.
            For j = 1 To udtItem.intMAISUU
                modH0562QF.glstItem.Add(udtItem)
            Next
        Next
        If modH0562QF.glstItem.Count = 0 Then
            strMsg = "印刷枚数の指定がありません"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Cursor = Cursors.Default
            lblMessage.Text = ""
            Me.Refresh()
            Return -2
        End If
        ' The CD column of the gdtbCM row at the selected kind index decides the report; only 12,
        ' 13 and 14 have one.
        Select Case Val(modH0562MF_Get.gdtbCM.Rows(cboData.SelectedIndex)("CD"))
            Case 12
                objReport = New JanLabelReport2
            Case 13
                objReport = New JanLabelReport
            Case 14
                objReport = New rpt11
            Case Else
                Me.Cursor = Cursors.Default
                lblMessage.Text = ""
                Me.Refresh()
                Return -1
        End Select
        Me.Cursor = Cursors.Default
        ' The report is handed to the preview form, which is disposed once it closes.
        frmPrint = New mfrmrptprint(objReport)
        dlgResult = frmPrint.ShowDialog()
        frmPrint.Dispose()
        Me.Cursor = Cursors.Default
        Me.Refresh()
        If strMsg <> "" Then
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Me.ActiveControl = txtTenpo
        lblMessage.Text = strMsg
        Me.Refresh()
        Return intRet
    End Function

    ''' <summary>
    ''' Sends labels through the label control one row at a time after CheckPrint passes and the
    ''' port opens. It hides F12 while printing and restores it, closes the port and shows an end
    ''' message however the loop ends.
    ''' </summary>
    Public Sub PrintExecute(Optional ByVal blnTestPrint As Boolean = False)
        Dim decTokka As Decimal
        Dim intRet As Integer, intPort As Integer
        Dim objSATO As clsLabelTag.typeSATO
        Dim strDir As String
        Dim strMsg As String = ""
        intPort = 1
        strDir = Application.StartupPath & "\Label\"
        Dim udtItem As clsLabelTag.typeSATO.Item
        udtItem = New clsLabelTag.typeSATO.Item
        decTokka = 0
        If Not CheckPrint(False, blnTestPrint) Then
            Exit Sub
        End If
        Dim intRow As Integer
        With MLmeControl1
            ' The layout list items start with two spaces, so the name is trimmed before it is
            ' joined to the Label folder.
            .LayoutFile = strDir & Trim(cboLayout.SelectedItem.ToString())
            .Protocol = MLMECONTROLLib.Protocols.Status3
            .Setting = "DRV:" & cboPrinter.SelectedItem.ToString()
            If chkOutCut.Checked Then
                .OutCut = MLMECONTROLLib.OutCuts.ocOn
            Else
                .OutCut = MLMECONTROLLib.OutCuts.ocOff
            End If
            ' Cut flags are read from the check boxes, whose state may be locked by the label
            ' settings file.
            .MultiCut = If(chkCut.Checked, 1, 0)
            .Offset = "S,S"
        End With
        ' The item object is built on the configured control, so the settings above must be made
        ' first.
        objSATO = New clsLabelTag.typeSATO(MLmeControl1)
        ' Port 1 is fixed; a non-zero result ends the run before any button or progress state is
        ' changed.
        intRet = MLmeControl1.OpenPort(intPort)
        If intRet <> 0 Then
            strMsg = "プリンター オープンエラー。" & intRet.ToString()
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        btn12.Visible = False
        lbl12.Visible = False
        Me.Cursor = Cursors.WaitCursor
        lblMessage.Text = " ラベル印刷中・・・"
        With ProgressBar1
            ' The maximum counts the empty row too, so the bar stops one step short of full after
            ' a complete run.
            .Maximum = mrsMEISAI.RowCount
            .Value = 0
            .Refresh()
        End With
        mblnFlgCancel = False
        For intRow = 0 To mrsMEISAI.RowCount - 2
            If CBool(mrsMEISAI(intRow, "chkDelete").Value) Then
                Continue For
            End If
            udtItem.lngJAN = CLng(mrsMEISAI(intRow, "JAN").Value)
            udtItem.strNM = mrsMEISAI(intRow, "JAN_NM").Value.ToString()
            udtItem.decTEIKA = CLng(mrsMEISAI(intRow, "TEIKA").Value)
            udtItem.strHINBAN = mrsMEISAI(intRow, "HINBAN").Value.ToString()
            udtItem.strCOLOR_NM = mrsMEISAI(intRow, "COLOR").Value.ToString()
            udtItem.strCM1 = ""
            udtItem.strCM2 = ""
            udtItem.strMAKER_NM = ""
            decTokka = CDec(mrsMEISAI(intRow, "TOKUBAIKA").Value)
            If decTokka > 0 Then
                udtItem.strCM1 = "特価"
                udtItem.strCM2 = "円"
                ' Padded to eight characters, for example 1500 becomes "   1,500", to keep the
                ' price right-aligned in the layout.
                udtItem.strMAKER_NM = decTokka.ToString("#,##0").PadLeft(8, " "c)
            End If
            udtItem.intMAISUU = CInt(mrsMEISAI(intRow, "MAISUU").Value)
            ' A test print sends one copy whatever the row's count is.
            If blnTestPrint Then
                udtItem.intMAISUU = 1
            End If
            ' The row is written into the layout first, and Output is called only when that
            ' succeeds.
            intRet = objSATO.SetItemData(udtItem)
            If intRet = 0 Then
                intRet = MLmeControl1.Output()
                If intRet <> 0 Then
                    strMsg = "ラベルの印刷に失敗しました。 ｴﾗｰｺｰﾄﾞ = " & intRet.ToString()
                    MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Else
                strMsg = "レイアウトの作成に失敗しました。 ｴﾗｰｺｰﾄﾞ = " & intRet.ToString()
                MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit For
            End If
            ' Any nonzero result from Output ends the run after its message, and the rows after it
            ' are not printed.
            If intRet <> 0 Or blnTestPrint Then
                Exit For
            End If
            With ProgressBar1
                ' Set to the row index plus one, so skipped rows also move the bar forward.
                .Value = intRow + 1
                .Refresh()
            End With
            ' Lets the F3 handler run and set mblnFlgCancel, which is checked after each label is
            ' sent, before the next row is read: F3 also empties the grid.
            My.Application.DoEvents()
            If mblnFlgCancel Then
                Exit For
            End If
        Next
        MLmeControl1.ClosePort()
        lblMessage.Text = ""
        lblMessage.Refresh()
        btn12.Visible = True
        lbl12.Visible = True
        Me.Cursor = Cursors.Default
        strMsg = "印刷処理を終了しました。"
        MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
    End Sub

    ''' <summary>
    ''' blnA4 True skips the layout and printer checks, which only the label control needs. The
    ''' empty-grid test compares with 0, so the callers' RowCount &lt; 2 test is stricter.
    ''' </summary>
    Public Function CheckPrint(ByVal blnA4 As Boolean, Optional ByVal blnTestPrint As Boolean = False) As Boolean
        Dim strMsg As String = ""
        If Not blnA4 AndAlso cboLayout.SelectedIndex < 0 Then
            strMsg = "レイアウトファイルが在りません、Ｆ４ レイアウト編集で レイアウトを作成して下さい。"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        If Not blnA4 AndAlso cboPrinter.SelectedIndex < 0 Then
            strMsg = "プリンターが在りません、プリンタドライバーを確認して下さい。"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        If mrsMEISAI.RowCount = 0 Then
            strMsg = "印刷するデータがありません。 処理を中止します。"
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Waits until the layout tool exits (timeout -1), so the form stays blocked meanwhile; the
    ''' layout list is not refilled afterwards.
    ''' </summary>
    Private Sub CallLayoutUtilty()
        Dim strFile As String = Application.StartupPath & "\Label\LKanri.exe"
        If My.Computer.FileSystem.FileExists(strFile) Then
            Shell(strFile, AppWinStyle.NormalFocus, True, -1)
        Else
            MessageBox.Show("アプリケーション LKanri.exe がありません", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnFuncChangeVisible(ByVal strFunc As String)
    End Sub

    ''' <summary>
    ''' Tests for the client's C drive as seen through the Remote Desktop redirected share, adds the
    ''' given text to the warning, and returns whether the folder was found.
    ''' </summary>
    Private Function CheckClientDir(ByVal strAddMsg As String) As Boolean
        Dim blnRet As Boolean
        Dim strDir As String
        Dim strMsg As String = ""
        strDir = "\\tsclient\c\MATE\Label"
        blnRet = My.Computer.FileSystem.DirectoryExists(strDir)
        If Not blnRet Then
            strMsg = "ご使用のＰＣに、必要なフォルダー(C:\MATE\LABEL)が見つかりません。" & vbCrLf & "               " & strAddMsg
            MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return blnRet
    End Function

    ''' <summary>
    ''' Hooked to the grid's editing control by mrsMeisai_EditingControlShowing. Home opens the
    ''' product search, and the key is marked handled only when that search ran.
    ''' </summary>
    Private Sub EditingControl_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        If mrsMEISAI.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Select Case e.KeyCode
            Case Keys.Home
                If -1 < fncShowMaster(sender, False) Then
                    e.Handled = True
                End If
        End Select
    End Sub

    Private Sub EditingControl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        fncShowMaster(sender, True)
    End Sub

    ''' <summary>
    ''' Returns 0 when the current cell is JAN, after showing the product search, -1 for any other
    ''' cell, and 0 when the grid has no rows.
    ''' </summary>
    Private Function fncShowMaster(ByRef sender As Object, ByVal blnDoubleClick As Boolean) As Integer
        Dim intRet As Integer
        Dim intRow As Integer
        If mrsMEISAI.RowCount > 0 Then
            intRow = mrsMEISAI.CurrentRow.Index
            Dim frmSelect As frmSYOHN_SELECT.mFrmSYOHN_SELECT
            Select Case mrsMEISAI.CurrentCell.Name
                Case "JAN"
                    frmSelect = New frmSYOHN_SELECT.mFrmSYOHN_SELECT
                    With frmSelect
                        ' The search shares the form's database object and is limited to the store
                        ' in the store box.
                        .CommDB = modH0562QF.gobjCommDB
                        .mintInKaisya = modH0562QF.gintIni会社
                        .mintInTENPO = modH0562QF.fncCheck_CInt(txtTenpo.Text)
                        .mblnMultiSelect = False
                        .mbln初期表示 = False
                        .mblnTaxMode = False
                        .mintSyohnTenpoLock = modH0562QF.gintSyohnTenpoLock
                    End With
                    frmSelect.ShowDialog()
                    Me.Refresh()
                    If frmSelect.mblnOutFlag Then
                        ' The chosen code goes into the editing control rather than the cell, so
                        ' the usual validation and fncCell_JAN run when the move to the next cell
                        ' commits it.
                        CType(sender, NumericUpDownEditingControl).Value = frmSelect.mudtOutSYOHN(0).lngCD
                        SelectionActions.MoveToNextCell.Execute(mrsMEISAI)
                    End If
                    Return 0
            End Select
            Return -1
        End If
        Return intRet
    End Function

    ''' <summary>
    ''' A failed check cancels the change and keeps focus in the grid, so the user cannot leave a
    ''' bad JAN cell.
    ''' </summary>
    Private Sub mrsMeisai_CellValidating(ByVal sender As Object, ByVal e As CellValidatingEventArgs) Handles mrsMEISAI.CellValidating
        Dim intRow As Integer = mrsMEISAI.CurrentRow.Index
        If intRow < 0 Then
            Exit Sub
        End If
        If fncCheckSet_MrsValue(sender, e) Then
            mrsMEISAI.EndEdit()
        Else
            e.Cancel = True
            mrsMEISAI.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the JAN cell is checked: it accepts an empty entry row, rejects codes that fail the
    ''' shared format check, accepts an unchanged value, and otherwise loads the product and adds a
    ''' new empty row when the last row was filled.
    ''' </summary>
    Private Function fncCheckSet_MrsValue(ByVal sender As Object, ByVal e As CellValidatingEventArgs) As Boolean
        Dim intRow As Integer = e.RowIndex
        Dim strMsg As String
        Dim strValue As String = Trim(CStr(e.FormattedValue))
        strMsg = ""
        Dim lngJAN As Long
        Select Case e.CellName
            Case "JAN"
                lngJAN = CLng(Val(strValue))
                ' Zero on the last row is the empty entry row, so leaving it blank is accepted
                ' without a lookup.
                If lngJAN = 0 And intRow = mrsMEISAI.RowCount - 1 Then
                    Return True
                End If
                If Not modH0562QF.fncCheckJAN_Tool(strValue, mblnChk_Cancel) Then
                    Return False
                End If
                ' Compares with the committed value so that moving through a row without changing
                ' it does not look the product up again.
                If CLng(mrsMEISAI(intRow, "JAN").Value) = lngJAN Then
                    Return True
                End If
                ' -1 asks fncCell_JAN to return an error for an unknown product rather than
                ' filling the row.
                strMsg = fncCell_JAN(intRow, lngJAN, -1)
                If strMsg <> "" Then
                    If Not mblnChk_Cancel Then
                        MessageBox.Show(strMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                    Return False
                End If
                ' Editing the last row adds a fresh empty row, which keeps the entry row at the
                ' end.
                If intRow + 1 = mrsMEISAI.RowCount Then
                    mrsMEISAI.RowCount += 1
                End If
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Looks up the product for the current store and fills the row's name, order lot, item number,
    ''' color, list price and open-price text. With intMaisu -1 an unknown or deleted product
    ''' returns an error text and changes nothing; with a count it fills the row under a placeholder
    ''' name and also writes the JAN and count. It returns "" when the row was filled.
    ''' </summary>
    Private Function fncCell_JAN(ByVal intMRow As Integer, ByVal lngJAN As Long, Optional ByVal intMaisu As Integer = -1) As String
        Dim intTenpo As Integer
        intTenpo = modH0562QF.fncCheck_CInt(txtTenpo.Text)
        Dim strNM As String = ""
        ' ReDim gives the shared lookup arrays one empty element to hold the key for each call.
        ReDim modH0562QF.gobjSYOHN.mudtSYOHN(0)
        With modH0562QF.gobjSYOHN.mudtSYOHN(0)
            .mintKAISYA = modH0562QF.gintIni会社
            .mintTENPO = intTenpo
            .mlngCD = lngJAN
        End With
        ' A product found but carrying a non-zero delete date counts as not registered.
        If modH0562QF.gobjSYOHN.fnc商品_get() And modH0562QF.gobjSYOHN.mudtSYOHN(0).mintDELDATE = 0 Then
            strNM = modH0562QF.gobjSYOHN.mudtSYOHN(0).mstrNM
        Else
            If intMaisu = -1 Then
                Return "商品未登録"
            End If
            strNM = "商品未登録"
        End If
        ReDim modH0562QF.gobjSYOHN_H.mudtSYOHN_H(0)
        With modH0562QF.gobjSYOHN_H.mudtSYOHN_H(0)
            .mintKAISYA = modH0562QF.gintIni会社
            .mintTENPO = intTenpo
            .mlngCD = lngJAN
        End With
        ' The order lot comes from a second lookup, and an empty string is written when there is
        ' none.
        If modH0562QF.gobjSYOHN_H.fnc発注商品_get() Then
            mrsMEISAI(intMRow, "LOT").Value = modH0562QF.gobjSYOHN_H.mudtSYOHN_H(0).mdblHALOT
        Else
            mrsMEISAI(intMRow, "LOT").Value = ""
        End If
        ' Joining with "" turns a Nothing field into an empty string before it reaches the cell.
        mrsMEISAI(intMRow, "JAN_NM").Value = "" & strNM
        mrsMEISAI(intMRow, "HINBAN").Value = "" & modH0562QF.gobjSYOHN.mudtSYOHN(0).mstrHINBAN
        mrsMEISAI(intMRow, "COLOR").Value = "" & modH0562QF.gobjSYOHN.mudtSYOHN(0).mstrCOLOR
        mrsMEISAI(intMRow, "TEIKA").Value = modH0562QF.gobjSYOHN.mudtSYOHN(0).mdecTEIKA
        mrsMEISAI(intMRow, "OPEN").Value = "" & modH0562QF.gobjSYOHN.mudtSYOHN(0).mstrOPEN1
        ' Entry typed in the grid already holds the JAN, so only imports write the JAN and count
        ' here.
        If intMaisu >= 0 Then
            mrsMEISAI(intMRow, "JAN").Value = lngJAN
            mrsMEISAI(intMRow, "MAISUU").Value = intMaisu
        End If
        Return ""
    End Function

    Private Sub cboPrinter_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrinter.GotFocus
        lblMessage.Text = "プリンターを指定して下さい"
        lblMessage.Refresh()
    End Sub

    Private Sub cboLayout_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLayout.GotFocus
        lblMessage.Text = "検索条件：　レイアウトファイルを指定して下さい"
        lblMessage.Refresh()
    End Sub

    ''' <summary>
    ''' Enter moves to the next control in tab order, including nested and wrapping controls.
    ''' </summary>
    Private Sub cbo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboPrinter.KeyDown, cboLayout.KeyDown, cboData.KeyDown
        If e.KeyCode = Keys.Return Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    Private Sub txtTenpo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtTenpo.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter adds the first empty row when the grid is empty, so entry can start there.
            If mrsMEISAI.RowCount = 0 Then
                mrsMEISAI.RowCount = 1
            End If
            Me.ActiveControl = mrsMEISAI
        ElseIf e.KeyCode = Keys.Home Then
            Dim intMaster As Integer = 3
            ' Master 3 is the store search; the returned code replaces the store number and its
            ' name is looked up again.
            Dim lngCD As Long = fnc検索ByMasterGet(intMaster, lblTenpoNM)
            If -1 < lngCD Then
                txtTenpo.Text = lngCD.ToString()
                lblTenpoNM.Text = modH0562MF_Get.fncGetNM_MyTable(modH0562MF_Get.gdtbTENPO, modH0562QF.fncCheck_CInt(txtTenpo.Text))
                If mrsMEISAI.RowCount = 0 Then
                    mrsMEISAI.RowCount = 1
                End If
                Me.ActiveControl = mrsMEISAI
            Else
                lblTenpoNM.Text = modH0562MF_Get.fncGetNM_MyTable(modH0562MF_Get.gdtbTENPO, modH0562QF.fncCheck_CInt(txtTenpo.Text))
            End If
        End If
    End Sub

    Private Sub txtTenpo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTenpo.Validated
        ' Zero or non-numeric input clears the name rather than looking it up.
        If 0 < modH0562QF.fncCheck_CInt(txtTenpo.Text) Then
            lblTenpoNM.Text = modH0562MF_Get.fncGetNM_MyTable(modH0562MF_Get.gdtbTENPO, modH0562QF.fncCheck_CInt(txtTenpo.Text))
        Else
            lblTenpoNM.Text = ""
        End If
        lblTenpoNM.Refresh()
    End Sub

    Private Sub cboTenpo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTenpo.DropDown
        With cboTenpo
            ' The drop-down is widened by the name label's width while open and narrowed by the
            ' same amount on close, so each pair of events brings it back to its width.
            .Width = .Width + lblTenpoNM.Width
        End With
    End Sub

    Private Sub cboTenpo_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTenpo.DropDownClosed
        With cboTenpo
            .Width = .Width - lblTenpoNM.Width
        End With
    End Sub

    Private Sub cboTenpo_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTenpo.SelectionChangeCommitted
        ' The list index matches the row index in gdtbTENPO because the list was filled from that
        ' table.
        txtTenpo.Text = modH0562MF_Get.gdtbTENPO.Rows(cboTenpo.SelectedIndex)("CD").ToString()
        lblTenpoNM.Text = modH0562MF_Get.gdtbTENPO.Rows(cboTenpo.SelectedIndex)("NM").ToString()
    End Sub

    Private Sub txtTenpo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTenpo.GotFocus
        lblMessage.Text = "検索条件：　店舗の開始を指定して下さい"
        lblMessage.Refresh()
    End Sub

    Private Sub cboData_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboData.DropDownClosed
        Me.ActiveControl = txtTenpo
    End Sub

    ''' <summary>
    ''' Fills the head panel's first nine slots; slot 8 holds the staff code that subTANTO_Get reads
    ''' and writes, and slot 9 the staff name.
    ''' </summary>
    Private Sub subInit_HeadPanel()
        With CntHP
            .mcntHP_Init()
            .mcntHP_NAME(0) = "商品ラベル印刷"
            .mcntHP_NAME(1) = modH0562QF.gstrPGMID
            .mcntHP_NAME(2) = "Ver " & Me.ProductVersion
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = modH0562QF.gintIni店舗.ToString()
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = modH0562QF.gintIni端末.ToString()
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = modH0562QF.glngIni担当者.ToString()
        End With
        With Me
            .MaximizeBox = False
            .MinimizeBox = False
            .ControlBox = False
            .StartPosition = FormStartPosition.CenterScreen
            ' Needed so that frmH0562QF_KeyDown receives function keys while other controls have
            ' focus.
            .KeyPreview = True
            .Text = " "
            .FormBorderStyle = FormBorderStyle.Fixed3D
            .lbl処理区分.Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Colors the function buttons and sets the first visibility, with F4 and F6 hidden; Shown
    ''' later calls sub画面初期化, which shows them.
    ''' </summary>
    Private Sub Init_FuncPanel()
        Dim clrBackGray, clrBackPink, clrBackCyan, clrBackYellow, clrBackGreen As Color
        Dim clrForeBlack As Color = Color.Black
        Dim clrForeMagenta, clrForeBlue, clrForeOrange As Color
        Dim clrForeGreen As Color = Color.FromArgb(40, 255, 40)
        clrForeOrange = Color.FromArgb(255, 130, 0)
        clrForeMagenta = Color.FromArgb(255, 0, 130)
        clrForeBlue = Color.FromArgb(0, 130, 255)
        clrBackGray = Color.FromArgb(235, 235, 235)
        clrBackGreen = Color.FromArgb(190, 255, 190)
        clrBackYellow = Color.FromArgb(255, 255, 190)
        clrBackPink = Color.FromArgb(255, 190, 255)
        clrBackCyan = Color.FromArgb(190, 255, 255)
        With Me
            .btn01.BackColor = Color.LightCoral
            .btn01.ForeColor = Color.Black
            .btn02.BackColor = Color.WhiteSmoke
            .btn02.ForeColor = Color.DarkGreen
            .btn03.BackColor = Color.LightPink
            .btn03.ForeColor = Color.Red
            .btn04.BackColor = clrBackGray
            .btn04.ForeColor = clrForeBlack
            .btn05.BackColor = clrBackGreen
            .btn05.ForeColor = Color.DarkGreen
            .btn06.BackColor = clrBackYellow
            .btn06.ForeColor = clrForeOrange
            .btn09.BackColor = clrBackCyan
            .btn09.ForeColor = clrForeBlue
            .btn11.BackColor = Color.LightGray
            .btn11.ForeColor = Color.Black
            .btn12.BackColor = Color.WhiteSmoke
            .btn12.ForeColor = Color.DarkGreen
            .btn01.Visible = True
            .btn02.Visible = False
            .btn03.Visible = True
            .btn04.Visible = False
            .btn05.Visible = True
            .btn06.Visible = False
            .btn07.Visible = False
            .btn09.Visible = True
            .btn11.Visible = False
            .btn12.Visible = True
            .lbl01.Visible = True
            .lbl02.Visible = False
            .lbl03.Visible = True
            .lbl04.Visible = False
            .lbl05.Visible = True
            .lbl06.Visible = False
            .lbl07.Visible = False
            .lbl09.Visible = True
            .lbl11.Visible = False
            .lbl12.Visible = True
        End With
    End Sub

    Private Sub subSet_MrsPropaty()
        Dim clrGradient() As Color
        With mrsMEISAI
            clrGradient = New Color() {Color.FromArgb(192, 255, 255), Color.FromArgb(192, 255, 255)}
            .AlternatingRowsDefaultCellStyle.GradientColors = clrGradient
            .AlternatingRowsDefaultCellStyle.GradientDirection = CType(2, GradientDirection)
            .AlternatingRowsDefaultCellStyle.GradientStyle = GradientStyle.Horizontal
            ' Enter moves to the next cell, and typing starts an edit. New rows are added only in
            ' code, which is how the empty entry row is kept.
            .ShortcutKeyManager.Register(SelectionActions.MoveToNextCell, Keys.Return)
            .EditMode = EditMode.EditOnKeystrokeOrShortcutKey
            .AllowUserToAddRows = False
        End With
    End Sub

    ''' <summary>
    ''' Lists the top-level layout files with two leading spaces and selects the first. A missing
    ''' folder leaves the list empty, and CheckPrint then blocks label printing.
    ''' </summary>
    Private Sub SetLayoutFiles(ByVal strDirLabel As String, ByVal cbo As ComboBox)
        If Not My.Computer.FileSystem.DirectoryExists(strDirLabel) Then
            Exit Sub
        End If
        Dim fi As FileInfo
        For Each strFile As String In My.Computer.FileSystem.GetFiles(strDirLabel, FileIO.SearchOption.SearchTopLevelOnly, "*.mllay")
            fi = My.Computer.FileSystem.GetFileInfo(strFile)
            cbo.Items.Add("  " & fi.Name)
        Next
        If 0 < cbo.Items.Count Then
            cbo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Adds every installed printer whose name contains the given text (case-sensitive) and selects
    ''' the first one.
    ''' </summary>
    Private Sub SetPrinterDrivers(ByVal strFindPrinter As String, ByVal cbo As ComboBox)
        For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            If 0 <= strPrinter.IndexOf(strFindPrinter) Then
                cbo.Items.Add(strPrinter)
            End If
        Next
        If 0 < cbo.Items.Count Then
            cbo.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when the file parses, -1 when it is missing and -2 for any other failure, such as
    ''' bad XML; the fields are replaced only on success.
    ''' </summary>
    Private Function fncReadMyIni(ByVal strFileName As String) As Integer
        Dim intRet As Integer
        Dim xs As XmlSerializer
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        xs = New XmlSerializer(GetType(XmlMyIni))
        Try
            Using sr As New StreamReader(strFileName, enc)
                Me.mudtMyIni = CType(xs.Deserialize(sr), XmlMyIni)
            End Using
        Catch ex As FileNotFoundException
            intRet = -1
        Catch ex As Exception
            intRet = -2
        End Try
        Return intRet
    End Function

    ''' <summary>
    ''' Same contract as fncReadMyIni, for the print offset file.
    ''' </summary>
    Private Function fncRead補正Ini(ByVal strFileName As String) As Integer
        Dim intRet As Integer
        Dim xs As XmlSerializer
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        xs = New XmlSerializer(GetType(XmlPrint補正))
        Try
            Using sr As New StreamReader(strFileName, enc)
                Me.mudtPrint補正 = CType(xs.Deserialize(sr), XmlPrint補正)
            End Using
        Catch ex As FileNotFoundException
            intRet = -1
        Catch ex As Exception
            intRet = -2
        End Try
        Return intRet
    End Function

    ''' <summary>
    ''' The editing control is reused between cells, so each handler is removed before being added
    ''' again to avoid duplicate calls. The key-press filter is attached only to numeric cells.
    ''' </summary>
    Private Sub mrsMeisai_EditingControlShowing(ByVal sender As Object, ByVal e As EditingControlShowingEventArgs) Handles mrsMEISAI.EditingControlShowing
        Dim ctl As Control = e.Control
        If ctl IsNot Nothing Then
            RemoveHandler ctl.KeyDown, AddressOf EditingControl_KeyDown
            AddHandler ctl.KeyDown, AddressOf EditingControl_KeyDown
            RemoveHandler ctl.DoubleClick, AddressOf EditingControl_DoubleClick
            AddHandler ctl.DoubleClick, AddressOf EditingControl_DoubleClick
            If TypeOf mrsMEISAI.CurrentCell Is NumericUpDownCell Then
                RemoveHandler ctl.KeyPress, AddressOf EditingControl_KeyPress
                AddHandler ctl.KeyPress, AddressOf EditingControl_KeyPress
            End If
        End If
    End Sub

    ''' <summary>
    ''' Limits typing in numeric cells: minus only when negatives are allowed, a point only when
    ''' decimals are allowed, and no further digits once the integer part, without commas, is longer
    ''' than Maximum. Example: Maximum 99999 allows 5 digits; "12,345" gives "12345", length 5,
    ''' which is not longer, so one more key is accepted. The test looks at the text before the key
    ''' is added.
    ''' </summary>
    Private Sub EditingControl_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim objCell As NumericUpDownCell = CType(mrsMEISAI.CurrentCell, NumericUpDownCell)
        Dim ctl As Control
        Dim intPos As Integer
        Dim strText As String
        Select Case e.KeyChar
            Case ControlChars.Back, ControlChars.Cr
            Case "-"c
                If objCell.Minimum >= 0 Then
                    e.Handled = True
                End If
            Case "."c
                If objCell.DecimalPlaces = 0 Then
                    e.Handled = True
                End If
            Case Else
                ctl = CType(sender, Control)
                If ctl.Text IsNot Nothing Then
                    strText = ctl.Text
                    intPos = strText.IndexOf("."c)
                    If intPos >= 0 Then
                        strText = strText.Substring(0, intPos)
                    End If
                    strText = strText.Replace(",", "")
                    If Len(strText) > objCell.Maximum.ToString().Length Then
                        e.Handled = True
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Turns off the row's gradient so that the plain back color, also used when disabled, can
    ''' show.
    ''' </summary>
    Private Sub ChageRowColor(ByVal intMRow As Integer, ByVal color As Color)
        For Each objCell As Cell In mrsMEISAI.Rows(intMRow).Cells
            objCell.Style.GradientStyle = GradientStyle.None
            objCell.Style.BackColor = color
            objCell.Style.DisabledBackColor = color
        Next
    End Sub

    ''' <summary>
    ''' Shows negative numeric cells in red and others in black; CDec throws on a value that cannot
    ''' be converted.
    ''' </summary>
    Private Sub SetForeColor(ByVal intMRow As Integer)
        For Each objCell As Cell In mrsMEISAI.Rows(intMRow).Cells
            If TypeOf objCell Is NumericUpDownCell Then
                If CDec(objCell.Value) < 0 Then
                    objCell.Style.ForeColor = Color.Red
                Else
                    objCell.Style.ForeColor = Color.Black
                End If
            End If
        Next
    End Sub

End Class
