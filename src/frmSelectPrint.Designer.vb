<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPrint
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_X = New NnsTextBox.NnsTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_Y = New NnsTextBox.NnsTextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.SaveKeyLabel = New System.Windows.Forms.Label()
        Me.CloseKeyLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(383, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "タグ印刷(A4) 印字位置の補正 設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.LightPink
        Me.CloseButton.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseButton.ForeColor = System.Drawing.Color.Black
        Me.CloseButton.Location = New System.Drawing.Point(44, 300)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 40)
        Me.CloseButton.TabIndex = 1
        Me.CloseButton.Text = "閉じる"
        Me.CloseButton.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_X)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_Y)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(40, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 152)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "印字位置 補正"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(188, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "プラス値で 右へ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(188, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "プラス値で 下へ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(148, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "mm"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "横位置："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_X
        '
        Me.txt_X.BackColor = System.Drawing.Color.White
        Me.txt_X.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_X.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_X.Location = New System.Drawing.Point(84, 56)
        Me.txt_X.MaxLength = 4
        Me.txt_X.Name = "txt_X"
        Me.txt_X.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ｶﾅ_かな混在可
        Me.txt_X.NnsDecimal = 1
        Me.txt_X.NnsDefault = "0"
        Me.txt_X.NnsErrValue = False
        Me.txt_X.NnsExitCheck = True
        Me.txt_X.NnsFormat = "0.0"
        Me.txt_X.NnsMaxByte = 32767
        Me.txt_X.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt_X.NnsMinValue = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.txt_X.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ﾌﾟﾗｽもあり
        Me.txt_X.NnsMsg = "入力の値が正しくありません"
        Me.txt_X.NnsNextFocus = False
        Me.txt_X.NnsOnlyChar = ""
        Me.txt_X.NnsSelAll = True
        Me.txt_X.Nnsﾏｲﾅｽ = True
        Me.txt_X.Size = New System.Drawing.Size(56, 26)
        Me.txt_X.TabIndex = 1
        Me.txt_X.TabStop = False
        Me.txt_X.Tag = "5"
        Me.txt_X.Text = "-9.9"
        Me.txt_X.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(148, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "mm"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "縦位置："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Y
        '
        Me.txt_Y.BackColor = System.Drawing.Color.White
        Me.txt_Y.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_Y.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_Y.Location = New System.Drawing.Point(84, 28)
        Me.txt_Y.MaxLength = 4
        Me.txt_Y.Name = "txt_Y"
        Me.txt_Y.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ｶﾅ_かな混在可
        Me.txt_Y.NnsDecimal = 1
        Me.txt_Y.NnsDefault = "0"
        Me.txt_Y.NnsErrValue = False
        Me.txt_Y.NnsExitCheck = True
        Me.txt_Y.NnsFormat = "0.0"
        Me.txt_Y.NnsMaxByte = 32767
        Me.txt_Y.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt_Y.NnsMinValue = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.txt_Y.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ﾌﾟﾗｽもあり
        Me.txt_Y.NnsMsg = "入力の値が正しくありません"
        Me.txt_Y.NnsNextFocus = False
        Me.txt_Y.NnsOnlyChar = ""
        Me.txt_Y.NnsSelAll = True
        Me.txt_Y.Nnsﾏｲﾅｽ = True
        Me.txt_Y.Size = New System.Drawing.Size(56, 26)
        Me.txt_Y.TabIndex = 0
        Me.txt_Y.TabStop = False
        Me.txt_Y.Tag = "5"
        Me.txt_Y.Text = "0.0"
        Me.txt_Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Cyan
        Me.SaveButton.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(228, 300)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(100, 40)
        Me.SaveButton.TabIndex = 0
        Me.SaveButton.Text = "保存"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'SaveKeyLabel
        '
        Me.SaveKeyLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.SaveKeyLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.SaveKeyLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SaveKeyLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveKeyLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SaveKeyLabel.Location = New System.Drawing.Point(228, 276)
        Me.SaveKeyLabel.Name = "SaveKeyLabel"
        Me.SaveKeyLabel.Size = New System.Drawing.Size(78, 20)
        Me.SaveKeyLabel.TabIndex = 15
        Me.SaveKeyLabel.Text = "F5"
        '
        'CloseKeyLabel
        '
        Me.CloseKeyLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.CloseKeyLabel.BackColor = System.Drawing.Color.Gainsboro
        Me.CloseKeyLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CloseKeyLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseKeyLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CloseKeyLabel.Location = New System.Drawing.Point(44, 276)
        Me.CloseKeyLabel.Name = "CloseKeyLabel"
        Me.CloseKeyLabel.Size = New System.Drawing.Size(78, 20)
        Me.CloseKeyLabel.TabIndex = 16
        Me.CloseKeyLabel.Text = "F3"
        '
        'frmSelectPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(383, 372)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseKeyLabel)
        Me.Controls.Add(Me.SaveKeyLabel)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "　"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txt_X As NnsTextBox.NnsTextBox
    Public WithEvents txt_Y As NnsTextBox.NnsTextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SaveKeyLabel As System.Windows.Forms.Label
    Friend WithEvents CloseKeyLabel As System.Windows.Forms.Label
End Class
