Partial Class Form1

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column亚音频编码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "162.2", "167.9", "173.8", "179.9", "186.2", "192.8", "203.5", "210.7", "218.1", "225.7", "233.6", "241.8", "250.3", "D023N", "D025N", "D026N", "D031N", "D032N", "D043N", "D047N", "D051N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D125N", "D131N", "D132N", "D134N", "D143N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D223N", "D226N", "D243N", "D244N", "D245N", "D251N", "D261N", "D263N", "D265N", "D271N", "D306N", "D311N", "D315N", "D331N", "D343N", "D346N", "D351N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I", "D025I", "D026I", "D031I", "D032I", "D043I", "D047I", "D051I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D125I", "D131I", "D132I", "D134I", "D143I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D223I", "D226I", "D243I", "D244I", "D245I", "D251I", "D261I", "D263I", "D265I", "D271I", "D306I", "D311I", "D315I", "D331I", "D343I", "D346I", "D351I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音频编码.Name = "Column亚音频编码"
        Me.Column亚音频编码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column繁忙禁发.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column繁忙禁发.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column繁忙禁发.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Items.AddRange(New Object() {"OFF", "Carrice", "QT/DQT"})
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        Me.Column繁忙禁发.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column_DTMF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_DTMF.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column_DTMF.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column_DTMF, "Column_DTMF")
        Me.Column_DTMF.Items.AddRange(New Object() {"OFF", "DTMF"})
        Me.Column_DTMF.Name = "Column_DTMF"
        Me.Column_FSK.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_FSK.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column_FSK.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column_FSK, "Column_FSK")
        Me.Column_FSK.Items.AddRange(New Object() {"NO", "YES"})
        Me.Column_FSK.Name = "Column_FSK"
        Me.Column发射功率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column发射功率.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column发射功率.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"Low", "High", "Middle"})
        Me.Column发射功率.Name = "Column发射功率"
        Me.Column发射功率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDTMF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDTMF.DefaultCellStyle = DataGridViewCellStyle4
        Me.ColumnDTMF.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.ColumnDTMF, "ColumnDTMF")
        Me.ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ColumnDTMF.Name = "ColumnDTMF"
        Me.ColumnDTMF.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column扫描添加.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扫描添加.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column扫描添加.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
        Me.Column扫描添加.Name = "Column扫描添加"
        Me.Column扫描添加.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column扰频.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扰频.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column扰频.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column扰频, "Column扰频")
        Me.Column扰频.Items.AddRange(New Object() {"打开", "关闭"})
        Me.Column扰频.Name = "Column扰频"
        Me.Column压扩.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column压扩.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column压扩.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column压扩, "Column压扩")
        Me.Column压扩.Items.AddRange(New Object() {"是", "否"})
        Me.Column压扩.Name = "Column压扩"
        Me.Column宽窄带.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column宽窄带.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column宽窄带.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.AddRange(New Object() {"6.25K", "12.5K"})
        Me.Column宽窄带.Name = "Column宽窄带"
        Me.Column宽窄带.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column扰频选组.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扰频选组.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column扰频选组.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column扰频选组, "Column扰频选组")
        Me.Column扰频选组.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.Column扰频选组.Name = "Column扰频选组"
        Me.Column特殊亚音.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column特殊亚音.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column特殊亚音.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column特殊亚音, "Column特殊亚音")
        Me.Column特殊亚音.Items.AddRange(New Object() {"否", "是"})
        Me.Column特殊亚音.Name = "Column特殊亚音"
        Me.ColumnCallTone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnCallTone.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnCallTone.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.ColumnCallTone, "ColumnCallTone")
        Me.ColumnCallTone.Items.AddRange(New Object() {"OFF", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ColumnCallTone.Name = "ColumnCallTone"
        Me.ColumnCallTone.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnANI.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnANI.DefaultCellStyle = DataGridViewCellStyle12
        Me.ColumnANI.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.ColumnANI, "ColumnANI")
        Me.ColumnANI.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ColumnANI.Name = "ColumnANI"
        Me.Column信道名称.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信道名称.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column信道名称, "Column信道名称")
        Me.Column信道名称.MaxInputLength = 8
        Me.Column信道名称.Name = "Column信道名称"
        Me.Column信道名称.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信道名称.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column静噪模式.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column静噪模式.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column静噪模式.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column静噪模式, "Column静噪模式")
        Me.Column静噪模式.Items.AddRange(New Object() {"载波", "DTMF", "亚音频", "DTMF与亚音频", "DTMF或亚音频"})
        Me.Column静噪模式.Name = "Column静噪模式"
        Me.Column静噪模式.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信道.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信道.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column信道.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column信道, "Column信道")
        Me.Column信道.Items.AddRange(New Object() {"", "01", "02", "03", "04", "05", "06", "07", "08", "1a", "2a", "3a", "4a", "5a"})
        Me.Column信道.Name = "Column信道"
        Me.Column信道.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信令.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信令.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column信令.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column信令, "Column信令")
        Me.Column信令.Items.AddRange(New Object() {"OFF", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "69.3", "159.8", "165.5", "171.3", "177.3", "183.5", "189.9", "196.6", "199.5", "206.5", "229.1", "254.1", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column信令.Name = "Column信令"
        Me.Column信令.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox参数)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl嵌入信息)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl嵌入信息.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox侧键4.ResumeLayout(False)
        Me.GroupBox侧键4.PerformLayout()
        Me.GroupBox侧键3.ResumeLayout(False)
        Me.GroupBox侧键3.PerformLayout()
        Me.GroupBox侧键.ResumeLayout(False)
        Me.GroupBox侧键2.ResumeLayout(False)
        Me.GroupBox侧键2.PerformLayout()
        Me.GroupBox侧键1.ResumeLayout(False)
        Me.GroupBox侧键1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.NumericUpDown_最大频率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_最小频率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_信道总数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDTMF.ResumeLayout(False)
        Me.GroupBoxDTMF.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown_40H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_voice_gain_rx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pow_gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_voice_gain_tx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_gain_tx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_pga_gain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox功率调试.ResumeLayout(False)
        Me.GroupBox功率调试.PerformLayout()
        Me.GroupBox调试窄带.ResumeLayout(False)
        Me.GroupBox调试窄带.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox调试宽带.ResumeLayout(False)
        Me.GroupBox调试宽带.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDownwnmodu_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownmodu_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnnoise2_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnoise2_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_l_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_h_n, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownwnmodu_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownmodu_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnnoise2_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownnoise2_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownrssi3_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_l_w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownpkdet_th_h_w, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDownHP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_HF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_MF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLP_LF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox参数.ResumeLayout(False)
        Me.GroupBox参数.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
