Namespace frmSYOHN_SELECT

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class mFrmSYOHN_SELECT
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.pnlCond = New System.Windows.Forms.Panel()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.txtNM = New System.Windows.Forms.TextBox()
            Me.SearchButton = New System.Windows.Forms.Button()
            Me.dgvList = New System.Windows.Forms.DataGridView()
            Me.pnlButton = New System.Windows.Forms.Panel()
            Me.SelectButton = New System.Windows.Forms.Button()
            Me.CloseButton = New System.Windows.Forms.Button()
            Me.pnlCond.SuspendLayout()
            CType(Me.dgvList, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.pnlButton.SuspendLayout()
            Me.SuspendLayout()
            '
            'pnlCond
            '
            Me.pnlCond.Controls.Add(Me.Label1)
            Me.pnlCond.Controls.Add(Me.txtNM)
            Me.pnlCond.Controls.Add(Me.SearchButton)
            Me.pnlCond.Dock = System.Windows.Forms.DockStyle.Top
            Me.pnlCond.Name = "pnlCond"
            Me.pnlCond.Size = New System.Drawing.Size(584, 44)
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
            'dgvList
            '
            Me.dgvList.AllowUserToAddRows = False
            Me.dgvList.AllowUserToDeleteRows = False
            Me.dgvList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
            Me.dgvList.Dock = System.Windows.Forms.DockStyle.Fill
            Me.dgvList.MultiSelect = False
            Me.dgvList.Name = "dgvList"
            Me.dgvList.ReadOnly = True
            Me.dgvList.RowHeadersVisible = False
            Me.dgvList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            Me.dgvList.TabIndex = 2
            '
            'pnlButton
            '
            Me.pnlButton.Controls.Add(Me.CloseButton)
            Me.pnlButton.Controls.Add(Me.SelectButton)
            Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
            Me.pnlButton.Name = "pnlButton"
            Me.pnlButton.Size = New System.Drawing.Size(584, 52)
            '
            'SelectButton
            '
            Me.SelectButton.BackColor = System.Drawing.Color.Cyan
            Me.SelectButton.Location = New System.Drawing.Point(468, 10)
            Me.SelectButton.Name = "SelectButton"
            Me.SelectButton.Size = New System.Drawing.Size(100, 32)
            Me.SelectButton.TabIndex = 3
            Me.SelectButton.Text = "選択"
            Me.SelectButton.UseVisualStyleBackColor = False
            '
            'CloseButton
            '
            Me.CloseButton.BackColor = System.Drawing.Color.LightPink
            Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.CloseButton.Location = New System.Drawing.Point(16, 10)
            Me.CloseButton.Name = "CloseButton"
            Me.CloseButton.Size = New System.Drawing.Size(100, 32)
            Me.CloseButton.TabIndex = 4
            Me.CloseButton.Text = "閉じる"
            Me.CloseButton.UseVisualStyleBackColor = False
            '
            'mFrmSYOHN_SELECT
            '
            Me.AcceptButton = Me.SearchButton
            Me.BackColor = System.Drawing.Color.Azure
            Me.CancelButton = Me.CloseButton
            Me.ClientSize = New System.Drawing.Size(584, 440)
            Me.ControlBox = False
            Me.Controls.Add(Me.dgvList)
            Me.Controls.Add(Me.pnlCond)
            Me.Controls.Add(Me.pnlButton)
            Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
            Me.Name = "mFrmSYOHN_SELECT"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = "商品 検索"
            Me.pnlCond.ResumeLayout(False)
            Me.pnlCond.PerformLayout()
            CType(Me.dgvList, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pnlButton.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents pnlCond As System.Windows.Forms.Panel
        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents txtNM As System.Windows.Forms.TextBox
        Friend WithEvents SearchButton As System.Windows.Forms.Button
        Friend WithEvents dgvList As System.Windows.Forms.DataGridView
        Friend WithEvents pnlButton As System.Windows.Forms.Panel
        Friend WithEvents SelectButton As System.Windows.Forms.Button
        Friend WithEvents CloseButton As System.Windows.Forms.Button
    End Class

End Namespace
