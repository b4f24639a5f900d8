<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TP3 = New System.Windows.Forms.TabPage()
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.NoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.計算式DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.公式種類DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Table1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet = New Project1.DataSet1()
        Me.TP2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB3 = New System.Windows.Forms.TextBox()
        Me.TB2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TB1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.kekka = New System.Windows.Forms.TextBox()
        Me.Pl1 = New System.Windows.Forms.Panel()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Kekkasiki = New System.Windows.Forms.TextBox()
        Me.TP1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Na4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Na3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Na2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Na1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.T1TA = New Project1.DataSet1TableAdapters.Table1TableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TP3.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Table1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Pl1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TP3)
        Me.TabControl1.Controls.Add(Me.TP2)
        Me.TabControl1.Controls.Add(Me.TP1)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(477, 272)
        Me.TabControl1.TabIndex = 1
        '
        'TP3
        '
        Me.TP3.AutoScroll = True
        Me.TP3.Controls.Add(Me.DGV2)
        Me.TP3.Location = New System.Drawing.Point(4, 21)
        Me.TP3.Name = "TP3"
        Me.TP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TP3.Size = New System.Drawing.Size(469, 247)
        Me.TP3.TabIndex = 2
        Me.TP3.Text = "公式一覧"
        Me.TP3.UseVisualStyleBackColor = True
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToResizeRows = False
        Me.DGV2.AutoGenerateColumns = False
        Me.DGV2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV2.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DGV2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DGV2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NoDataGridViewTextBoxColumn, Me.名称DataGridViewTextBoxColumn, Me.計算式DataGridViewTextBoxColumn, Me.公式種類DataGridViewTextBoxColumn, Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn})
        Me.DGV2.DataSource = Me.Table1BindingSource1
        Me.DGV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV2.Location = New System.Drawing.Point(3, 3)
        Me.DGV2.Name = "DGV2"
        Me.DGV2.ReadOnly = True
        Me.DGV2.RowHeadersVisible = False
        Me.DGV2.RowTemplate.Height = 21
        Me.DGV2.Size = New System.Drawing.Size(463, 241)
        Me.DGV2.TabIndex = 1
        '
        'NoDataGridViewTextBoxColumn
        '
        Me.NoDataGridViewTextBoxColumn.DataPropertyName = "No"
        Me.NoDataGridViewTextBoxColumn.HeaderText = "No"
        Me.NoDataGridViewTextBoxColumn.Name = "NoDataGridViewTextBoxColumn"
        Me.NoDataGridViewTextBoxColumn.ReadOnly = True
        Me.NoDataGridViewTextBoxColumn.Visible = False
        '
        '名称DataGridViewTextBoxColumn
        '
        Me.名称DataGridViewTextBoxColumn.DataPropertyName = "名称"
        Me.名称DataGridViewTextBoxColumn.HeaderText = "名称"
        Me.名称DataGridViewTextBoxColumn.Name = "名称DataGridViewTextBoxColumn"
        Me.名称DataGridViewTextBoxColumn.ReadOnly = True
        '
        '計算式DataGridViewTextBoxColumn
        '
        Me.計算式DataGridViewTextBoxColumn.DataPropertyName = "計算式"
        Me.計算式DataGridViewTextBoxColumn.HeaderText = "計算式"
        Me.計算式DataGridViewTextBoxColumn.Name = "計算式DataGridViewTextBoxColumn"
        Me.計算式DataGridViewTextBoxColumn.ReadOnly = True
        '
        '公式種類DataGridViewTextBoxColumn
        '
        Me.公式種類DataGridViewTextBoxColumn.DataPropertyName = "公式種類"
        Me.公式種類DataGridViewTextBoxColumn.HeaderText = "公式種類"
        Me.公式種類DataGridViewTextBoxColumn.Name = "公式種類DataGridViewTextBoxColumn"
        Me.公式種類DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn
        '
        Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn.DataPropertyName = "ﾕｰｻﾞｰｺﾒﾝﾄ"
        Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn.HeaderText = "ﾕｰｻﾞｰｺﾒﾝﾄ"
        Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn.Name = "ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn"
        Me.ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Table1BindingSource1
        '
        Me.Table1BindingSource1.DataMember = "Table1"
        Me.Table1BindingSource1.DataSource = Me.DataSet
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TP2
        '
        Me.TP2.Controls.Add(Me.GroupBox3)
        Me.TP2.Controls.Add(Me.GroupBox4)
        Me.TP2.Location = New System.Drawing.Point(4, 21)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(469, 247)
        Me.TP2.TabIndex = 1
        Me.TP2.Text = "式の計算"
        Me.TP2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TB3)
        Me.GroupBox3.Controls.Add(Me.TB2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TB1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(460, 102)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "選択公式"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "ｺﾒﾝﾄ"
        '
        'TB3
        '
        Me.TB3.Location = New System.Drawing.Point(53, 69)
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(400, 19)
        Me.TB3.TabIndex = 4
        '
        'TB2
        '
        Me.TB2.Location = New System.Drawing.Point(53, 44)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(400, 19)
        Me.TB2.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "計算式"
        '
        'TB1
        '
        Me.TB1.Location = New System.Drawing.Point(53, 19)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(400, 19)
        Me.TB1.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "名称"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.kekka)
        Me.GroupBox4.Controls.Add(Me.Pl1)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Kekkasiki)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 114)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(460, 126)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "公式計算"
        '
        'kekka
        '
        Me.kekka.Location = New System.Drawing.Point(69, 101)
        Me.kekka.Name = "kekka"
        Me.kekka.Size = New System.Drawing.Size(341, 19)
        Me.kekka.TabIndex = 10
        Me.kekka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pl1
        '
        Me.Pl1.AutoScroll = True
        Me.Pl1.Controls.Add(Me.DGV1)
        Me.Pl1.Location = New System.Drawing.Point(8, 18)
        Me.Pl1.Name = "Pl1"
        Me.Pl1.Size = New System.Drawing.Size(446, 59)
        Me.Pl1.TabIndex = 9
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGV1.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.Location = New System.Drawing.Point(0, 0)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowTemplate.Height = 21
        Me.DGV1.Size = New System.Drawing.Size(446, 59)
        Me.DGV1.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "計算結果"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(416, 95)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "＝"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Kekkasiki
        '
        Me.Kekkasiki.Location = New System.Drawing.Point(69, 80)
        Me.Kekkasiki.Name = "Kekkasiki"
        Me.Kekkasiki.Size = New System.Drawing.Size(341, 19)
        Me.Kekkasiki.TabIndex = 4
        '
        'TP1
        '
        Me.TP1.Controls.Add(Me.GroupBox2)
        Me.TP1.Controls.Add(Me.GroupBox1)
        Me.TP1.Location = New System.Drawing.Point(4, 21)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(2)
        Me.TP1.Size = New System.Drawing.Size(469, 247)
        Me.TP1.TabIndex = 0
        Me.TP1.Text = "式の登録"
        Me.TP1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(240, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(225, 230)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "送信について"
        Me.GroupBox2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Na4)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Na3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Na2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Na1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 230)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "公式"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(8, 203)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(197, 16)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "登録と同時に公式情報を送信する。"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Na4
        '
        Me.Na4.Location = New System.Drawing.Point(8, 156)
        Me.Na4.Multiline = True
        Me.Na4.Name = "Na4"
        Me.Na4.Size = New System.Drawing.Size(211, 40)
        Me.Na4.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "ユーザーコメント"
        '
        'Na3
        '
        Me.Na3.Location = New System.Drawing.Point(8, 118)
        Me.Na3.Multiline = True
        Me.Na3.Name = "Na3"
        Me.Na3.Size = New System.Drawing.Size(211, 20)
        Me.Na3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "公式の種類"
        '
        'Na2
        '
        Me.Na2.Location = New System.Drawing.Point(8, 75)
        Me.Na2.Multiline = True
        Me.Na2.Name = "Na2"
        Me.Na2.Size = New System.Drawing.Size(211, 25)
        Me.Na2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "計算式"
        '
        'Na1
        '
        Me.Na1.Location = New System.Drawing.Point(8, 31)
        Me.Na1.Multiline = True
        Me.Na1.Name = "Na1"
        Me.Na1.Size = New System.Drawing.Size(211, 25)
        Me.Na1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "名称"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(141, 284)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 20)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "閉じる"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(9, 284)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "登録"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(75, 284)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 20)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "削除"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'T1TA
        '
        Me.T1TA.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 316)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "公式メモ"
        Me.TabControl1.ResumeLayout(False)
        Me.TP3.ResumeLayout(False)
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Table1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Pl1.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TP3 As System.Windows.Forms.TabPage
    Friend WithEvents TP2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB3 As System.Windows.Forms.TextBox
    Friend WithEvents TB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pl1 As System.Windows.Forms.Panel
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Kekkasiki As System.Windows.Forms.TextBox
    Friend WithEvents TP1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Na4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Na3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Na2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Na1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents kekka As System.Windows.Forms.TextBox
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataSet As Project1.DataSet1
    Friend WithEvents T1TA As Project1.DataSet1TableAdapters.Table1TableAdapter
    Friend WithEvents NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 名称DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 計算式DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 公式種類DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ﾕｰｻﾞｰｺﾒﾝﾄDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Table1BindingSource1 As System.Windows.Forms.BindingSource

End Class
