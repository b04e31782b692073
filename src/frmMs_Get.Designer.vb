<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMs_Get
    Inherits frmSelectList

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCond1 = New System.Windows.Forms.Label()
        Me.txtCond1_From = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCond1_To = New System.Windows.Forms.TextBox()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.pnlCond.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCond
        '
        Me.pnlCond.Controls.Add(Me.lblCond1)
        Me.pnlCond.Controls.Add(Me.txtCond1_From)
        Me.pnlCond.Controls.Add(Me.Label1)
        Me.pnlCond.Controls.Add(Me.txtCond1_To)
        Me.pnlCond.Controls.Add(Me.SearchButton)
        '
        'lblCond1
        '
        Me.lblCond1.Location = New System.Drawing.Point(8, 12)
        Me.lblCond1.Name = "lblCond1"
        Me.lblCond1.Size = New System.Drawing.Size(88, 22)
        Me.lblCond1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCond1_From
        '
        Me.txtCond1_From.Location = New System.Drawing.Point(100, 12)
        Me.txtCond1_From.Name = "txtCond1_From"
        Me.txtCond1_From.Size = New System.Drawing.Size(72, 22)
        Me.txtCond1_From.TabIndex = 0
        Me.txtCond1_From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(176, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 22)
        Me.Label1.Text = "～"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCond1_To
        '
        Me.txtCond1_To.Location = New System.Drawing.Point(204, 12)
        Me.txtCond1_To.Name = "txtCond1_To"
        Me.txtCond1_To.Size = New System.Drawing.Size(72, 22)
        Me.txtCond1_To.TabIndex = 1
        Me.txtCond1_To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SearchButton
        '
        Me.SearchButton.Location = New System.Drawing.Point(288, 8)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(80, 30)
        Me.SearchButton.TabIndex = 2
        Me.SearchButton.Text = "検索"
        '
        'frmMs_Get
        '
        Me.Name = "frmMs_Get"
        Me.pnlCond.ResumeLayout(False)
        Me.pnlCond.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCond1 As System.Windows.Forms.Label
    Friend WithEvents txtCond1_From As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCond1_To As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
End Class
