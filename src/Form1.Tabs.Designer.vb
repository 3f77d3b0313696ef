Partial Class Form1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ComboBox扫描指定信道.Items.AddRange(New Object() {resources.GetString("ComboBox扫描指定信道.Items"), resources.GetString("ComboBox扫描指定信道.Items1"), resources.GetString("ComboBox扫描指定信道.Items2"), resources.GetString("ComboBox扫描指定信道.Items3"), resources.GetString("ComboBox扫描指定信道.Items4"), resources.GetString("ComboBox扫描指定信道.Items5"), resources.GetString("ComboBox扫描指定信道.Items6"), resources.GetString("ComboBox扫描指定信道.Items7"), resources.GetString("ComboBox扫描指定信道.Items8"), resources.GetString("ComboBox扫描指定信道.Items9"), resources.GetString("ComboBox扫描指定信道.Items10"), resources.GetString("ComboBox扫描指定信道.Items11"), resources.GetString("ComboBox扫描指定信道.Items12"), resources.GetString("ComboBox扫描指定信道.Items13"), resources.GetString("ComboBox扫描指定信道.Items14"), resources.GetString("ComboBox扫描指定信道.Items15"), resources.GetString("ComboBox扫描指定信道.Items16"), resources.GetString("ComboBox扫描指定信道.Items17"), resources.GetString("ComboBox扫描指定信道.Items18"), resources.GetString("ComboBox扫描指定信道.Items19"), resources.GetString("ComboBox扫描指定信道.Items20"), resources.GetString("ComboBox扫描指定信道.Items21"), resources.GetString("ComboBox扫描指定信道.Items22"), resources.GetString("ComboBox扫描指定信道.Items23"), resources.GetString("ComboBox扫描指定信道.Items24"), resources.GetString("ComboBox扫描指定信道.Items25"), resources.GetString("ComboBox扫描指定信道.Items26"), resources.GetString("ComboBox扫描指定信道.Items27"), resources.GetString("ComboBox扫描指定信道.Items28"), resources.GetString("ComboBox扫描指定信道.Items29"), resources.GetString("ComboBox扫描指定信道.Items30"), resources.GetString("ComboBox扫描指定信道.Items31")})
        resources.ApplyResources(Me.ComboBox扫描指定信道, "ComboBox扫描指定信道")
        Me.ComboBox扫描指定信道.Name = "ComboBox扫描指定信道"
        resources.ApplyResources(Me.Label扫描指定信道, "Label扫描指定信道")
        Me.Label扫描指定信道.Name = "Label扫描指定信道"
        Me.ComboBox扫描回复信道模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描回复信道模式.FormattingEnabled = True
        Me.ComboBox扫描回复信道模式.Items.AddRange(New Object() {resources.GetString("ComboBox扫描回复信道模式.Items"), resources.GetString("ComboBox扫描回复信道模式.Items1"), resources.GetString("ComboBox扫描回复信道模式.Items2"), resources.GetString("ComboBox扫描回复信道模式.Items3"), resources.GetString("ComboBox扫描回复信道模式.Items4")})
        resources.ApplyResources(Me.ComboBox扫描回复信道模式, "ComboBox扫描回复信道模式")
        Me.ComboBox扫描回复信道模式.Name = "ComboBox扫描回复信道模式"
        resources.ApplyResources(Me.Label双监控信道, "Label双监控信道")
        Me.Label双监控信道.Name = "Label双监控信道"
        Me.ComboBox双监控信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双监控信道.FormattingEnabled = True
        Me.ComboBox双监控信道.Items.AddRange(New Object() {resources.GetString("ComboBox双监控信道.Items"), resources.GetString("ComboBox双监控信道.Items1"), resources.GetString("ComboBox双监控信道.Items2"), resources.GetString("ComboBox双监控信道.Items3"), resources.GetString("ComboBox双监控信道.Items4"), resources.GetString("ComboBox双监控信道.Items5"), resources.GetString("ComboBox双监控信道.Items6"), resources.GetString("ComboBox双监控信道.Items7"), resources.GetString("ComboBox双监控信道.Items8"), resources.GetString("ComboBox双监控信道.Items9"), resources.GetString("ComboBox双监控信道.Items10"), resources.GetString("ComboBox双监控信道.Items11"), resources.GetString("ComboBox双监控信道.Items12"), resources.GetString("ComboBox双监控信道.Items13"), resources.GetString("ComboBox双监控信道.Items14"), resources.GetString("ComboBox双监控信道.Items15"), resources.GetString("ComboBox双监控信道.Items16"), resources.GetString("ComboBox双监控信道.Items17"), resources.GetString("ComboBox双监控信道.Items18"), resources.GetString("ComboBox双监控信道.Items19"), resources.GetString("ComboBox双监控信道.Items20"), resources.GetString("ComboBox双监控信道.Items21"), resources.GetString("ComboBox双监控信道.Items22"), resources.GetString("ComboBox双监控信道.Items23"), resources.GetString("ComboBox双监控信道.Items24"), resources.GetString("ComboBox双监控信道.Items25"), resources.GetString("ComboBox双监控信道.Items26"), resources.GetString("ComboBox双监控信道.Items27"), resources.GetString("ComboBox双监控信道.Items28"), resources.GetString("ComboBox双监控信道.Items29"), resources.GetString("ComboBox双监控信道.Items30"), resources.GetString("ComboBox双监控信道.Items31")})
        resources.ApplyResources(Me.ComboBox双监控信道, "ComboBox双监控信道")
        Me.ComboBox双监控信道.Name = "ComboBox双监控信道"
        Me.ComboBox主信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox主信道.FormattingEnabled = True
        Me.ComboBox主信道.Items.AddRange(New Object() {resources.GetString("ComboBox主信道.Items"), resources.GetString("ComboBox主信道.Items1"), resources.GetString("ComboBox主信道.Items2"), resources.GetString("ComboBox主信道.Items3"), resources.GetString("ComboBox主信道.Items4"), resources.GetString("ComboBox主信道.Items5"), resources.GetString("ComboBox主信道.Items6"), resources.GetString("ComboBox主信道.Items7"), resources.GetString("ComboBox主信道.Items8"), resources.GetString("ComboBox主信道.Items9"), resources.GetString("ComboBox主信道.Items10"), resources.GetString("ComboBox主信道.Items11"), resources.GetString("ComboBox主信道.Items12"), resources.GetString("ComboBox主信道.Items13"), resources.GetString("ComboBox主信道.Items14"), resources.GetString("ComboBox主信道.Items15"), resources.GetString("ComboBox主信道.Items16"), resources.GetString("ComboBox主信道.Items17"), resources.GetString("ComboBox主信道.Items18"), resources.GetString("ComboBox主信道.Items19"), resources.GetString("ComboBox主信道.Items20"), resources.GetString("ComboBox主信道.Items21"), resources.GetString("ComboBox主信道.Items22"), resources.GetString("ComboBox主信道.Items23"), resources.GetString("ComboBox主信道.Items24"), resources.GetString("ComboBox主信道.Items25"), resources.GetString("ComboBox主信道.Items26"), resources.GetString("ComboBox主信道.Items27"), resources.GetString("ComboBox主信道.Items28"), resources.GetString("ComboBox主信道.Items29"), resources.GetString("ComboBox主信道.Items30"), resources.GetString("ComboBox主信道.Items31")})
        resources.ApplyResources(Me.ComboBox主信道, "ComboBox主信道")
        Me.ComboBox主信道.Name = "ComboBox主信道"
        resources.ApplyResources(Me.Label主信道, "Label主信道")
        Me.Label主信道.Name = "Label主信道"
        resources.ApplyResources(Me.Label扫描回复信道模式, "Label扫描回复信道模式")
        Me.Label扫描回复信道模式.Name = "Label扫描回复信道模式"
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Gainsboro
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("宋体", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column接收频率, Me.Column发射频率, Me.Column亚音频解码, Me.Column亚音频编码, Me.Column繁忙禁发, Me.Column_DTMF, Me.Column_FSK, Me.Column发射功率, Me.ColumnDTMF, Me.Column扫描添加, Me.Column扰频, Me.Column压扩, Me.Column宽窄带, Me.Column扰频选组, Me.Column特殊亚音, Me.ColumnCallTone, Me.ColumnANI, Me.Column信道名称, Me.Column静噪模式, Me.Column信道, Me.Column信令})
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlDarkDark
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'TabControl嵌入信息
        '
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage7)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage1)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage2)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage9)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage11)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage10)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage8)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage3)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage4)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage5)
        Me.TabControl嵌入信息.Controls.Add(Me.TabPage6)
        resources.ApplyResources(Me.TabControl嵌入信息, "TabControl嵌入信息")
        Me.TabControl嵌入信息.Name = "TabControl嵌入信息"
        Me.TabControl嵌入信息.SelectedIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Transparent
        Me.TabPage7.Controls.Add(Me.TextBox软件版本)
        Me.TabPage7.Controls.Add(Me.TextBox最后编程日期)
        Me.TabPage7.Controls.Add(Me.Label104)
        Me.TabPage7.Controls.Add(Me.Label103)
        Me.TabPage7.Controls.Add(Me.TextBox14)
        Me.TabPage7.Controls.Add(Me.Label97)
        Me.TabPage7.Controls.Add(Me.Label1机型)
        Me.TabPage7.Controls.Add(Me.ComboBox机子型号)
        Me.TabPage7.Controls.Add(Me.ComboBox机型)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBox软件版本
        '
        resources.ApplyResources(Me.TextBox软件版本, "TextBox软件版本")
        Me.TextBox软件版本.Name = "TextBox软件版本"
        '
        'TextBox最后编程日期
        '
        resources.ApplyResources(Me.TextBox最后编程日期, "TextBox最后编程日期")
        Me.TextBox最后编程日期.Name = "TextBox最后编程日期"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        '
        'Label1机型
        '
        resources.ApplyResources(Me.Label1机型, "Label1机型")
        Me.Label1机型.Name = "Label1机型"
        '
        'ComboBox机子型号
        '
        Me.ComboBox机子型号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox机子型号.FormattingEnabled = True
        Me.ComboBox机子型号.Items.AddRange(New Object() {resources.GetString("ComboBox机子型号.Items")})
        resources.ApplyResources(Me.ComboBox机子型号, "ComboBox机子型号")
        Me.ComboBox机子型号.Name = "ComboBox机子型号"
        '
        'ComboBox机型
        '
        Me.ComboBox机型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox机型.FormattingEnabled = True
        Me.ComboBox机型.Items.AddRange(New Object() {resources.GetString("ComboBox机型.Items")})
        resources.ApplyResources(Me.ComboBox机型, "ComboBox机型")
        Me.ComboBox机型.Name = "ComboBox机型"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Transparent
        Me.TabPage9.Controls.Add(Me.GroupBox17)
        Me.TabPage9.Controls.Add(Me.GroupBox侧键)
        Me.TabPage9.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox侧键4)
        Me.GroupBox17.Controls.Add(Me.ComboBox键时间)
        Me.GroupBox17.Controls.Add(Me.GroupBox侧键3)
        Me.GroupBox17.Controls.Add(Me.Label102)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'GroupBox侧键4
        '
        Me.GroupBox侧键4.Controls.Add(Me.Label91)
        Me.GroupBox侧键4.Controls.Add(Me.ComboBox侧键4长按)
        Me.GroupBox侧键4.Controls.Add(Me.Label92)
        Me.GroupBox侧键4.Controls.Add(Me.ComboBox侧键4短按)
        resources.ApplyResources(Me.GroupBox侧键4, "GroupBox侧键4")
        Me.GroupBox侧键4.Name = "GroupBox侧键4"
        Me.GroupBox侧键4.TabStop = False
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Name = "Label91"
        '
        'ComboBox侧键4长按
        '
        Me.ComboBox侧键4长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键4长按.FormattingEnabled = True
        Me.ComboBox侧键4长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键4长按.Items"), resources.GetString("ComboBox侧键4长按.Items1"), resources.GetString("ComboBox侧键4长按.Items2"), resources.GetString("ComboBox侧键4长按.Items3"), resources.GetString("ComboBox侧键4长按.Items4"), resources.GetString("ComboBox侧键4长按.Items5"), resources.GetString("ComboBox侧键4长按.Items6"), resources.GetString("ComboBox侧键4长按.Items7"), resources.GetString("ComboBox侧键4长按.Items8"), resources.GetString("ComboBox侧键4长按.Items9"), resources.GetString("ComboBox侧键4长按.Items10"), resources.GetString("ComboBox侧键4长按.Items11")})
        resources.ApplyResources(Me.ComboBox侧键4长按, "ComboBox侧键4长按")
        Me.ComboBox侧键4长按.Name = "ComboBox侧键4长按"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        '
        'ComboBox侧键4短按
        '
        Me.ComboBox侧键4短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键4短按.FormattingEnabled = True
        Me.ComboBox侧键4短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键4短按.Items"), resources.GetString("ComboBox侧键4短按.Items1"), resources.GetString("ComboBox侧键4短按.Items2"), resources.GetString("ComboBox侧键4短按.Items3"), resources.GetString("ComboBox侧键4短按.Items4"), resources.GetString("ComboBox侧键4短按.Items5"), resources.GetString("ComboBox侧键4短按.Items6"), resources.GetString("ComboBox侧键4短按.Items7"), resources.GetString("ComboBox侧键4短按.Items8"), resources.GetString("ComboBox侧键4短按.Items9")})
        resources.ApplyResources(Me.ComboBox侧键4短按, "ComboBox侧键4短按")
        Me.ComboBox侧键4短按.Name = "ComboBox侧键4短按"
        '
        'ComboBox键时间
        '
        Me.ComboBox键时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox键时间.FormattingEnabled = True
        Me.ComboBox键时间.Items.AddRange(New Object() {resources.GetString("ComboBox键时间.Items"), resources.GetString("ComboBox键时间.Items1"), resources.GetString("ComboBox键时间.Items2"), resources.GetString("ComboBox键时间.Items3"), resources.GetString("ComboBox键时间.Items4"), resources.GetString("ComboBox键时间.Items5"), resources.GetString("ComboBox键时间.Items6"), resources.GetString("ComboBox键时间.Items7"), resources.GetString("ComboBox键时间.Items8"), resources.GetString("ComboBox键时间.Items9"), resources.GetString("ComboBox键时间.Items10")})
        resources.ApplyResources(Me.ComboBox键时间, "ComboBox键时间")
        Me.ComboBox键时间.Name = "ComboBox键时间"
        '
        'GroupBox侧键3
        '
        Me.GroupBox侧键3.Controls.Add(Me.Label93)
        Me.GroupBox侧键3.Controls.Add(Me.ComboBox侧键3长按)
        Me.GroupBox侧键3.Controls.Add(Me.Label94)
        Me.GroupBox侧键3.Controls.Add(Me.ComboBox侧键3短按)
        resources.ApplyResources(Me.GroupBox侧键3, "GroupBox侧键3")
        Me.GroupBox侧键3.Name = "GroupBox侧键3"
        Me.GroupBox侧键3.TabStop = False
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Name = "Label93"
        '
        'ComboBox侧键3长按
        '
        Me.ComboBox侧键3长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键3长按.FormattingEnabled = True
        Me.ComboBox侧键3长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键3长按.Items"), resources.GetString("ComboBox侧键3长按.Items1"), resources.GetString("ComboBox侧键3长按.Items2"), resources.GetString("ComboBox侧键3长按.Items3"), resources.GetString("ComboBox侧键3长按.Items4"), resources.GetString("ComboBox侧键3长按.Items5"), resources.GetString("ComboBox侧键3长按.Items6"), resources.GetString("ComboBox侧键3长按.Items7"), resources.GetString("ComboBox侧键3长按.Items8"), resources.GetString("ComboBox侧键3长按.Items9"), resources.GetString("ComboBox侧键3长按.Items10"), resources.GetString("ComboBox侧键3长按.Items11")})
        resources.ApplyResources(Me.ComboBox侧键3长按, "ComboBox侧键3长按")
        Me.ComboBox侧键3长按.Name = "ComboBox侧键3长按"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Name = "Label94"
        '
        'ComboBox侧键3短按
        '
        Me.ComboBox侧键3短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键3短按.FormattingEnabled = True
        Me.ComboBox侧键3短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键3短按.Items"), resources.GetString("ComboBox侧键3短按.Items1"), resources.GetString("ComboBox侧键3短按.Items2"), resources.GetString("ComboBox侧键3短按.Items3"), resources.GetString("ComboBox侧键3短按.Items4"), resources.GetString("ComboBox侧键3短按.Items5"), resources.GetString("ComboBox侧键3短按.Items6"), resources.GetString("ComboBox侧键3短按.Items7"), resources.GetString("ComboBox侧键3短按.Items8"), resources.GetString("ComboBox侧键3短按.Items9")})
        resources.ApplyResources(Me.ComboBox侧键3短按, "ComboBox侧键3短按")
        Me.ComboBox侧键3短按.Name = "ComboBox侧键3短按"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        '
        'GroupBox侧键
        '
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键2)
        Me.GroupBox侧键.Controls.Add(Me.GroupBox侧键1)
        Me.GroupBox侧键.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.GroupBox侧键, "GroupBox侧键")
        Me.GroupBox侧键.Name = "GroupBox侧键"
        Me.GroupBox侧键.TabStop = False
        '
        'GroupBox侧键2
        '
        Me.GroupBox侧键2.Controls.Add(Me.Label5)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2长按)
        Me.GroupBox侧键2.Controls.Add(Me.Label6)
        Me.GroupBox侧键2.Controls.Add(Me.ComboBox侧键2短按)
        resources.ApplyResources(Me.GroupBox侧键2, "GroupBox侧键2")
        Me.GroupBox侧键2.Name = "GroupBox侧键2"
        Me.GroupBox侧键2.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBox侧键2长按
        '
        Me.ComboBox侧键2长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键2长按.FormattingEnabled = True
        Me.ComboBox侧键2长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2长按.Items"), resources.GetString("ComboBox侧键2长按.Items1"), resources.GetString("ComboBox侧键2长按.Items2"), resources.GetString("ComboBox侧键2长按.Items3"), resources.GetString("ComboBox侧键2长按.Items4"), resources.GetString("ComboBox侧键2长按.Items5"), resources.GetString("ComboBox侧键2长按.Items6"), resources.GetString("ComboBox侧键2长按.Items7"), resources.GetString("ComboBox侧键2长按.Items8"), resources.GetString("ComboBox侧键2长按.Items9"), resources.GetString("ComboBox侧键2长按.Items10"), resources.GetString("ComboBox侧键2长按.Items11"), resources.GetString("ComboBox侧键2长按.Items12"), resources.GetString("ComboBox侧键2长按.Items13"), resources.GetString("ComboBox侧键2长按.Items14"), resources.GetString("ComboBox侧键2长按.Items15"), resources.GetString("ComboBox侧键2长按.Items16"), resources.GetString("ComboBox侧键2长按.Items17")})
        resources.ApplyResources(Me.ComboBox侧键2长按, "ComboBox侧键2长按")
        Me.ComboBox侧键2长按.Name = "ComboBox侧键2长按"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBox侧键2短按
        '
        Me.ComboBox侧键2短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键2短按.FormattingEnabled = True
        Me.ComboBox侧键2短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2短按.Items"), resources.GetString("ComboBox侧键2短按.Items1"), resources.GetString("ComboBox侧键2短按.Items2"), resources.GetString("ComboBox侧键2短按.Items3"), resources.GetString("ComboBox侧键2短按.Items4"), resources.GetString("ComboBox侧键2短按.Items5"), resources.GetString("ComboBox侧键2短按.Items6"), resources.GetString("ComboBox侧键2短按.Items7"), resources.GetString("ComboBox侧键2短按.Items8"), resources.GetString("ComboBox侧键2短按.Items9"), resources.GetString("ComboBox侧键2短按.Items10"), resources.GetString("ComboBox侧键2短按.Items11"), resources.GetString("ComboBox侧键2短按.Items12"), resources.GetString("ComboBox侧键2短按.Items13"), resources.GetString("ComboBox侧键2短按.Items14"), resources.GetString("ComboBox侧键2短按.Items15"), resources.GetString("ComboBox侧键2短按.Items16"), resources.GetString("ComboBox侧键2短按.Items17")})
        resources.ApplyResources(Me.ComboBox侧键2短按, "ComboBox侧键2短按")
        Me.ComboBox侧键2短按.Name = "ComboBox侧键2短按"
        '
        'GroupBox侧键1
        '
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1长按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1长按)
        Me.GroupBox侧键1.Controls.Add(Me.Label侧键1短按)
        Me.GroupBox侧键1.Controls.Add(Me.ComboBox侧键1短按)
        resources.ApplyResources(Me.GroupBox侧键1, "GroupBox侧键1")
        Me.GroupBox侧键1.Name = "GroupBox侧键1"
        Me.GroupBox侧键1.TabStop = False
        '
        'Label侧键1长按
        '
        resources.ApplyResources(Me.Label侧键1长按, "Label侧键1长按")
        Me.Label侧键1长按.Name = "Label侧键1长按"
        '
        'ComboBox侧键1长按
        '
        Me.ComboBox侧键1长按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键1长按.FormattingEnabled = True
        Me.ComboBox侧键1长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1长按.Items"), resources.GetString("ComboBox侧键1长按.Items1"), resources.GetString("ComboBox侧键1长按.Items2"), resources.GetString("ComboBox侧键1长按.Items3"), resources.GetString("ComboBox侧键1长按.Items4"), resources.GetString("ComboBox侧键1长按.Items5"), resources.GetString("ComboBox侧键1长按.Items6"), resources.GetString("ComboBox侧键1长按.Items7"), resources.GetString("ComboBox侧键1长按.Items8"), resources.GetString("ComboBox侧键1长按.Items9"), resources.GetString("ComboBox侧键1长按.Items10"), resources.GetString("ComboBox侧键1长按.Items11"), resources.GetString("ComboBox侧键1长按.Items12"), resources.GetString("ComboBox侧键1长按.Items13"), resources.GetString("ComboBox侧键1长按.Items14"), resources.GetString("ComboBox侧键1长按.Items15"), resources.GetString("ComboBox侧键1长按.Items16"), resources.GetString("ComboBox侧键1长按.Items17")})
        resources.ApplyResources(Me.ComboBox侧键1长按, "ComboBox侧键1长按")
        Me.ComboBox侧键1长按.Name = "ComboBox侧键1长按"
        '
        'Label侧键1短按
        '
        resources.ApplyResources(Me.Label侧键1短按, "Label侧键1短按")
        Me.Label侧键1短按.Name = "Label侧键1短按"
        '
        'ComboBox侧键1短按
        '
        Me.ComboBox侧键1短按.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox侧键1短按.FormattingEnabled = True
        Me.ComboBox侧键1短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1短按.Items"), resources.GetString("ComboBox侧键1短按.Items1"), resources.GetString("ComboBox侧键1短按.Items2"), resources.GetString("ComboBox侧键1短按.Items3"), resources.GetString("ComboBox侧键1短按.Items4"), resources.GetString("ComboBox侧键1短按.Items5"), resources.GetString("ComboBox侧键1短按.Items6"), resources.GetString("ComboBox侧键1短按.Items7"), resources.GetString("ComboBox侧键1短按.Items8"), resources.GetString("ComboBox侧键1短按.Items9"), resources.GetString("ComboBox侧键1短按.Items10"), resources.GetString("ComboBox侧键1短按.Items11"), resources.GetString("ComboBox侧键1短按.Items12"), resources.GetString("ComboBox侧键1短按.Items13"), resources.GetString("ComboBox侧键1短按.Items14"), resources.GetString("ComboBox侧键1短按.Items15"), resources.GetString("ComboBox侧键1短按.Items16"), resources.GetString("ComboBox侧键1短按.Items17")})
        resources.ApplyResources(Me.ComboBox侧键1短按, "ComboBox侧键1短按")
        Me.ComboBox侧键1短按.Name = "ComboBox侧键1短按"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.CheckBox_设置选项隐藏)
        Me.TabPage11.Controls.Add(Me.Button_保存配置)
        Me.TabPage11.Controls.Add(Me.GroupBox22)
        Me.TabPage11.Controls.Add(Me.GroupBox21)
        Me.TabPage11.Controls.Add(Me.NumericUpDown_最大频率)
        Me.TabPage11.Controls.Add(Me.Label132)
        Me.TabPage11.Controls.Add(Me.NumericUpDown_最小频率)
        Me.TabPage11.Controls.Add(Me.Label130)
        Me.TabPage11.Controls.Add(Me.NumericUpDown_信道总数)
        Me.TabPage11.Controls.Add(Me.Label128)
        Me.TabPage11.Controls.Add(Me.TextBox_万能密码)
        Me.TabPage11.Controls.Add(Me.Label127)
        Me.TabPage11.Controls.Add(Me.Label126)
        Me.TabPage11.Controls.Add(Me.TextBox_握手字符串)
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'CheckBox_设置选项隐藏
        '
        resources.ApplyResources(Me.CheckBox_设置选项隐藏, "CheckBox_设置选项隐藏")
        Me.CheckBox_设置选项隐藏.Name = "CheckBox_设置选项隐藏"
        Me.CheckBox_设置选项隐藏.UseVisualStyleBackColor = True
        '
        'Button_保存配置
        '
        resources.ApplyResources(Me.Button_保存配置, "Button_保存配置")
        Me.Button_保存配置.Name = "Button_保存配置"
        Me.Button_保存配置.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ComboBox_侧键配置选择)
        Me.GroupBox22.Controls.Add(Me.Label131)
        Me.GroupBox22.Controls.Add(Me.Button_向下移动)
        Me.GroupBox22.Controls.Add(Me.Button_向上移动)
        Me.GroupBox22.Controls.Add(Me.Button_移除)
        Me.GroupBox22.Controls.Add(Me.Button_增加)
        Me.GroupBox22.Controls.Add(Me.DataGridView3)
        Me.GroupBox22.Controls.Add(Me.DataGridView4)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'ComboBox_侧键配置选择
        '
        Me.ComboBox_侧键配置选择.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_侧键配置选择.FormattingEnabled = True
        Me.ComboBox_侧键配置选择.Items.AddRange(New Object() {resources.GetString("ComboBox_侧键配置选择.Items"), resources.GetString("ComboBox_侧键配置选择.Items1"), resources.GetString("ComboBox_侧键配置选择.Items2"), resources.GetString("ComboBox_侧键配置选择.Items3")})
        resources.ApplyResources(Me.ComboBox_侧键配置选择, "ComboBox_侧键配置选择")
        Me.ComboBox_侧键配置选择.Name = "ComboBox_侧键配置选择"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        '
        'Button_向下移动
        '
        resources.ApplyResources(Me.Button_向下移动, "Button_向下移动")
        Me.Button_向下移动.Name = "Button_向下移动"
        Me.Button_向下移动.UseVisualStyleBackColor = True
        '
        'Button_向上移动
        '
        resources.ApplyResources(Me.Button_向上移动, "Button_向上移动")
        Me.Button_向上移动.Name = "Button_向上移动"
        Me.Button_向上移动.UseVisualStyleBackColor = True
        '
        'Button_移除
        '
        resources.ApplyResources(Me.Button_移除, "Button_移除")
        Me.Button_移除.Name = "Button_移除"
        Me.Button_移除.UseVisualStyleBackColor = True
        '
        'Button_增加
        '
        resources.ApplyResources(Me.Button_增加, "Button_增加")
        Me.Button_增加.Name = "Button_增加"
        Me.Button_增加.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_别名, Me.Column_索引号})
        resources.ApplyResources(Me.DataGridView3, "DataGridView3")
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 23
        '
        'Column_别名
        '
        Me.Column_别名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column_别名, "Column_别名")
        Me.Column_别名.Name = "Column_别名"
        Me.Column_别名.ReadOnly = True
        Me.Column_别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column_索引号
        '
        resources.ApplyResources(Me.Column_索引号, "Column_索引号")
        Me.Column_索引号.Name = "Column_索引号"
        Me.Column_索引号.ReadOnly = True
        Me.Column_索引号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToDeleteRows = False
        Me.DataGridView4.AllowUserToResizeColumns = False
        Me.DataGridView4.AllowUserToResizeRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column功能名称, Me.Column索引号})
        resources.ApplyResources(Me.DataGridView4, "DataGridView4")
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.ReadOnly = True
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.RowTemplate.Height = 23
        '
        'Column功能名称
        '
        Me.Column功能名称.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column功能名称, "Column功能名称")
        Me.Column功能名称.Name = "Column功能名称"
        Me.Column功能名称.ReadOnly = True
        Me.Column功能名称.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column索引号
        '
        resources.ApplyResources(Me.Column索引号, "Column索引号")
        Me.Column索引号.Name = "Column索引号"
        Me.Column索引号.ReadOnly = True
        Me.Column索引号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox_省电模式)
        Me.GroupBox21.Controls.Add(Me.CheckBox_PTTID发射结束码)
        Me.GroupBox21.Controls.Add(Me.CheckBox_PTTID发射开始码)
        Me.GroupBox21.Controls.Add(Me.CheckBox_侧键2长按)
        Me.GroupBox21.Controls.Add(Me.CheckBox_侧键2短按)
        Me.GroupBox21.Controls.Add(Me.CheckBox_侧键1长按)
        Me.GroupBox21.Controls.Add(Me.CheckBox_侧键1短按)
        Me.GroupBox21.Controls.Add(Me.CheckBox_开机显示)
        Me.GroupBox21.Controls.Add(Me.CheckBox_PTTID延时)
        Me.GroupBox21.Controls.Add(Me.CheckBox_特殊亚音选组)
        Me.GroupBox21.Controls.Add(Me.CheckBox_尾音消除)
        Me.GroupBox21.Controls.Add(Me.CheckBox_发射结束提示音)
        Me.GroupBox21.Controls.Add(Me.CheckBox_PTTID)
        Me.GroupBox21.Controls.Add(Me.CheckBox_功率标志)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'CheckBox_省电模式
        '
        resources.ApplyResources(Me.CheckBox_省电模式, "CheckBox_省电模式")
        Me.CheckBox_省电模式.Checked = True
        Me.CheckBox_省电模式.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_省电模式.Name = "CheckBox_省电模式"
        Me.CheckBox_省电模式.UseVisualStyleBackColor = True
        '
        'CheckBox_PTTID发射结束码
        '
        resources.ApplyResources(Me.CheckBox_PTTID发射结束码, "CheckBox_PTTID发射结束码")
        Me.CheckBox_PTTID发射结束码.Checked = True
        Me.CheckBox_PTTID发射结束码.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PTTID发射结束码.Name = "CheckBox_PTTID发射结束码"
        Me.CheckBox_PTTID发射结束码.UseVisualStyleBackColor = True
        '
        'CheckBox_PTTID发射开始码
        '
        resources.ApplyResources(Me.CheckBox_PTTID发射开始码, "CheckBox_PTTID发射开始码")
        Me.CheckBox_PTTID发射开始码.Checked = True
        Me.CheckBox_PTTID发射开始码.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PTTID发射开始码.Name = "CheckBox_PTTID发射开始码"
        Me.CheckBox_PTTID发射开始码.UseVisualStyleBackColor = True
        '
        'CheckBox_侧键2长按
        '
        resources.ApplyResources(Me.CheckBox_侧键2长按, "CheckBox_侧键2长按")
        Me.CheckBox_侧键2长按.Checked = True
        Me.CheckBox_侧键2长按.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_侧键2长按.Name = "CheckBox_侧键2长按"
        Me.CheckBox_侧键2长按.UseVisualStyleBackColor = True
        '
        'CheckBox_侧键2短按
        '
        resources.ApplyResources(Me.CheckBox_侧键2短按, "CheckBox_侧键2短按")
        Me.CheckBox_侧键2短按.Checked = True
        Me.CheckBox_侧键2短按.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_侧键2短按.Name = "CheckBox_侧键2短按"
        Me.CheckBox_侧键2短按.UseVisualStyleBackColor = True
        '
        'CheckBox_侧键1长按
        '
        resources.ApplyResources(Me.CheckBox_侧键1长按, "CheckBox_侧键1长按")
        Me.CheckBox_侧键1长按.Checked = True
        Me.CheckBox_侧键1长按.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_侧键1长按.Name = "CheckBox_侧键1长按"
        Me.CheckBox_侧键1长按.UseVisualStyleBackColor = True
        '
        'CheckBox_侧键1短按
        '
        resources.ApplyResources(Me.CheckBox_侧键1短按, "CheckBox_侧键1短按")
        Me.CheckBox_侧键1短按.Checked = True
        Me.CheckBox_侧键1短按.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_侧键1短按.Name = "CheckBox_侧键1短按"
        Me.CheckBox_侧键1短按.UseVisualStyleBackColor = True
        '
        'CheckBox_开机显示
        '
        resources.ApplyResources(Me.CheckBox_开机显示, "CheckBox_开机显示")
        Me.CheckBox_开机显示.Checked = True
        Me.CheckBox_开机显示.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_开机显示.Name = "CheckBox_开机显示"
        Me.CheckBox_开机显示.UseVisualStyleBackColor = True
        '
        'CheckBox_PTTID延时
        '
        resources.ApplyResources(Me.CheckBox_PTTID延时, "CheckBox_PTTID延时")
        Me.CheckBox_PTTID延时.Checked = True
        Me.CheckBox_PTTID延时.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PTTID延时.Name = "CheckBox_PTTID延时"
        Me.CheckBox_PTTID延时.UseVisualStyleBackColor = True
        '
        'CheckBox_特殊亚音选组
        '
        resources.ApplyResources(Me.CheckBox_特殊亚音选组, "CheckBox_特殊亚音选组")
        Me.CheckBox_特殊亚音选组.Checked = True
        Me.CheckBox_特殊亚音选组.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_特殊亚音选组.Name = "CheckBox_特殊亚音选组"
        Me.CheckBox_特殊亚音选组.UseVisualStyleBackColor = True
        '
        'CheckBox_尾音消除
        '
        resources.ApplyResources(Me.CheckBox_尾音消除, "CheckBox_尾音消除")
        Me.CheckBox_尾音消除.Checked = True
        Me.CheckBox_尾音消除.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_尾音消除.Name = "CheckBox_尾音消除"
        Me.CheckBox_尾音消除.UseVisualStyleBackColor = True
        '
        'CheckBox_发射结束提示音
        '
        resources.ApplyResources(Me.CheckBox_发射结束提示音, "CheckBox_发射结束提示音")
        Me.CheckBox_发射结束提示音.Checked = True
        Me.CheckBox_发射结束提示音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_发射结束提示音.Name = "CheckBox_发射结束提示音"
        Me.CheckBox_发射结束提示音.UseVisualStyleBackColor = True
        '
        'CheckBox_PTTID
        '
        resources.ApplyResources(Me.CheckBox_PTTID, "CheckBox_PTTID")
        Me.CheckBox_PTTID.Checked = True
        Me.CheckBox_PTTID.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_PTTID.Name = "CheckBox_PTTID"
        Me.CheckBox_PTTID.UseVisualStyleBackColor = True
        '
        'CheckBox_功率标志
        '
        resources.ApplyResources(Me.CheckBox_功率标志, "CheckBox_功率标志")
        Me.CheckBox_功率标志.Checked = True
        Me.CheckBox_功率标志.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_功率标志.Name = "CheckBox_功率标志"
        Me.CheckBox_功率标志.UseVisualStyleBackColor = True
        '
        'NumericUpDown_最大频率
        '
        resources.ApplyResources(Me.NumericUpDown_最大频率, "NumericUpDown_最大频率")
        Me.NumericUpDown_最大频率.Maximum = New Decimal(New Integer() {80000000, 0, 0, 0})
        Me.NumericUpDown_最大频率.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_最大频率.Name = "NumericUpDown_最大频率"
        Me.NumericUpDown_最大频率.Value = New Decimal(New Integer() {47000000, 0, 0, 0})
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Name = "Label132"
        '
        'NumericUpDown_最小频率
        '
        resources.ApplyResources(Me.NumericUpDown_最小频率, "NumericUpDown_最小频率")
        Me.NumericUpDown_最小频率.Maximum = New Decimal(New Integer() {80000000, 0, 0, 0})
        Me.NumericUpDown_最小频率.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_最小频率.Name = "NumericUpDown_最小频率"
        Me.NumericUpDown_最小频率.Value = New Decimal(New Integer() {40000000, 0, 0, 0})
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        '
        'NumericUpDown_信道总数
        '
        resources.ApplyResources(Me.NumericUpDown_信道总数, "NumericUpDown_信道总数")
        Me.NumericUpDown_信道总数.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.NumericUpDown_信道总数.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_信道总数.Name = "NumericUpDown_信道总数"
        Me.NumericUpDown_信道总数.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Name = "Label128"
        '
        'TextBox_万能密码
        '
        resources.ApplyResources(Me.TextBox_万能密码, "TextBox_万能密码")
        Me.TextBox_万能密码.Name = "TextBox_万能密码"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Name = "Label127"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Name = "Label126"
        '
        'TextBox_握手字符串
        '
        resources.ApplyResources(Me.TextBox_握手字符串, "TextBox_握手字符串")
        Me.TextBox_握手字符串.Name = "TextBox_握手字符串"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.CheckBoxQuickTail)
        Me.TabPage10.Controls.Add(Me.CheckBoxMenuPrograming)
        Me.TabPage10.Controls.Add(Me.CheckBox背景灯)
        Me.TabPage10.Controls.Add(Me.CheckBoxVibration)
        Me.TabPage10.Controls.Add(Me.CheckBox耳机喇叭开关)
        Me.TabPage10.Controls.Add(Me.CheckBox喇叭开关)
        Me.TabPage10.Controls.Add(Me.GroupBox8)
        Me.TabPage10.Controls.Add(Me.CheckBox声控开关)
        Me.TabPage10.Controls.Add(Me.CheckBox1)
        Me.TabPage10.Controls.Add(Me.TextBox15)
        Me.TabPage10.Controls.Add(Me.Label109)
        Me.TabPage10.Controls.Add(Me.TextBox16)
        Me.TabPage10.Controls.Add(Me.Label110)
        Me.TabPage10.Controls.Add(Me.TextBox17)
        Me.TabPage10.Controls.Add(Me.Label111)
        Me.TabPage10.Controls.Add(Me.ComboBox1)
        Me.TabPage10.Controls.Add(Me.Label112)
        Me.TabPage10.Controls.Add(Me.ComboBox6)
        Me.TabPage10.Controls.Add(Me.Label118)
        Me.TabPage10.Controls.Add(Me.ComboBox3)
        Me.TabPage10.Controls.Add(Me.Label114)
        Me.TabPage10.Controls.Add(Me.TextBox18)
        Me.TabPage10.Controls.Add(Me.Label117)
        Me.TabPage10.Controls.Add(Me.TextBoxCall2Dtmf)
        Me.TabPage10.Controls.Add(Me.Label87)
        Me.TabPage10.Controls.Add(Me.TextBoxCall1Dtmf)
        Me.TabPage10.Controls.Add(Me.Label88)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'CheckBoxQuickTail
        '
        resources.ApplyResources(Me.CheckBoxQuickTail, "CheckBoxQuickTail")
        Me.CheckBoxQuickTail.Name = "CheckBoxQuickTail"
        Me.CheckBoxQuickTail.UseVisualStyleBackColor = True
        '
        'CheckBoxMenuPrograming
        '
        resources.ApplyResources(Me.CheckBoxMenuPrograming, "CheckBoxMenuPrograming")
        Me.CheckBoxMenuPrograming.Checked = True
        Me.CheckBoxMenuPrograming.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxMenuPrograming.Name = "CheckBoxMenuPrograming"
        Me.CheckBoxMenuPrograming.UseVisualStyleBackColor = True
        '
        'CheckBox背景灯
        '
        resources.ApplyResources(Me.CheckBox背景灯, "CheckBox背景灯")
        Me.CheckBox背景灯.Checked = True
        Me.CheckBox背景灯.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox背景灯.Name = "CheckBox背景灯"
        Me.CheckBox背景灯.UseVisualStyleBackColor = True
        '
        'CheckBoxVibration
        '
        resources.ApplyResources(Me.CheckBoxVibration, "CheckBoxVibration")
        Me.CheckBoxVibration.Checked = True
        Me.CheckBoxVibration.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxVibration.Name = "CheckBoxVibration"
        Me.CheckBoxVibration.UseVisualStyleBackColor = True
        '
        'CheckBox耳机喇叭开关
        '
        resources.ApplyResources(Me.CheckBox耳机喇叭开关, "CheckBox耳机喇叭开关")
        Me.CheckBox耳机喇叭开关.Checked = True
        Me.CheckBox耳机喇叭开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox耳机喇叭开关.Name = "CheckBox耳机喇叭开关"
        Me.CheckBox耳机喇叭开关.UseVisualStyleBackColor = True
        '
        'CheckBox喇叭开关
        '
        resources.ApplyResources(Me.CheckBox喇叭开关, "CheckBox喇叭开关")
        Me.CheckBox喇叭开关.Checked = True
        Me.CheckBox喇叭开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox喇叭开关.Name = "CheckBox喇叭开关"
        Me.CheckBox喇叭开关.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox1750信令)
        Me.GroupBox8.Controls.Add(Me.CheckBox开机提示音)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.CheckBox拒绝紧急报警)
        Me.GroupBox8.Controls.Add(Me.ComboBox从机报警间隔)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.CheckBox信道播报)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.CheckBox自动联系)
        Me.GroupBox8.Controls.Add(Me.ComboBox从机超时时间)
        Me.GroupBox8.Controls.Add(Me.CheckBox耳语)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.CheckBox1750)
        Me.GroupBox8.Controls.Add(Me.ComboBox主机发码间隔)
        Me.GroupBox8.Controls.Add(Me.ComboBox尾音消除)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox8.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox8.Controls.Add(Me.Label尾音消除)
        Me.GroupBox8.Controls.Add(Me.ComboBox自动联系身份)
        Me.GroupBox8.Controls.Add(Me.ComboBox扫描恢复)
        Me.GroupBox8.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'ComboBox1750信令
        '
        Me.ComboBox1750信令.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1750信令.FormattingEnabled = True
        Me.ComboBox1750信令.Items.AddRange(New Object() {resources.GetString("ComboBox1750信令.Items"), resources.GetString("ComboBox1750信令.Items1"), resources.GetString("ComboBox1750信令.Items2"), resources.GetString("ComboBox1750信令.Items3"), resources.GetString("ComboBox1750信令.Items4")})
        resources.ApplyResources(Me.ComboBox1750信令, "ComboBox1750信令")
        Me.ComboBox1750信令.Name = "ComboBox1750信令"
        '
        'CheckBox开机提示音
        '
        resources.ApplyResources(Me.CheckBox开机提示音, "CheckBox开机提示音")
        Me.CheckBox开机提示音.Checked = True
        Me.CheckBox开机提示音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox开机提示音.Name = "CheckBox开机提示音"
        Me.CheckBox开机提示音.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'CheckBox拒绝紧急报警
        '
        resources.ApplyResources(Me.CheckBox拒绝紧急报警, "CheckBox拒绝紧急报警")
        Me.CheckBox拒绝紧急报警.Checked = True
        Me.CheckBox拒绝紧急报警.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox拒绝紧急报警.Name = "CheckBox拒绝紧急报警"
        Me.CheckBox拒绝紧急报警.UseVisualStyleBackColor = True
        '
        'ComboBox从机报警间隔
        '
        Me.ComboBox从机报警间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox从机报警间隔.FormattingEnabled = True
        Me.ComboBox从机报警间隔.Items.AddRange(New Object() {resources.GetString("ComboBox从机报警间隔.Items"), resources.GetString("ComboBox从机报警间隔.Items1"), resources.GetString("ComboBox从机报警间隔.Items2"), resources.GetString("ComboBox从机报警间隔.Items3"), resources.GetString("ComboBox从机报警间隔.Items4"), resources.GetString("ComboBox从机报警间隔.Items5"), resources.GetString("ComboBox从机报警间隔.Items6"), resources.GetString("ComboBox从机报警间隔.Items7"), resources.GetString("ComboBox从机报警间隔.Items8"), resources.GetString("ComboBox从机报警间隔.Items9"), resources.GetString("ComboBox从机报警间隔.Items10"), resources.GetString("ComboBox从机报警间隔.Items11"), resources.GetString("ComboBox从机报警间隔.Items12"), resources.GetString("ComboBox从机报警间隔.Items13"), resources.GetString("ComboBox从机报警间隔.Items14"), resources.GetString("ComboBox从机报警间隔.Items15"), resources.GetString("ComboBox从机报警间隔.Items16"), resources.GetString("ComboBox从机报警间隔.Items17"), resources.GetString("ComboBox从机报警间隔.Items18"), resources.GetString("ComboBox从机报警间隔.Items19"), resources.GetString("ComboBox从机报警间隔.Items20"), resources.GetString("ComboBox从机报警间隔.Items21"), resources.GetString("ComboBox从机报警间隔.Items22"), resources.GetString("ComboBox从机报警间隔.Items23"), resources.GetString("ComboBox从机报警间隔.Items24"), resources.GetString("ComboBox从机报警间隔.Items25"), resources.GetString("ComboBox从机报警间隔.Items26"), resources.GetString("ComboBox从机报警间隔.Items27"), resources.GetString("ComboBox从机报警间隔.Items28")})
        resources.ApplyResources(Me.ComboBox从机报警间隔, "ComboBox从机报警间隔")
        Me.ComboBox从机报警间隔.Name = "ComboBox从机报警间隔"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'CheckBox信道播报
        '
        resources.ApplyResources(Me.CheckBox信道播报, "CheckBox信道播报")
        Me.CheckBox信道播报.Checked = True
        Me.CheckBox信道播报.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox信道播报.Name = "CheckBox信道播报"
        Me.CheckBox信道播报.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'CheckBox自动联系
        '
        resources.ApplyResources(Me.CheckBox自动联系, "CheckBox自动联系")
        Me.CheckBox自动联系.Checked = True
        Me.CheckBox自动联系.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox自动联系.Name = "CheckBox自动联系"
        Me.CheckBox自动联系.UseVisualStyleBackColor = True
        '
        'ComboBox从机超时时间
        '
        Me.ComboBox从机超时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox从机超时时间.FormattingEnabled = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox从机超时时间.Items.AddRange(New Object() {resources.GetString("ComboBox从机超时时间.Items"), resources.GetString("ComboBox从机超时时间.Items1"), resources.GetString("ComboBox从机超时时间.Items2"), resources.GetString("ComboBox从机超时时间.Items3"), resources.GetString("ComboBox从机超时时间.Items4"), resources.GetString("ComboBox从机超时时间.Items5"), resources.GetString("ComboBox从机超时时间.Items6"), resources.GetString("ComboBox从机超时时间.Items7"), resources.GetString("ComboBox从机超时时间.Items8"), resources.GetString("ComboBox从机超时时间.Items9")})
        resources.ApplyResources(Me.ComboBox从机超时时间, "ComboBox从机超时时间")
        Me.ComboBox从机超时时间.Name = "ComboBox从机超时时间"
        '
        'CheckBox耳语
        '
        resources.ApplyResources(Me.CheckBox耳语, "CheckBox耳语")
        Me.CheckBox耳语.Name = "CheckBox耳语"
        Me.CheckBox耳语.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'CheckBox1750
        '
        resources.ApplyResources(Me.CheckBox1750, "CheckBox1750")
        Me.CheckBox1750.Name = "CheckBox1750"
        Me.CheckBox1750.UseVisualStyleBackColor = True
        '
        'ComboBox主机发码间隔
        '
        Me.ComboBox主机发码间隔.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox主机发码间隔.FormattingEnabled = True
        Me.ComboBox主机发码间隔.Items.AddRange(New Object() {resources.GetString("ComboBox主机发码间隔.Items"), resources.GetString("ComboBox主机发码间隔.Items1"), resources.GetString("ComboBox主机发码间隔.Items2"), resources.GetString("ComboBox主机发码间隔.Items3"), resources.GetString("ComboBox主机发码间隔.Items4"), resources.GetString("ComboBox主机发码间隔.Items5"), resources.GetString("ComboBox主机发码间隔.Items6"), resources.GetString("ComboBox主机发码间隔.Items7"), resources.GetString("ComboBox主机发码间隔.Items8"), resources.GetString("ComboBox主机发码间隔.Items9")})
        resources.ApplyResources(Me.ComboBox主机发码间隔, "ComboBox主机发码间隔")
        Me.ComboBox主机发码间隔.Name = "ComboBox主机发码间隔"
        '
        'ComboBox尾音消除
        '
        Me.ComboBox尾音消除.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox尾音消除.FormattingEnabled = True
        Me.ComboBox尾音消除.Items.AddRange(New Object() {resources.GetString("ComboBox尾音消除.Items"), resources.GetString("ComboBox尾音消除.Items1"), resources.GetString("ComboBox尾音消除.Items2")})
        resources.ApplyResources(Me.ComboBox尾音消除, "ComboBox尾音消除")
        Me.ComboBox尾音消除.Name = "ComboBox尾音消除"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label紧急呼叫开关
        '
        resources.ApplyResources(Me.Label紧急呼叫开关, "Label紧急呼叫开关")
        Me.Label紧急呼叫开关.Name = "Label紧急呼叫开关"
        '
        'ComboBox紧急呼叫开关
        '
        Me.ComboBox紧急呼叫开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急呼叫开关.FormattingEnabled = True
        Me.ComboBox紧急呼叫开关.Items.AddRange(New Object() {resources.GetString("ComboBox紧急呼叫开关.Items"), resources.GetString("ComboBox紧急呼叫开关.Items1")})
        resources.ApplyResources(Me.ComboBox紧急呼叫开关, "ComboBox紧急呼叫开关")
        Me.ComboBox紧急呼叫开关.Name = "ComboBox紧急呼叫开关"
        '
        'Label尾音消除
        '
        resources.ApplyResources(Me.Label尾音消除, "Label尾音消除")
        Me.Label尾音消除.Name = "Label尾音消除"
        '
        'ComboBox自动联系身份
        '
        Me.ComboBox自动联系身份.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动联系身份.FormattingEnabled = True
        Me.ComboBox自动联系身份.Items.AddRange(New Object() {resources.GetString("ComboBox自动联系身份.Items"), resources.GetString("ComboBox自动联系身份.Items1")})
        resources.ApplyResources(Me.ComboBox自动联系身份, "ComboBox自动联系身份")
        Me.ComboBox自动联系身份.Name = "ComboBox自动联系身份"
        '
        'ComboBox扫描恢复
        '
        Me.ComboBox扫描恢复.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描恢复.FormattingEnabled = True
        Me.ComboBox扫描恢复.Items.AddRange(New Object() {resources.GetString("ComboBox扫描恢复.Items"), resources.GetString("ComboBox扫描恢复.Items1"), resources.GetString("ComboBox扫描恢复.Items2")})
        resources.ApplyResources(Me.ComboBox扫描恢复, "ComboBox扫描恢复")
        Me.ComboBox扫描恢复.Name = "ComboBox扫描恢复"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'CheckBox声控开关
        '
        resources.ApplyResources(Me.CheckBox声控开关, "CheckBox声控开关")
        Me.CheckBox声控开关.Name = "CheckBox声控开关"
        Me.CheckBox声控开关.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Name = "Label109"
        '
        'TextBox16
        '
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Name = "Label110"
        '
        'TextBox17
        '
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Name = "Label111"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Name = "Label112"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Name = "Label118"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Name = "Label114"
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Name = "Label117"
        '
        'TextBoxCall2Dtmf
        '
        resources.ApplyResources(Me.TextBoxCall2Dtmf, "TextBoxCall2Dtmf")
        Me.TextBoxCall2Dtmf.Name = "TextBoxCall2Dtmf"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Name = "Label87"
        '
        'TextBoxCall1Dtmf
        '
        resources.ApplyResources(Me.TextBoxCall1Dtmf, "TextBoxCall1Dtmf")
        Me.TextBoxCall1Dtmf.Name = "TextBoxCall1Dtmf"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox15)
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.CheckBoxSCAN)
        Me.GroupBox15.Controls.Add(Me.ComboBoxPOW_ON_SELECT_CH)
        Me.GroupBox15.Controls.Add(Me.Label98)
        Me.GroupBox15.Controls.Add(Me.Label108)
        Me.GroupBox15.Controls.Add(Me.ComboBox回讲信道)
        Me.GroupBox15.Controls.Add(Me.Label99)
        Me.GroupBox15.Controls.Add(Me.ComboBox优先信道回扫时间)
        Me.GroupBox15.Controls.Add(Me.ComboBox接收保持时间)
        Me.GroupBox15.Controls.Add(Me.Label101)
        Me.GroupBox15.Controls.Add(Me.Label100)
        Me.GroupBox15.Controls.Add(Me.ComboBox发射保持时间)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'CheckBoxSCAN
        '
        resources.ApplyResources(Me.CheckBoxSCAN, "CheckBoxSCAN")
        Me.CheckBoxSCAN.Name = "CheckBoxSCAN"
        Me.CheckBoxSCAN.UseVisualStyleBackColor = True
        '
        'ComboBoxPOW_ON_SELECT_CH
        '
        Me.ComboBoxPOW_ON_SELECT_CH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPOW_ON_SELECT_CH.FormattingEnabled = True
        Me.ComboBoxPOW_ON_SELECT_CH.Items.AddRange(New Object() {resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items1"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items2"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items3"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items4"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items5"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items6"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items7"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items8"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items9"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items10"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items11"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items12"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items13"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items14"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items15"), resources.GetString("ComboBoxPOW_ON_SELECT_CH.Items16")})
        resources.ApplyResources(Me.ComboBoxPOW_ON_SELECT_CH, "ComboBoxPOW_ON_SELECT_CH")
        Me.ComboBoxPOW_ON_SELECT_CH.Name = "ComboBoxPOW_ON_SELECT_CH"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Name = "Label98"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Name = "Label108"
        '
        'ComboBox回讲信道
        '
        Me.ComboBox回讲信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox回讲信道.FormattingEnabled = True
        Me.ComboBox回讲信道.Items.AddRange(New Object() {resources.GetString("ComboBox回讲信道.Items"), resources.GetString("ComboBox回讲信道.Items1"), resources.GetString("ComboBox回讲信道.Items2"), resources.GetString("ComboBox回讲信道.Items3"), resources.GetString("ComboBox回讲信道.Items4"), resources.GetString("ComboBox回讲信道.Items5"), resources.GetString("ComboBox回讲信道.Items6"), resources.GetString("ComboBox回讲信道.Items7"), resources.GetString("ComboBox回讲信道.Items8"), resources.GetString("ComboBox回讲信道.Items9"), resources.GetString("ComboBox回讲信道.Items10"), resources.GetString("ComboBox回讲信道.Items11"), resources.GetString("ComboBox回讲信道.Items12"), resources.GetString("ComboBox回讲信道.Items13"), resources.GetString("ComboBox回讲信道.Items14"), resources.GetString("ComboBox回讲信道.Items15"), resources.GetString("ComboBox回讲信道.Items16")})
        resources.ApplyResources(Me.ComboBox回讲信道, "ComboBox回讲信道")
        Me.ComboBox回讲信道.Name = "ComboBox回讲信道"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Name = "Label99"
        '
        'ComboBox优先信道回扫时间
        '
        Me.ComboBox优先信道回扫时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道回扫时间.FormattingEnabled = True
        Me.ComboBox优先信道回扫时间.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道回扫时间.Items"), resources.GetString("ComboBox优先信道回扫时间.Items1"), resources.GetString("ComboBox优先信道回扫时间.Items2"), resources.GetString("ComboBox优先信道回扫时间.Items3"), resources.GetString("ComboBox优先信道回扫时间.Items4"), resources.GetString("ComboBox优先信道回扫时间.Items5"), resources.GetString("ComboBox优先信道回扫时间.Items6"), resources.GetString("ComboBox优先信道回扫时间.Items7"), resources.GetString("ComboBox优先信道回扫时间.Items8"), resources.GetString("ComboBox优先信道回扫时间.Items9")})
        resources.ApplyResources(Me.ComboBox优先信道回扫时间, "ComboBox优先信道回扫时间")
        Me.ComboBox优先信道回扫时间.Name = "ComboBox优先信道回扫时间"
        '
        'ComboBox接收保持时间
        '
        Me.ComboBox接收保持时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox接收保持时间.FormattingEnabled = True
        Me.ComboBox接收保持时间.Items.AddRange(New Object() {resources.GetString("ComboBox接收保持时间.Items"), resources.GetString("ComboBox接收保持时间.Items1"), resources.GetString("ComboBox接收保持时间.Items2"), resources.GetString("ComboBox接收保持时间.Items3"), resources.GetString("ComboBox接收保持时间.Items4"), resources.GetString("ComboBox接收保持时间.Items5"), resources.GetString("ComboBox接收保持时间.Items6"), resources.GetString("ComboBox接收保持时间.Items7"), resources.GetString("ComboBox接收保持时间.Items8"), resources.GetString("ComboBox接收保持时间.Items9")})
        resources.ApplyResources(Me.ComboBox接收保持时间, "ComboBox接收保持时间")
        Me.ComboBox接收保持时间.Name = "ComboBox接收保持时间"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        '
        'ComboBox发射保持时间
        '
        Me.ComboBox发射保持时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射保持时间.FormattingEnabled = True
        Me.ComboBox发射保持时间.Items.AddRange(New Object() {resources.GetString("ComboBox发射保持时间.Items"), resources.GetString("ComboBox发射保持时间.Items1"), resources.GetString("ComboBox发射保持时间.Items2"), resources.GetString("ComboBox发射保持时间.Items3"), resources.GetString("ComboBox发射保持时间.Items4"), resources.GetString("ComboBox发射保持时间.Items5"), resources.GetString("ComboBox发射保持时间.Items6"), resources.GetString("ComboBox发射保持时间.Items7"), resources.GetString("ComboBox发射保持时间.Items8"), resources.GetString("ComboBox发射保持时间.Items9")})
        resources.ApplyResources(Me.ComboBox发射保持时间, "ComboBox发射保持时间")
        Me.ComboBox发射保持时间.Name = "ComboBox发射保持时间"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBoxDTMF)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.DataGridView2)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column别名, Me.ColumnDTMF码})
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowTemplate.Height = 23
        '
        'Column别名
        '
        resources.ApplyResources(Me.Column别名, "Column别名")
        Me.Column别名.Name = "Column别名"
        Me.Column别名.MaxInputLength = 8
        Me.Column别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColumnDTMF码
        '
        resources.ApplyResources(Me.ColumnDTMF码, "ColumnDTMF码")
        Me.ColumnDTMF码.Name = "ColumnDTMF码"
        Me.ColumnDTMF码.MaxInputLength = 16
        Me.ColumnDTMF码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBoxDTMF
        '
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxD_CodeAssignment)
        Me.GroupBoxDTMF.Controls.Add(Me.Label113)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxDigitTimer)
        Me.GroupBoxDTMF.Controls.Add(Me.Label115)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxPer_Timer)
        Me.GroupBoxDTMF.Controls.Add(Me.Label116)
        Me.GroupBoxDTMF.Controls.Add(Me.CheckBox2)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxToneTimer)
        Me.GroupBoxDTMF.Controls.Add(Me.Label119)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxDTMFHoldTimer)
        Me.GroupBoxDTMF.Controls.Add(Me.Label120)
        Me.GroupBoxDTMF.Controls.Add(Me.ComboBoxIntervalTimer)
        Me.GroupBoxDTMF.Controls.Add(Me.Label121)
        resources.ApplyResources(Me.GroupBoxDTMF, "GroupBoxDTMF")
        Me.GroupBoxDTMF.Name = "GroupBoxDTMF"
        Me.GroupBoxDTMF.TabStop = False
        '
        'ComboBoxD_CodeAssignment
        '
        Me.ComboBoxD_CodeAssignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD_CodeAssignment.FormattingEnabled = True
        Me.ComboBoxD_CodeAssignment.Items.AddRange(New Object() {resources.GetString("ComboBoxD_CodeAssignment.Items"), resources.GetString("ComboBoxD_CodeAssignment.Items1"), resources.GetString("ComboBoxD_CodeAssignment.Items2"), resources.GetString("ComboBoxD_CodeAssignment.Items3"), resources.GetString("ComboBoxD_CodeAssignment.Items4"), resources.GetString("ComboBoxD_CodeAssignment.Items5"), resources.GetString("ComboBoxD_CodeAssignment.Items6"), resources.GetString("ComboBoxD_CodeAssignment.Items7"), resources.GetString("ComboBoxD_CodeAssignment.Items8"), resources.GetString("ComboBoxD_CodeAssignment.Items9"), resources.GetString("ComboBoxD_CodeAssignment.Items10"), resources.GetString("ComboBoxD_CodeAssignment.Items11"), resources.GetString("ComboBoxD_CodeAssignment.Items12"), resources.GetString("ComboBoxD_CodeAssignment.Items13"), resources.GetString("ComboBoxD_CodeAssignment.Items14"), resources.GetString("ComboBoxD_CodeAssignment.Items15")})
        resources.ApplyResources(Me.ComboBoxD_CodeAssignment, "ComboBoxD_CodeAssignment")
        Me.ComboBoxD_CodeAssignment.Name = "ComboBoxD_CodeAssignment"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Name = "Label113"
        '
        'ComboBoxDigitTimer
        '
        Me.ComboBoxDigitTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDigitTimer.FormattingEnabled = True
        Me.ComboBoxDigitTimer.Items.AddRange(New Object() {resources.GetString("ComboBoxDigitTimer.Items"), resources.GetString("ComboBoxDigitTimer.Items1"), resources.GetString("ComboBoxDigitTimer.Items2"), resources.GetString("ComboBoxDigitTimer.Items3"), resources.GetString("ComboBoxDigitTimer.Items4"), resources.GetString("ComboBoxDigitTimer.Items5"), resources.GetString("ComboBoxDigitTimer.Items6"), resources.GetString("ComboBoxDigitTimer.Items7"), resources.GetString("ComboBoxDigitTimer.Items8"), resources.GetString("ComboBoxDigitTimer.Items9")})
        resources.ApplyResources(Me.ComboBoxDigitTimer, "ComboBoxDigitTimer")
        Me.ComboBoxDigitTimer.Name = "ComboBoxDigitTimer"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Name = "Label115"
        '
        'ComboBoxPer_Timer
        '
        Me.ComboBoxPer_Timer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPer_Timer.FormattingEnabled = True
        Me.ComboBoxPer_Timer.Items.AddRange(New Object() {resources.GetString("ComboBoxPer_Timer.Items"), resources.GetString("ComboBoxPer_Timer.Items1"), resources.GetString("ComboBoxPer_Timer.Items2"), resources.GetString("ComboBoxPer_Timer.Items3"), resources.GetString("ComboBoxPer_Timer.Items4"), resources.GetString("ComboBoxPer_Timer.Items5"), resources.GetString("ComboBoxPer_Timer.Items6"), resources.GetString("ComboBoxPer_Timer.Items7"), resources.GetString("ComboBoxPer_Timer.Items8"), resources.GetString("ComboBoxPer_Timer.Items9")})
        resources.ApplyResources(Me.ComboBoxPer_Timer, "ComboBoxPer_Timer")
        Me.ComboBoxPer_Timer.Name = "ComboBoxPer_Timer"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Name = "Label116"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBoxToneTimer
        '
        Me.ComboBoxToneTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxToneTimer.FormattingEnabled = True
        Me.ComboBoxToneTimer.Items.AddRange(New Object() {resources.GetString("ComboBoxToneTimer.Items"), resources.GetString("ComboBoxToneTimer.Items1"), resources.GetString("ComboBoxToneTimer.Items2"), resources.GetString("ComboBoxToneTimer.Items3"), resources.GetString("ComboBoxToneTimer.Items4"), resources.GetString("ComboBoxToneTimer.Items5"), resources.GetString("ComboBoxToneTimer.Items6"), resources.GetString("ComboBoxToneTimer.Items7"), resources.GetString("ComboBoxToneTimer.Items8"), resources.GetString("ComboBoxToneTimer.Items9")})
        resources.ApplyResources(Me.ComboBoxToneTimer, "ComboBoxToneTimer")
        Me.ComboBoxToneTimer.Name = "ComboBoxToneTimer"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        '
        'ComboBoxDTMFHoldTimer
        '
        Me.ComboBoxDTMFHoldTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMFHoldTimer.FormattingEnabled = True
        Me.ComboBoxDTMFHoldTimer.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMFHoldTimer.Items"), resources.GetString("ComboBoxDTMFHoldTimer.Items1"), resources.GetString("ComboBoxDTMFHoldTimer.Items2"), resources.GetString("ComboBoxDTMFHoldTimer.Items3"), resources.GetString("ComboBoxDTMFHoldTimer.Items4"), resources.GetString("ComboBoxDTMFHoldTimer.Items5"), resources.GetString("ComboBoxDTMFHoldTimer.Items6"), resources.GetString("ComboBoxDTMFHoldTimer.Items7"), resources.GetString("ComboBoxDTMFHoldTimer.Items8"), resources.GetString("ComboBoxDTMFHoldTimer.Items9")})
        resources.ApplyResources(Me.ComboBoxDTMFHoldTimer, "ComboBoxDTMFHoldTimer")
        Me.ComboBoxDTMFHoldTimer.Name = "ComboBoxDTMFHoldTimer"
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Name = "Label120"
    End Sub

End Class
