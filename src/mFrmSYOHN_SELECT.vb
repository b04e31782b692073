Namespace frmSYOHN_SELECT

    ''' <summary>
    ''' The product picker: searches the products that are not deleted by a part of their name, in
    ''' mintInTENPO where mintSyohnTenpoLock is set and in all the company's stores where it is 0. A
    ''' choice sets mblnOutFlag and mudtOutSYOHN(0).lngCD.
    ''' </summary>
    Public Class mFrmSYOHN_SELECT

        Public Structure typeOutSYOHN
            Dim lngCD As Long
        End Structure

        Public Property CommDB As clsCommDB
        Public mintInKaisya As Integer
        Public mintInTENPO As Integer
        Public mblnMultiSelect As Boolean
        Public mbln初期表示 As Boolean              'True:開いた時に全件表示
        Public mblnTaxMode As Boolean
        Public mintSyohnTenpoLock As Integer
        Public mblnOutFlag As Boolean
        Public mudtOutSYOHN() As typeOutSYOHN

        Private Sub mFrmSYOHN_SELECT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
            mblnOutFlag = False
            If mbln初期表示 Then
                subList()
            End If
            Me.ActiveControl = txtNM
        End Sub

        Private Sub subList()
            dgvList.DataSource = CommDB.fncSelect("SELECT DISTINCT cd AS ""JANコード"", nm AS ""商品名"" FROM m_syohn WHERE kaisya = @p0 AND deldate = 0 AND nm LIKE @p1 AND (@p2 = 0 OR tenpo = @p3) ORDER BY 1", mintInKaisya, "%" & txtNM.Text & "%", mintSyohnTenpoLock, mintInTENPO)
        End Sub

        Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
            subList()
            Me.ActiveControl = dgvList
        End Sub

        Protected Overrides Sub subSelect(ByVal row As DataGridViewRow)
            ReDim mudtOutSYOHN(0)
            mudtOutSYOHN(0).lngCD = CLng(row.Cells(0).Value)
            mblnOutFlag = True
        End Sub

    End Class

End Namespace
