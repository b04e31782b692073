<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMs_Get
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
        Me.lblCond1 = New System.Windows.Forms.Label()
        Me.txtCond1_From = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCond1_To = New System.Windows.Forms.TextBox()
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
        Me.pnlCond.Controls.Add(Me.lblCond1)
        Me.pnlCond.Controls.Add(Me.txtCond1_From)
        Me.pnlCond.Controls.Add(Me.Label1)
        Me.pnlCond.Controls.Add(Me.txtCond1_To)
        Me.pnlCond.Controls.Add(Me.SearchButton)
        Me.pnlCond.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlCond.Name = "pnlCond"
        Me.pnlCond.Size = New System.Drawing.Size(384, 44)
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
        Me.dgvList.TabIndex = 3
        '
        'pnlButton
        '
        Me.pnlButton.Controls.Add(Me.CloseButton)
        Me.pnlButton.Controls.Add(Me.SelectButton)
        Me.pnlButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButton.Name = "pnlButton"
        Me.pnlButton.Size = New System.Drawing.Size(384, 52)
        '
        'SelectButton
        '
        Me.SelectButton.BackColor = System.Drawing.Color.Cyan
        Me.SelectButton.Location = New System.Drawing.Point(268, 10)
        Me.SelectButton.Name = "SelectButton"
        Me.SelectButton.Size = New System.Drawing.Size(100, 32)
        Me.SelectButton.TabIndex = 4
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
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'frmMs_Get
        '
        Me.BackColor = System.Drawing.Color.Azure
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(384, 440)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgvList)
        Me.Controls.Add(Me.pnlCond)
        Me.Controls.Add(Me.pnlButton)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmMs_Get"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlCond.ResumeLayout(False)
        Me.pnlCond.PerformLayout()
        CType(Me.dgvList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlCond As System.Windows.Forms.Panel
    Friend WithEvents lblCond1 As System.Windows.Forms.Label
    Friend WithEvents txtCond1_From As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCond1_To As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents dgvList As System.Windows.Forms.DataGridView
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents SelectButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
