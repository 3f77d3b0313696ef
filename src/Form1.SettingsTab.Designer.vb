Partial Class Form1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBoxPTT_ID_MODE.Items.AddRange(New Object() {resources.GetString("ComboBoxPTT_ID_MODE.Items"), resources.GetString("ComboBoxPTT_ID_MODE.Items1"), resources.GetString("ComboBoxPTT_ID_MODE.Items2")})
        resources.ApplyResources(Me.ComboBoxPTT_ID_MODE, "ComboBoxPTT_ID_MODE")
        Me.ComboBoxPTT_ID_MODE.Name = "ComboBoxPTT_ID_MODE"
        Me.ComboBox_PTTID延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_PTTID延时.FormattingEnabled = True
        Me.ComboBox_PTTID延时.Items.AddRange(New Object() {resources.GetString("ComboBox_PTTID延时.Items"), resources.GetString("ComboBox_PTTID延时.Items1"), resources.GetString("ComboBox_PTTID延时.Items2"), resources.GetString("ComboBox_PTTID延时.Items3"), resources.GetString("ComboBox_PTTID延时.Items4"), resources.GetString("ComboBox_PTTID延时.Items5"), resources.GetString("ComboBox_PTTID延时.Items6"), resources.GetString("ComboBox_PTTID延时.Items7"), resources.GetString("ComboBox_PTTID延时.Items8"), resources.GetString("ComboBox_PTTID延时.Items9"), resources.GetString("ComboBox_PTTID延时.Items10")})
        resources.ApplyResources(Me.ComboBox_PTTID延时, "ComboBox_PTTID延时")
        Me.ComboBox_PTTID延时.Name = "ComboBox_PTTID延时"
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        Me.Label70.UseWaitCursor = True
        Me.TextBox发射开始码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox发射开始码, "TextBox发射开始码")
        Me.TextBox发射开始码.Name = "TextBox发射开始码"
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        Me.Label69.UseWaitCursor = True
        Me.GroupBox16.Controls.Add(Me.CheckBox记录仪)
        Me.GroupBox16.Controls.Add(Me.GroupBox11)
        Me.GroupBox16.Controls.Add(Me.GroupBox18)
        Me.GroupBox16.Controls.Add(Me.GroupBox13)
        Me.GroupBox16.Controls.Add(Me.ComboBox步进值)
        Me.GroupBox16.Controls.Add(Me.GroupBox12)
        Me.GroupBox16.Controls.Add(Me.Label90)
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Controls.Add(Me.Label89)
        Me.GroupBox16.Controls.Add(Me.TextBox对讲机名称)
        Me.GroupBox16.Controls.Add(Me.TextBox信息)
        Me.GroupBox16.Controls.Add(Me.CheckBoxPTT_TONE开关)
        Me.GroupBox16.Controls.Add(Me.CheckBox信道名)
        Me.GroupBox16.Controls.Add(Me.ComboBox显示模式)
        Me.GroupBox16.Controls.Add(Me.CheckBoxName)
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        'CheckBox记录仪
        resources.ApplyResources(Me.CheckBox记录仪, "CheckBox记录仪")
        Me.CheckBox记录仪.Checked = True
        Me.CheckBox记录仪.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox记录仪.Name = "CheckBox记录仪"
        Me.CheckBox记录仪.UseVisualStyleBackColor = True
        'GroupBox11
        Me.GroupBox11.Controls.Add(Me.ComboBoxRecoderr)
        Me.GroupBox11.Controls.Add(Me.Label105)
        Me.GroupBox11.Controls.Add(Me.CheckBox蓝牙)
        Me.GroupBox11.Controls.Add(Me.CheckBox手电筒)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        'ComboBoxRecoderr
        Me.ComboBoxRecoderr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRecoderr.FormattingEnabled = True
        Me.ComboBoxRecoderr.Items.AddRange(New Object() {resources.GetString("ComboBoxRecoderr.Items"), resources.GetString("ComboBoxRecoderr.Items1"), resources.GetString("ComboBoxRecoderr.Items2")})
        resources.ApplyResources(Me.ComboBoxRecoderr, "ComboBoxRecoderr")
        Me.ComboBoxRecoderr.Name = "ComboBoxRecoderr"
        'Label105
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        'CheckBox蓝牙
        resources.ApplyResources(Me.CheckBox蓝牙, "CheckBox蓝牙")
        Me.CheckBox蓝牙.Name = "CheckBox蓝牙"
        Me.CheckBox蓝牙.UseVisualStyleBackColor = True
        'CheckBox手电筒
        resources.ApplyResources(Me.CheckBox手电筒, "CheckBox手电筒")
        Me.CheckBox手电筒.Checked = True
        Me.CheckBox手电筒.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox手电筒.Name = "CheckBox手电筒"
        Me.CheckBox手电筒.UseVisualStyleBackColor = True
        'GroupBox18
        Me.GroupBox18.Controls.Add(Me.CheckBox优先信道开关)
        Me.GroupBox18.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox18.Controls.Add(Me.Label优先信道)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        'CheckBox优先信道开关
        resources.ApplyResources(Me.CheckBox优先信道开关, "CheckBox优先信道开关")
        Me.CheckBox优先信道开关.Checked = True
        Me.CheckBox优先信道开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox优先信道开关.Name = "CheckBox优先信道开关"
        Me.CheckBox优先信道开关.UseVisualStyleBackColor = True
        'ComboBox优先信道
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道.FormattingEnabled = True
        Me.ComboBox优先信道.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道.Items"), resources.GetString("ComboBox优先信道.Items1"), resources.GetString("ComboBox优先信道.Items2"), resources.GetString("ComboBox优先信道.Items3"), resources.GetString("ComboBox优先信道.Items4"), resources.GetString("ComboBox优先信道.Items5"), resources.GetString("ComboBox优先信道.Items6"), resources.GetString("ComboBox优先信道.Items7"), resources.GetString("ComboBox优先信道.Items8"), resources.GetString("ComboBox优先信道.Items9"), resources.GetString("ComboBox优先信道.Items10"), resources.GetString("ComboBox优先信道.Items11"), resources.GetString("ComboBox优先信道.Items12"), resources.GetString("ComboBox优先信道.Items13"), resources.GetString("ComboBox优先信道.Items14"), resources.GetString("ComboBox优先信道.Items15"), resources.GetString("ComboBox优先信道.Items16"), resources.GetString("ComboBox优先信道.Items17"), resources.GetString("ComboBox优先信道.Items18"), resources.GetString("ComboBox优先信道.Items19"), resources.GetString("ComboBox优先信道.Items20"), resources.GetString("ComboBox优先信道.Items21"), resources.GetString("ComboBox优先信道.Items22"), resources.GetString("ComboBox优先信道.Items23"), resources.GetString("ComboBox优先信道.Items24"), resources.GetString("ComboBox优先信道.Items25"), resources.GetString("ComboBox优先信道.Items26"), resources.GetString("ComboBox优先信道.Items27"), resources.GetString("ComboBox优先信道.Items28"), resources.GetString("ComboBox优先信道.Items29"), resources.GetString("ComboBox优先信道.Items30"), resources.GetString("ComboBox优先信道.Items31"), resources.GetString("ComboBox优先信道.Items32")})
        resources.ApplyResources(Me.ComboBox优先信道, "ComboBox优先信道")
        Me.ComboBox优先信道.Name = "ComboBox优先信道"
        'Label优先信道
        resources.ApplyResources(Me.Label优先信道, "Label优先信道")
        Me.Label优先信道.Name = "Label优先信道"
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.ComboBox震动退出时间)
        Me.GroupBox13.Controls.Add(Me.Label107)
        Me.GroupBox13.Controls.Add(Me.ComboBox震动保持时间)
        Me.GroupBox13.Controls.Add(Me.Label106)
        Me.GroupBox13.Controls.Add(Me.CheckBox震动开关)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        'ComboBox震动退出时间
        Me.ComboBox震动退出时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox震动退出时间.FormattingEnabled = True
        Me.ComboBox震动退出时间.Items.AddRange(New Object() {resources.GetString("ComboBox震动退出时间.Items"), resources.GetString("ComboBox震动退出时间.Items1"), resources.GetString("ComboBox震动退出时间.Items2"), resources.GetString("ComboBox震动退出时间.Items3"), resources.GetString("ComboBox震动退出时间.Items4"), resources.GetString("ComboBox震动退出时间.Items5"), resources.GetString("ComboBox震动退出时间.Items6"), resources.GetString("ComboBox震动退出时间.Items7"), resources.GetString("ComboBox震动退出时间.Items8"), resources.GetString("ComboBox震动退出时间.Items9"), resources.GetString("ComboBox震动退出时间.Items10"), resources.GetString("ComboBox震动退出时间.Items11"), resources.GetString("ComboBox震动退出时间.Items12"), resources.GetString("ComboBox震动退出时间.Items13"), resources.GetString("ComboBox震动退出时间.Items14"), resources.GetString("ComboBox震动退出时间.Items15"), resources.GetString("ComboBox震动退出时间.Items16"), resources.GetString("ComboBox震动退出时间.Items17"), resources.GetString("ComboBox震动退出时间.Items18"), resources.GetString("ComboBox震动退出时间.Items19")})
        resources.ApplyResources(Me.ComboBox震动退出时间, "ComboBox震动退出时间")
        Me.ComboBox震动退出时间.Name = "ComboBox震动退出时间"
        'Label107
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        'ComboBox震动保持时间
        Me.ComboBox震动保持时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox震动保持时间.FormattingEnabled = True
        Me.ComboBox震动保持时间.Items.AddRange(New Object() {resources.GetString("ComboBox震动保持时间.Items"), resources.GetString("ComboBox震动保持时间.Items1"), resources.GetString("ComboBox震动保持时间.Items2"), resources.GetString("ComboBox震动保持时间.Items3"), resources.GetString("ComboBox震动保持时间.Items4"), resources.GetString("ComboBox震动保持时间.Items5"), resources.GetString("ComboBox震动保持时间.Items6"), resources.GetString("ComboBox震动保持时间.Items7"), resources.GetString("ComboBox震动保持时间.Items8"), resources.GetString("ComboBox震动保持时间.Items9")})
        resources.ApplyResources(Me.ComboBox震动保持时间, "ComboBox震动保持时间")
        Me.ComboBox震动保持时间.Name = "ComboBox震动保持时间"
        'Label106
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        'CheckBox震动开关
        resources.ApplyResources(Me.CheckBox震动开关, "CheckBox震动开关")
        Me.CheckBox震动开关.Checked = True
        Me.CheckBox震动开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox震动开关.Name = "CheckBox震动开关"
        Me.CheckBox震动开关.UseVisualStyleBackColor = True
        'ComboBox步进值
        Me.ComboBox步进值.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox步进值.FormattingEnabled = True
        Me.ComboBox步进值.Items.AddRange(New Object() {resources.GetString("ComboBox步进值.Items"), resources.GetString("ComboBox步进值.Items1")})
        resources.ApplyResources(Me.ComboBox步进值, "ComboBox步进值")
        Me.ComboBox步进值.Name = "ComboBox步进值"
        'GroupBox12
        Me.GroupBox12.Controls.Add(Me.CheckBox锁侧键2)
        Me.GroupBox12.Controls.Add(Me.CheckBox锁信道)
        Me.GroupBox12.Controls.Add(Me.CheckBox锁侧键1)
        Me.GroupBox12.Controls.Add(Me.CheckBox锁侧键3)
        Me.GroupBox12.Controls.Add(Me.CheckBox锁侧键4)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        'CheckBox锁侧键2
        resources.ApplyResources(Me.CheckBox锁侧键2, "CheckBox锁侧键2")
        Me.CheckBox锁侧键2.Checked = True
        Me.CheckBox锁侧键2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox锁侧键2.Name = "CheckBox锁侧键2"
        Me.CheckBox锁侧键2.UseVisualStyleBackColor = True
        'CheckBox锁信道
        resources.ApplyResources(Me.CheckBox锁信道, "CheckBox锁信道")
        Me.CheckBox锁信道.Checked = True
        Me.CheckBox锁信道.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox锁信道.Name = "CheckBox锁信道"
        Me.CheckBox锁信道.UseVisualStyleBackColor = True
        'CheckBox锁侧键1
        resources.ApplyResources(Me.CheckBox锁侧键1, "CheckBox锁侧键1")
        Me.CheckBox锁侧键1.Checked = True
        Me.CheckBox锁侧键1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox锁侧键1.Name = "CheckBox锁侧键1"
        Me.CheckBox锁侧键1.UseVisualStyleBackColor = True
        'CheckBox锁侧键3
        resources.ApplyResources(Me.CheckBox锁侧键3, "CheckBox锁侧键3")
        Me.CheckBox锁侧键3.Checked = True
        Me.CheckBox锁侧键3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox锁侧键3.Name = "CheckBox锁侧键3"
        Me.CheckBox锁侧键3.UseVisualStyleBackColor = True
        'CheckBox锁侧键4
        resources.ApplyResources(Me.CheckBox锁侧键4, "CheckBox锁侧键4")
        Me.CheckBox锁侧键4.Checked = True
        Me.CheckBox锁侧键4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox锁侧键4.Name = "CheckBox锁侧键4"
        Me.CheckBox锁侧键4.UseVisualStyleBackColor = True
        'Label90
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
        'Label96
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        'Label89
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        'TextBox对讲机名称
        resources.ApplyResources(Me.TextBox对讲机名称, "TextBox对讲机名称")
        Me.TextBox对讲机名称.Name = "TextBox对讲机名称"
        'TextBox信息
        resources.ApplyResources(Me.TextBox信息, "TextBox信息")
        Me.TextBox信息.Name = "TextBox信息"
        'CheckBoxPTT_TONE开关
        resources.ApplyResources(Me.CheckBoxPTT_TONE开关, "CheckBoxPTT_TONE开关")
        Me.CheckBoxPTT_TONE开关.Checked = True
        Me.CheckBoxPTT_TONE开关.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPTT_TONE开关.Name = "CheckBoxPTT_TONE开关"
        Me.CheckBoxPTT_TONE开关.UseVisualStyleBackColor = True
        'CheckBox信道名
        resources.ApplyResources(Me.CheckBox信道名, "CheckBox信道名")
        Me.CheckBox信道名.Checked = True
        Me.CheckBox信道名.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox信道名.Name = "CheckBox信道名"
        Me.CheckBox信道名.UseVisualStyleBackColor = True
        'ComboBox显示模式
        Me.ComboBox显示模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox显示模式.FormattingEnabled = True
        Me.ComboBox显示模式.Items.AddRange(New Object() {resources.GetString("ComboBox显示模式.Items"), resources.GetString("ComboBox显示模式.Items1"), resources.GetString("ComboBox显示模式.Items2")})
        resources.ApplyResources(Me.ComboBox显示模式, "ComboBox显示模式")
        Me.ComboBox显示模式.Name = "ComboBox显示模式"
        'CheckBoxName
        resources.ApplyResources(Me.CheckBoxName, "CheckBoxName")
        Me.CheckBoxName.Checked = True
        Me.CheckBoxName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxName.Name = "CheckBoxName"
        Me.CheckBoxName.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox10.Controls.Add(Me.ComboBox声控延时时间)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        'ComboBox声控增益
        Me.ComboBox声控增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控增益.FormattingEnabled = True
        Me.ComboBox声控增益.Items.AddRange(New Object() {resources.GetString("ComboBox声控增益.Items"), resources.GetString("ComboBox声控增益.Items1"), resources.GetString("ComboBox声控增益.Items2"), resources.GetString("ComboBox声控增益.Items3"), resources.GetString("ComboBox声控增益.Items4"), resources.GetString("ComboBox声控增益.Items5"), resources.GetString("ComboBox声控增益.Items6"), resources.GetString("ComboBox声控增益.Items7"), resources.GetString("ComboBox声控增益.Items8"), resources.GetString("ComboBox声控增益.Items9")})
        resources.ApplyResources(Me.ComboBox声控增益, "ComboBox声控增益")
        Me.ComboBox声控增益.Name = "ComboBox声控增益"
        'ComboBox声控延时时间
        Me.ComboBox声控延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控延时时间.FormattingEnabled = True
        Me.ComboBox声控延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox声控延时时间.Items"), resources.GetString("ComboBox声控延时时间.Items1"), resources.GetString("ComboBox声控延时时间.Items2"), resources.GetString("ComboBox声控延时时间.Items3"), resources.GetString("ComboBox声控延时时间.Items4"), resources.GetString("ComboBox声控延时时间.Items5"), resources.GetString("ComboBox声控延时时间.Items6")})
        resources.ApplyResources(Me.ComboBox声控延时时间, "ComboBox声控延时时间")
        Me.ComboBox声控延时时间.Name = "ComboBox声控延时时间"
        'Label3
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        'Label2
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ComboBox咪灵敏度)
        Me.GroupBox1.Controls.Add(Me.Label95)
        Me.GroupBox1.Controls.Add(Me.CheckBox_VOX音调)
        Me.GroupBox1.Controls.Add(Me.CheckBox_接收禁止VOX)
        Me.GroupBox1.Controls.Add(Me.CheckBox_扰频器备份)
        Me.GroupBox1.Controls.Add(Me.CheckBox_扰频器激活)
        Me.GroupBox1.Controls.Add(Me.ComboBox_发射预警)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.CheckBoxRoger)
        Me.GroupBox1.Controls.Add(Me.CheckBox消尾音)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.Label123)
        Me.GroupBox1.Controls.Add(Me.Label129)
        Me.GroupBox1.Controls.Add(Me.Label语音报号)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.ComboBox_开机显示)
        Me.GroupBox1.Controls.Add(Me.ComboBox_特殊亚音选组)
        Me.GroupBox1.Controls.Add(Me.ComboBox_省电模式)
        Me.GroupBox1.Controls.Add(Me.ComboBox语音报号)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.CheckBox_取消操作)
        Me.GroupBox1.Controls.Add(Me.CheckBox_按键锁定)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        'ComboBox咪灵敏度
        Me.ComboBox咪灵敏度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox咪灵敏度.FormattingEnabled = True
        Me.ComboBox咪灵敏度.Items.AddRange(New Object() {resources.GetString("ComboBox咪灵敏度.Items"), resources.GetString("ComboBox咪灵敏度.Items1")})
        resources.ApplyResources(Me.ComboBox咪灵敏度, "ComboBox咪灵敏度")
        Me.ComboBox咪灵敏度.Name = "ComboBox咪灵敏度"
        'Label95
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        'CheckBox_VOX音调
        resources.ApplyResources(Me.CheckBox_VOX音调, "CheckBox_VOX音调")
        Me.CheckBox_VOX音调.Checked = True
        Me.CheckBox_VOX音调.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_VOX音调.Name = "CheckBox_VOX音调"
        Me.CheckBox_VOX音调.UseVisualStyleBackColor = True
        'CheckBox_接收禁止VOX
        resources.ApplyResources(Me.CheckBox_接收禁止VOX, "CheckBox_接收禁止VOX")
        Me.CheckBox_接收禁止VOX.Checked = True
        Me.CheckBox_接收禁止VOX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_接收禁止VOX.Name = "CheckBox_接收禁止VOX"
        Me.CheckBox_接收禁止VOX.UseVisualStyleBackColor = True
        'CheckBox_扰频器备份
        resources.ApplyResources(Me.CheckBox_扰频器备份, "CheckBox_扰频器备份")
        Me.CheckBox_扰频器备份.Checked = True
        Me.CheckBox_扰频器备份.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_扰频器备份.Name = "CheckBox_扰频器备份"
        Me.CheckBox_扰频器备份.UseVisualStyleBackColor = True
        'CheckBox_扰频器激活
        resources.ApplyResources(Me.CheckBox_扰频器激活, "CheckBox_扰频器激活")
        Me.CheckBox_扰频器激活.Checked = True
        Me.CheckBox_扰频器激活.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_扰频器激活.Name = "CheckBox_扰频器激活"
        Me.CheckBox_扰频器激活.UseVisualStyleBackColor = True
        'ComboBox_发射预警
        Me.ComboBox_发射预警.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_发射预警.FormattingEnabled = True
        Me.ComboBox_发射预警.Items.AddRange(New Object() {resources.GetString("ComboBox_发射预警.Items"), resources.GetString("ComboBox_发射预警.Items1"), resources.GetString("ComboBox_发射预警.Items2"), resources.GetString("ComboBox_发射预警.Items3"), resources.GetString("ComboBox_发射预警.Items4"), resources.GetString("ComboBox_发射预警.Items5"), resources.GetString("ComboBox_发射预警.Items6"), resources.GetString("ComboBox_发射预警.Items7"), resources.GetString("ComboBox_发射预警.Items8"), resources.GetString("ComboBox_发射预警.Items9"), resources.GetString("ComboBox_发射预警.Items10")})
        resources.ApplyResources(Me.ComboBox_发射预警, "ComboBox_发射预警")
        Me.ComboBox_发射预警.Name = "ComboBox_发射预警"
        'Label122
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Name = "Label122"
        'CheckBoxRoger
        resources.ApplyResources(Me.CheckBoxRoger, "CheckBoxRoger")
        Me.CheckBoxRoger.Checked = True
        Me.CheckBoxRoger.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRoger.Name = "CheckBoxRoger"
        Me.CheckBoxRoger.UseVisualStyleBackColor = True
        'CheckBox消尾音
        resources.ApplyResources(Me.CheckBox消尾音, "CheckBox消尾音")
        Me.CheckBox消尾音.Checked = True
        Me.CheckBox消尾音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox消尾音.Name = "CheckBox消尾音"
        Me.CheckBox消尾音.UseVisualStyleBackColor = True
        'Label124
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.Name = "Label124"
        'Label123
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Name = "Label123"
        'Label129
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        'Label语音报号
        resources.ApplyResources(Me.Label语音报号, "Label语音报号")
        Me.Label语音报号.Name = "Label语音报号"
        'ComboBox超时禁发
        Me.ComboBox超时禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox超时禁发.FormattingEnabled = True
        Me.ComboBox超时禁发.Items.AddRange(New Object() {resources.GetString("ComboBox超时禁发.Items"), resources.GetString("ComboBox超时禁发.Items1"), resources.GetString("ComboBox超时禁发.Items2"), resources.GetString("ComboBox超时禁发.Items3"), resources.GetString("ComboBox超时禁发.Items4"), resources.GetString("ComboBox超时禁发.Items5"), resources.GetString("ComboBox超时禁发.Items6"), resources.GetString("ComboBox超时禁发.Items7"), resources.GetString("ComboBox超时禁发.Items8"), resources.GetString("ComboBox超时禁发.Items9"), resources.GetString("ComboBox超时禁发.Items10"), resources.GetString("ComboBox超时禁发.Items11"), resources.GetString("ComboBox超时禁发.Items12"), resources.GetString("ComboBox超时禁发.Items13"), resources.GetString("ComboBox超时禁发.Items14"), resources.GetString("ComboBox超时禁发.Items15"), resources.GetString("ComboBox超时禁发.Items16"), resources.GetString("ComboBox超时禁发.Items17"), resources.GetString("ComboBox超时禁发.Items18"), resources.GetString("ComboBox超时禁发.Items19"), resources.GetString("ComboBox超时禁发.Items20"), resources.GetString("ComboBox超时禁发.Items21"), resources.GetString("ComboBox超时禁发.Items22"), resources.GetString("ComboBox超时禁发.Items23"), resources.GetString("ComboBox超时禁发.Items24"), resources.GetString("ComboBox超时禁发.Items25"), resources.GetString("ComboBox超时禁发.Items26"), resources.GetString("ComboBox超时禁发.Items27"), resources.GetString("ComboBox超时禁发.Items28"), resources.GetString("ComboBox超时禁发.Items29"), resources.GetString("ComboBox超时禁发.Items30"), resources.GetString("ComboBox超时禁发.Items31"), resources.GetString("ComboBox超时禁发.Items32"), resources.GetString("ComboBox超时禁发.Items33"), resources.GetString("ComboBox超时禁发.Items34"), resources.GetString("ComboBox超时禁发.Items35"), resources.GetString("ComboBox超时禁发.Items36"), resources.GetString("ComboBox超时禁发.Items37"), resources.GetString("ComboBox超时禁发.Items38"), resources.GetString("ComboBox超时禁发.Items39"), resources.GetString("ComboBox超时禁发.Items40")})
        resources.ApplyResources(Me.ComboBox超时禁发, "ComboBox超时禁发")
        Me.ComboBox超时禁发.Name = "ComboBox超时禁发"
        'ComboBox_开机显示
        Me.ComboBox_开机显示.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_开机显示.FormattingEnabled = True
        Me.ComboBox_开机显示.Items.AddRange(New Object() {resources.GetString("ComboBox_开机显示.Items"), resources.GetString("ComboBox_开机显示.Items1"), resources.GetString("ComboBox_开机显示.Items2")})
        resources.ApplyResources(Me.ComboBox_开机显示, "ComboBox_开机显示")
        Me.ComboBox_开机显示.Name = "ComboBox_开机显示"
        'ComboBox_特殊亚音选组
        Me.ComboBox_特殊亚音选组.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_特殊亚音选组.FormattingEnabled = True
        Me.ComboBox_特殊亚音选组.Items.AddRange(New Object() {resources.GetString("ComboBox_特殊亚音选组.Items"), resources.GetString("ComboBox_特殊亚音选组.Items1"), resources.GetString("ComboBox_特殊亚音选组.Items2"), resources.GetString("ComboBox_特殊亚音选组.Items3"), resources.GetString("ComboBox_特殊亚音选组.Items4"), resources.GetString("ComboBox_特殊亚音选组.Items5"), resources.GetString("ComboBox_特殊亚音选组.Items6"), resources.GetString("ComboBox_特殊亚音选组.Items7"), resources.GetString("ComboBox_特殊亚音选组.Items8"), resources.GetString("ComboBox_特殊亚音选组.Items9"), resources.GetString("ComboBox_特殊亚音选组.Items10"), resources.GetString("ComboBox_特殊亚音选组.Items11"), resources.GetString("ComboBox_特殊亚音选组.Items12"), resources.GetString("ComboBox_特殊亚音选组.Items13"), resources.GetString("ComboBox_特殊亚音选组.Items14"), resources.GetString("ComboBox_特殊亚音选组.Items15"), resources.GetString("ComboBox_特殊亚音选组.Items16"), resources.GetString("ComboBox_特殊亚音选组.Items17"), resources.GetString("ComboBox_特殊亚音选组.Items18"), resources.GetString("ComboBox_特殊亚音选组.Items19"), resources.GetString("ComboBox_特殊亚音选组.Items20"), resources.GetString("ComboBox_特殊亚音选组.Items21"), resources.GetString("ComboBox_特殊亚音选组.Items22"), resources.GetString("ComboBox_特殊亚音选组.Items23"), resources.GetString("ComboBox_特殊亚音选组.Items24"), resources.GetString("ComboBox_特殊亚音选组.Items25"), resources.GetString("ComboBox_特殊亚音选组.Items26"), resources.GetString("ComboBox_特殊亚音选组.Items27"), resources.GetString("ComboBox_特殊亚音选组.Items28"), resources.GetString("ComboBox_特殊亚音选组.Items29"), resources.GetString("ComboBox_特殊亚音选组.Items30")})
        resources.ApplyResources(Me.ComboBox_特殊亚音选组, "ComboBox_特殊亚音选组")
        Me.ComboBox_特殊亚音选组.Name = "ComboBox_特殊亚音选组"
        'ComboBox_省电模式
        Me.ComboBox_省电模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_省电模式.FormattingEnabled = True
        Me.ComboBox_省电模式.Items.AddRange(New Object() {resources.GetString("ComboBox_省电模式.Items"), resources.GetString("ComboBox_省电模式.Items1"), resources.GetString("ComboBox_省电模式.Items2"), resources.GetString("ComboBox_省电模式.Items3"), resources.GetString("ComboBox_省电模式.Items4"), resources.GetString("ComboBox_省电模式.Items5"), resources.GetString("ComboBox_省电模式.Items6"), resources.GetString("ComboBox_省电模式.Items7"), resources.GetString("ComboBox_省电模式.Items8")})
        resources.ApplyResources(Me.ComboBox_省电模式, "ComboBox_省电模式")
        Me.ComboBox_省电模式.Name = "ComboBox_省电模式"
        'ComboBox语音报号
        Me.ComboBox语音报号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox语音报号.FormattingEnabled = True
        Me.ComboBox语音报号.Items.AddRange(New Object() {resources.GetString("ComboBox语音报号.Items"), resources.GetString("ComboBox语音报号.Items1"), resources.GetString("ComboBox语音报号.Items2")})
        resources.ApplyResources(Me.ComboBox语音报号, "ComboBox语音报号")
        Me.ComboBox语音报号.Name = "ComboBox语音报号"
        'Label4
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        'ComboBox静噪等级
        Me.ComboBox静噪等级.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级.FormattingEnabled = True
        Me.ComboBox静噪等级.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级.Items"), resources.GetString("ComboBox静噪等级.Items1"), resources.GetString("ComboBox静噪等级.Items2"), resources.GetString("ComboBox静噪等级.Items3"), resources.GetString("ComboBox静噪等级.Items4"), resources.GetString("ComboBox静噪等级.Items5"), resources.GetString("ComboBox静噪等级.Items6"), resources.GetString("ComboBox静噪等级.Items7"), resources.GetString("ComboBox静噪等级.Items8"), resources.GetString("ComboBox静噪等级.Items9")})
        resources.ApplyResources(Me.ComboBox静噪等级, "ComboBox静噪等级")
        Me.ComboBox静噪等级.Name = "ComboBox静噪等级"
        'Label1
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        'CheckBox按键音
        resources.ApplyResources(Me.CheckBox按键音, "CheckBox按键音")
        Me.CheckBox按键音.Checked = True
        Me.CheckBox按键音.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox按键音.Name = "CheckBox按键音"
        Me.CheckBox按键音.UseVisualStyleBackColor = True
        'CheckBox_取消操作
        resources.ApplyResources(Me.CheckBox_取消操作, "CheckBox_取消操作")
        Me.CheckBox_取消操作.Checked = True
        Me.CheckBox_取消操作.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_取消操作.Name = "CheckBox_取消操作"
        Me.CheckBox_取消操作.UseVisualStyleBackColor = True
        'CheckBox_按键锁定
        resources.ApplyResources(Me.CheckBox_按键锁定, "CheckBox_按键锁定")
        Me.CheckBox_按键锁定.Checked = True
        Me.CheckBox_按键锁定.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_按键锁定.Name = "CheckBox_按键锁定"
        Me.CheckBox_按键锁定.UseVisualStyleBackColor = True
        'CheckBox省电
        resources.ApplyResources(Me.CheckBox省电, "CheckBox省电")
        Me.CheckBox省电.Checked = True
        Me.CheckBox省电.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox省电.Name = "CheckBox省电"
        Me.CheckBox省电.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox3.Controls.Add(Me.Label电子串号)
        Me.GroupBox3.Controls.Add(Me.ComboBox指定信道报警)
        Me.GroupBox3.Controls.Add(Me.TextBox调试静噪等级9级)
        Me.GroupBox3.Controls.Add(Me.CheckBox报警并发PTTID)
        Me.GroupBox3.Controls.Add(Me.Label长按时间)
        Me.GroupBox3.Controls.Add(Me.TextBox调试静噪等级1级)
        Me.GroupBox3.Controls.Add(Me.Label指定信道报警)
        Me.GroupBox3.Controls.Add(Me.ComboBox长按时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox单独工作时间表)
        Me.GroupBox3.Controls.Add(Me.Label单独工作时间表)
        Me.GroupBox3.Controls.Add(Me.ComboBoxTOT预报警时间)
        Me.GroupBox3.Controls.Add(Me.Label功率)
        Me.GroupBox3.Controls.Add(Me.LabelTOT预报警时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox功率)
        Me.GroupBox3.Controls.Add(Me.ComboBox可再键时间)
        Me.GroupBox3.Controls.Add(Me.Label省电模式)
        Me.GroupBox3.Controls.Add(Me.Label可再键时间)
        Me.GroupBox3.Controls.Add(Me.ComboBox省电模式)
        Me.GroupBox3.Controls.Add(Me.ComboBox脱网模式)
        Me.GroupBox3.Controls.Add(Me.Label脱网模式)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        'TextBox电子串号
        resources.ApplyResources(Me.TextBox电子串号, "TextBox电子串号")
        Me.TextBox电子串号.Name = "TextBox电子串号"
        'Label电子串号
        resources.ApplyResources(Me.Label电子串号, "Label电子串号")
        Me.Label电子串号.Name = "Label电子串号"
        'ComboBox指定信道报警
        Me.ComboBox指定信道报警.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox指定信道报警.FormattingEnabled = True
        Me.ComboBox指定信道报警.Items.AddRange(New Object() {resources.GetString("ComboBox指定信道报警.Items"), resources.GetString("ComboBox指定信道报警.Items1"), resources.GetString("ComboBox指定信道报警.Items2"), resources.GetString("ComboBox指定信道报警.Items3"), resources.GetString("ComboBox指定信道报警.Items4"), resources.GetString("ComboBox指定信道报警.Items5"), resources.GetString("ComboBox指定信道报警.Items6"), resources.GetString("ComboBox指定信道报警.Items7"), resources.GetString("ComboBox指定信道报警.Items8"), resources.GetString("ComboBox指定信道报警.Items9"), resources.GetString("ComboBox指定信道报警.Items10"), resources.GetString("ComboBox指定信道报警.Items11"), resources.GetString("ComboBox指定信道报警.Items12"), resources.GetString("ComboBox指定信道报警.Items13"), resources.GetString("ComboBox指定信道报警.Items14"), resources.GetString("ComboBox指定信道报警.Items15"), resources.GetString("ComboBox指定信道报警.Items16"), resources.GetString("ComboBox指定信道报警.Items17"), resources.GetString("ComboBox指定信道报警.Items18"), resources.GetString("ComboBox指定信道报警.Items19"), resources.GetString("ComboBox指定信道报警.Items20"), resources.GetString("ComboBox指定信道报警.Items21"), resources.GetString("ComboBox指定信道报警.Items22"), resources.GetString("ComboBox指定信道报警.Items23"), resources.GetString("ComboBox指定信道报警.Items24"), resources.GetString("ComboBox指定信道报警.Items25"), resources.GetString("ComboBox指定信道报警.Items26"), resources.GetString("ComboBox指定信道报警.Items27"), resources.GetString("ComboBox指定信道报警.Items28"), resources.GetString("ComboBox指定信道报警.Items29"), resources.GetString("ComboBox指定信道报警.Items30"), resources.GetString("ComboBox指定信道报警.Items31"), resources.GetString("ComboBox指定信道报警.Items32")})
        resources.ApplyResources(Me.ComboBox指定信道报警, "ComboBox指定信道报警")
        Me.ComboBox指定信道报警.Name = "ComboBox指定信道报警"
        'TextBox调试静噪等级9级
        resources.ApplyResources(Me.TextBox调试静噪等级9级, "TextBox调试静噪等级9级")
        Me.TextBox调试静噪等级9级.Name = "TextBox调试静噪等级9级"
        'CheckBox报警并发PTTID
        resources.ApplyResources(Me.CheckBox报警并发PTTID, "CheckBox报警并发PTTID")
        Me.CheckBox报警并发PTTID.Name = "CheckBox报警并发PTTID"
        Me.CheckBox报警并发PTTID.UseVisualStyleBackColor = True
        'Label长按时间
        resources.ApplyResources(Me.Label长按时间, "Label长按时间")
        Me.Label长按时间.Name = "Label长按时间"
        'TextBox调试静噪等级1级
        resources.ApplyResources(Me.TextBox调试静噪等级1级, "TextBox调试静噪等级1级")
        Me.TextBox调试静噪等级1级.Name = "TextBox调试静噪等级1级"
        'Label指定信道报警
        resources.ApplyResources(Me.Label指定信道报警, "Label指定信道报警")
        Me.Label指定信道报警.Name = "Label指定信道报警"
        'ComboBox长按时间
        Me.ComboBox长按时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox长按时间.FormattingEnabled = True
        Me.ComboBox长按时间.Items.AddRange(New Object() {resources.GetString("ComboBox长按时间.Items"), resources.GetString("ComboBox长按时间.Items1"), resources.GetString("ComboBox长按时间.Items2"), resources.GetString("ComboBox长按时间.Items3"), resources.GetString("ComboBox长按时间.Items4"), resources.GetString("ComboBox长按时间.Items5")})
        resources.ApplyResources(Me.ComboBox长按时间, "ComboBox长按时间")
        Me.ComboBox长按时间.Name = "ComboBox长按时间"
        'ComboBox单独工作时间表
        Me.ComboBox单独工作时间表.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox单独工作时间表.FormattingEnabled = True
        Me.ComboBox单独工作时间表.Items.AddRange(New Object() {resources.GetString("ComboBox单独工作时间表.Items"), resources.GetString("ComboBox单独工作时间表.Items1"), resources.GetString("ComboBox单独工作时间表.Items2"), resources.GetString("ComboBox单独工作时间表.Items3"), resources.GetString("ComboBox单独工作时间表.Items4"), resources.GetString("ComboBox单独工作时间表.Items5"), resources.GetString("ComboBox单独工作时间表.Items6"), resources.GetString("ComboBox单独工作时间表.Items7"), resources.GetString("ComboBox单独工作时间表.Items8"), resources.GetString("ComboBox单独工作时间表.Items9"), resources.GetString("ComboBox单独工作时间表.Items10"), resources.GetString("ComboBox单独工作时间表.Items11"), resources.GetString("ComboBox单独工作时间表.Items12"), resources.GetString("ComboBox单独工作时间表.Items13"), resources.GetString("ComboBox单独工作时间表.Items14"), resources.GetString("ComboBox单独工作时间表.Items15"), resources.GetString("ComboBox单独工作时间表.Items16"), resources.GetString("ComboBox单独工作时间表.Items17"), resources.GetString("ComboBox单独工作时间表.Items18"), resources.GetString("ComboBox单独工作时间表.Items19"), resources.GetString("ComboBox单独工作时间表.Items20"), resources.GetString("ComboBox单独工作时间表.Items21"), resources.GetString("ComboBox单独工作时间表.Items22"), resources.GetString("ComboBox单独工作时间表.Items23"), resources.GetString("ComboBox单独工作时间表.Items24"), resources.GetString("ComboBox单独工作时间表.Items25"), resources.GetString("ComboBox单独工作时间表.Items26"), resources.GetString("ComboBox单独工作时间表.Items27"), resources.GetString("ComboBox单独工作时间表.Items28"), resources.GetString("ComboBox单独工作时间表.Items29"), resources.GetString("ComboBox单独工作时间表.Items30"), resources.GetString("ComboBox单独工作时间表.Items31"), resources.GetString("ComboBox单独工作时间表.Items32"), resources.GetString("ComboBox单独工作时间表.Items33"), resources.GetString("ComboBox单独工作时间表.Items34"), resources.GetString("ComboBox单独工作时间表.Items35"), resources.GetString("ComboBox单独工作时间表.Items36"), resources.GetString("ComboBox单独工作时间表.Items37"), resources.GetString("ComboBox单独工作时间表.Items38"), resources.GetString("ComboBox单独工作时间表.Items39"), resources.GetString("ComboBox单独工作时间表.Items40"), resources.GetString("ComboBox单独工作时间表.Items41"), resources.GetString("ComboBox单独工作时间表.Items42"), resources.GetString("ComboBox单独工作时间表.Items43"), resources.GetString("ComboBox单独工作时间表.Items44"), resources.GetString("ComboBox单独工作时间表.Items45"), resources.GetString("ComboBox单独工作时间表.Items46"), resources.GetString("ComboBox单独工作时间表.Items47"), resources.GetString("ComboBox单独工作时间表.Items48"), resources.GetString("ComboBox单独工作时间表.Items49"), resources.GetString("ComboBox单独工作时间表.Items50"), resources.GetString("ComboBox单独工作时间表.Items51"), resources.GetString("ComboBox单独工作时间表.Items52"), resources.GetString("ComboBox单独工作时间表.Items53"), resources.GetString("ComboBox单独工作时间表.Items54"), resources.GetString("ComboBox单独工作时间表.Items55"), resources.GetString("ComboBox单独工作时间表.Items56"), resources.GetString("ComboBox单独工作时间表.Items57"), resources.GetString("ComboBox单独工作时间表.Items58"), resources.GetString("ComboBox单独工作时间表.Items59"), resources.GetString("ComboBox单独工作时间表.Items60"), resources.GetString("ComboBox单独工作时间表.Items61"), resources.GetString("ComboBox单独工作时间表.Items62"), resources.GetString("ComboBox单独工作时间表.Items63"), resources.GetString("ComboBox单独工作时间表.Items64"), resources.GetString("ComboBox单独工作时间表.Items65"), resources.GetString("ComboBox单独工作时间表.Items66"), resources.GetString("ComboBox单独工作时间表.Items67"), resources.GetString("ComboBox单独工作时间表.Items68"), resources.GetString("ComboBox单独工作时间表.Items69"), resources.GetString("ComboBox单独工作时间表.Items70"), resources.GetString("ComboBox单独工作时间表.Items71"), resources.GetString("ComboBox单独工作时间表.Items72"), resources.GetString("ComboBox单独工作时间表.Items73"), resources.GetString("ComboBox单独工作时间表.Items74"), resources.GetString("ComboBox单独工作时间表.Items75"), resources.GetString("ComboBox单独工作时间表.Items76"), resources.GetString("ComboBox单独工作时间表.Items77"), resources.GetString("ComboBox单独工作时间表.Items78"), resources.GetString("ComboBox单独工作时间表.Items79"), resources.GetString("ComboBox单独工作时间表.Items80"), resources.GetString("ComboBox单独工作时间表.Items81"), resources.GetString("ComboBox单独工作时间表.Items82"), resources.GetString("ComboBox单独工作时间表.Items83"), resources.GetString("ComboBox单独工作时间表.Items84"), resources.GetString("ComboBox单独工作时间表.Items85"), resources.GetString("ComboBox单独工作时间表.Items86"), resources.GetString("ComboBox单独工作时间表.Items87"), resources.GetString("ComboBox单独工作时间表.Items88"), resources.GetString("ComboBox单独工作时间表.Items89"), resources.GetString("ComboBox单独工作时间表.Items90"), resources.GetString("ComboBox单独工作时间表.Items91"), resources.GetString("ComboBox单独工作时间表.Items92"), resources.GetString("ComboBox单独工作时间表.Items93"), resources.GetString("ComboBox单独工作时间表.Items94"), resources.GetString("ComboBox单独工作时间表.Items95"), resources.GetString("ComboBox单独工作时间表.Items96"), resources.GetString("ComboBox单独工作时间表.Items97"), resources.GetString("ComboBox单独工作时间表.Items98"), resources.GetString("ComboBox单独工作时间表.Items99"), resources.GetString("ComboBox单独工作时间表.Items100"), resources.GetString("ComboBox单独工作时间表.Items101"), resources.GetString("ComboBox单独工作时间表.Items102"), resources.GetString("ComboBox单独工作时间表.Items103"), resources.GetString("ComboBox单独工作时间表.Items104"), resources.GetString("ComboBox单独工作时间表.Items105"), resources.GetString("ComboBox单独工作时间表.Items106"), resources.GetString("ComboBox单独工作时间表.Items107"), resources.GetString("ComboBox单独工作时间表.Items108"), resources.GetString("ComboBox单独工作时间表.Items109"), resources.GetString("ComboBox单独工作时间表.Items110"), resources.GetString("ComboBox单独工作时间表.Items111"), resources.GetString("ComboBox单独工作时间表.Items112"), resources.GetString("ComboBox单独工作时间表.Items113"), resources.GetString("ComboBox单独工作时间表.Items114"), resources.GetString("ComboBox单独工作时间表.Items115"), resources.GetString("ComboBox单独工作时间表.Items116"), resources.GetString("ComboBox单独工作时间表.Items117"), resources.GetString("ComboBox单独工作时间表.Items118"), resources.GetString("ComboBox单独工作时间表.Items119")})
        resources.ApplyResources(Me.ComboBox单独工作时间表, "ComboBox单独工作时间表")
        Me.ComboBox单独工作时间表.Name = "ComboBox单独工作时间表"
        'Label单独工作时间表
        resources.ApplyResources(Me.Label单独工作时间表, "Label单独工作时间表")
        Me.Label单独工作时间表.Name = "Label单独工作时间表"
        'ComboBoxTOT预报警时间
        Me.ComboBoxTOT预报警时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTOT预报警时间.FormattingEnabled = True
        Me.ComboBoxTOT预报警时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT预报警时间.Items"), resources.GetString("ComboBoxTOT预报警时间.Items1"), resources.GetString("ComboBoxTOT预报警时间.Items2"), resources.GetString("ComboBoxTOT预报警时间.Items3"), resources.GetString("ComboBoxTOT预报警时间.Items4"), resources.GetString("ComboBoxTOT预报警时间.Items5"), resources.GetString("ComboBoxTOT预报警时间.Items6"), resources.GetString("ComboBoxTOT预报警时间.Items7"), resources.GetString("ComboBoxTOT预报警时间.Items8"), resources.GetString("ComboBoxTOT预报警时间.Items9"), resources.GetString("ComboBoxTOT预报警时间.Items10")})
        resources.ApplyResources(Me.ComboBoxTOT预报警时间, "ComboBoxTOT预报警时间")
        Me.ComboBoxTOT预报警时间.Name = "ComboBoxTOT预报警时间"
        'Label功率
        resources.ApplyResources(Me.Label功率, "Label功率")
        Me.Label功率.Name = "Label功率"
        'LabelTOT预报警时间
        resources.ApplyResources(Me.LabelTOT预报警时间, "LabelTOT预报警时间")
        Me.LabelTOT预报警时间.Name = "LabelTOT预报警时间"
        'ComboBox功率
        Me.ComboBox功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox功率.FormattingEnabled = True
        Me.ComboBox功率.Items.AddRange(New Object() {resources.GetString("ComboBox功率.Items"), resources.GetString("ComboBox功率.Items1")})
        resources.ApplyResources(Me.ComboBox功率, "ComboBox功率")
        Me.ComboBox功率.Name = "ComboBox功率"
        'ComboBox可再键时间
        Me.ComboBox可再键时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox可再键时间.FormattingEnabled = True
        Me.ComboBox可再键时间.Items.AddRange(New Object() {resources.GetString("ComboBox可再键时间.Items"), resources.GetString("ComboBox可再键时间.Items1"), resources.GetString("ComboBox可再键时间.Items2"), resources.GetString("ComboBox可再键时间.Items3"), resources.GetString("ComboBox可再键时间.Items4"), resources.GetString("ComboBox可再键时间.Items5"), resources.GetString("ComboBox可再键时间.Items6"), resources.GetString("ComboBox可再键时间.Items7"), resources.GetString("ComboBox可再键时间.Items8"), resources.GetString("ComboBox可再键时间.Items9"), resources.GetString("ComboBox可再键时间.Items10"), resources.GetString("ComboBox可再键时间.Items11"), resources.GetString("ComboBox可再键时间.Items12"), resources.GetString("ComboBox可再键时间.Items13"), resources.GetString("ComboBox可再键时间.Items14"), resources.GetString("ComboBox可再键时间.Items15"), resources.GetString("ComboBox可再键时间.Items16"), resources.GetString("ComboBox可再键时间.Items17"), resources.GetString("ComboBox可再键时间.Items18"), resources.GetString("ComboBox可再键时间.Items19"), resources.GetString("ComboBox可再键时间.Items20"), resources.GetString("ComboBox可再键时间.Items21"), resources.GetString("ComboBox可再键时间.Items22"), resources.GetString("ComboBox可再键时间.Items23"), resources.GetString("ComboBox可再键时间.Items24"), resources.GetString("ComboBox可再键时间.Items25"), resources.GetString("ComboBox可再键时间.Items26"), resources.GetString("ComboBox可再键时间.Items27"), resources.GetString("ComboBox可再键时间.Items28"), resources.GetString("ComboBox可再键时间.Items29"), resources.GetString("ComboBox可再键时间.Items30"), resources.GetString("ComboBox可再键时间.Items31"), resources.GetString("ComboBox可再键时间.Items32"), resources.GetString("ComboBox可再键时间.Items33"), resources.GetString("ComboBox可再键时间.Items34"), resources.GetString("ComboBox可再键时间.Items35"), resources.GetString("ComboBox可再键时间.Items36"), resources.GetString("ComboBox可再键时间.Items37"), resources.GetString("ComboBox可再键时间.Items38"), resources.GetString("ComboBox可再键时间.Items39"), resources.GetString("ComboBox可再键时间.Items40"), resources.GetString("ComboBox可再键时间.Items41"), resources.GetString("ComboBox可再键时间.Items42"), resources.GetString("ComboBox可再键时间.Items43"), resources.GetString("ComboBox可再键时间.Items44"), resources.GetString("ComboBox可再键时间.Items45"), resources.GetString("ComboBox可再键时间.Items46"), resources.GetString("ComboBox可再键时间.Items47"), resources.GetString("ComboBox可再键时间.Items48"), resources.GetString("ComboBox可再键时间.Items49"), resources.GetString("ComboBox可再键时间.Items50"), resources.GetString("ComboBox可再键时间.Items51"), resources.GetString("ComboBox可再键时间.Items52"), resources.GetString("ComboBox可再键时间.Items53"), resources.GetString("ComboBox可再键时间.Items54"), resources.GetString("ComboBox可再键时间.Items55"), resources.GetString("ComboBox可再键时间.Items56"), resources.GetString("ComboBox可再键时间.Items57"), resources.GetString("ComboBox可再键时间.Items58"), resources.GetString("ComboBox可再键时间.Items59"), resources.GetString("ComboBox可再键时间.Items60")})
        resources.ApplyResources(Me.ComboBox可再键时间, "ComboBox可再键时间")
        Me.ComboBox可再键时间.Name = "ComboBox可再键时间"
        'Label省电模式
        resources.ApplyResources(Me.Label省电模式, "Label省电模式")
        Me.Label省电模式.Name = "Label省电模式"
        'Label可再键时间
        resources.ApplyResources(Me.Label可再键时间, "Label可再键时间")
        Me.Label可再键时间.Name = "Label可再键时间"
        'ComboBox省电模式
        Me.ComboBox省电模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox省电模式.FormattingEnabled = True
        Me.ComboBox省电模式.Items.AddRange(New Object() {resources.GetString("ComboBox省电模式.Items"), resources.GetString("ComboBox省电模式.Items1"), resources.GetString("ComboBox省电模式.Items2")})
        resources.ApplyResources(Me.ComboBox省电模式, "ComboBox省电模式")
        Me.ComboBox省电模式.Name = "ComboBox省电模式"
        'ComboBox脱网模式
        Me.ComboBox脱网模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox脱网模式.FormattingEnabled = True
        Me.ComboBox脱网模式.Items.AddRange(New Object() {resources.GetString("ComboBox脱网模式.Items"), resources.GetString("ComboBox脱网模式.Items1"), resources.GetString("ComboBox脱网模式.Items2")})
        resources.ApplyResources(Me.ComboBox脱网模式, "ComboBox脱网模式")
        Me.ComboBox脱网模式.Name = "ComboBox脱网模式"
        'Label脱网模式
        resources.ApplyResources(Me.Label脱网模式, "Label脱网模式")
        Me.Label脱网模式.Name = "Label脱网模式"
        'ComboBox监听
        Me.ComboBox监听.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox监听.FormattingEnabled = True
        Me.ComboBox监听.Items.AddRange(New Object() {resources.GetString("ComboBox监听.Items"), resources.GetString("ComboBox监听.Items1"), resources.GetString("ComboBox监听.Items2"), resources.GetString("ComboBox监听.Items3")})
        resources.ApplyResources(Me.ComboBox监听, "ComboBox监听")
        Me.ComboBox监听.Name = "ComboBox监听"
        'Label监听
        resources.ApplyResources(Me.Label监听, "Label监听")
        Me.Label监听.Name = "Label监听"
        'CheckBox扫描
        resources.ApplyResources(Me.CheckBox扫描, "CheckBox扫描")
        Me.CheckBox扫描.Checked = True
        Me.CheckBox扫描.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox扫描.Name = "CheckBox扫描"
        Me.CheckBox扫描.UseVisualStyleBackColor = True
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.Label扫描指定信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox扫描回复信道模式)
        Me.GroupBox2.Controls.Add(Me.Label双监控信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox双监控信道)
        Me.GroupBox2.Controls.Add(Me.ComboBox主信道)
        Me.GroupBox2.Controls.Add(Me.Label主信道)
        Me.GroupBox2.Controls.Add(Me.Label扫描回复信道模式)
        Me.GroupBox2.Controls.Add(Me.CheckBox扫描)
        Me.GroupBox2.Controls.Add(Me.ComboBox监听)
        Me.GroupBox2.Controls.Add(Me.Label监听)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        'ComboBox扫描指定信道
        Me.ComboBox扫描指定信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描指定信道.FormattingEnabled = True
    End Sub

End Class
