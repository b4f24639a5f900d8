<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalc
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'フォームは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _kansu_8 As System.Windows.Forms.Button
	Public WithEvents cmdClear As System.Windows.Forms.Button
	Public WithEvents _cmdCalc_0 As System.Windows.Forms.Button
	Public WithEvents _cmdCalc_1 As System.Windows.Forms.Button
	Public WithEvents _cmdCalc_2 As System.Windows.Forms.Button
	Public WithEvents _cmdCalc_3 As System.Windows.Forms.Button
	Public WithEvents _cmdCalc_4 As System.Windows.Forms.Button
	Public WithEvents cmdCalc As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents cmdNum As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
	Public WithEvents _kansu_10 As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _kansu_11 As System.Windows.Forms.Button
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
	Friend WithEvents MenuStrip1 As MenuStrip
	Friend WithEvents ファイルFToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents 終了XToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents ヘルプHToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents バージョン情報AToolStripMenuItem As ToolStripMenuItem
	Public WithEvents _kansu_9 As System.Windows.Forms.Button
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 名称DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 式DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 説明DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _kansu_12 As System.Windows.Forms.Button
	Public WithEvents _kansu_13 As System.Windows.Forms.Button
	Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents txtExpression As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents lblCalc As System.Windows.Forms.TextBox
	Friend WithEvents lblResult As System.Windows.Forms.TextBox
	Public WithEvents kansu As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents _kansu_2 As System.Windows.Forms.Button
	Public WithEvents _kansu_0 As System.Windows.Forms.Button
	Public WithEvents _kansu_1 As System.Windows.Forms.Button
	Public WithEvents _kansu_3 As System.Windows.Forms.Button
	Public WithEvents _kansu_5 As System.Windows.Forms.Button
	Public WithEvents _kansu_4 As System.Windows.Forms.Button
	Public WithEvents _kansu_6 As System.Windows.Forms.Button
	Public WithEvents _kansu_7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents _cmdNum_9 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_6 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_3 As System.Windows.Forms.Button
    Public WithEvents cmdHanten As System.Windows.Forms.Button
    Public WithEvents _cmdNum_10 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_2 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_5 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_8 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_0 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_1 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_4 As System.Windows.Forms.Button
    Public WithEvents _cmdNum_7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalc))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._kansu_8 = New System.Windows.Forms.Button()
		Me.cmdClear = New System.Windows.Forms.Button()
		Me._cmdCalc_0 = New System.Windows.Forms.Button()
		Me._cmdCalc_1 = New System.Windows.Forms.Button()
		Me._cmdCalc_2 = New System.Windows.Forms.Button()
		Me._cmdCalc_3 = New System.Windows.Forms.Button()
		Me._cmdCalc_4 = New System.Windows.Forms.Button()
		Me.cmdCalc = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdNum = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
		Me._kansu_10 = New System.Windows.Forms.Button()
		Me.Label1 = New System.Windows.Forms.Label()
		Me._kansu_11 = New System.Windows.Forms.Button()
		Me.TB1 = New System.Windows.Forms.TextBox()
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
		Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
		Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me._kansu_9 = New System.Windows.Forms.Button()
		Me.TB2 = New System.Windows.Forms.TextBox()
		Me.GroupBox3 = New System.Windows.Forms.GroupBox()
		Me._kansu_12 = New System.Windows.Forms.Button()
		Me._kansu_13 = New System.Windows.Forms.Button()
		Me.txtExpression = New System.Windows.Forms.TextBox()
		Me.GroupBox5 = New System.Windows.Forms.GroupBox()
		Me.lblCalc = New System.Windows.Forms.TextBox()
		Me.lblResult = New System.Windows.Forms.TextBox()
		Me.kansu = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me._kansu_2 = New System.Windows.Forms.Button()
		Me._kansu_0 = New System.Windows.Forms.Button()
		Me._kansu_1 = New System.Windows.Forms.Button()
		Me._kansu_3 = New System.Windows.Forms.Button()
		Me._kansu_5 = New System.Windows.Forms.Button()
		Me._kansu_4 = New System.Windows.Forms.Button()
		Me._kansu_6 = New System.Windows.Forms.Button()
		Me._kansu_7 = New System.Windows.Forms.Button()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me._cmdNum_9 = New System.Windows.Forms.Button()
		Me._cmdNum_6 = New System.Windows.Forms.Button()
		Me._cmdNum_3 = New System.Windows.Forms.Button()
		Me.cmdHanten = New System.Windows.Forms.Button()
		Me._cmdNum_10 = New System.Windows.Forms.Button()
		Me._cmdNum_2 = New System.Windows.Forms.Button()
		Me._cmdNum_5 = New System.Windows.Forms.Button()
		Me._cmdNum_8 = New System.Windows.Forms.Button()
		Me._cmdNum_0 = New System.Windows.Forms.Button()
		Me._cmdNum_1 = New System.Windows.Forms.Button()
		Me._cmdNum_4 = New System.Windows.Forms.Button()
		Me._cmdNum_7 = New System.Windows.Forms.Button()
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		CType(Me.cmdCalc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdNum, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MenuStrip1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		CType(Me.kansu, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.SuspendLayout()
		'
		'_kansu_8
		'
		Me._kansu_8.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_8.Location = New System.Drawing.Point(88, 14)
		Me._kansu_8.Name = "_kansu_8"
		Me._kansu_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_8.Size = New System.Drawing.Size(35, 30)
		Me._kansu_8.TabIndex = 21
		Me._kansu_8.Text = "√"
		Me._kansu_8.UseVisualStyleBackColor = False
		'
		'cmdClear
		'
		Me.cmdClear.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.cmdClear.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdClear.ForeColor = System.Drawing.Color.Red
		Me.cmdClear.Location = New System.Drawing.Point(47, 122)
		Me.cmdClear.Name = "cmdClear"
		Me.cmdClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClear.Size = New System.Drawing.Size(35, 30)
		Me.cmdClear.TabIndex = 20
		Me.cmdClear.Text = "C"
		Me.cmdClear.UseVisualStyleBackColor = False
		'
		'_cmdCalc_0
		'
		Me._cmdCalc_0.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdCalc_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCalc_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdCalc_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalc.SetIndex(Me._cmdCalc_0, CType(0, Short))
		Me._cmdCalc_0.Location = New System.Drawing.Point(6, 86)
		Me._cmdCalc_0.Name = "_cmdCalc_0"
		Me._cmdCalc_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCalc_0.Size = New System.Drawing.Size(35, 30)
		Me._cmdCalc_0.TabIndex = 17
		Me._cmdCalc_0.Text = "+"
		Me._cmdCalc_0.UseVisualStyleBackColor = False
		'
		'_cmdCalc_1
		'
		Me._cmdCalc_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdCalc_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCalc_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdCalc_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalc.SetIndex(Me._cmdCalc_1, CType(1, Short))
		Me._cmdCalc_1.Location = New System.Drawing.Point(47, 86)
		Me._cmdCalc_1.Name = "_cmdCalc_1"
		Me._cmdCalc_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCalc_1.Size = New System.Drawing.Size(35, 30)
		Me._cmdCalc_1.TabIndex = 18
		Me._cmdCalc_1.Text = "-"
		Me._cmdCalc_1.UseVisualStyleBackColor = False
		'
		'_cmdCalc_2
		'
		Me._cmdCalc_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdCalc_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCalc_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdCalc_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalc.SetIndex(Me._cmdCalc_2, CType(2, Short))
		Me._cmdCalc_2.Location = New System.Drawing.Point(6, 50)
		Me._cmdCalc_2.Name = "_cmdCalc_2"
		Me._cmdCalc_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCalc_2.Size = New System.Drawing.Size(35, 30)
		Me._cmdCalc_2.TabIndex = 15
		Me._cmdCalc_2.Text = "*"
		Me._cmdCalc_2.UseVisualStyleBackColor = False
		'
		'_cmdCalc_3
		'
		Me._cmdCalc_3.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdCalc_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCalc_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdCalc_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalc.SetIndex(Me._cmdCalc_3, CType(3, Short))
		Me._cmdCalc_3.Location = New System.Drawing.Point(47, 50)
		Me._cmdCalc_3.Name = "_cmdCalc_3"
		Me._cmdCalc_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCalc_3.Size = New System.Drawing.Size(35, 30)
		Me._cmdCalc_3.TabIndex = 16
		Me._cmdCalc_3.Text = "/"
		Me._cmdCalc_3.UseVisualStyleBackColor = False
		'
		'_cmdCalc_4
		'
		Me._cmdCalc_4.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdCalc_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdCalc_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdCalc_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdCalc.SetIndex(Me._cmdCalc_4, CType(4, Short))
		Me._cmdCalc_4.Location = New System.Drawing.Point(6, 122)
		Me._cmdCalc_4.Name = "_cmdCalc_4"
		Me._cmdCalc_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdCalc_4.Size = New System.Drawing.Size(35, 30)
		Me._cmdCalc_4.TabIndex = 19
		Me._cmdCalc_4.Text = "="
		Me._cmdCalc_4.UseVisualStyleBackColor = False
		'
		'StatusStrip1
		'
		' Mono sizes an empty, auto-sized StatusStrip to a height of 0 and leaves the keypad buttons
		' added before it under GroupBox2, so it keeps its designed size.
		Me.StatusStrip1.AutoSize = False
		Me.StatusStrip1.Location = New System.Drawing.Point(0, 244)
		Me.StatusStrip1.Name = "StatusStrip1"
		Me.StatusStrip1.Size = New System.Drawing.Size(377, 22)
		Me.StatusStrip1.TabIndex = 22
		Me.StatusStrip1.Text = "StatusStrip1"
		'
		'_kansu_10
		'
		Me._kansu_10.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_10.Location = New System.Drawing.Point(88, 86)
		Me._kansu_10.Name = "_kansu_10"
		Me._kansu_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_10.Size = New System.Drawing.Size(35, 30)
		Me._kansu_10.TabIndex = 24
		Me._kansu_10.Text = "X"
		Me._kansu_10.UseVisualStyleBackColor = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(110, 92)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(11, 11)
		Me.Label1.TabIndex = 25
		Me.Label1.Text = "2"
		'
		'_kansu_11
		'
		Me._kansu_11.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_11.Location = New System.Drawing.Point(88, 122)
		Me._kansu_11.Name = "_kansu_11"
		Me._kansu_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_11.Size = New System.Drawing.Size(35, 30)
		Me._kansu_11.TabIndex = 26
		Me._kansu_11.Text = " X"
		Me._kansu_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._kansu_11.UseVisualStyleBackColor = False
		'
		'TB1
		'
		Me.TB1.AcceptsReturn = True
		Me.TB1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.TB1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TB1.Location = New System.Drawing.Point(107, 125)
		Me.TB1.Name = "TB1"
		Me.TB1.Size = New System.Drawing.Size(10, 18)
		Me.TB1.TabIndex = 25
		Me.TB1.Text = "3"
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(377, 24)
		Me.MenuStrip1.TabIndex = 38
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'ファイルFToolStripMenuItem
		'
		Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.終了XToolStripMenuItem})
		Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
		Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
		Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
		Me.ToolStripMenuItem1.Text = "公式メモを開く"
		'
		'ToolStripMenuItem2
		'
		Me.ToolStripMenuItem2.Enabled = False
		Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
		Me.ToolStripMenuItem2.Size = New System.Drawing.Size(150, 22)
		Me.ToolStripMenuItem2.Text = "公式メモを閉じる"
		Me.ToolStripMenuItem2.Visible = False
		'
		'終了XToolStripMenuItem
		'
		Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
		Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
		Me.終了XToolStripMenuItem.Text = "終了(&X)"
		'
		'ヘルプHToolStripMenuItem
		'
		Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.バージョン情報AToolStripMenuItem})
		Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
		Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
		Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
		'
		'ToolStripMenuItem3
		'
		Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
		Me.ToolStripMenuItem3.Size = New System.Drawing.Size(161, 22)
		Me.ToolStripMenuItem3.Text = "ヘルプ"
		'
		'バージョン情報AToolStripMenuItem
		'
		Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
		Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
		Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
		'
		'_kansu_9
		'
		Me._kansu_9.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_9.Location = New System.Drawing.Point(88, 50)
		Me._kansu_9.Name = "_kansu_9"
		Me._kansu_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_9.Size = New System.Drawing.Size(35, 30)
		Me._kansu_9.TabIndex = 23
		Me._kansu_9.Text = "√"
		Me._kansu_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me._kansu_9.UseVisualStyleBackColor = False
		'
		'TB2
		'
		Me.TB2.AcceptsReturn = True
		Me.TB2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.TB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TB2.Location = New System.Drawing.Point(92, 54)
		Me.TB2.Name = "TB2"
		Me.TB2.Size = New System.Drawing.Size(10, 18)
		Me.TB2.TabIndex = 22
		Me.TB2.Text = "3"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.TB2)
		Me.GroupBox3.Controls.Add(Me._cmdCalc_3)
		Me.GroupBox3.Controls.Add(Me._kansu_12)
		Me.GroupBox3.Controls.Add(Me._kansu_13)
		Me.GroupBox3.Controls.Add(Me._cmdCalc_2)
		Me.GroupBox3.Controls.Add(Me._cmdCalc_1)
		Me.GroupBox3.Controls.Add(Me._cmdCalc_0)
		Me.GroupBox3.Controls.Add(Me.cmdClear)
		Me.GroupBox3.Controls.Add(Me.TB1)
		Me.GroupBox3.Controls.Add(Me._cmdCalc_4)
		Me.GroupBox3.Controls.Add(Me._kansu_8)
		Me.GroupBox3.Controls.Add(Me.Label1)
		Me.GroupBox3.Controls.Add(Me._kansu_10)
		Me.GroupBox3.Controls.Add(Me._kansu_11)
		Me.GroupBox3.Controls.Add(Me._kansu_9)
		Me.GroupBox3.Location = New System.Drawing.Point(240, 81)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(132, 158)
		Me.GroupBox3.TabIndex = 44
		Me.GroupBox3.TabStop = False
		'
		'_kansu_12
		'
		Me._kansu_12.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_12.ForeColor = System.Drawing.Color.Black
		Me._kansu_12.Location = New System.Drawing.Point(6, 14)
		Me._kansu_12.Name = "_kansu_12"
		Me._kansu_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_12.Size = New System.Drawing.Size(35, 30)
		Me._kansu_12.TabIndex = 13
		Me._kansu_12.Text = "("
		Me._kansu_12.UseVisualStyleBackColor = False
		'
		'_kansu_13
		'
		Me._kansu_13.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_13.ForeColor = System.Drawing.Color.Black
		Me._kansu_13.Location = New System.Drawing.Point(47, 14)
		Me._kansu_13.Name = "_kansu_13"
		Me._kansu_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_13.Size = New System.Drawing.Size(35, 30)
		Me._kansu_13.TabIndex = 14
		Me._kansu_13.Text = ")"
		Me._kansu_13.UseVisualStyleBackColor = False
		'
		'txtExpression
		'
		Me.txtExpression.Location = New System.Drawing.Point(11, 59)
		Me.txtExpression.Name = "txtExpression"
		Me.txtExpression.Size = New System.Drawing.Size(352, 19)
		Me.txtExpression.TabIndex = 50
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.lblCalc)
		Me.GroupBox5.Controls.Add(Me.lblResult)
		Me.GroupBox5.Location = New System.Drawing.Point(5, 23)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(367, 60)
		Me.GroupBox5.TabIndex = 53
		Me.GroupBox5.TabStop = False
		'
		'lblCalc
		'
		Me.lblCalc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblCalc.Location = New System.Drawing.Point(6, 11)
		Me.lblCalc.Name = "lblCalc"
		Me.lblCalc.Size = New System.Drawing.Size(40, 23)
		Me.lblCalc.TabIndex = 2
		'
		'lblResult
		'
		Me.lblResult.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblResult.Location = New System.Drawing.Point(52, 11)
		Me.lblResult.Name = "lblResult"
		Me.lblResult.Size = New System.Drawing.Size(306, 23)
		Me.lblResult.TabIndex = 1
		Me.lblResult.Text = "0"
		Me.lblResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_kansu_2
		'
		Me._kansu_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_2.Location = New System.Drawing.Point(6, 50)
		Me._kansu_2.Name = "_kansu_2"
		Me._kansu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_2.Size = New System.Drawing.Size(40, 30)
		Me._kansu_2.TabIndex = 29
		Me._kansu_2.Text = "asin"
		Me._kansu_2.UseVisualStyleBackColor = False
		'
		'_kansu_0
		'
		Me._kansu_0.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_0.Location = New System.Drawing.Point(6, 14)
		Me._kansu_0.Name = "_kansu_0"
		Me._kansu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_0.Size = New System.Drawing.Size(40, 30)
		Me._kansu_0.TabIndex = 27
		Me._kansu_0.Text = "log"
		Me._kansu_0.UseVisualStyleBackColor = False
		'
		'_kansu_1
		'
		Me._kansu_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_1.Location = New System.Drawing.Point(52, 14)
		Me._kansu_1.Name = "_kansu_1"
		Me._kansu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_1.Size = New System.Drawing.Size(40, 30)
		Me._kansu_1.TabIndex = 28
		Me._kansu_1.Text = "PI"
		Me._kansu_1.UseVisualStyleBackColor = False
		'
		'_kansu_3
		'
		Me._kansu_3.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_3.Location = New System.Drawing.Point(52, 50)
		Me._kansu_3.Name = "_kansu_3"
		Me._kansu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_3.Size = New System.Drawing.Size(40, 30)
		Me._kansu_3.TabIndex = 30
		Me._kansu_3.Text = "sin"
		Me._kansu_3.UseVisualStyleBackColor = False
		'
		'_kansu_5
		'
		Me._kansu_5.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_5.Location = New System.Drawing.Point(52, 86)
		Me._kansu_5.Name = "_kansu_5"
		Me._kansu_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_5.Size = New System.Drawing.Size(40, 30)
		Me._kansu_5.TabIndex = 32
		Me._kansu_5.Text = "cos"
		Me._kansu_5.UseVisualStyleBackColor = False
		'
		'_kansu_4
		'
		Me._kansu_4.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_4.Location = New System.Drawing.Point(6, 86)
		Me._kansu_4.Name = "_kansu_4"
		Me._kansu_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_4.Size = New System.Drawing.Size(40, 30)
		Me._kansu_4.TabIndex = 31
		Me._kansu_4.Text = "acos"
		Me._kansu_4.UseVisualStyleBackColor = False
		'
		'_kansu_6
		'
		Me._kansu_6.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_6.Location = New System.Drawing.Point(6, 121)
		Me._kansu_6.Name = "_kansu_6"
		Me._kansu_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_6.Size = New System.Drawing.Size(40, 30)
		Me._kansu_6.TabIndex = 33
		Me._kansu_6.Text = "atan"
		Me._kansu_6.UseVisualStyleBackColor = False
		'
		'_kansu_7
		'
		Me._kansu_7.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._kansu_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._kansu_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._kansu_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._kansu_7.Location = New System.Drawing.Point(52, 121)
		Me._kansu_7.Name = "_kansu_7"
		Me._kansu_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._kansu_7.Size = New System.Drawing.Size(40, 30)
		Me._kansu_7.TabIndex = 34
		Me._kansu_7.Text = "tan"
		Me._kansu_7.UseVisualStyleBackColor = False
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me._kansu_7)
		Me.GroupBox1.Controls.Add(Me._kansu_6)
		Me.GroupBox1.Controls.Add(Me._kansu_4)
		Me.GroupBox1.Controls.Add(Me._kansu_5)
		Me.GroupBox1.Controls.Add(Me._kansu_3)
		Me.GroupBox1.Controls.Add(Me._kansu_1)
		Me.GroupBox1.Controls.Add(Me._kansu_0)
		Me.GroupBox1.Controls.Add(Me._kansu_2)
		Me.GroupBox1.Location = New System.Drawing.Point(5, 81)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(97, 158)
		Me.GroupBox1.TabIndex = 42
		Me.GroupBox1.TabStop = False
		'
		'_cmdNum_9
		'
		Me._cmdNum_9.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_9.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_9.Location = New System.Drawing.Point(195, 95)
		Me._cmdNum_9.Name = "_cmdNum_9"
		Me._cmdNum_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_9.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_9.TabIndex = 3
		Me._cmdNum_9.Text = "9"
		Me._cmdNum_9.UseVisualStyleBackColor = False
		'
		'_cmdNum_6
		'
		Me._cmdNum_6.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_6.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_6.Location = New System.Drawing.Point(195, 131)
		Me._cmdNum_6.Name = "_cmdNum_6"
		Me._cmdNum_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_6.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_6.TabIndex = 6
		Me._cmdNum_6.Text = "6"
		Me._cmdNum_6.UseVisualStyleBackColor = False
		'
		'_cmdNum_3
		'
		Me._cmdNum_3.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_3.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_3.Location = New System.Drawing.Point(195, 166)
		Me._cmdNum_3.Name = "_cmdNum_3"
		Me._cmdNum_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_3.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_3.TabIndex = 9
		Me._cmdNum_3.Text = "3"
		Me._cmdNum_3.UseVisualStyleBackColor = False
		'
		'cmdHanten
		'
		Me.cmdHanten.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.cmdHanten.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHanten.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdHanten.ForeColor = System.Drawing.Color.Blue
		Me.cmdHanten.Location = New System.Drawing.Point(195, 202)
		Me.cmdHanten.Name = "cmdHanten"
		Me.cmdHanten.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHanten.Size = New System.Drawing.Size(35, 30)
		Me.cmdHanten.TabIndex = 12
		Me.cmdHanten.Text = "+/-"
		Me.cmdHanten.UseVisualStyleBackColor = False
		'
		'_cmdNum_10
		'
		Me._cmdNum_10.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_10.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_10.Location = New System.Drawing.Point(154, 202)
		Me._cmdNum_10.Name = "_cmdNum_10"
		Me._cmdNum_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_10.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_10.TabIndex = 11
		Me._cmdNum_10.Text = "."
		Me._cmdNum_10.UseVisualStyleBackColor = False
		'
		'_cmdNum_2
		'
		Me._cmdNum_2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_2.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_2.Location = New System.Drawing.Point(154, 166)
		Me._cmdNum_2.Name = "_cmdNum_2"
		Me._cmdNum_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_2.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_2.TabIndex = 8
		Me._cmdNum_2.Text = "2"
		Me._cmdNum_2.UseVisualStyleBackColor = False
		'
		'_cmdNum_5
		'
		Me._cmdNum_5.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_5.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_5.Location = New System.Drawing.Point(154, 131)
		Me._cmdNum_5.Name = "_cmdNum_5"
		Me._cmdNum_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_5.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_5.TabIndex = 5
		Me._cmdNum_5.Text = "5"
		Me._cmdNum_5.UseVisualStyleBackColor = False
		'
		'_cmdNum_8
		'
		Me._cmdNum_8.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_8.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_8.Location = New System.Drawing.Point(154, 95)
		Me._cmdNum_8.Name = "_cmdNum_8"
		Me._cmdNum_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_8.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_8.TabIndex = 2
		Me._cmdNum_8.Text = "8"
		Me._cmdNum_8.UseVisualStyleBackColor = False
		'
		'_cmdNum_0
		'
		Me._cmdNum_0.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_0.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_0.Location = New System.Drawing.Point(5, 121)
		Me._cmdNum_0.Name = "_cmdNum_0"
		Me._cmdNum_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_0.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_0.TabIndex = 10
		Me._cmdNum_0.Text = "0"
		Me._cmdNum_0.UseVisualStyleBackColor = False
		'
		'_cmdNum_1
		'
		Me._cmdNum_1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_1.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_1.Location = New System.Drawing.Point(113, 166)
		Me._cmdNum_1.Name = "_cmdNum_1"
		Me._cmdNum_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_1.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_1.TabIndex = 7
		Me._cmdNum_1.Text = "1"
		Me._cmdNum_1.UseVisualStyleBackColor = False
		'
		'_cmdNum_4
		'
		Me._cmdNum_4.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_4.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_4.Location = New System.Drawing.Point(113, 131)
		Me._cmdNum_4.Name = "_cmdNum_4"
		Me._cmdNum_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_4.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_4.TabIndex = 4
		Me._cmdNum_4.Text = "4"
		Me._cmdNum_4.UseVisualStyleBackColor = False
		'
		'_cmdNum_7
		'
		Me._cmdNum_7.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me._cmdNum_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdNum_7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdNum_7.ForeColor = System.Drawing.Color.Blue
		Me._cmdNum_7.Location = New System.Drawing.Point(113, 95)
		Me._cmdNum_7.Name = "_cmdNum_7"
		Me._cmdNum_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdNum_7.Size = New System.Drawing.Size(35, 30)
		Me._cmdNum_7.TabIndex = 1
		Me._cmdNum_7.Text = "7"
		Me._cmdNum_7.UseVisualStyleBackColor = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me._cmdNum_0)
		Me.GroupBox2.Location = New System.Drawing.Point(108, 81)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(126, 158)
		Me.GroupBox2.TabIndex = 54
		Me.GroupBox2.TabStop = False
		'
		'frmCalc
		'
		Me.AcceptButton = Me._cmdCalc_4
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(377, 266)
		Me.Controls.Add(Me._cmdNum_7)
		Me.Controls.Add(Me._cmdNum_4)
		Me.Controls.Add(Me._cmdNum_1)
		Me.Controls.Add(Me.txtExpression)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Controls.Add(Me._cmdNum_8)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me._cmdNum_5)
		Me.Controls.Add(Me._cmdNum_2)
		Me.Controls.Add(Me._cmdNum_10)
		Me.Controls.Add(Me.cmdHanten)
		Me.Controls.Add(Me._cmdNum_3)
		Me.Controls.Add(Me.StatusStrip1)
		Me.Controls.Add(Me._cmdNum_6)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me._cmdNum_9)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(79, 114)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmCalc"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "メモ関電卓"
		CType(Me.cmdCalc, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmdNum, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		CType(Me.kansu, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
