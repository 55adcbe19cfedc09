<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChapHashChecker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChapHashChecker))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMD5Hash = New System.Windows.Forms.TextBox
        Me.txtChallenge = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdMake = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.numID = New System.Windows.Forms.NumericUpDown
        Me.numByte = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkID = New System.Windows.Forms.CheckBox
        Me.chkPassword = New System.Windows.Forms.CheckBox
        Me.chkHex = New System.Windows.Forms.CheckBox
        Me.txtMargedHex = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtID_HEX = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        CType(Me.numID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numByte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "パスワード："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPassword.Location = New System.Drawing.Point(122, 44)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(572, 22)
        Me.txtPassword.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 222)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "MD5ハッシュ："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMD5Hash
        '
        Me.txtMD5Hash.Location = New System.Drawing.Point(131, 222)
        Me.txtMD5Hash.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMD5Hash.Name = "txtMD5Hash"
        Me.txtMD5Hash.ReadOnly = True
        Me.txtMD5Hash.Size = New System.Drawing.Size(573, 22)
        Me.txtMD5Hash.TabIndex = 4
        '
        'txtChallenge
        '
        Me.txtChallenge.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChallenge.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtChallenge.Location = New System.Drawing.Point(122, 68)
        Me.txtChallenge.Margin = New System.Windows.Forms.Padding(4)
        Me.txtChallenge.Name = "txtChallenge"
        Me.txtChallenge.Size = New System.Drawing.Size(572, 22)
        Me.txtChallenge.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 67)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 25)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "チャレンジ："
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdMake
        '
        Me.cmdMake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMake.Location = New System.Drawing.Point(598, 117)
        Me.cmdMake.Name = "cmdMake"
        Me.cmdMake.Size = New System.Drawing.Size(114, 43)
        Me.cmdMake.TabIndex = 1
        Me.cmdMake.Text = "生成"
        Me.cmdMake.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(35, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 25)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "ID番号："
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numID
        '
        Me.numID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.numID.Location = New System.Drawing.Point(122, 19)
        Me.numID.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numID.Name = "numID"
        Me.numID.Size = New System.Drawing.Size(69, 22)
        Me.numID.TabIndex = 0
        '
        'numByte
        '
        Me.numByte.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numByte.Location = New System.Drawing.Point(131, 142)
        Me.numByte.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numByte.Name = "numByte"
        Me.numByte.ReadOnly = True
        Me.numByte.Size = New System.Drawing.Size(69, 22)
        Me.numByte.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(-4, 142)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 21)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "合計バイト数："
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkID
        '
        Me.chkID.AutoSize = True
        Me.chkID.Checked = True
        Me.chkID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkID.Location = New System.Drawing.Point(117, 23)
        Me.chkID.Name = "chkID"
        Me.chkID.Size = New System.Drawing.Size(15, 14)
        Me.chkID.TabIndex = 15
        Me.chkID.UseVisualStyleBackColor = True
        Me.chkID.Visible = False
        '
        'chkPassword
        '
        Me.chkPassword.AutoSize = True
        Me.chkPassword.Checked = True
        Me.chkPassword.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPassword.Location = New System.Drawing.Point(116, 48)
        Me.chkPassword.Name = "chkPassword"
        Me.chkPassword.Size = New System.Drawing.Size(15, 14)
        Me.chkPassword.TabIndex = 16
        Me.chkPassword.UseVisualStyleBackColor = True
        Me.chkPassword.Visible = False
        '
        'chkHex
        '
        Me.chkHex.AutoSize = True
        Me.chkHex.Checked = True
        Me.chkHex.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHex.Location = New System.Drawing.Point(117, 72)
        Me.chkHex.Name = "chkHex"
        Me.chkHex.Size = New System.Drawing.Size(15, 14)
        Me.chkHex.TabIndex = 17
        Me.chkHex.UseVisualStyleBackColor = True
        Me.chkHex.Visible = False
        '
        'txtMargedHex
        '
        Me.txtMargedHex.Location = New System.Drawing.Point(131, 169)
        Me.txtMargedHex.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMargedHex.Name = "txtMargedHex"
        Me.txtMargedHex.ReadOnly = True
        Me.txtMargedHex.Size = New System.Drawing.Size(573, 22)
        Me.txtMargedHex.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 169)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 21)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "結合16進数："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtID_HEX
        '
        Me.txtID_HEX.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtID_HEX.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtID_HEX.Location = New System.Drawing.Point(254, 19)
        Me.txtID_HEX.MaxLength = 2
        Me.txtID_HEX.Name = "txtID_HEX"
        Me.txtID_HEX.Size = New System.Drawing.Size(24, 22)
        Me.txtID_HEX.TabIndex = 1
        Me.txtID_HEX.Text = "00"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.numID)
        Me.GroupBox1.Controls.Add(Me.txtID_HEX)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.txtChallenge)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkHex)
        Me.GroupBox1.Controls.Add(Me.chkPassword)
        Me.GroupBox1.Controls.Add(Me.chkID)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(704, 104)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "３項目を入力し、「生成」ボタンをクリックして下さい"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(283, 18)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 25)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = ")"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(164, 18)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 25)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "（16進数："
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(340, 193)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 27)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "↓"
        '
        'ChapHashChecker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 255)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtMargedHex)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numByte)
        Me.Controls.Add(Me.cmdMake)
        Me.Controls.Add(Me.txtMD5Hash)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "ChapHashChecker"
        Me.Text = "CHAP Hash Checker"
        CType(Me.numID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numByte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMD5Hash As System.Windows.Forms.TextBox
    Friend WithEvents txtChallenge As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdMake As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numID As System.Windows.Forms.NumericUpDown
    Friend WithEvents numByte As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkID As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassword As System.Windows.Forms.CheckBox
    Friend WithEvents chkHex As System.Windows.Forms.CheckBox
    Friend WithEvents txtMargedHex As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtID_HEX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
