<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel繁 = New System.Windows.Forms.ToolStripLabel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel频率范围 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel最后编程日期 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel版本 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel序列号 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.TextBox写频密码 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button修改 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox写频新密码 = New System.Windows.Forms.TextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox发射结束码 = New System.Windows.Forms.TextBox
        Me.ComboBoxPTT_ID_MODE = New System.Windows.Forms.ComboBox
        Me.ComboBox_PTTID延时 = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox发射开始码 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.CheckBox记录仪 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ComboBoxRecoderr = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.CheckBox蓝牙 = New System.Windows.Forms.CheckBox
        Me.CheckBox手电筒 = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CheckBox优先信道开关 = New System.Windows.Forms.CheckBox
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox
        Me.Label优先信道 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboBox震动退出时间 = New System.Windows.Forms.ComboBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.ComboBox震动保持时间 = New System.Windows.Forms.ComboBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.CheckBox震动开关 = New System.Windows.Forms.CheckBox
        Me.ComboBox步进值 = New System.Windows.Forms.ComboBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.CheckBox锁侧键2 = New System.Windows.Forms.CheckBox
        Me.CheckBox锁信道 = New System.Windows.Forms.CheckBox
        Me.CheckBox锁侧键1 = New System.Windows.Forms.CheckBox
        Me.CheckBox锁侧键3 = New System.Windows.Forms.CheckBox
        Me.CheckBox锁侧键4 = New System.Windows.Forms.CheckBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox对讲机名称 = New System.Windows.Forms.TextBox
        Me.TextBox信息 = New System.Windows.Forms.TextBox
        Me.CheckBoxPTT_TONE开关 = New System.Windows.Forms.CheckBox
        Me.CheckBox信道名 = New System.Windows.Forms.CheckBox
        Me.ComboBox显示模式 = New System.Windows.Forms.ComboBox
        Me.CheckBoxName = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox
        Me.ComboBox声控延时时间 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox咪灵敏度 = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.CheckBox_VOX音调 = New System.Windows.Forms.CheckBox
        Me.CheckBox_接收禁止VOX = New System.Windows.Forms.CheckBox
        Me.CheckBox_扰频器备份 = New System.Windows.Forms.CheckBox
        Me.CheckBox_扰频器激活 = New System.Windows.Forms.CheckBox
        Me.ComboBox_发射预警 = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.CheckBoxRoger = New System.Windows.Forms.CheckBox
        Me.CheckBox消尾音 = New System.Windows.Forms.CheckBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label语音报号 = New System.Windows.Forms.Label
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox
        Me.ComboBox_开机显示 = New System.Windows.Forms.ComboBox
        Me.ComboBox_特殊亚音选组 = New System.Windows.Forms.ComboBox
        Me.ComboBox_省电模式 = New System.Windows.Forms.ComboBox
        Me.ComboBox语音报号 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox
        Me.CheckBox_取消操作 = New System.Windows.Forms.CheckBox
        Me.CheckBox_按键锁定 = New System.Windows.Forms.CheckBox
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox
        Me.Label电子串号 = New System.Windows.Forms.Label
        Me.ComboBox指定信道报警 = New System.Windows.Forms.ComboBox
        Me.TextBox调试静噪等级9级 = New System.Windows.Forms.TextBox
        Me.CheckBox报警并发PTTID = New System.Windows.Forms.CheckBox
        Me.Label长按时间 = New System.Windows.Forms.Label
        Me.TextBox调试静噪等级1级 = New System.Windows.Forms.TextBox
        Me.Label指定信道报警 = New System.Windows.Forms.Label
        Me.ComboBox长按时间 = New System.Windows.Forms.ComboBox
        Me.ComboBox单独工作时间表 = New System.Windows.Forms.ComboBox
        Me.Label单独工作时间表 = New System.Windows.Forms.Label
        Me.ComboBoxTOT预报警时间 = New System.Windows.Forms.ComboBox
        Me.Label功率 = New System.Windows.Forms.Label
        Me.LabelTOT预报警时间 = New System.Windows.Forms.Label
        Me.ComboBox功率 = New System.Windows.Forms.ComboBox
        Me.ComboBox可再键时间 = New System.Windows.Forms.ComboBox
        Me.Label省电模式 = New System.Windows.Forms.Label
        Me.Label可再键时间 = New System.Windows.Forms.Label
        Me.ComboBox省电模式 = New System.Windows.Forms.ComboBox
        Me.ComboBox脱网模式 = New System.Windows.Forms.ComboBox
        Me.Label脱网模式 = New System.Windows.Forms.Label
        Me.ComboBox监听 = New System.Windows.Forms.ComboBox
        Me.Label监听 = New System.Windows.Forms.Label
        Me.CheckBox扫描 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox扫描指定信道 = New System.Windows.Forms.ComboBox
        Me.Label扫描指定信道 = New System.Windows.Forms.Label
        Me.ComboBox扫描回复信道模式 = New System.Windows.Forms.ComboBox
        Me.Label双监控信道 = New System.Windows.Forms.Label
        Me.ComboBox双监控信道 = New System.Windows.Forms.ComboBox
        Me.ComboBox主信道 = New System.Windows.Forms.ComboBox
        Me.Label主信道 = New System.Windows.Forms.Label
        Me.Label扫描回复信道模式 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TabControl嵌入信息 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBox软件版本 = New System.Windows.Forms.TextBox
        Me.TextBox最后编程日期 = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label1机型 = New System.Windows.Forms.Label
        Me.ComboBox机子型号 = New System.Windows.Forms.ComboBox
        Me.ComboBox机型 = New System.Windows.Forms.ComboBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.GroupBox侧键4 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.ComboBox侧键4长按 = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBox侧键4短按 = New System.Windows.Forms.ComboBox
        Me.ComboBox键时间 = New System.Windows.Forms.ComboBox
        Me.GroupBox侧键3 = New System.Windows.Forms.GroupBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.ComboBox侧键3长按 = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.ComboBox侧键3短按 = New System.Windows.Forms.ComboBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.GroupBox侧键 = New System.Windows.Forms.GroupBox
        Me.GroupBox侧键2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox侧键2长按 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox侧键2短按 = New System.Windows.Forms.ComboBox
        Me.GroupBox侧键1 = New System.Windows.Forms.GroupBox
        Me.Label侧键1长按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1长按 = New System.Windows.Forms.ComboBox
        Me.Label侧键1短按 = New System.Windows.Forms.Label
        Me.ComboBox侧键1短按 = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.CheckBox_设置选项隐藏 = New System.Windows.Forms.CheckBox
        Me.Button_保存配置 = New System.Windows.Forms.Button
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ComboBox_侧键配置选择 = New System.Windows.Forms.ComboBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Button_向下移动 = New System.Windows.Forms.Button
        Me.Button_向上移动 = New System.Windows.Forms.Button
        Me.Button_移除 = New System.Windows.Forms.Button
        Me.Button_增加 = New System.Windows.Forms.Button
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Column_别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_索引号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView4 = New System.Windows.Forms.DataGridView
        Me.Column功能名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column索引号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.CheckBox_省电模式 = New System.Windows.Forms.CheckBox
        Me.CheckBox_PTTID发射结束码 = New System.Windows.Forms.CheckBox
        Me.CheckBox_PTTID发射开始码 = New System.Windows.Forms.CheckBox
        Me.CheckBox_侧键2长按 = New System.Windows.Forms.CheckBox
        Me.CheckBox_侧键2短按 = New System.Windows.Forms.CheckBox
        Me.CheckBox_侧键1长按 = New System.Windows.Forms.CheckBox
        Me.CheckBox_侧键1短按 = New System.Windows.Forms.CheckBox
        Me.CheckBox_开机显示 = New System.Windows.Forms.CheckBox
        Me.CheckBox_PTTID延时 = New System.Windows.Forms.CheckBox
        Me.CheckBox_特殊亚音选组 = New System.Windows.Forms.CheckBox
        Me.CheckBox_尾音消除 = New System.Windows.Forms.CheckBox
        Me.CheckBox_发射结束提示音 = New System.Windows.Forms.CheckBox
        Me.CheckBox_PTTID = New System.Windows.Forms.CheckBox
        Me.CheckBox_功率标志 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_最大频率 = New System.Windows.Forms.NumericUpDown
        Me.Label132 = New System.Windows.Forms.Label
        Me.NumericUpDown_最小频率 = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.NumericUpDown_信道总数 = New System.Windows.Forms.NumericUpDown
        Me.Label128 = New System.Windows.Forms.Label
        Me.TextBox_万能密码 = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.TextBox_握手字符串 = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.CheckBoxQuickTail = New System.Windows.Forms.CheckBox
        Me.CheckBoxMenuPrograming = New System.Windows.Forms.CheckBox
        Me.CheckBox背景灯 = New System.Windows.Forms.CheckBox
        Me.CheckBoxVibration = New System.Windows.Forms.CheckBox
        Me.CheckBox耳机喇叭开关 = New System.Windows.Forms.CheckBox
        Me.CheckBox喇叭开关 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox1750信令 = New System.Windows.Forms.ComboBox
        Me.CheckBox开机提示音 = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.CheckBox拒绝紧急报警 = New System.Windows.Forms.CheckBox
        Me.ComboBox从机报警间隔 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.CheckBox信道播报 = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.CheckBox自动联系 = New System.Windows.Forms.CheckBox
        Me.ComboBox从机超时时间 = New System.Windows.Forms.ComboBox
        Me.CheckBox耳语 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox1750 = New System.Windows.Forms.CheckBox
        Me.ComboBox主机发码间隔 = New System.Windows.Forms.ComboBox
        Me.ComboBox尾音消除 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox
        Me.Label尾音消除 = New System.Windows.Forms.Label
        Me.ComboBox自动联系身份 = New System.Windows.Forms.ComboBox
        Me.ComboBox扫描恢复 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox声控开关 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.TextBoxCall2Dtmf = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.TextBoxCall1Dtmf = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.CheckBoxSCAN = New System.Windows.Forms.CheckBox
        Me.ComboBoxPOW_ON_SELECT_CH = New System.Windows.Forms.ComboBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.ComboBox回讲信道 = New System.Windows.Forms.ComboBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.ComboBox优先信道回扫时间 = New System.Windows.Forms.ComboBox
        Me.ComboBox接收保持时间 = New System.Windows.Forms.ComboBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.ComboBox发射保持时间 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Column别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDTMF码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBoxDTMF = New System.Windows.Forms.GroupBox
        Me.ComboBoxD_CodeAssignment = New System.Windows.Forms.ComboBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.ComboBoxDigitTimer = New System.Windows.Forms.ComboBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.ComboBoxPer_Timer = New System.Windows.Forms.ComboBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.ComboBoxToneTimer = New System.Windows.Forms.ComboBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.ComboBoxDTMFHoldTimer = New System.Windows.Forms.ComboBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.ComboBoxIntervalTimer = New System.Windows.Forms.ComboBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown_40H = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_rx = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.CheckBox_41H_14BIT = New System.Windows.Forms.CheckBox
        Me.NumericUpDown_pow_gain = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.NumericUpDown_voice_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_gain_tx = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_pga_gain = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT_N = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN_N = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL9_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL9_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.NumericUpDown_SQL1_NOISE_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_NOISE_OPEN = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_SHUT = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown_SQL1_49H_OPEN = New System.Windows.Forms.NumericUpDown
        Me.Label调试静噪等级 = New System.Windows.Forms.Label
        Me.Label调试静噪等级1级 = New System.Windows.Forms.Label
        Me.Label调试静噪等级9级 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox启用读SQL数据 = New System.Windows.Forms.CheckBox
        Me.GroupBox功率调试 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox高频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox高频率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率低功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率中功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox中频率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率低功率 = New System.Windows.Forms.TextBox
        Me.Label低功率 = New System.Windows.Forms.Label
        Me.TextBox低频率中功率 = New System.Windows.Forms.TextBox
        Me.Label中功率 = New System.Windows.Forms.Label
        Me.TextBox低频率高功率 = New System.Windows.Forms.TextBox
        Me.TextBox低频率 = New System.Windows.Forms.TextBox
        Me.Label高功率 = New System.Windows.Forms.Label
        Me.Label功率调整频率 = New System.Windows.Forms.Label
        Me.CheckBox启用调试模式 = New System.Windows.Forms.CheckBox
        Me.GroupBox调试窄带 = New System.Windows.Forms.GroupBox
        Me.TextBox窄4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox窄4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox窄1750幅度 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox窄DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox窄DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox窄CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox窄频偏 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox发射最高电压 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox晶体偏差 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox发射2级 = New System.Windows.Forms.TextBox
        Me.TextBox发射1级 = New System.Windows.Forms.TextBox
        Me.TextBox发射低压 = New System.Windows.Forms.TextBox
        Me.TextBox待机2级 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox待机1级 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox待机低压 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox调试VOX等级9级 = New System.Windows.Forms.TextBox
        Me.TextBox调试VOX等级1级 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox调试宽带 = New System.Windows.Forms.GroupBox
        Me.TextBox宽4550MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox宽4095MHZ频偏 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox宽1750幅度 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox宽DTMF幅度 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox宽DCS频偏 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox宽CTC频偏 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox宽频偏 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Button参数写频 = New System.Windows.Forms.Button
        Me.Button参数读频 = New System.Windows.Forms.Button
        Me.Label密码 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox密码 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.NumericUpDownwnmodu_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownmodu_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_n = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_n = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumericUpDownwnmodu_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownmodu_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumericUpDownnnoise2_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownnoise2_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumericUpDownrssi3_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownrssi3_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.NumericUpDownpkdet_th_l_w = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownpkdet_th_h_w = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckBoxsq_pkdet_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_n = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_pkdet_w = New System.Windows.Forms.CheckBox
        Me.CheckBoxsq_fm_modu_w = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckBox写频快捷键Alt = New System.Windows.Forms.CheckBox
        Me.CheckBox整机快捷键 = New System.Windows.Forms.CheckBox
        Me.ButtonAll_Write = New System.Windows.Forms.Button
        Me.Button退出调试 = New System.Windows.Forms.Button
        Me.NumericUpDownHP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.NumericUpDownMP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownMP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownMP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.NumericUpDownLP_HF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownLP_MF = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownLP_LF = New System.Windows.Forms.NumericUpDown
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Button启动调试 = New System.Windows.Forms.Button
        Me.Label71 = New System.Windows.Forms.Label
        Me.ButtonDebugMode = New System.Windows.Forms.Button
        Me.TextBoxDebugParrword = New System.Windows.Forms.TextBox
        Me.GroupBox参数 = New System.Windows.Forms.GroupBox
        Me.TextBoxFreqH = New System.Windows.Forms.TextBox
        Me.TextBoxFreqM = New System.Windows.Forms.TextBox
        Me.TextBoxFreqL = New System.Windows.Forms.TextBox
        Me.TextBox参考晶体 = New System.Windows.Forms.TextBox
        Me.TextBox中频 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox390电调电压 = New System.Windows.Forms.TextBox
        Me.TextBox370电调电压 = New System.Windows.Forms.TextBox
        Me.TextBox350电调电压 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label双音码静音时间 = New System.Windows.Forms.Label
        Me.ComboBox双音码静音时间 = New System.Windows.Forms.ComboBox
        Me.Label首位码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox首位码延时时间 = New System.Windows.Forms.ComboBox
        Me.Label双音码延时时间 = New System.Windows.Forms.Label
        Me.ComboBox双音码延时时间 = New System.Windows.Forms.ComboBox
        Me.LabelPTTID = New System.Windows.Forms.Label
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox
        Me.ComboBoxPTTID = New System.Windows.Forms.ComboBox
        Me.LabelPTTID码 = New System.Windows.Forms.Label
        Me.TextBoxPTTID码 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox特殊码延时 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox自动复位时间 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox组码 = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBoxDTMF工作状态 = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox遥晕 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox遥毙 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox激活 = New System.Windows.Forms.TextBox
        Me.CheckBox发送ANI = New System.Windows.Forms.CheckBox
        Me.ColumnDTMF码1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column别名1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column_DTMF = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column_FSK = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnDTMF = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扰频 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column压扩 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扰频选组 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column特殊亚音 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnCallTone = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnANI = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信道名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column静噪模式 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信道 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column信令 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl嵌入信息.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox侧键4.SuspendLayout()
        Me.GroupBox侧键3.SuspendLayout()
        Me.GroupBox侧键.SuspendLayout()
        Me.GroupBox侧键2.SuspendLayout()
        Me.GroupBox侧键1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.NumericUpDown_最大频率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_最小频率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_信道总数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDTMF.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown_40H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_rx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pow_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_voice_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_gain_tx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_pga_gain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL9_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_NOISE_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_SHUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SQL1_49H_OPEN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox功率调试.SuspendLayout()
        Me.GroupBox调试窄带.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox调试宽带.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDownwnmodu_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_n, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownwnmodu_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownmodu_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnnoise2_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownnoise2_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownrssi3_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_l_w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownpkdet_th_h_w, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDownHP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_HF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_MF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLP_LF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox参数.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        '文件FToolStripMenuItem
        '
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        '
        '新建NToolStripMenuItem
        '
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        '
        '打开OToolStripMenuItem
        '
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        '
        '保存SToolStripMenuItem
        '
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '退出XToolStripMenuItem
        '
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        '
        '编辑PToolStripMenuItem
        '
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem})
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        '
        '读频RToolStripMenuItem
        '
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        '
        '写频WToolStripMenuItem
        '
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        '
        '通信端口CToolStripMenuItem
        '
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        '
        'COMToolStripMenuItem
        '
        Me.COMToolStripMenuItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        resources.ApplyResources(Me.COMToolStripMenuItem, "COMToolStripMenuItem")
        '
        '帮助HToolStripMenuItem
        '
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        '
        '关于TCToolStripMenuItem
        '
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.ToolStripLabel繁})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources._1
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ToolStripLabel繁
        '
        resources.ApplyResources(Me.ToolStripLabel繁, "ToolStripLabel繁")
        Me.ToolStripLabel繁.Name = "ToolStripLabel繁"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel频率范围, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel最后编程日期, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel版本, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel序列号})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel端口
        '
        Me.ToolStripStatusLabel端口.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel端口.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        resources.ApplyResources(Me.ToolStripStatusLabel端口, "ToolStripStatusLabel端口")
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabel频率范围
        '
        Me.ToolStripStatusLabel频率范围.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel频率范围.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel频率范围.Name = "ToolStripStatusLabel频率范围"
        resources.ApplyResources(Me.ToolStripStatusLabel频率范围, "ToolStripStatusLabel频率范围")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabel最后编程日期
        '
        Me.ToolStripStatusLabel最后编程日期.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel最后编程日期.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel最后编程日期.Name = "ToolStripStatusLabel最后编程日期"
        resources.ApplyResources(Me.ToolStripStatusLabel最后编程日期, "ToolStripStatusLabel最后编程日期")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel版本
        '
        Me.ToolStripStatusLabel版本.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel版本.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel版本.Name = "ToolStripStatusLabel版本"
        resources.ApplyResources(Me.ToolStripStatusLabel版本, "ToolStripStatusLabel版本")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabel序列号
        '
        Me.ToolStripStatusLabel序列号.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel序列号.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel序列号.Name = "ToolStripStatusLabel序列号"
        resources.ApplyResources(Me.ToolStripStatusLabel序列号, "ToolStripStatusLabel序列号")
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.GroupBox20)
        Me.TabPage2.Controls.Add(Me.GroupBox19)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.TextBox写频密码)
        Me.GroupBox20.Controls.Add(Me.Label26)
        Me.GroupBox20.Controls.Add(Me.Button修改)
        Me.GroupBox20.Controls.Add(Me.Label27)
        Me.GroupBox20.Controls.Add(Me.TextBox写频新密码)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'TextBox写频密码
        '
        resources.ApplyResources(Me.TextBox写频密码, "TextBox写频密码")
        Me.TextBox写频密码.Name = "TextBox写频密码"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Button修改
        '
        resources.ApplyResources(Me.Button修改, "Button修改")
        Me.Button修改.Name = "Button修改"
        Me.Button修改.UseVisualStyleBackColor = True
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'TextBox写频新密码
        '
        resources.ApplyResources(Me.TextBox写频新密码, "TextBox写频新密码")
        Me.TextBox写频新密码.Name = "TextBox写频新密码"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label68)
        Me.GroupBox19.Controls.Add(Me.TextBox发射结束码)
        Me.GroupBox19.Controls.Add(Me.ComboBoxPTT_ID_MODE)
        Me.GroupBox19.Controls.Add(Me.ComboBox_PTTID延时)
        Me.GroupBox19.Controls.Add(Me.Label125)
        Me.GroupBox19.Controls.Add(Me.Label70)
        Me.GroupBox19.Controls.Add(Me.TextBox发射开始码)
        Me.GroupBox19.Controls.Add(Me.Label69)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'TextBox发射结束码
        '
        Me.TextBox发射结束码.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox发射结束码, "TextBox发射结束码")
        Me.TextBox发射结束码.Name = "TextBox发射结束码"
        '
        'ComboBoxPTT_ID_MODE
        '
        Me.ComboBoxPTT_ID_MODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTT_ID_MODE.FormattingEnabled = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读频RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写频WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于TCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel繁 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel频率范围 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel最后编程日期 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel版本 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel序列号 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox写频密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button修改 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox写频新密码 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射结束码 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxPTT_ID_MODE As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_PTTID延时 As System.Windows.Forms.ComboBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射开始码 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox记录仪 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxRecoderr As System.Windows.Forms.ComboBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents CheckBox蓝牙 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox手电筒 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox优先信道开关 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox优先信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label优先信道 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox震动退出时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents ComboBox震动保持时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents CheckBox震动开关 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox步进值 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox锁侧键2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox锁信道 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox锁侧键1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox锁侧键3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox锁侧键4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox对讲机名称 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox信息 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxPTT_TONE开关 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox信道名 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox显示模式 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxName As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox声控增益 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox声控延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox咪灵敏度 As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_VOX音调 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_接收禁止VOX As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_扰频器备份 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_扰频器激活 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_发射预警 As System.Windows.Forms.ComboBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRoger As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox消尾音 As System.Windows.Forms.CheckBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label语音报号 As System.Windows.Forms.Label
    Friend WithEvents ComboBox超时禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_开机显示 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_特殊亚音选组 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_省电模式 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox语音报号 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox静噪等级 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox按键音 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_取消操作 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_按键锁定 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox省电 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox电子串号 As System.Windows.Forms.TextBox
    Friend WithEvents Label电子串号 As System.Windows.Forms.Label
    Friend WithEvents ComboBox指定信道报警 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox调试静噪等级9级 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox报警并发PTTID As System.Windows.Forms.CheckBox
    Friend WithEvents Label长按时间 As System.Windows.Forms.Label
    Friend WithEvents TextBox调试静噪等级1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label指定信道报警 As System.Windows.Forms.Label
    Friend WithEvents ComboBox长按时间 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox单独工作时间表 As System.Windows.Forms.ComboBox
    Friend WithEvents Label单独工作时间表 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTOT预报警时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label功率 As System.Windows.Forms.Label
    Friend WithEvents LabelTOT预报警时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox功率 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox可再键时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label省电模式 As System.Windows.Forms.Label
    Friend WithEvents Label可再键时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox省电模式 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox脱网模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label脱网模式 As System.Windows.Forms.Label
    Friend WithEvents ComboBox监听 As System.Windows.Forms.ComboBox
    Friend WithEvents Label监听 As System.Windows.Forms.Label
    Friend WithEvents CheckBox扫描 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox扫描指定信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label扫描指定信道 As System.Windows.Forms.Label
    Friend WithEvents ComboBox扫描回复信道模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双监控信道 As System.Windows.Forms.Label
    Friend WithEvents ComboBox双监控信道 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox主信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label主信道 As System.Windows.Forms.Label
    Friend WithEvents Label扫描回复信道模式 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl嵌入信息 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox软件版本 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox最后编程日期 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label1机型 As System.Windows.Forms.Label
    Friend WithEvents ComboBox机子型号 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox机型 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox侧键4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键4长按 As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键4短按 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox键时间 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox侧键3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键3长按 As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键3短按 As System.Windows.Forms.ComboBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox侧键 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox侧键2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键2长按 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键2短按 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox侧键1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label侧键1长按 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键1长按 As System.Windows.Forms.ComboBox
    Friend WithEvents Label侧键1短按 As System.Windows.Forms.Label
    Friend WithEvents ComboBox侧键1短按 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_设置选项隐藏 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_保存配置 As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_侧键配置选择 As System.Windows.Forms.ComboBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Button_向下移动 As System.Windows.Forms.Button
    Friend WithEvents Button_向上移动 As System.Windows.Forms.Button
    Friend WithEvents Button_移除 As System.Windows.Forms.Button
    Friend WithEvents Button_增加 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Column_别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_索引号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents Column功能名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column索引号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_省电模式 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PTTID发射结束码 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PTTID发射开始码 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_侧键2长按 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_侧键2短按 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_侧键1长按 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_侧键1短按 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_开机显示 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PTTID延时 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_特殊亚音选组 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_尾音消除 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_发射结束提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PTTID As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_功率标志 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_最大频率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_最小频率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_信道总数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TextBox_万能密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents TextBox_握手字符串 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxQuickTail As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMenuPrograming As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox背景灯 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxVibration As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox耳机喇叭开关 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox喇叭开关 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1750信令 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox开机提示音 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBox拒绝紧急报警 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox从机报警间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox信道播报 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox自动联系 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox从机超时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox耳语 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1750 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox主机发码间隔 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox尾音消除 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label紧急呼叫开关 As System.Windows.Forms.Label
    Friend WithEvents ComboBox紧急呼叫开关 As System.Windows.Forms.ComboBox
    Friend WithEvents Label尾音消除 As System.Windows.Forms.Label
    Friend WithEvents ComboBox自动联系身份 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox扫描恢复 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox声控开关 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCall2Dtmf As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCall1Dtmf As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSCAN As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxPOW_ON_SELECT_CH As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents ComboBox回讲信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents ComboBox优先信道回扫时间 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox接收保持时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射保持时间 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDTMF码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxDTMF As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxD_CodeAssignment As System.Windows.Forms.ComboBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDigitTimer As System.Windows.Forms.ComboBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPer_Timer As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxToneTimer As System.Windows.Forms.ComboBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDTMFHoldTimer As System.Windows.Forms.ComboBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxIntervalTimer As System.Windows.Forms.ComboBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_40H As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_voice_gain_rx As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_41H_14BIT As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown_pow_gain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_voice_gain_tx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_gain_tx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_pga_gain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SQL9_NOISE_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_NOISE_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_SHUT_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_OPEN_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SQL9_NOISE_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_NOISE_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL9_49H_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_SQL1_NOISE_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_NOISE_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_SHUT As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SQL1_49H_OPEN As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label调试静噪等级 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级1级 As System.Windows.Forms.Label
    Friend WithEvents Label调试静噪等级9级 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox启用读SQL数据 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox功率调试 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox高频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率低功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label低功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率中功率 As System.Windows.Forms.TextBox
    Friend WithEvents Label中功率 As System.Windows.Forms.Label
    Friend WithEvents TextBox低频率高功率 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox低频率 As System.Windows.Forms.TextBox
    Friend WithEvents Label高功率 As System.Windows.Forms.Label
    Friend WithEvents Label功率调整频率 As System.Windows.Forms.Label
    Friend WithEvents CheckBox启用调试模式 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox调试窄带 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox窄4550MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄4095MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄1750幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄DTMF幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄DCS频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄CTC频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox窄频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射最高电压 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox晶体偏差 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射2级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox发射1级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox发射低压 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox待机2级 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TextBox待机1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox待机低压 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox调试VOX等级9级 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox调试VOX等级1级 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents GroupBox调试宽带 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox宽4550MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽4095MHZ频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽1750幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽DTMF幅度 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽DCS频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽CTC频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox宽频偏 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Button参数写频 As System.Windows.Forms.Button
    Friend WithEvents Button参数读频 As System.Windows.Forms.Button
    Friend WithEvents Label密码 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox密码 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownwnmodu_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownmodu_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownnnoise2_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownnoise2_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownrssi3_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownrssi3_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownpkdet_th_l_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownpkdet_th_h_n As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownwnmodu_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownmodu_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownnnoise2_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownnoise2_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownrssi3_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownrssi3_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownpkdet_th_l_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownpkdet_th_h_w As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxsq_pkdet_n As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_fm_modu_n As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_pkdet_w As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxsq_fm_modu_w As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox写频快捷键Alt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox整机快捷键 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAll_Write As System.Windows.Forms.Button
    Friend WithEvents Button退出调试 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownHP_HF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHP_MF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHP_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownMP_HF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownMP_MF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownMP_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLP_HF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLP_MF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLP_LF As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Button启动调试 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ButtonDebugMode As System.Windows.Forms.Button
    Friend WithEvents TextBoxDebugParrword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox参数 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxFreqH As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFreqM As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFreqL As System.Windows.Forms.TextBox
    Friend WithEvents TextBox参考晶体 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox中频 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox390电调电压 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox370电调电压 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox350电调电压 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label双音码静音时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox双音码静音时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label首位码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox首位码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label双音码延时时间 As System.Windows.Forms.Label
    Friend WithEvents ComboBox双音码延时时间 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPTTID As System.Windows.Forms.Label
    Friend WithEvents CheckBox侧音 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxPTTID As System.Windows.Forms.ComboBox
    Friend WithEvents LabelPTTID码 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPTTID码 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox预载波时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox特殊码延时 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox自动复位时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox组码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDTMF工作状态 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox遥晕 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox遥毙 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox激活 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox发送ANI As System.Windows.Forms.CheckBox
    Friend WithEvents ColumnDTMF码1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column别名1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column接收频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column发射频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column亚音频解码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音频编码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column繁忙禁发 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column_DTMF As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column_FSK As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column发射功率 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnDTMF As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扫描添加 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扰频 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column压扩 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column宽窄带 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扰频选组 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column特殊亚音 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnCallTone As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnANI As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信道名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column静噪模式 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信道 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column信令 As System.Windows.Forms.DataGridViewComboBoxColumn

End Class
