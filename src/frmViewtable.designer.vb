Partial Class frmViewtable
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
Me.dataGridView1 = New System.Windows.Forms.DataGridView()
Me.tabControl1 = New System.Windows.Forms.TabControl()
Me.tabPage1 = New System.Windows.Forms.TabPage()
Me.Button7 = New System.Windows.Forms.Button()
Me.btnClear = New System.Windows.Forms.Button()
Me.btnSave = New System.Windows.Forms.Button()
Me.CheckBox1 = New System.Windows.Forms.CheckBox()
Me.Button6 = New System.Windows.Forms.Button()
Me.DataGridView5 = New System.Windows.Forms.DataGridView()
Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.ComboBox2 = New System.Windows.Forms.ComboBox()
Me.ComboBox1 = New System.Windows.Forms.ComboBox()
Me.Button5 = New System.Windows.Forms.Button()
Me.TextBox1 = New System.Windows.Forms.TextBox()
Me.PictureBox1 = New System.Windows.Forms.PictureBox()
Me.Button4 = New System.Windows.Forms.Button()
Me.DataGridView4 = New System.Windows.Forms.DataGridView()
Me.chk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.guroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Button2 = New System.Windows.Forms.Button()
Me.Button1 = New System.Windows.Forms.Button()
Me.dgv1_carlist = New System.Windows.Forms.DataGridView()
Me.seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.車輛番号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.SIM = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.担当者 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.縮尺 = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.tabPage2 = New System.Windows.Forms.TabPage()
Me.dgv2_erea = New System.Windows.Forms.DataGridView()
Me.顧客名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.住所１ = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.住所２ = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.電話 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.緯度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.経度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.縮尺area = New System.Windows.Forms.DataGridViewComboBoxColumn()
Me.button = New System.Windows.Forms.DataGridViewButtonColumn()
Me.tabPage3 = New System.Windows.Forms.TabPage()
Me.tabPage4 = New System.Windows.Forms.TabPage()
Me.dataGridView2 = New System.Windows.Forms.DataGridView()
Me.TabPage5 = New System.Windows.Forms.TabPage()
Me.Button3 = New System.Windows.Forms.Button()
Me.DataGridView3 = New System.Windows.Forms.DataGridView()
Me.Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.port = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.service = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.pass = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.key = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.TabPage6 = New System.Windows.Forms.TabPage()
Me.Label33 = New System.Windows.Forms.Label()
Me.CheckBox3 = New System.Windows.Forms.CheckBox()
Me.Label32 = New System.Windows.Forms.Label()
Me.Label30 = New System.Windows.Forms.Label()
Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
Me.Label31 = New System.Windows.Forms.Label()
Me.Label28 = New System.Windows.Forms.Label()
Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
Me.Label29 = New System.Windows.Forms.Label()
Me.Label27 = New System.Windows.Forms.Label()
Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
Me.Label26 = New System.Windows.Forms.Label()
Me.Label25 = New System.Windows.Forms.Label()
Me.txtKey = New System.Windows.Forms.TextBox()
Me.Label24 = New System.Windows.Forms.Label()
Me.CheckBox2 = New System.Windows.Forms.CheckBox()
Me.PictureBox3 = New System.Windows.Forms.PictureBox()
Me.PictureBox2 = New System.Windows.Forms.PictureBox()
Me.Label23 = New System.Windows.Forms.Label()
Me.chktimer6 = New System.Windows.Forms.CheckBox()
Me.chktimer5 = New System.Windows.Forms.CheckBox()
Me.chktimer4 = New System.Windows.Forms.CheckBox()
Me.chktimer3 = New System.Windows.Forms.CheckBox()
Me.chktimer2 = New System.Windows.Forms.CheckBox()
Me.chktimer1 = New System.Windows.Forms.CheckBox()
Me.Label22 = New System.Windows.Forms.Label()
Me.Label21 = New System.Windows.Forms.Label()
Me.txt経度 = New System.Windows.Forms.TextBox()
Me.Label20 = New System.Windows.Forms.Label()
Me.txt緯度 = New System.Windows.Forms.TextBox()
Me.Label19 = New System.Windows.Forms.Label()
Me.txtメモ = New System.Windows.Forms.TextBox()
Me.Label18 = New System.Windows.Forms.Label()
Me.txt表示名 = New System.Windows.Forms.TextBox()
Me.Button9 = New System.Windows.Forms.Button()
Me.Label17 = New System.Windows.Forms.Label()
Me.Label15 = New System.Windows.Forms.Label()
Me.Label16 = New System.Windows.Forms.Label()
Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
Me.Label13 = New System.Windows.Forms.Label()
Me.Label14 = New System.Windows.Forms.Label()
Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
Me.Label12 = New System.Windows.Forms.Label()
Me.Label11 = New System.Windows.Forms.Label()
Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
Me.Label10 = New System.Windows.Forms.Label()
Me.Label6 = New System.Windows.Forms.Label()
Me.ChkOffAlert6 = New System.Windows.Forms.CheckBox()
Me.ChkOffAlert5 = New System.Windows.Forms.CheckBox()
Me.ChkOffAlert4 = New System.Windows.Forms.CheckBox()
Me.ChkOffAlert3 = New System.Windows.Forms.CheckBox()
Me.ChkOffAlert2 = New System.Windows.Forms.CheckBox()
Me.ChkOffAlert1 = New System.Windows.Forms.CheckBox()
Me.Label7 = New System.Windows.Forms.Label()
Me.ChkOffloop6 = New System.Windows.Forms.CheckBox()
Me.ChkOffloop5 = New System.Windows.Forms.CheckBox()
Me.ChkOffloop4 = New System.Windows.Forms.CheckBox()
Me.ChkOffloop3 = New System.Windows.Forms.CheckBox()
Me.ChkOffloop2 = New System.Windows.Forms.CheckBox()
Me.ChkOffloop1 = New System.Windows.Forms.CheckBox()
Me.Label8 = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.TextOff6Sound = New System.Windows.Forms.TextBox()
Me.TextOff5Sound = New System.Windows.Forms.TextBox()
Me.TextOff4Sound = New System.Windows.Forms.TextBox()
Me.TextOff3Sound = New System.Windows.Forms.TextBox()
Me.TextOff2Sound = New System.Windows.Forms.TextBox()
Me.TextOff1Sound = New System.Windows.Forms.TextBox()
Me.TextOFF6Mes = New System.Windows.Forms.TextBox()
Me.TextOFF5Mes = New System.Windows.Forms.TextBox()
Me.TextOFF4Mes = New System.Windows.Forms.TextBox()
Me.TextOFF3Mes = New System.Windows.Forms.TextBox()
Me.TextOFF2Mes = New System.Windows.Forms.TextBox()
Me.TextOFF1Mes = New System.Windows.Forms.TextBox()
Me.ChkOff6 = New System.Windows.Forms.CheckBox()
Me.ChkOff5 = New System.Windows.Forms.CheckBox()
Me.ChkOff4 = New System.Windows.Forms.CheckBox()
Me.ChkOff3 = New System.Windows.Forms.CheckBox()
Me.ChkOff2 = New System.Windows.Forms.CheckBox()
Me.ChkOff1 = New System.Windows.Forms.CheckBox()
Me.Label5 = New System.Windows.Forms.Label()
Me.ChkOnAlert6 = New System.Windows.Forms.CheckBox()
Me.ChkOnAlert5 = New System.Windows.Forms.CheckBox()
Me.ChkOnAlert4 = New System.Windows.Forms.CheckBox()
Me.ChkOnAlert3 = New System.Windows.Forms.CheckBox()
Me.ChkOnAlert2 = New System.Windows.Forms.CheckBox()
Me.ChkOnAlert1 = New System.Windows.Forms.CheckBox()
Me.Label4 = New System.Windows.Forms.Label()
Me.ChkOnloop6 = New System.Windows.Forms.CheckBox()
Me.ChkOnloop5 = New System.Windows.Forms.CheckBox()
Me.ChkOnloop4 = New System.Windows.Forms.CheckBox()
Me.ChkOnloop3 = New System.Windows.Forms.CheckBox()
Me.ChkOnloop2 = New System.Windows.Forms.CheckBox()
Me.ChkOnloop1 = New System.Windows.Forms.CheckBox()
Me.Label3 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.TextOn6Sound = New System.Windows.Forms.TextBox()
Me.TextOn5Sound = New System.Windows.Forms.TextBox()
Me.TextOn4Sound = New System.Windows.Forms.TextBox()
Me.TextOn3Sound = New System.Windows.Forms.TextBox()
Me.TextOn2Sound = New System.Windows.Forms.TextBox()
Me.TextOn1Sound = New System.Windows.Forms.TextBox()
Me.TextOn6Mes = New System.Windows.Forms.TextBox()
Me.TextOn5Mes = New System.Windows.Forms.TextBox()
Me.TextOn4Mes = New System.Windows.Forms.TextBox()
Me.TextOn3Mes = New System.Windows.Forms.TextBox()
Me.TextOn2Mes = New System.Windows.Forms.TextBox()
Me.TextOn1Mes = New System.Windows.Forms.TextBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.ChkOn6 = New System.Windows.Forms.CheckBox()
Me.ChkOn5 = New System.Windows.Forms.CheckBox()
Me.ChkOn4 = New System.Windows.Forms.CheckBox()
Me.ChkOn3 = New System.Windows.Forms.CheckBox()
Me.ChkOn2 = New System.Windows.Forms.CheckBox()
Me.ChkOn1 = New System.Windows.Forms.CheckBox()
Me.Label34 = New System.Windows.Forms.Label()
Me.Label35 = New System.Windows.Forms.Label()
Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
Me.Label36 = New System.Windows.Forms.Label()
CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.tabControl1.SuspendLayout()
Me.tabPage1.SuspendLayout()
CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.dgv1_carlist, System.ComponentModel.ISupportInitialize).BeginInit()
Me.tabPage2.SuspendLayout()
CType(Me.dgv2_erea, System.ComponentModel.ISupportInitialize).BeginInit()
Me.tabPage3.SuspendLayout()
Me.tabPage4.SuspendLayout()
CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
Me.TabPage5.SuspendLayout()
CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
Me.TabPage6.SuspendLayout()
CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'dataGridView1
'
Me.dataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.dataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
Me.dataGridView1.Location = New System.Drawing.Point(0, 0)
Me.dataGridView1.Name = "dataGridView1"
Me.dataGridView1.RowTemplate.Height = 21
Me.dataGridView1.Size = New System.Drawing.Size(1269, 528)
Me.dataGridView1.TabIndex = 1
'
'tabControl1
'
Me.tabControl1.Controls.Add(Me.tabPage1)
Me.tabControl1.Controls.Add(Me.tabPage2)
Me.tabControl1.Controls.Add(Me.tabPage3)
Me.tabControl1.Controls.Add(Me.tabPage4)
Me.tabControl1.Controls.Add(Me.TabPage5)
Me.tabControl1.Controls.Add(Me.TabPage6)
Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
Me.tabControl1.Location = New System.Drawing.Point(0, 0)
Me.tabControl1.Name = "tabControl1"
Me.tabControl1.SelectedIndex = 0
Me.tabControl1.Size = New System.Drawing.Size(1277, 554)
Me.tabControl1.TabIndex = 4
'
'tabPage1
'
Me.tabPage1.Controls.Add(Me.Button7)
Me.tabPage1.Controls.Add(Me.btnClear)
Me.tabPage1.Controls.Add(Me.btnSave)
Me.tabPage1.Controls.Add(Me.CheckBox1)
Me.tabPage1.Controls.Add(Me.Button6)
Me.tabPage1.Controls.Add(Me.DataGridView5)
Me.tabPage1.Controls.Add(Me.ComboBox2)
Me.tabPage1.Controls.Add(Me.ComboBox1)
Me.tabPage1.Controls.Add(Me.Button5)
Me.tabPage1.Controls.Add(Me.TextBox1)
Me.tabPage1.Controls.Add(Me.PictureBox1)
Me.tabPage1.Controls.Add(Me.Button4)
Me.tabPage1.Controls.Add(Me.DataGridView4)
Me.tabPage1.Controls.Add(Me.Button2)
Me.tabPage1.Controls.Add(Me.Button1)
Me.tabPage1.Controls.Add(Me.dgv1_carlist)
Me.tabPage1.Location = New System.Drawing.Point(4, 22)
Me.tabPage1.Name = "tabPage1"
Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
Me.tabPage1.Size = New System.Drawing.Size(1269, 528)
Me.tabPage1.TabIndex = 0
Me.tabPage1.Text = "車両リスト"
Me.tabPage1.UseVisualStyleBackColor = True
'
'Button7
'
Me.Button7.Location = New System.Drawing.Point(636, 3)
Me.Button7.Name = "Button7"
Me.Button7.Size = New System.Drawing.Size(106, 23)
Me.Button7.TabIndex = 15
Me.Button7.Text = "自動反映"
Me.Button7.UseVisualStyleBackColor = True
'
'btnClear
'
Me.btnClear.Location = New System.Drawing.Point(1113, 180)
Me.btnClear.Name = "btnClear"
Me.btnClear.Size = New System.Drawing.Size(153, 23)
Me.btnClear.TabIndex = 14
Me.btnClear.Text = "↓クリア"
Me.btnClear.UseVisualStyleBackColor = True
Me.btnClear.Visible = False
'
'btnSave
'
Me.btnSave.Location = New System.Drawing.Point(636, 502)
Me.btnSave.Name = "btnSave"
Me.btnSave.Size = New System.Drawing.Size(106, 23)
Me.btnSave.TabIndex = 13
Me.btnSave.Text = "詳細保存"
Me.btnSave.UseVisualStyleBackColor = True
Me.btnSave.Visible = False
'
'CheckBox1
'
Me.CheckBox1.AutoSize = True
Me.CheckBox1.Checked = True
Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
Me.CheckBox1.Location = New System.Drawing.Point(795, 180)
Me.CheckBox1.Name = "CheckBox1"
Me.CheckBox1.Size = New System.Drawing.Size(79, 16)
Me.CheckBox1.TabIndex = 12
Me.CheckBox1.Text = "↑全チェック"
Me.CheckBox1.UseVisualStyleBackColor = True
Me.CheckBox1.Visible = False
'
'Button6
'
Me.Button6.Location = New System.Drawing.Point(954, 180)
Me.Button6.Name = "Button6"
Me.Button6.Size = New System.Drawing.Size(153, 23)
Me.Button6.TabIndex = 11
Me.Button6.Text = "↓チェックした車輌を追加"
Me.Button6.UseVisualStyleBackColor = True
Me.Button6.Visible = False
'
'DataGridView5
'
Me.DataGridView5.AllowUserToAddRows = False
Me.DataGridView5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewComboBoxColumn2, Me.DataGridViewTextBoxColumn11})
Me.DataGridView5.Location = New System.Drawing.Point(748, 210)
Me.DataGridView5.Name = "DataGridView5"
Me.DataGridView5.RowTemplate.Height = 21
Me.DataGridView5.Size = New System.Drawing.Size(518, 315)
Me.DataGridView5.TabIndex = 10
'
'DataGridViewCheckBoxColumn1
'
Me.DataGridViewCheckBoxColumn1.HeaderText = "有効"
Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
Me.DataGridViewCheckBoxColumn1.TrueValue = "1"
Me.DataGridViewCheckBoxColumn1.Width = 50
'
'DataGridViewTextBoxColumn6
'
Me.DataGridViewTextBoxColumn6.HeaderText = "No"
Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
Me.DataGridViewTextBoxColumn6.Width = 40
'
'DataGridViewTextBoxColumn7
'
Me.DataGridViewTextBoxColumn7.HeaderText = "番号(name)"
Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
'
'DataGridViewTextBoxColumn8
'
Me.DataGridViewTextBoxColumn8.HeaderText = "SIM電話番号"
Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
'
'DataGridViewTextBoxColumn9
'
Me.DataGridViewTextBoxColumn9.HeaderText = "担当者"
Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
'
'DataGridViewTextBoxColumn10
'
Me.DataGridViewTextBoxColumn10.HeaderText = "コメント"
Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
'
'DataGridViewComboBoxColumn2
'
Me.DataGridViewComboBoxColumn2.HeaderText = "縮尺"
Me.DataGridViewComboBoxColumn2.Items.AddRange(New Object() {"01:１３００万", "02:　６５０万", "03:　３００万", "04:　１５０万", "05:　１００万", "06:　　７５万", "07:　　２５万", "08:　　１０万", "09:　　　５万", "10:　　　２万５千", "11:　　　１万", "12:　７５００", "13:　３５００", "14:　１５００", "15:　１０００", "16:　　５００"})
Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
Me.DataGridViewComboBoxColumn2.Width = 120
'
'DataGridViewTextBoxColumn11
'
Me.DataGridViewTextBoxColumn11.HeaderText = "guroup"
Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
'
'ComboBox2
'
Me.ComboBox2.FormattingEnabled = True
Me.ComboBox2.Items.AddRange(New Object() {"通常", "赤枠"})
Me.ComboBox2.Location = New System.Drawing.Point(636, 59)
Me.ComboBox2.Name = "ComboBox2"
Me.ComboBox2.Size = New System.Drawing.Size(106, 20)
Me.ComboBox2.TabIndex = 9
Me.ComboBox2.Visible = False
'
'ComboBox1
'
Me.ComboBox1.FormattingEnabled = True
Me.ComboBox1.Items.AddRange(New Object() {"通常", "赤枠"})
Me.ComboBox1.Location = New System.Drawing.Point(636, 239)
Me.ComboBox1.Name = "ComboBox1"
Me.ComboBox1.Size = New System.Drawing.Size(106, 20)
Me.ComboBox1.TabIndex = 8
'
'Button5
'
Me.Button5.Location = New System.Drawing.Point(636, 151)
Me.Button5.Name = "Button5"
Me.Button5.Size = New System.Drawing.Size(106, 23)
Me.Button5.TabIndex = 7
Me.Button5.Text = "取得"
Me.Button5.UseVisualStyleBackColor = True
Me.Button5.Visible = False
'
'TextBox1
'
Me.TextBox1.Location = New System.Drawing.Point(636, 295)
Me.TextBox1.Name = "TextBox1"
Me.TextBox1.Size = New System.Drawing.Size(106, 19)
Me.TextBox1.TabIndex = 6
'
'PictureBox1
'
Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.PictureBox1.Location = New System.Drawing.Point(654, 321)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(69, 45)
Me.PictureBox1.TabIndex = 5
Me.PictureBox1.TabStop = False
'
'Button4
'
Me.Button4.Location = New System.Drawing.Point(636, 266)
Me.Button4.Name = "Button4"
Me.Button4.Size = New System.Drawing.Size(106, 23)
Me.Button4.TabIndex = 4
Me.Button4.Text = "吹出文字色作成"
Me.Button4.UseVisualStyleBackColor = True
'
'DataGridView4
'
Me.DataGridView4.AllowUserToAddRows = False
Me.DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chk, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewComboBoxColumn1, Me.guroup})
Me.DataGridView4.Location = New System.Drawing.Point(748, 0)
Me.DataGridView4.Name = "DataGridView4"
Me.DataGridView4.RowTemplate.Height = 21
Me.DataGridView4.Size = New System.Drawing.Size(521, 174)
Me.DataGridView4.TabIndex = 3
'
'chk
'
Me.chk.HeaderText = "有効"
Me.chk.Name = "chk"
Me.chk.TrueValue = "1"
Me.chk.Width = 50
'
'DataGridViewTextBoxColumn1
'
Me.DataGridViewTextBoxColumn1.HeaderText = "No"
Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
Me.DataGridViewTextBoxColumn1.Width = 40
'
'DataGridViewTextBoxColumn2
'
Me.DataGridViewTextBoxColumn2.HeaderText = "番号(name)"
Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
'
'DataGridViewTextBoxColumn3
'
Me.DataGridViewTextBoxColumn3.HeaderText = "SIM電話番号"
Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
'
'DataGridViewTextBoxColumn4
'
Me.DataGridViewTextBoxColumn4.HeaderText = "担当者"
Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
'
'DataGridViewTextBoxColumn5
'
Me.DataGridViewTextBoxColumn5.HeaderText = "コメント"
Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
'
'DataGridViewComboBoxColumn1
'
Me.DataGridViewComboBoxColumn1.HeaderText = "縮尺"
Me.DataGridViewComboBoxColumn1.Items.AddRange(New Object() {"01:１３００万", "02:　６５０万", "03:　３００万", "04:　１５０万", "05:　１００万", "06:　　７５万", "07:　　２５万", "08:　　１０万", "09:　　　５万", "10:　　　２万５千", "11:　　　１万", "12:　７５００", "13:　３５００", "14:　１５００", "15:　１０００", "16:　　５００"})
Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
Me.DataGridViewComboBoxColumn1.Width = 120
'
'guroup
'
Me.guroup.HeaderText = "guroup"
Me.guroup.Name = "guroup"
'
'Button2
'
Me.Button2.Location = New System.Drawing.Point(636, 210)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(106, 23)
Me.Button2.TabIndex = 2
Me.Button2.Text = "←書換"
Me.Button2.UseVisualStyleBackColor = True
Me.Button2.Visible = False
'
'Button1
'
Me.Button1.Location = New System.Drawing.Point(636, 30)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(106, 23)
Me.Button1.TabIndex = 1
Me.Button1.Text = "再読込→"
Me.Button1.UseVisualStyleBackColor = True
'
'dgv1_carlist
'
Me.dgv1_carlist.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.dgv1_carlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.dgv1_carlist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.seq, Me.車輛番号, Me.SIM, Me.担当者, Me.memo, Me.縮尺})
Me.dgv1_carlist.Location = New System.Drawing.Point(3, 0)
Me.dgv1_carlist.Name = "dgv1_carlist"
Me.dgv1_carlist.RowTemplate.Height = 21
Me.dgv1_carlist.Size = New System.Drawing.Size(627, 525)
Me.dgv1_carlist.TabIndex = 0
'
'seq
'
Me.seq.DataPropertyName = "seq"
Me.seq.HeaderText = "No"
Me.seq.Name = "seq"
Me.seq.Width = 40
'
'車輛番号
'
Me.車輛番号.DataPropertyName = "車輛番号"
Me.車輛番号.HeaderText = "番号/名"
Me.車輛番号.Name = "車輛番号"
'
'SIM
'
Me.SIM.DataPropertyName = "SIM"
Me.SIM.HeaderText = "SIM電話番号"
Me.SIM.Name = "SIM"
'
'担当者
'
Me.担当者.DataPropertyName = "担当者"
Me.担当者.HeaderText = "担当者"
Me.担当者.Name = "担当者"
'
'memo
'
Me.memo.DataPropertyName = "memo"
Me.memo.HeaderText = "コメント"
Me.memo.Name = "memo"
'
'縮尺
'
Me.縮尺.DataPropertyName = "縮尺"
Me.縮尺.HeaderText = "縮尺"
Me.縮尺.Items.AddRange(New Object() {"01:１３００万", "02:　６５０万", "03:　３００万", "04:　１５０万", "05:　１００万", "06:　　７５万", "07:　　２５万", "08:　　１０万", "09:　　　５万", "10:　　　２万５千", "11:　　　１万", "12:　７５００", "13:　３５００", "14:　１５００", "15:　１０００", "16:　　５００"})
Me.縮尺.Name = "縮尺"
Me.縮尺.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
Me.縮尺.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
Me.縮尺.Width = 120
'
'tabPage2
'
Me.tabPage2.Controls.Add(Me.dgv2_erea)
Me.tabPage2.Location = New System.Drawing.Point(4, 22)
Me.tabPage2.Name = "tabPage2"
Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
Me.tabPage2.Size = New System.Drawing.Size(1269, 528)
Me.tabPage2.TabIndex = 1
Me.tabPage2.Text = "エリアリスト"
Me.tabPage2.UseVisualStyleBackColor = True
'
'dgv2_erea
'
Me.dgv2_erea.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.dgv2_erea.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.顧客名, Me.住所１, Me.住所２, Me.電話, Me.緯度, Me.経度, Me.縮尺area, Me.button})
Me.dgv2_erea.Dock = System.Windows.Forms.DockStyle.Fill
Me.dgv2_erea.Location = New System.Drawing.Point(3, 3)
Me.dgv2_erea.Name = "dgv2_erea"
Me.dgv2_erea.RowHeadersWidth = 40
Me.dgv2_erea.RowTemplate.Height = 21
Me.dgv2_erea.Size = New System.Drawing.Size(1263, 522)
Me.dgv2_erea.TabIndex = 0
'
'顧客名
'
Me.顧客名.DataPropertyName = "顧客名"
Me.顧客名.HeaderText = "エリア名"
Me.顧客名.Name = "顧客名"
'
'住所１
'
Me.住所１.DataPropertyName = "住所１"
Me.住所１.HeaderText = "種類"
Me.住所１.Items.AddRange(New Object() {"", "本社", "事業所", "待機所"})
Me.住所１.Name = "住所１"
Me.住所１.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
Me.住所１.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
'
'住所２
'
Me.住所２.DataPropertyName = "住所２"
Me.住所２.HeaderText = "距離（半径ｍ）"
Me.住所２.Items.AddRange(New Object() {"", "5", "10", "15", "20", "25", "50", "100", "150", "200", "300", "400", "500", "1000", "5000", "10000", "20000", "30000", "40000", "50000"})
Me.住所２.Name = "住所２"
Me.住所２.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
Me.住所２.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
Me.住所２.Width = 120
'
'電話
'
Me.電話.DataPropertyName = "電話"
Me.電話.HeaderText = "電話"
Me.電話.Name = "電話"
'
'緯度
'
Me.緯度.DataPropertyName = "緯度"
Me.緯度.HeaderText = "緯度"
Me.緯度.Name = "緯度"
'
'経度
'
Me.経度.DataPropertyName = "経度"
Me.経度.HeaderText = "経度"
Me.経度.Name = "経度"
'
'縮尺area
'
Me.縮尺area.DataPropertyName = "縮尺"
Me.縮尺area.HeaderText = "縮尺"
Me.縮尺area.Items.AddRange(New Object() {"01:１３００万", "02:　６５０万", "03:　３００万", "04:　１５０万", "05:　１００万", "06:　　７５万", "07:　　２５万", "08:　　１０万", "09:　　　５万", "10:　　　２万５千", "11:　　　１万", "12:　７５００", "13:　３５００", "14:　１５００", "15:　１０００", "16:　　５００"})
Me.縮尺area.Name = "縮尺area"
Me.縮尺area.Width = 120
'
'button
'
Me.button.HeaderText = "位置挿入"
Me.button.Name = "button"
Me.button.Text = "実行"
Me.button.ToolTipText = "緯度と経度を地図画面の上部の値に変更します。"
Me.button.UseColumnTextForButtonValue = True
Me.button.Width = 40
'
'tabPage3
'
Me.tabPage3.Controls.Add(Me.dataGridView1)
Me.tabPage3.Location = New System.Drawing.Point(4, 22)
Me.tabPage3.Name = "tabPage3"
Me.tabPage3.Size = New System.Drawing.Size(1269, 528)
Me.tabPage3.TabIndex = 2
Me.tabPage3.Text = "GPSデータ"
Me.tabPage3.UseVisualStyleBackColor = True
'
'tabPage4
'
Me.tabPage4.Controls.Add(Me.dataGridView2)
Me.tabPage4.Location = New System.Drawing.Point(4, 22)
Me.tabPage4.Name = "tabPage4"
Me.tabPage4.Size = New System.Drawing.Size(1269, 528)
Me.tabPage4.TabIndex = 3
Me.tabPage4.Text = "対象外GPS"
Me.tabPage4.UseVisualStyleBackColor = True
'
'dataGridView2
'
Me.dataGridView2.AllowUserToDeleteRows = False
Me.dataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.dataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
Me.dataGridView2.Location = New System.Drawing.Point(0, 0)
Me.dataGridView2.Name = "dataGridView2"
Me.dataGridView2.ReadOnly = True
Me.dataGridView2.RowTemplate.Height = 21
Me.dataGridView2.Size = New System.Drawing.Size(1269, 528)
Me.dataGridView2.TabIndex = 0
'
'TabPage5
'
Me.TabPage5.Controls.Add(Me.Button3)
Me.TabPage5.Controls.Add(Me.DataGridView3)
Me.TabPage5.Location = New System.Drawing.Point(4, 22)
Me.TabPage5.Name = "TabPage5"
Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
Me.TabPage5.Size = New System.Drawing.Size(1269, 528)
Me.TabPage5.TabIndex = 4
Me.TabPage5.Text = "サービス設定"
Me.TabPage5.UseVisualStyleBackColor = True
'
'Button3
'
Me.Button3.Location = New System.Drawing.Point(1030, 20)
Me.Button3.Name = "Button3"
Me.Button3.Size = New System.Drawing.Size(170, 23)
Me.Button3.TabIndex = 1
Me.Button3.Text = "書換"
Me.Button3.UseVisualStyleBackColor = True
'
'DataGridView3
'
Me.DataGridView3.AllowUserToAddRows = False
Me.DataGridView3.AllowUserToDeleteRows = False
Me.DataGridView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Address, Me.port, Me.service, Me.id, Me.pass, Me.key})
Me.DataGridView3.Location = New System.Drawing.Point(3, 3)
Me.DataGridView3.Name = "DataGridView3"
Me.DataGridView3.Size = New System.Drawing.Size(1012, 529)
Me.DataGridView3.TabIndex = 0
'
'Address
'
Me.Address.DataPropertyName = "Address"
Me.Address.HeaderText = "Address"
Me.Address.Name = "Address"
Me.Address.Width = 200
'
'port
'
Me.port.DataPropertyName = "port"
Me.port.HeaderText = "port"
Me.port.Name = "port"
'
'service
'
Me.service.DataPropertyName = "service"
Me.service.HeaderText = "service"
Me.service.Name = "service"
Me.service.Width = 150
'
'id
'
Me.id.DataPropertyName = "id"
Me.id.HeaderText = "id"
Me.id.Name = "id"
'
'pass
'
Me.pass.DataPropertyName = "pass"
Me.pass.HeaderText = "pass"
Me.pass.Name = "pass"
'
'key
'
Me.key.DataPropertyName = "key"
Me.key.HeaderText = "key"
Me.key.Name = "key"
Me.key.Width = 300
'
'TabPage6
'
Me.TabPage6.Controls.Add(Me.Label34)
Me.TabPage6.Controls.Add(Me.Label35)
Me.TabPage6.Controls.Add(Me.NumericUpDown7)
Me.TabPage6.Controls.Add(Me.Label36)
Me.TabPage6.Controls.Add(Me.Label33)
Me.TabPage6.Controls.Add(Me.CheckBox3)
Me.TabPage6.Controls.Add(Me.Label32)
Me.TabPage6.Controls.Add(Me.Label30)
Me.TabPage6.Controls.Add(Me.NumericUpDown6)
Me.TabPage6.Controls.Add(Me.Label31)
Me.TabPage6.Controls.Add(Me.Label28)
Me.TabPage6.Controls.Add(Me.NumericUpDown5)
Me.TabPage6.Controls.Add(Me.Label29)
Me.TabPage6.Controls.Add(Me.Label27)
Me.TabPage6.Controls.Add(Me.NumericUpDown4)
Me.TabPage6.Controls.Add(Me.Label26)
Me.TabPage6.Controls.Add(Me.Label25)
Me.TabPage6.Controls.Add(Me.txtKey)
Me.TabPage6.Controls.Add(Me.Label24)
Me.TabPage6.Controls.Add(Me.CheckBox2)
Me.TabPage6.Controls.Add(Me.PictureBox3)
Me.TabPage6.Controls.Add(Me.PictureBox2)
Me.TabPage6.Controls.Add(Me.Label23)
Me.TabPage6.Controls.Add(Me.chktimer6)
Me.TabPage6.Controls.Add(Me.chktimer5)
Me.TabPage6.Controls.Add(Me.chktimer4)
Me.TabPage6.Controls.Add(Me.chktimer3)
Me.TabPage6.Controls.Add(Me.chktimer2)
Me.TabPage6.Controls.Add(Me.chktimer1)
Me.TabPage6.Controls.Add(Me.Label22)
Me.TabPage6.Controls.Add(Me.Label21)
Me.TabPage6.Controls.Add(Me.txt経度)
Me.TabPage6.Controls.Add(Me.Label20)
Me.TabPage6.Controls.Add(Me.txt緯度)
Me.TabPage6.Controls.Add(Me.Label19)
Me.TabPage6.Controls.Add(Me.txtメモ)
Me.TabPage6.Controls.Add(Me.Label18)
Me.TabPage6.Controls.Add(Me.txt表示名)
Me.TabPage6.Controls.Add(Me.Button9)
Me.TabPage6.Controls.Add(Me.Label17)
Me.TabPage6.Controls.Add(Me.Label15)
Me.TabPage6.Controls.Add(Me.Label16)
Me.TabPage6.Controls.Add(Me.NumericUpDown3)
Me.TabPage6.Controls.Add(Me.Label13)
Me.TabPage6.Controls.Add(Me.Label14)
Me.TabPage6.Controls.Add(Me.NumericUpDown2)
Me.TabPage6.Controls.Add(Me.Label12)
Me.TabPage6.Controls.Add(Me.Label11)
Me.TabPage6.Controls.Add(Me.NumericUpDown1)
Me.TabPage6.Controls.Add(Me.Label10)
Me.TabPage6.Controls.Add(Me.Label6)
Me.TabPage6.Controls.Add(Me.ChkOffAlert6)
Me.TabPage6.Controls.Add(Me.ChkOffAlert5)
Me.TabPage6.Controls.Add(Me.ChkOffAlert4)
Me.TabPage6.Controls.Add(Me.ChkOffAlert3)
Me.TabPage6.Controls.Add(Me.ChkOffAlert2)
Me.TabPage6.Controls.Add(Me.ChkOffAlert1)
Me.TabPage6.Controls.Add(Me.Label7)
Me.TabPage6.Controls.Add(Me.ChkOffloop6)
Me.TabPage6.Controls.Add(Me.ChkOffloop5)
Me.TabPage6.Controls.Add(Me.ChkOffloop4)
Me.TabPage6.Controls.Add(Me.ChkOffloop3)
Me.TabPage6.Controls.Add(Me.ChkOffloop2)
Me.TabPage6.Controls.Add(Me.ChkOffloop1)
Me.TabPage6.Controls.Add(Me.Label8)
Me.TabPage6.Controls.Add(Me.Label9)
Me.TabPage6.Controls.Add(Me.TextOff6Sound)
Me.TabPage6.Controls.Add(Me.TextOff5Sound)
Me.TabPage6.Controls.Add(Me.TextOff4Sound)
Me.TabPage6.Controls.Add(Me.TextOff3Sound)
Me.TabPage6.Controls.Add(Me.TextOff2Sound)
Me.TabPage6.Controls.Add(Me.TextOff1Sound)
Me.TabPage6.Controls.Add(Me.TextOFF6Mes)
Me.TabPage6.Controls.Add(Me.TextOFF5Mes)
Me.TabPage6.Controls.Add(Me.TextOFF4Mes)
Me.TabPage6.Controls.Add(Me.TextOFF3Mes)
Me.TabPage6.Controls.Add(Me.TextOFF2Mes)
Me.TabPage6.Controls.Add(Me.TextOFF1Mes)
Me.TabPage6.Controls.Add(Me.ChkOff6)
Me.TabPage6.Controls.Add(Me.ChkOff5)
Me.TabPage6.Controls.Add(Me.ChkOff4)
Me.TabPage6.Controls.Add(Me.ChkOff3)
Me.TabPage6.Controls.Add(Me.ChkOff2)
Me.TabPage6.Controls.Add(Me.ChkOff1)
Me.TabPage6.Controls.Add(Me.Label5)
Me.TabPage6.Controls.Add(Me.ChkOnAlert6)
Me.TabPage6.Controls.Add(Me.ChkOnAlert5)
Me.TabPage6.Controls.Add(Me.ChkOnAlert4)
Me.TabPage6.Controls.Add(Me.ChkOnAlert3)
Me.TabPage6.Controls.Add(Me.ChkOnAlert2)
Me.TabPage6.Controls.Add(Me.ChkOnAlert1)
Me.TabPage6.Controls.Add(Me.Label4)
Me.TabPage6.Controls.Add(Me.ChkOnloop6)
Me.TabPage6.Controls.Add(Me.ChkOnloop5)
Me.TabPage6.Controls.Add(Me.ChkOnloop4)
Me.TabPage6.Controls.Add(Me.ChkOnloop3)
Me.TabPage6.Controls.Add(Me.ChkOnloop2)
Me.TabPage6.Controls.Add(Me.ChkOnloop1)
Me.TabPage6.Controls.Add(Me.Label3)
Me.TabPage6.Controls.Add(Me.Label2)
Me.TabPage6.Controls.Add(Me.TextOn6Sound)
Me.TabPage6.Controls.Add(Me.TextOn5Sound)
Me.TabPage6.Controls.Add(Me.TextOn4Sound)
Me.TabPage6.Controls.Add(Me.TextOn3Sound)
Me.TabPage6.Controls.Add(Me.TextOn2Sound)
Me.TabPage6.Controls.Add(Me.TextOn1Sound)
Me.TabPage6.Controls.Add(Me.TextOn6Mes)
Me.TabPage6.Controls.Add(Me.TextOn5Mes)
Me.TabPage6.Controls.Add(Me.TextOn4Mes)
Me.TabPage6.Controls.Add(Me.TextOn3Mes)
Me.TabPage6.Controls.Add(Me.TextOn2Mes)
Me.TabPage6.Controls.Add(Me.TextOn1Mes)
Me.TabPage6.Controls.Add(Me.Label1)
Me.TabPage6.Controls.Add(Me.ChkOn6)
Me.TabPage6.Controls.Add(Me.ChkOn5)
Me.TabPage6.Controls.Add(Me.ChkOn4)
Me.TabPage6.Controls.Add(Me.ChkOn3)
Me.TabPage6.Controls.Add(Me.ChkOn2)
Me.TabPage6.Controls.Add(Me.ChkOn1)
Me.TabPage6.Location = New System.Drawing.Point(4, 22)
Me.TabPage6.Name = "TabPage6"
Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
Me.TabPage6.Size = New System.Drawing.Size(1269, 528)
Me.TabPage6.TabIndex = 5
Me.TabPage6.Text = "環境設定"
Me.TabPage6.UseVisualStyleBackColor = True
'
'Label33
'
Me.Label33.AutoSize = True
Me.Label33.Location = New System.Drawing.Point(126, 178)
Me.Label33.Name = "Label33"
Me.Label33.Size = New System.Drawing.Size(82, 12)
Me.Label33.TabIndex = 145
Me.Label33.Text = "AVMに反応する"
'
'CheckBox3
'
Me.CheckBox3.AutoSize = True
Me.CheckBox3.Location = New System.Drawing.Point(106, 178)
Me.CheckBox3.Name = "CheckBox3"
Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
Me.CheckBox3.TabIndex = 144
Me.CheckBox3.UseVisualStyleBackColor = True
'
'Label32
'
Me.Label32.AutoSize = True
Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label32.Location = New System.Drawing.Point(980, 49)
Me.Label32.Name = "Label32"
Me.Label32.Size = New System.Drawing.Size(86, 13)
Me.Label32.TabIndex = 143
Me.Label32.Text = "テーブルフォント"
'
'Label30
'
Me.Label30.AutoSize = True
Me.Label30.Location = New System.Drawing.Point(1208, 83)
Me.Label30.Name = "Label30"
Me.Label30.Size = New System.Drawing.Size(30, 12)
Me.Label30.TabIndex = 142
Me.Label30.Text = "point"
'
'NumericUpDown6
'
Me.NumericUpDown6.BackColor = System.Drawing.Color.White
Me.NumericUpDown6.Location = New System.Drawing.Point(1132, 79)
Me.NumericUpDown6.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
Me.NumericUpDown6.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
Me.NumericUpDown6.Name = "NumericUpDown6"
Me.NumericUpDown6.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown6.TabIndex = 141
Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me.NumericUpDown6.Value = New Decimal(New Integer() {7, 0, 0, 0})
'
'Label31
'
Me.Label31.AutoSize = True
Me.Label31.Location = New System.Drawing.Point(980, 83)
Me.Label31.Name = "Label31"
Me.Label31.Size = New System.Drawing.Size(67, 12)
Me.Label31.TabIndex = 140
Me.Label31.Text = "車両テーブル"
'
'Label28
'
Me.Label28.AutoSize = True
Me.Label28.Location = New System.Drawing.Point(1208, 111)
Me.Label28.Name = "Label28"
Me.Label28.Size = New System.Drawing.Size(30, 12)
Me.Label28.TabIndex = 139
Me.Label28.Text = "point"
'
'NumericUpDown5
'
Me.NumericUpDown5.BackColor = System.Drawing.Color.White
Me.NumericUpDown5.Location = New System.Drawing.Point(1132, 109)
Me.NumericUpDown5.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
Me.NumericUpDown5.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
Me.NumericUpDown5.Name = "NumericUpDown5"
Me.NumericUpDown5.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown5.TabIndex = 138
Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me.NumericUpDown5.Value = New Decimal(New Integer() {7, 0, 0, 0})
'
'Label29
'
Me.Label29.AutoSize = True
Me.Label29.Location = New System.Drawing.Point(980, 111)
Me.Label29.Name = "Label29"
Me.Label29.Size = New System.Drawing.Size(67, 12)
Me.Label29.TabIndex = 137
Me.Label29.Text = "顧客テーブル"
'
'Label27
'
Me.Label27.AutoSize = True
Me.Label27.Location = New System.Drawing.Point(1208, 142)
Me.Label27.Name = "Label27"
Me.Label27.Size = New System.Drawing.Size(30, 12)
Me.Label27.TabIndex = 136
Me.Label27.Text = "point"
'
'NumericUpDown4
'
Me.NumericUpDown4.BackColor = System.Drawing.Color.White
Me.NumericUpDown4.Location = New System.Drawing.Point(1132, 138)
Me.NumericUpDown4.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
Me.NumericUpDown4.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
Me.NumericUpDown4.Name = "NumericUpDown4"
Me.NumericUpDown4.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown4.TabIndex = 135
Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me.NumericUpDown4.Value = New Decimal(New Integer() {7, 0, 0, 0})
'
'Label26
'
Me.Label26.AutoSize = True
Me.Label26.Location = New System.Drawing.Point(980, 142)
Me.Label26.Name = "Label26"
Me.Label26.Size = New System.Drawing.Size(67, 12)
Me.Label26.TabIndex = 134
Me.Label26.Text = "待機テーブル"
'
'Label25
'
Me.Label25.AutoSize = True
Me.Label25.Location = New System.Drawing.Point(40, 487)
Me.Label25.Name = "Label25"
Me.Label25.Size = New System.Drawing.Size(26, 12)
Me.Label25.TabIndex = 133
Me.Label25.Text = "KEY"
'
'txtKey
'
Me.txtKey.Location = New System.Drawing.Point(106, 484)
Me.txtKey.Name = "txtKey"
Me.txtKey.Size = New System.Drawing.Size(292, 19)
Me.txtKey.TabIndex = 131
'
'Label24
'
Me.Label24.AutoSize = True
Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label24.Location = New System.Drawing.Point(38, 456)
Me.Label24.Name = "Label24"
Me.Label24.Size = New System.Drawing.Size(27, 13)
Me.Label24.TabIndex = 130
Me.Label24.Text = "API"
'
'CheckBox2
'
Me.CheckBox2.AutoSize = True
Me.CheckBox2.Location = New System.Drawing.Point(40, 178)
Me.CheckBox2.Name = "CheckBox2"
Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
Me.CheckBox2.TabIndex = 129
Me.CheckBox2.UseVisualStyleBackColor = True
'
'PictureBox3
'
Me.PictureBox3.Image = Global.GPShelper.My.Resources.Resources.red
Me.PictureBox3.Location = New System.Drawing.Point(622, 111)
Me.PictureBox3.Name = "PictureBox3"
Me.PictureBox3.Size = New System.Drawing.Size(22, 25)
Me.PictureBox3.TabIndex = 128
Me.PictureBox3.TabStop = False
'
'PictureBox2
'
Me.PictureBox2.Image = Global.GPShelper.My.Resources.Resources.black
Me.PictureBox2.Location = New System.Drawing.Point(622, 142)
Me.PictureBox2.Name = "PictureBox2"
Me.PictureBox2.Size = New System.Drawing.Size(32, 29)
Me.PictureBox2.TabIndex = 127
Me.PictureBox2.TabStop = False
'
'Label23
'
Me.Label23.AutoSize = True
Me.Label23.Location = New System.Drawing.Point(980, 233)
Me.Label23.Name = "Label23"
Me.Label23.Size = New System.Drawing.Size(53, 12)
Me.Label23.TabIndex = 126
Me.Label23.Text = "自動終了"
'
'chktimer6
'
Me.chktimer6.AutoSize = True
Me.chktimer6.Location = New System.Drawing.Point(986, 419)
Me.chktimer6.Name = "chktimer6"
Me.chktimer6.Size = New System.Drawing.Size(15, 14)
Me.chktimer6.TabIndex = 125
Me.chktimer6.UseVisualStyleBackColor = True
'
'chktimer5
'
Me.chktimer5.AutoSize = True
Me.chktimer5.Location = New System.Drawing.Point(986, 388)
Me.chktimer5.Name = "chktimer5"
Me.chktimer5.Size = New System.Drawing.Size(15, 14)
Me.chktimer5.TabIndex = 124
Me.chktimer5.UseVisualStyleBackColor = True
'
'chktimer4
'
Me.chktimer4.AutoSize = True
Me.chktimer4.Location = New System.Drawing.Point(986, 357)
Me.chktimer4.Name = "chktimer4"
Me.chktimer4.Size = New System.Drawing.Size(15, 14)
Me.chktimer4.TabIndex = 123
Me.chktimer4.UseVisualStyleBackColor = True
'
'chktimer3
'
Me.chktimer3.AutoSize = True
Me.chktimer3.Location = New System.Drawing.Point(986, 326)
Me.chktimer3.Name = "chktimer3"
Me.chktimer3.Size = New System.Drawing.Size(15, 14)
Me.chktimer3.TabIndex = 122
Me.chktimer3.UseVisualStyleBackColor = True
'
'chktimer2
'
Me.chktimer2.AutoSize = True
Me.chktimer2.Location = New System.Drawing.Point(986, 295)
Me.chktimer2.Name = "chktimer2"
Me.chktimer2.Size = New System.Drawing.Size(15, 14)
Me.chktimer2.TabIndex = 121
Me.chktimer2.UseVisualStyleBackColor = True
'
'chktimer1
'
Me.chktimer1.AutoSize = True
Me.chktimer1.Location = New System.Drawing.Point(986, 264)
Me.chktimer1.Name = "chktimer1"
Me.chktimer1.Size = New System.Drawing.Size(15, 14)
Me.chktimer1.TabIndex = 120
Me.chktimer1.UseVisualStyleBackColor = True
'
'Label22
'
Me.Label22.AutoSize = True
Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label22.Location = New System.Drawing.Point(38, 49)
Me.Label22.Name = "Label22"
Me.Label22.Size = New System.Drawing.Size(66, 13)
Me.Label22.TabIndex = 119
Me.Label22.Text = "ユーザ設定"
'
'Label21
'
Me.Label21.AutoSize = True
Me.Label21.Location = New System.Drawing.Point(268, 140)
Me.Label21.Name = "Label21"
Me.Label21.Size = New System.Drawing.Size(29, 12)
Me.Label21.TabIndex = 118
Me.Label21.Text = "経度"
'
'txt経度
'
Me.txt経度.Location = New System.Drawing.Point(336, 140)
Me.txt経度.Name = "txt経度"
Me.txt経度.Size = New System.Drawing.Size(131, 19)
Me.txt経度.TabIndex = 117
'
'Label20
'
Me.Label20.AutoSize = True
Me.Label20.Location = New System.Drawing.Point(37, 138)
Me.Label20.Name = "Label20"
Me.Label20.Size = New System.Drawing.Size(29, 12)
Me.Label20.TabIndex = 116
Me.Label20.Text = "緯度"
'
'txt緯度
'
Me.txt緯度.Location = New System.Drawing.Point(105, 138)
Me.txt緯度.Name = "txt緯度"
Me.txt緯度.Size = New System.Drawing.Size(131, 19)
Me.txt緯度.TabIndex = 115
'
'Label19
'
Me.Label19.AutoSize = True
Me.Label19.Location = New System.Drawing.Point(37, 107)
Me.Label19.Name = "Label19"
Me.Label19.Size = New System.Drawing.Size(22, 12)
Me.Label19.TabIndex = 114
Me.Label19.Text = "メモ"
'
'txtメモ
'
Me.txtメモ.Location = New System.Drawing.Point(105, 107)
Me.txtメモ.Name = "txtメモ"
Me.txtメモ.Size = New System.Drawing.Size(363, 19)
Me.txtメモ.TabIndex = 113
'
'Label18
'
Me.Label18.AutoSize = True
Me.Label18.Location = New System.Drawing.Point(37, 78)
Me.Label18.Name = "Label18"
Me.Label18.Size = New System.Drawing.Size(41, 12)
Me.Label18.TabIndex = 112
Me.Label18.Text = "表示名"
'
'txt表示名
'
Me.txt表示名.Location = New System.Drawing.Point(105, 78)
Me.txt表示名.Name = "txt表示名"
Me.txt表示名.Size = New System.Drawing.Size(363, 19)
Me.txt表示名.TabIndex = 111
'
'Button9
'
Me.Button9.Location = New System.Drawing.Point(1068, 16)
Me.Button9.Name = "Button9"
Me.Button9.Size = New System.Drawing.Size(170, 23)
Me.Button9.TabIndex = 110
Me.Button9.Text = "書換"
Me.Button9.UseVisualStyleBackColor = True
'
'Label17
'
Me.Label17.AutoSize = True
Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label17.Location = New System.Drawing.Point(518, 49)
Me.Label17.Name = "Label17"
Me.Label17.Size = New System.Drawing.Size(59, 13)
Me.Label17.TabIndex = 109
Me.Label17.Text = "時間設定"
'
'Label15
'
Me.Label15.AutoSize = True
Me.Label15.Location = New System.Drawing.Point(741, 142)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(155, 12)
Me.Label15.TabIndex = 108
Me.Label15.Text = "分間停止で黒表示　標準10分"
'
'Label16
'
Me.Label16.AutoSize = True
Me.Label16.Location = New System.Drawing.Point(517, 142)
Me.Label16.Name = "Label16"
Me.Label16.Size = New System.Drawing.Size(83, 12)
Me.Label16.TabIndex = 107
Me.Label16.Text = "駐車みなし時間"
'
'NumericUpDown3
'
Me.NumericUpDown3.BackColor = System.Drawing.Color.White
Me.NumericUpDown3.Location = New System.Drawing.Point(676, 140)
Me.NumericUpDown3.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
Me.NumericUpDown3.Name = "NumericUpDown3"
Me.NumericUpDown3.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown3.TabIndex = 106
Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Label13
'
Me.Label13.AutoSize = True
Me.Label13.Location = New System.Drawing.Point(741, 111)
Me.Label13.Name = "Label13"
Me.Label13.Size = New System.Drawing.Size(161, 12)
Me.Label13.TabIndex = 105
Me.Label13.Text = "秒間停車で赤表示　標準180秒"
'
'Label14
'
Me.Label14.AutoSize = True
Me.Label14.Location = New System.Drawing.Point(517, 111)
Me.Label14.Name = "Label14"
Me.Label14.Size = New System.Drawing.Size(83, 12)
Me.Label14.TabIndex = 104
Me.Label14.Text = "停車みなし時間"
'
'NumericUpDown2
'
Me.NumericUpDown2.BackColor = System.Drawing.Color.White
Me.NumericUpDown2.Location = New System.Drawing.Point(676, 109)
Me.NumericUpDown2.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
Me.NumericUpDown2.Name = "NumericUpDown2"
Me.NumericUpDown2.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown2.TabIndex = 103
Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Label12
'
Me.Label12.AutoSize = True
Me.Label12.Location = New System.Drawing.Point(741, 83)
Me.Label12.Name = "Label12"
Me.Label12.Size = New System.Drawing.Size(203, 12)
Me.Label12.TabIndex = 102
Me.Label12.Text = "分　標準1分　0にすると自動更新しません"
'
'Label11
'
Me.Label11.AutoSize = True
Me.Label11.Location = New System.Drawing.Point(517, 81)
Me.Label11.Name = "Label11"
Me.Label11.Size = New System.Drawing.Size(135, 12)
Me.Label11.TabIndex = 101
Me.Label11.Text = "位置表示自動更新の間隔"
'
'NumericUpDown1
'
Me.NumericUpDown1.BackColor = System.Drawing.Color.White
Me.NumericUpDown1.Location = New System.Drawing.Point(676, 79)
Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
Me.NumericUpDown1.Name = "NumericUpDown1"
Me.NumericUpDown1.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown1.TabIndex = 100
Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Label10
'
Me.Label10.AutoSize = True
Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label10.Location = New System.Drawing.Point(515, 207)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(82, 13)
Me.Label10.TabIndex = 99
Me.Label10.Text = "AVMOFF設定"
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.Location = New System.Drawing.Point(891, 233)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(17, 12)
Me.Label6.TabIndex = 98
Me.Label6.Text = "音"
'
'ChkOffAlert6
'
Me.ChkOffAlert6.AutoSize = True
Me.ChkOffAlert6.Location = New System.Drawing.Point(897, 419)
Me.ChkOffAlert6.Name = "ChkOffAlert6"
Me.ChkOffAlert6.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert6.TabIndex = 97
Me.ChkOffAlert6.UseVisualStyleBackColor = True
'
'ChkOffAlert5
'
Me.ChkOffAlert5.AutoSize = True
Me.ChkOffAlert5.Location = New System.Drawing.Point(897, 388)
Me.ChkOffAlert5.Name = "ChkOffAlert5"
Me.ChkOffAlert5.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert5.TabIndex = 96
Me.ChkOffAlert5.UseVisualStyleBackColor = True
'
'ChkOffAlert4
'
Me.ChkOffAlert4.AutoSize = True
Me.ChkOffAlert4.Location = New System.Drawing.Point(897, 357)
Me.ChkOffAlert4.Name = "ChkOffAlert4"
Me.ChkOffAlert4.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert4.TabIndex = 95
Me.ChkOffAlert4.UseVisualStyleBackColor = True
'
'ChkOffAlert3
'
Me.ChkOffAlert3.AutoSize = True
Me.ChkOffAlert3.Location = New System.Drawing.Point(897, 326)
Me.ChkOffAlert3.Name = "ChkOffAlert3"
Me.ChkOffAlert3.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert3.TabIndex = 94
Me.ChkOffAlert3.UseVisualStyleBackColor = True
'
'ChkOffAlert2
'
Me.ChkOffAlert2.AutoSize = True
Me.ChkOffAlert2.Location = New System.Drawing.Point(897, 295)
Me.ChkOffAlert2.Name = "ChkOffAlert2"
Me.ChkOffAlert2.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert2.TabIndex = 93
Me.ChkOffAlert2.UseVisualStyleBackColor = True
'
'ChkOffAlert1
'
Me.ChkOffAlert1.AutoSize = True
Me.ChkOffAlert1.Location = New System.Drawing.Point(897, 264)
Me.ChkOffAlert1.Name = "ChkOffAlert1"
Me.ChkOffAlert1.Size = New System.Drawing.Size(15, 14)
Me.ChkOffAlert1.TabIndex = 92
Me.ChkOffAlert1.UseVisualStyleBackColor = True
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.Location = New System.Drawing.Point(925, 233)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(34, 12)
Me.Label7.TabIndex = 91
Me.Label7.Text = "ループ"
'
'ChkOffloop6
'
Me.ChkOffloop6.AutoSize = True
Me.ChkOffloop6.Location = New System.Drawing.Point(931, 419)
Me.ChkOffloop6.Name = "ChkOffloop6"
Me.ChkOffloop6.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop6.TabIndex = 90
Me.ChkOffloop6.UseVisualStyleBackColor = True
'
'ChkOffloop5
'
Me.ChkOffloop5.AutoSize = True
Me.ChkOffloop5.Location = New System.Drawing.Point(931, 388)
Me.ChkOffloop5.Name = "ChkOffloop5"
Me.ChkOffloop5.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop5.TabIndex = 89
Me.ChkOffloop5.UseVisualStyleBackColor = True
'
'ChkOffloop4
'
Me.ChkOffloop4.AutoSize = True
Me.ChkOffloop4.Location = New System.Drawing.Point(931, 357)
Me.ChkOffloop4.Name = "ChkOffloop4"
Me.ChkOffloop4.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop4.TabIndex = 88
Me.ChkOffloop4.UseVisualStyleBackColor = True
'
'ChkOffloop3
'
Me.ChkOffloop3.AutoSize = True
Me.ChkOffloop3.Location = New System.Drawing.Point(931, 326)
Me.ChkOffloop3.Name = "ChkOffloop3"
Me.ChkOffloop3.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop3.TabIndex = 87
Me.ChkOffloop3.UseVisualStyleBackColor = True
'
'ChkOffloop2
'
Me.ChkOffloop2.AutoSize = True
Me.ChkOffloop2.Location = New System.Drawing.Point(931, 295)
Me.ChkOffloop2.Name = "ChkOffloop2"
Me.ChkOffloop2.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop2.TabIndex = 86
Me.ChkOffloop2.UseVisualStyleBackColor = True
'
'ChkOffloop1
'
Me.ChkOffloop1.AutoSize = True
Me.ChkOffloop1.Location = New System.Drawing.Point(931, 264)
Me.ChkOffloop1.Name = "ChkOffloop1"
Me.ChkOffloop1.Size = New System.Drawing.Size(15, 14)
Me.ChkOffloop1.TabIndex = 85
Me.ChkOffloop1.UseVisualStyleBackColor = True
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.Location = New System.Drawing.Point(733, 234)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(88, 12)
Me.Label8.TabIndex = 84
Me.Label8.Text = "サウンドファイル名"
'
'Label9
'
Me.Label9.AutoSize = True
Me.Label9.Location = New System.Drawing.Point(517, 234)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(50, 12)
Me.Label9.TabIndex = 83
Me.Label9.Text = "メッセージ"
'
'TextOff6Sound
'
Me.TextOff6Sound.Location = New System.Drawing.Point(736, 417)
Me.TextOff6Sound.Name = "TextOff6Sound"
Me.TextOff6Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff6Sound.TabIndex = 82
'
'TextOff5Sound
'
Me.TextOff5Sound.Location = New System.Drawing.Point(736, 386)
Me.TextOff5Sound.Name = "TextOff5Sound"
Me.TextOff5Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff5Sound.TabIndex = 81
'
'TextOff4Sound
'
Me.TextOff4Sound.Location = New System.Drawing.Point(736, 355)
Me.TextOff4Sound.Name = "TextOff4Sound"
Me.TextOff4Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff4Sound.TabIndex = 80
'
'TextOff3Sound
'
Me.TextOff3Sound.Location = New System.Drawing.Point(736, 324)
Me.TextOff3Sound.Name = "TextOff3Sound"
Me.TextOff3Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff3Sound.TabIndex = 79
'
'TextOff2Sound
'
Me.TextOff2Sound.Location = New System.Drawing.Point(736, 293)
Me.TextOff2Sound.Name = "TextOff2Sound"
Me.TextOff2Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff2Sound.TabIndex = 78
'
'TextOff1Sound
'
Me.TextOff1Sound.Location = New System.Drawing.Point(736, 262)
Me.TextOff1Sound.Name = "TextOff1Sound"
Me.TextOff1Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOff1Sound.TabIndex = 77
'
'TextOFF6Mes
'
Me.TextOFF6Mes.Location = New System.Drawing.Point(556, 417)
Me.TextOFF6Mes.Name = "TextOFF6Mes"
Me.TextOFF6Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF6Mes.TabIndex = 76
'
'TextOFF5Mes
'
Me.TextOFF5Mes.Location = New System.Drawing.Point(556, 386)
Me.TextOFF5Mes.Name = "TextOFF5Mes"
Me.TextOFF5Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF5Mes.TabIndex = 75
'
'TextOFF4Mes
'
Me.TextOFF4Mes.Location = New System.Drawing.Point(556, 355)
Me.TextOFF4Mes.Name = "TextOFF4Mes"
Me.TextOFF4Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF4Mes.TabIndex = 74
'
'TextOFF3Mes
'
Me.TextOFF3Mes.Location = New System.Drawing.Point(556, 324)
Me.TextOFF3Mes.Name = "TextOFF3Mes"
Me.TextOFF3Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF3Mes.TabIndex = 73
'
'TextOFF2Mes
'
Me.TextOFF2Mes.Location = New System.Drawing.Point(556, 293)
Me.TextOFF2Mes.Name = "TextOFF2Mes"
Me.TextOFF2Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF2Mes.TabIndex = 72
'
'TextOFF1Mes
'
Me.TextOFF1Mes.Location = New System.Drawing.Point(556, 262)
Me.TextOFF1Mes.Name = "TextOFF1Mes"
Me.TextOFF1Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOFF1Mes.TabIndex = 71
'
'ChkOff6
'
Me.ChkOff6.AutoSize = True
Me.ChkOff6.Location = New System.Drawing.Point(518, 417)
Me.ChkOff6.Name = "ChkOff6"
Me.ChkOff6.Size = New System.Drawing.Size(30, 16)
Me.ChkOff6.TabIndex = 70
Me.ChkOff6.Text = "6"
Me.ChkOff6.UseVisualStyleBackColor = True
'
'ChkOff5
'
Me.ChkOff5.AutoSize = True
Me.ChkOff5.Location = New System.Drawing.Point(518, 386)
Me.ChkOff5.Name = "ChkOff5"
Me.ChkOff5.Size = New System.Drawing.Size(30, 16)
Me.ChkOff5.TabIndex = 69
Me.ChkOff5.Text = "5"
Me.ChkOff5.UseVisualStyleBackColor = True
'
'ChkOff4
'
Me.ChkOff4.AutoSize = True
Me.ChkOff4.Location = New System.Drawing.Point(518, 355)
Me.ChkOff4.Name = "ChkOff4"
Me.ChkOff4.Size = New System.Drawing.Size(30, 16)
Me.ChkOff4.TabIndex = 68
Me.ChkOff4.Text = "4"
Me.ChkOff4.UseVisualStyleBackColor = True
'
'ChkOff3
'
Me.ChkOff3.AutoSize = True
Me.ChkOff3.Location = New System.Drawing.Point(518, 324)
Me.ChkOff3.Name = "ChkOff3"
Me.ChkOff3.Size = New System.Drawing.Size(30, 16)
Me.ChkOff3.TabIndex = 67
Me.ChkOff3.Text = "3"
Me.ChkOff3.UseVisualStyleBackColor = True
'
'ChkOff2
'
Me.ChkOff2.AutoSize = True
Me.ChkOff2.Location = New System.Drawing.Point(518, 293)
Me.ChkOff2.Name = "ChkOff2"
Me.ChkOff2.Size = New System.Drawing.Size(30, 16)
Me.ChkOff2.TabIndex = 66
Me.ChkOff2.Text = "2"
Me.ChkOff2.UseVisualStyleBackColor = True
'
'ChkOff1
'
Me.ChkOff1.AutoSize = True
Me.ChkOff1.Location = New System.Drawing.Point(518, 262)
Me.ChkOff1.Name = "ChkOff1"
Me.ChkOff1.Size = New System.Drawing.Size(30, 16)
Me.ChkOff1.TabIndex = 65
Me.ChkOff1.Text = "1"
Me.ChkOff1.UseVisualStyleBackColor = True
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.Location = New System.Drawing.Point(413, 234)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(17, 12)
Me.Label5.TabIndex = 64
Me.Label5.Text = "音"
'
'ChkOnAlert6
'
Me.ChkOnAlert6.AutoSize = True
Me.ChkOnAlert6.Location = New System.Drawing.Point(419, 420)
Me.ChkOnAlert6.Name = "ChkOnAlert6"
Me.ChkOnAlert6.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert6.TabIndex = 63
Me.ChkOnAlert6.UseVisualStyleBackColor = True
'
'ChkOnAlert5
'
Me.ChkOnAlert5.AutoSize = True
Me.ChkOnAlert5.Location = New System.Drawing.Point(419, 389)
Me.ChkOnAlert5.Name = "ChkOnAlert5"
Me.ChkOnAlert5.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert5.TabIndex = 62
Me.ChkOnAlert5.UseVisualStyleBackColor = True
'
'ChkOnAlert4
'
Me.ChkOnAlert4.AutoSize = True
Me.ChkOnAlert4.Location = New System.Drawing.Point(419, 358)
Me.ChkOnAlert4.Name = "ChkOnAlert4"
Me.ChkOnAlert4.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert4.TabIndex = 61
Me.ChkOnAlert4.UseVisualStyleBackColor = True
'
'ChkOnAlert3
'
Me.ChkOnAlert3.AutoSize = True
Me.ChkOnAlert3.Location = New System.Drawing.Point(419, 327)
Me.ChkOnAlert3.Name = "ChkOnAlert3"
Me.ChkOnAlert3.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert3.TabIndex = 60
Me.ChkOnAlert3.UseVisualStyleBackColor = True
'
'ChkOnAlert2
'
Me.ChkOnAlert2.AutoSize = True
Me.ChkOnAlert2.Location = New System.Drawing.Point(419, 296)
Me.ChkOnAlert2.Name = "ChkOnAlert2"
Me.ChkOnAlert2.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert2.TabIndex = 59
Me.ChkOnAlert2.UseVisualStyleBackColor = True
'
'ChkOnAlert1
'
Me.ChkOnAlert1.AutoSize = True
Me.ChkOnAlert1.Location = New System.Drawing.Point(419, 265)
Me.ChkOnAlert1.Name = "ChkOnAlert1"
Me.ChkOnAlert1.Size = New System.Drawing.Size(15, 14)
Me.ChkOnAlert1.TabIndex = 58
Me.ChkOnAlert1.UseVisualStyleBackColor = True
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.Location = New System.Drawing.Point(447, 234)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(34, 12)
Me.Label4.TabIndex = 57
Me.Label4.Text = "ループ"
'
'ChkOnloop6
'
Me.ChkOnloop6.AutoSize = True
Me.ChkOnloop6.Location = New System.Drawing.Point(453, 420)
Me.ChkOnloop6.Name = "ChkOnloop6"
Me.ChkOnloop6.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop6.TabIndex = 56
Me.ChkOnloop6.UseVisualStyleBackColor = True
'
'ChkOnloop5
'
Me.ChkOnloop5.AutoSize = True
Me.ChkOnloop5.Location = New System.Drawing.Point(453, 389)
Me.ChkOnloop5.Name = "ChkOnloop5"
Me.ChkOnloop5.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop5.TabIndex = 55
Me.ChkOnloop5.UseVisualStyleBackColor = True
'
'ChkOnloop4
'
Me.ChkOnloop4.AutoSize = True
Me.ChkOnloop4.Location = New System.Drawing.Point(453, 358)
Me.ChkOnloop4.Name = "ChkOnloop4"
Me.ChkOnloop4.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop4.TabIndex = 54
Me.ChkOnloop4.UseVisualStyleBackColor = True
'
'ChkOnloop3
'
Me.ChkOnloop3.AutoSize = True
Me.ChkOnloop3.Location = New System.Drawing.Point(453, 327)
Me.ChkOnloop3.Name = "ChkOnloop3"
Me.ChkOnloop3.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop3.TabIndex = 53
Me.ChkOnloop3.UseVisualStyleBackColor = True
'
'ChkOnloop2
'
Me.ChkOnloop2.AutoSize = True
Me.ChkOnloop2.Location = New System.Drawing.Point(453, 296)
Me.ChkOnloop2.Name = "ChkOnloop2"
Me.ChkOnloop2.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop2.TabIndex = 52
Me.ChkOnloop2.UseVisualStyleBackColor = True
'
'ChkOnloop1
'
Me.ChkOnloop1.AutoSize = True
Me.ChkOnloop1.Location = New System.Drawing.Point(453, 265)
Me.ChkOnloop1.Name = "ChkOnloop1"
Me.ChkOnloop1.Size = New System.Drawing.Size(15, 14)
Me.ChkOnloop1.TabIndex = 51
Me.ChkOnloop1.UseVisualStyleBackColor = True
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Location = New System.Drawing.Point(255, 235)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(88, 12)
Me.Label3.TabIndex = 50
Me.Label3.Text = "サウンドファイル名"
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(37, 235)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(50, 12)
Me.Label2.TabIndex = 49
Me.Label2.Text = "メッセージ"
'
'TextOn6Sound
'
Me.TextOn6Sound.Location = New System.Drawing.Point(258, 418)
Me.TextOn6Sound.Name = "TextOn6Sound"
Me.TextOn6Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn6Sound.TabIndex = 36
'
'TextOn5Sound
'
Me.TextOn5Sound.Location = New System.Drawing.Point(258, 387)
Me.TextOn5Sound.Name = "TextOn5Sound"
Me.TextOn5Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn5Sound.TabIndex = 35
'
'TextOn4Sound
'
Me.TextOn4Sound.Location = New System.Drawing.Point(258, 356)
Me.TextOn4Sound.Name = "TextOn4Sound"
Me.TextOn4Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn4Sound.TabIndex = 34
'
'TextOn3Sound
'
Me.TextOn3Sound.Location = New System.Drawing.Point(258, 325)
Me.TextOn3Sound.Name = "TextOn3Sound"
Me.TextOn3Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn3Sound.TabIndex = 33
'
'TextOn2Sound
'
Me.TextOn2Sound.Location = New System.Drawing.Point(258, 294)
Me.TextOn2Sound.Name = "TextOn2Sound"
Me.TextOn2Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn2Sound.TabIndex = 32
'
'TextOn1Sound
'
Me.TextOn1Sound.Location = New System.Drawing.Point(258, 263)
Me.TextOn1Sound.Name = "TextOn1Sound"
Me.TextOn1Sound.Size = New System.Drawing.Size(140, 19)
Me.TextOn1Sound.TabIndex = 31
'
'TextOn6Mes
'
Me.TextOn6Mes.Location = New System.Drawing.Point(78, 418)
Me.TextOn6Mes.Name = "TextOn6Mes"
Me.TextOn6Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn6Mes.TabIndex = 30
'
'TextOn5Mes
'
Me.TextOn5Mes.Location = New System.Drawing.Point(78, 387)
Me.TextOn5Mes.Name = "TextOn5Mes"
Me.TextOn5Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn5Mes.TabIndex = 29
'
'TextOn4Mes
'
Me.TextOn4Mes.Location = New System.Drawing.Point(78, 356)
Me.TextOn4Mes.Name = "TextOn4Mes"
Me.TextOn4Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn4Mes.TabIndex = 28
'
'TextOn3Mes
'
Me.TextOn3Mes.Location = New System.Drawing.Point(78, 325)
Me.TextOn3Mes.Name = "TextOn3Mes"
Me.TextOn3Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn3Mes.TabIndex = 27
'
'TextOn2Mes
'
Me.TextOn2Mes.Location = New System.Drawing.Point(78, 294)
Me.TextOn2Mes.Name = "TextOn2Mes"
Me.TextOn2Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn2Mes.TabIndex = 26
'
'TextOn1Mes
'
Me.TextOn1Mes.Location = New System.Drawing.Point(78, 263)
Me.TextOn1Mes.Name = "TextOn1Mes"
Me.TextOn1Mes.Size = New System.Drawing.Size(158, 19)
Me.TextOn1Mes.TabIndex = 25
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label1.Location = New System.Drawing.Point(38, 207)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(77, 13)
Me.Label1.TabIndex = 6
Me.Label1.Text = "AVMON設定"
'
'ChkOn6
'
Me.ChkOn6.AutoSize = True
Me.ChkOn6.Location = New System.Drawing.Point(40, 418)
Me.ChkOn6.Name = "ChkOn6"
Me.ChkOn6.Size = New System.Drawing.Size(30, 16)
Me.ChkOn6.TabIndex = 5
Me.ChkOn6.Text = "6"
Me.ChkOn6.UseVisualStyleBackColor = True
'
'ChkOn5
'
Me.ChkOn5.AutoSize = True
Me.ChkOn5.Location = New System.Drawing.Point(40, 387)
Me.ChkOn5.Name = "ChkOn5"
Me.ChkOn5.Size = New System.Drawing.Size(30, 16)
Me.ChkOn5.TabIndex = 4
Me.ChkOn5.Text = "5"
Me.ChkOn5.UseVisualStyleBackColor = True
'
'ChkOn4
'
Me.ChkOn4.AutoSize = True
Me.ChkOn4.Location = New System.Drawing.Point(40, 356)
Me.ChkOn4.Name = "ChkOn4"
Me.ChkOn4.Size = New System.Drawing.Size(30, 16)
Me.ChkOn4.TabIndex = 3
Me.ChkOn4.Text = "4"
Me.ChkOn4.UseVisualStyleBackColor = True
'
'ChkOn3
'
Me.ChkOn3.AutoSize = True
Me.ChkOn3.Location = New System.Drawing.Point(40, 325)
Me.ChkOn3.Name = "ChkOn3"
Me.ChkOn3.Size = New System.Drawing.Size(30, 16)
Me.ChkOn3.TabIndex = 2
Me.ChkOn3.Text = "3"
Me.ChkOn3.UseVisualStyleBackColor = True
'
'ChkOn2
'
Me.ChkOn2.AutoSize = True
Me.ChkOn2.Location = New System.Drawing.Point(40, 294)
Me.ChkOn2.Name = "ChkOn2"
Me.ChkOn2.Size = New System.Drawing.Size(30, 16)
Me.ChkOn2.TabIndex = 1
Me.ChkOn2.Text = "2"
Me.ChkOn2.UseVisualStyleBackColor = True
'
'ChkOn1
'
Me.ChkOn1.AutoSize = True
Me.ChkOn1.Location = New System.Drawing.Point(40, 263)
Me.ChkOn1.Name = "ChkOn1"
Me.ChkOn1.Size = New System.Drawing.Size(30, 16)
Me.ChkOn1.TabIndex = 0
Me.ChkOn1.Text = "1"
Me.ChkOn1.UseVisualStyleBackColor = True
'
'Label34
'
Me.Label34.AutoSize = True
Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Label34.Location = New System.Drawing.Point(1052, 207)
Me.Label34.Name = "Label34"
Me.Label34.Size = New System.Drawing.Size(46, 13)
Me.Label34.TabIndex = 149
Me.Label34.Text = "再読込"
'
'Label35
'
Me.Label35.AutoSize = True
Me.Label35.Location = New System.Drawing.Point(1208, 233)
Me.Label35.Name = "Label35"
Me.Label35.Size = New System.Drawing.Size(11, 12)
Me.Label35.TabIndex = 148
Me.Label35.Text = "h"
'
'NumericUpDown7
'
Me.NumericUpDown7.BackColor = System.Drawing.Color.White
Me.NumericUpDown7.Location = New System.Drawing.Point(1132, 228)
Me.NumericUpDown7.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
Me.NumericUpDown7.Name = "NumericUpDown7"
Me.NumericUpDown7.Size = New System.Drawing.Size(59, 19)
Me.NumericUpDown7.TabIndex = 147
Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
Me.NumericUpDown7.Value = New Decimal(New Integer() {1, 0, 0, 0})
'
'Label36
'
Me.Label36.AutoSize = True
Me.Label36.Location = New System.Drawing.Point(1053, 234)
Me.Label36.Name = "Label36"
Me.Label36.Size = New System.Drawing.Size(29, 12)
Me.Label36.TabIndex = 146
Me.Label36.Text = "時間"
'
'frmViewtable
'
Me.ClientSize = New System.Drawing.Size(1277, 554)
Me.Controls.Add(Me.tabControl1)
Me.Name = "frmViewtable"
Me.Text = "情報"
CType(Me.dataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
Me.tabControl1.ResumeLayout(False)
Me.tabPage1.ResumeLayout(False)
Me.tabPage1.PerformLayout()
CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.dgv1_carlist, System.ComponentModel.ISupportInitialize).EndInit()
Me.tabPage2.ResumeLayout(False)
CType(Me.dgv2_erea, System.ComponentModel.ISupportInitialize).EndInit()
Me.tabPage3.ResumeLayout(False)
Me.tabPage4.ResumeLayout(False)
CType(Me.dataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
Me.TabPage5.ResumeLayout(False)
CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
Me.TabPage6.ResumeLayout(False)
Me.TabPage6.PerformLayout()
CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub
End Class
