Namespace frmSYOHN_SELECT

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class mFrmSYOHN_SELECT
        Inherits frmSelectList

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.txtNM = New System.Windows.Forms.TextBox()
            Me.SearchButton = New System.Windows.Forms.Button()
            Me.pnlCond.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlCond
            '
            Me.pnlCond.Controls.Add(Me.Label1)
            Me.pnlCond.Controls.Add(Me.txtNM)
            Me.pnlCond.Controls.Add(Me.SearchButton)
            '
            'Label1
            '
            Me.Label1.Location = New System.Drawing.Point(8, 12)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(80, 22)
            Me.Label1.Text = "商品名："
            Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '
            'txtNM
            '
            Me.txtNM.Location = New System.Drawing.Point(92, 12)
            Me.txtNM.Name = "txtNM"
            Me.txtNM.Size = New System.Drawing.Size(380, 22)
            Me.txtNM.TabIndex = 0
            '
            'SearchButton
            '
            Me.SearchButton.Location = New System.Drawing.Point(488, 8)
            Me.SearchButton.Name = "SearchButton"
            Me.SearchButton.Size = New System.Drawing.Size(80, 30)
            Me.SearchButton.TabIndex = 1
            Me.SearchButton.Text = "検索"
            '
            'mFrmSYOHN_SELECT
            '
            Me.AcceptButton = Me.SearchButton
            Me.ClientSize = New System.Drawing.Size(584, 440)
            Me.Name = "mFrmSYOHN_SELECT"
            Me.Text = "商品 検索"
            Me.pnlCond.ResumeLayout(False)
            Me.pnlCond.PerformLayout()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents txtNM As System.Windows.Forms.TextBox
        Friend WithEvents SearchButton As System.Windows.Forms.Button
    End Class

End Namespace
