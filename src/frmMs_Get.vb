''' <summary>
''' The master picker, reused on every call: lists code and name of mintInMaster for the company,
''' narrowed by code to From..To where the condition's flag is set. A choice sets mblnOutFlag,
''' mlngOutCD and mstrOutNM.
''' </summary>
Public Class frmMs_Get

    Public mintInMaster As Integer                  '3:店舗 14:担当者
    Public mintInKaisya As Integer
    Public mblnInCond1_Flag As Boolean
    Public mstrInCond1_Name As String
    Public mlngInCond1_From As Long
    Public mlngInCond1_To As Long
    Public mblnInCond2_Flag As Boolean
    Public mstrInCond2_Name As String
    Public mlngInCond2_From As Long
    Public mlngInCond2_To As Long
    Public mblnOutFlag As Boolean
    Public mlngOutCD As Long
    Public mstrOutNM As String

    ''' <summary>
    ''' The one form instance is reused, so every showing resets mblnOutFlag. Closing without a
    ''' choice then reports none instead of the previous pick.
    ''' </summary>
    Private Sub frmMs_Get_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then
            Exit Sub
        End If
        mblnOutFlag = False
        Select Case mintInMaster
            Case 3
                Me.Text = "店舗 検索"
            Case 14
                Me.Text = "担当者 検索"
        End Select
        ' Only condition 1 drives the panel, and the From and To boxes are refilled from the
        ' caller's values each time.
        pnlCond.Visible = mblnInCond1_Flag
        lblCond1.Text = mstrInCond1_Name
        txtCond1_From.Text = mlngInCond1_From.ToString()
        txtCond1_To.Text = mlngInCond1_To.ToString()
        subList()
        Me.ActiveControl = dgvList
    End Sub

    ''' <summary>
    ''' Any master other than 3 lists m_tanto. Without the condition flag the bounds are
    ''' Long.MinValue to Long.MaxValue, so every code of the company is listed. Non-numeric text
    ''' counts as 0: From "abc" and To "50" gives 0 to 50.
    ''' </summary>
    Private Sub subList()
        Dim strTable As String = If(mintInMaster = 3, "m_tenpo", "m_tanto")
        Dim lngFrom As Long = Long.MinValue
        Dim lngTo As Long = Long.MaxValue
        If mblnInCond1_Flag Then
            lngFrom = CLng(fncCheck_CDec(txtCond1_From.Text))
            lngTo = CLng(fncCheck_CDec(txtCond1_To.Text))
        End If
        ' Only the two fixed table names are joined into the SQL; the company and the bounds go in
        ' as parameters.
        dgvList.DataSource = gobjCommDB.fncSelect("SELECT cd AS ""コード"", nm AS ""名称"" FROM " & strTable & " WHERE kaisya = @p0 AND cd BETWEEN @p1 AND @p2 ORDER BY cd", mintInKaisya, lngFrom, lngTo)
    End Sub

    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        subList()
    End Sub

    ''' <summary>
    ''' Column 0 is the code and column 1 the name, in the order of the SELECT. The list form closes
    ''' after this returns.
    ''' </summary>
    Protected Overrides Sub subSelect(ByVal row As DataGridViewRow)
        mlngOutCD = CLng(row.Cells(0).Value)
        mstrOutNM = row.Cells(1).Value.ToString()
        mblnOutFlag = True
    End Sub

End Class
