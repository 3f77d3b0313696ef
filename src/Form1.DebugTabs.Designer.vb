Partial Class Form1

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBoxIntervalTimer.Items.AddRange(New Object() {resources.GetString("ComboBoxIntervalTimer.Items"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items1"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items2"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items3"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items4"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items5"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items6"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items7"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items8"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items9"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items10"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items11"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items12"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items13"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items14"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items15"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items16"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items17"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items18"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items19"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items20"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items21"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items22"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items23"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items24"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items25"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items26"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items27"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items28"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items29"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items30"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items31"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items32"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items33"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items34"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items35"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items36"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items37"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items38"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items39"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items40"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items41"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items42"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items43"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items44"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items45"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items46"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items47"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items48"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items49"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items50"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items51"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items52"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items53"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items54"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items55"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items56"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items57"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items58"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items59"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items60"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items61"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items62"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items63"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items64"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items65"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items66"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items67"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items68"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items69"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items70"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items71"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items72"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items73"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items74"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items75"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items76"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items77"), _
                                                resources.GetString("ComboBoxIntervalTimer.Items78")})
        resources.ApplyResources(Me.ComboBoxIntervalTimer, "ComboBoxIntervalTimer")
        Me.ComboBoxIntervalTimer.Name = "ComboBoxIntervalTimer"
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Name = "Label121"
        Me.Label121.UseWaitCursor = True
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.Label密码)
        Me.TabPage4.Controls.Add(Me.Button1)
        Me.TabPage4.Controls.Add(Me.TextBox密码)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_40H)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_rx)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.CheckBox_41H_14BIT)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pow_gain)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_tx)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_gain_tx)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pga_gain)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.GroupBox4)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.CheckBox启用读SQL数据)
        Me.GroupBox7.Controls.Add(Me.GroupBox功率调试)
        Me.GroupBox7.Controls.Add(Me.CheckBox启用调试模式)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试窄带)
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.GroupBox调试宽带)
        Me.GroupBox7.Controls.Add(Me.Button参数写频)
        Me.GroupBox7.Controls.Add(Me.Button参数读频)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.NumericUpDown_40H.Hexadecimal = True
        resources.ApplyResources(Me.NumericUpDown_40H, "NumericUpDown_40H")
        Me.NumericUpDown_40H.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_40H.Name = "NumericUpDown_40H"
        Me.NumericUpDown_40H.Value = New Decimal(New Integer() {48, 0, 0, 0})
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        resources.ApplyResources(Me.NumericUpDown_voice_gain_rx, "NumericUpDown_voice_gain_rx")
        Me.NumericUpDown_voice_gain_rx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_rx.Name = "NumericUpDown_voice_gain_rx"
        Me.NumericUpDown_voice_gain_rx.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        resources.ApplyResources(Me.CheckBox_41H_14BIT, "CheckBox_41H_14BIT")
        Me.CheckBox_41H_14BIT.Name = "CheckBox_41H_14BIT"
        Me.CheckBox_41H_14BIT.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.NumericUpDown_pow_gain, "NumericUpDown_pow_gain")
        Me.NumericUpDown_pow_gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_pow_gain.Name = "NumericUpDown_pow_gain"
        Me.NumericUpDown_pow_gain.Value = New Decimal(New Integer() {14, 0, 0, 0})
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        resources.ApplyResources(Me.NumericUpDown_voice_gain_tx, "NumericUpDown_voice_gain_tx")
        Me.NumericUpDown_voice_gain_tx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_tx.Name = "NumericUpDown_voice_gain_tx"
        Me.NumericUpDown_voice_gain_tx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_gain_tx, "NumericUpDown_gain_tx")
        Me.NumericUpDown_gain_tx.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_gain_tx.Name = "NumericUpDown_gain_tx"
        Me.NumericUpDown_gain_tx.Value = New Decimal(New Integer() {8, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_pga_gain, "NumericUpDown_pga_gain")
        Me.NumericUpDown_pga_gain.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_pga_gain.Name = "NumericUpDown_pga_gain"
        Me.NumericUpDown_pga_gain.Value = New Decimal(New Integer() {24, 0, 0, 0})
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT_N)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN_N)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级1级)
        Me.GroupBox4.Controls.Add(Me.Label调试静噪等级9级)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT_N, "NumericUpDown_SQL9_NOISE_SHUT_N")
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Name = "NumericUpDown_SQL9_NOISE_SHUT_N"
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN_N, "NumericUpDown_SQL9_NOISE_OPEN_N")
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Name = "NumericUpDown_SQL9_NOISE_OPEN_N"
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Value = New Decimal(New Integer() {51, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_SHUT_N, "NumericUpDown_SQL9_49H_SHUT_N")
        Me.NumericUpDown_SQL9_49H_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT_N.Name = "NumericUpDown_SQL9_49H_SHUT_N"
        Me.NumericUpDown_SQL9_49H_SHUT_N.Value = New Decimal(New Integer() {9, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_OPEN_N, "NumericUpDown_SQL9_49H_OPEN_N")
        Me.NumericUpDown_SQL9_49H_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN_N.Name = "NumericUpDown_SQL9_49H_OPEN_N"
        Me.NumericUpDown_SQL9_49H_OPEN_N.Value = New Decimal(New Integer() {10, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_SHUT_N, "NumericUpDown_SQL1_NOISE_SHUT_N")
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Name = "NumericUpDown_SQL1_NOISE_SHUT_N"
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Value = New Decimal(New Integer() {54, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN_N, "NumericUpDown_SQL1_NOISE_OPEN_N")
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Name = "NumericUpDown_SQL1_NOISE_OPEN_N"
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Value = New Decimal(New Integer() {51, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_SHUT_N, "NumericUpDown_SQL1_49H_SHUT_N")
        Me.NumericUpDown_SQL1_49H_SHUT_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT_N.Name = "NumericUpDown_SQL1_49H_SHUT_N"
        Me.NumericUpDown_SQL1_49H_SHUT_N.Value = New Decimal(New Integer() {3, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_OPEN_N, "NumericUpDown_SQL1_49H_OPEN_N")
        Me.NumericUpDown_SQL1_49H_OPEN_N.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN_N.Name = "NumericUpDown_SQL1_49H_OPEN_N"
        Me.NumericUpDown_SQL1_49H_OPEN_N.Value = New Decimal(New Integer() {4, 0, 0, 0})
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_SHUT, "NumericUpDown_SQL9_NOISE_SHUT")
        Me.NumericUpDown_SQL9_NOISE_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT.Name = "NumericUpDown_SQL9_NOISE_SHUT"
        Me.NumericUpDown_SQL9_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_NOISE_OPEN, "NumericUpDown_SQL9_NOISE_OPEN")
        Me.NumericUpDown_SQL9_NOISE_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN.Name = "NumericUpDown_SQL9_NOISE_OPEN"
        Me.NumericUpDown_SQL9_NOISE_OPEN.Value = New Decimal(New Integer() {62, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_SHUT, "NumericUpDown_SQL9_49H_SHUT")
        Me.NumericUpDown_SQL9_49H_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT.Name = "NumericUpDown_SQL9_49H_SHUT"
        Me.NumericUpDown_SQL9_49H_SHUT.Value = New Decimal(New Integer() {12, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL9_49H_OPEN, "NumericUpDown_SQL9_49H_OPEN")
        Me.NumericUpDown_SQL9_49H_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN.Name = "NumericUpDown_SQL9_49H_OPEN"
        Me.NumericUpDown_SQL9_49H_OPEN.Value = New Decimal(New Integer() {13, 0, 0, 0})
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_SHUT, "NumericUpDown_SQL1_NOISE_SHUT")
        Me.NumericUpDown_SQL1_NOISE_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT.Name = "NumericUpDown_SQL1_NOISE_SHUT"
        Me.NumericUpDown_SQL1_NOISE_SHUT.Value = New Decimal(New Integer() {63, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_NOISE_OPEN, "NumericUpDown_SQL1_NOISE_OPEN")
        Me.NumericUpDown_SQL1_NOISE_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN.Name = "NumericUpDown_SQL1_NOISE_OPEN"
        Me.NumericUpDown_SQL1_NOISE_OPEN.Value = New Decimal(New Integer() {62, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_SHUT, "NumericUpDown_SQL1_49H_SHUT")
        Me.NumericUpDown_SQL1_49H_SHUT.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT.Name = "NumericUpDown_SQL1_49H_SHUT"
        Me.NumericUpDown_SQL1_49H_SHUT.Value = New Decimal(New Integer() {6, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDown_SQL1_49H_OPEN, "NumericUpDown_SQL1_49H_OPEN")
        Me.NumericUpDown_SQL1_49H_OPEN.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN.Name = "NumericUpDown_SQL1_49H_OPEN"
        Me.NumericUpDown_SQL1_49H_OPEN.Value = New Decimal(New Integer() {7, 0, 0, 0})
        resources.ApplyResources(Me.Label调试静噪等级, "Label调试静噪等级")
        Me.Label调试静噪等级.Name = "Label调试静噪等级"
        resources.ApplyResources(Me.Label调试静噪等级1级, "Label调试静噪等级1级")
        Me.Label调试静噪等级1级.Name = "Label调试静噪等级1级"
        resources.ApplyResources(Me.Label调试静噪等级9级, "Label调试静噪等级9级")
        Me.Label调试静噪等级9级.Name = "Label调试静噪等级9级"
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox启用读SQL数据, "CheckBox启用读SQL数据")
        Me.CheckBox启用读SQL数据.Name = "CheckBox启用读SQL数据"
        Me.CheckBox启用读SQL数据.UseVisualStyleBackColor = True
        Me.GroupBox功率调试.Controls.Add(Me.TextBox9)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox10)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox11)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox12)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox13)
        Me.GroupBox功率调试.Controls.Add(Me.Label28)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox6)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox7)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox8)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox5)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox1)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox2)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox3)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox4)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率)
        Me.GroupBox功率调试.Controls.Add(Me.Label高功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label功率调整频率)
        resources.ApplyResources(Me.GroupBox功率调试, "GroupBox功率调试")
        Me.GroupBox功率调试.Name = "GroupBox功率调试"
        Me.GroupBox功率调试.TabStop = False
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.Name = "TextBox9"
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        resources.ApplyResources(Me.TextBox高频率低功率, "TextBox高频率低功率")
        Me.TextBox高频率低功率.Name = "TextBox高频率低功率"
        resources.ApplyResources(Me.TextBox高频率中功率, "TextBox高频率中功率")
        Me.TextBox高频率中功率.Name = "TextBox高频率中功率"
        resources.ApplyResources(Me.TextBox高频率高功率, "TextBox高频率高功率")
        Me.TextBox高频率高功率.Name = "TextBox高频率高功率"
        resources.ApplyResources(Me.TextBox高频率, "TextBox高频率")
        Me.TextBox高频率.Name = "TextBox高频率"
        resources.ApplyResources(Me.TextBox中频率低功率, "TextBox中频率低功率")
        Me.TextBox中频率低功率.Name = "TextBox中频率低功率"
        resources.ApplyResources(Me.TextBox中频率中功率, "TextBox中频率中功率")
        Me.TextBox中频率中功率.Name = "TextBox中频率中功率"
        resources.ApplyResources(Me.TextBox中频率高功率, "TextBox中频率高功率")
        Me.TextBox中频率高功率.Name = "TextBox中频率高功率"
        resources.ApplyResources(Me.TextBox中频率, "TextBox中频率")
        Me.TextBox中频率.Name = "TextBox中频率"
        resources.ApplyResources(Me.TextBox低频率低功率, "TextBox低频率低功率")
        Me.TextBox低频率低功率.Name = "TextBox低频率低功率"
        resources.ApplyResources(Me.Label低功率, "Label低功率")
        Me.Label低功率.Name = "Label低功率"
        resources.ApplyResources(Me.TextBox低频率中功率, "TextBox低频率中功率")
        Me.TextBox低频率中功率.Name = "TextBox低频率中功率"
        resources.ApplyResources(Me.Label中功率, "Label中功率")
        Me.Label中功率.Name = "Label中功率"
        resources.ApplyResources(Me.TextBox低频率高功率, "TextBox低频率高功率")
        Me.TextBox低频率高功率.Name = "TextBox低频率高功率"
        resources.ApplyResources(Me.TextBox低频率, "TextBox低频率")
        Me.TextBox低频率.Name = "TextBox低频率"
        resources.ApplyResources(Me.Label高功率, "Label高功率")
        Me.Label高功率.Name = "Label高功率"
        resources.ApplyResources(Me.Label功率调整频率, "Label功率调整频率")
        Me.Label功率调整频率.Name = "Label功率调整频率"
        resources.ApplyResources(Me.CheckBox启用调试模式, "CheckBox启用调试模式")
        Me.CheckBox启用调试模式.Name = "CheckBox启用调试模式"
        Me.CheckBox启用调试模式.UseVisualStyleBackColor = True
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4550MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label47)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4095MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label48)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄1750幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label49)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DTMF幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label50)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DCS频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label51)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄CTC频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label52)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label53)
        resources.ApplyResources(Me.GroupBox调试窄带, "GroupBox调试窄带")
        Me.GroupBox调试窄带.Name = "GroupBox调试窄带"
        Me.GroupBox调试窄带.TabStop = False
        resources.ApplyResources(Me.TextBox窄4550MHZ频偏, "TextBox窄4550MHZ频偏")
        Me.TextBox窄4550MHZ频偏.Name = "TextBox窄4550MHZ频偏"
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        resources.ApplyResources(Me.TextBox窄4095MHZ频偏, "TextBox窄4095MHZ频偏")
        Me.TextBox窄4095MHZ频偏.Name = "TextBox窄4095MHZ频偏"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.TextBox窄1750幅度, "TextBox窄1750幅度")
        Me.TextBox窄1750幅度.Name = "TextBox窄1750幅度"
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        resources.ApplyResources(Me.TextBox窄DTMF幅度, "TextBox窄DTMF幅度")
        Me.TextBox窄DTMF幅度.Name = "TextBox窄DTMF幅度"
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        resources.ApplyResources(Me.TextBox窄DCS频偏, "TextBox窄DCS频偏")
        Me.TextBox窄DCS频偏.Name = "TextBox窄DCS频偏"
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        resources.ApplyResources(Me.TextBox窄CTC频偏, "TextBox窄CTC频偏")
        Me.TextBox窄CTC频偏.Name = "TextBox窄CTC频偏"
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        resources.ApplyResources(Me.TextBox窄频偏, "TextBox窄频偏")
        Me.TextBox窄频偏.Name = "TextBox窄频偏"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Name = "Label53"
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.TextBox发射最高电压)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.TextBox晶体偏差)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.TextBox发射2级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射1级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射低压)
        Me.GroupBox6.Controls.Add(Me.TextBox待机2级)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.TextBox待机1级)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.TextBox待机低压)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级9级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级1级)
        Me.GroupBox6.Controls.Add(Me.Label63)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        resources.ApplyResources(Me.TextBox发射最高电压, "TextBox发射最高电压")
        Me.TextBox发射最高电压.Name = "TextBox发射最高电压"
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        resources.ApplyResources(Me.TextBox晶体偏差, "TextBox晶体偏差")
        Me.TextBox晶体偏差.Name = "TextBox晶体偏差"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.TextBox发射2级, "TextBox发射2级")
        Me.TextBox发射2级.Name = "TextBox发射2级"
        resources.ApplyResources(Me.TextBox发射1级, "TextBox发射1级")
        Me.TextBox发射1级.Name = "TextBox发射1级"
        resources.ApplyResources(Me.TextBox发射低压, "TextBox发射低压")
        Me.TextBox发射低压.Name = "TextBox发射低压"
        resources.ApplyResources(Me.TextBox待机2级, "TextBox待机2级")
        Me.TextBox待机2级.Name = "TextBox待机2级"
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Name = "Label60"
        resources.ApplyResources(Me.TextBox待机1级, "TextBox待机1级")
        Me.TextBox待机1级.Name = "TextBox待机1级"
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        resources.ApplyResources(Me.TextBox待机低压, "TextBox待机低压")
        Me.TextBox待机低压.Name = "TextBox待机低压"
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        resources.ApplyResources(Me.TextBox调试VOX等级9级, "TextBox调试VOX等级9级")
        Me.TextBox调试VOX等级9级.Name = "TextBox调试VOX等级9级"
        resources.ApplyResources(Me.TextBox调试VOX等级1级, "TextBox调试VOX等级1级")
        Me.TextBox调试VOX等级1级.Name = "TextBox调试VOX等级1级"
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4550MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label31)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4095MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label32)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽1750幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label33)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DTMF幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label34)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DCS频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label35)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽CTC频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label54)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label55)
        resources.ApplyResources(Me.GroupBox调试宽带, "GroupBox调试宽带")
        Me.GroupBox调试宽带.Name = "GroupBox调试宽带"
        Me.GroupBox调试宽带.TabStop = False
        resources.ApplyResources(Me.TextBox宽4550MHZ频偏, "TextBox宽4550MHZ频偏")
        Me.TextBox宽4550MHZ频偏.Name = "TextBox宽4550MHZ频偏"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        resources.ApplyResources(Me.TextBox宽4095MHZ频偏, "TextBox宽4095MHZ频偏")
        Me.TextBox宽4095MHZ频偏.Name = "TextBox宽4095MHZ频偏"
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.TextBox宽1750幅度, "TextBox宽1750幅度")
        Me.TextBox宽1750幅度.Name = "TextBox宽1750幅度"
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        resources.ApplyResources(Me.TextBox宽DTMF幅度, "TextBox宽DTMF幅度")
        Me.TextBox宽DTMF幅度.Name = "TextBox宽DTMF幅度"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.TextBox宽DCS频偏, "TextBox宽DCS频偏")
        Me.TextBox宽DCS频偏.Name = "TextBox宽DCS频偏"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.TextBox宽CTC频偏, "TextBox宽CTC频偏")
        Me.TextBox宽CTC频偏.Name = "TextBox宽CTC频偏"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.TextBox宽频偏, "TextBox宽频偏")
        Me.TextBox宽频偏.Name = "TextBox宽频偏"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Button参数写频, "Button参数写频")
        Me.Button参数写频.Name = "Button参数写频"
        Me.Button参数写频.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button参数读频, "Button参数读频")
        Me.Button参数读频.Name = "Button参数读频"
        Me.Button参数读频.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.Label密码.Name = "Label密码"
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TextBox密码, "TextBox密码")
        Me.TextBox密码.Name = "TextBox密码"
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.GroupBox5.Controls.Add(Me.NumericUpDownwnmodu_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownmodu_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label64)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnnoise2_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnoise2_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label66)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_l_n)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_h_n)
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownwnmodu_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownmodu_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnnoise2_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownnoise2_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownrssi3_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_l_w)
        Me.GroupBox5.Controls.Add(Me.NumericUpDownpkdet_th_h_w)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_pkdet_n)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_fm_modu_n)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_pkdet_w)
        Me.GroupBox5.Controls.Add(Me.CheckBoxsq_fm_modu_w)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        resources.ApplyResources(Me.NumericUpDownwnmodu_th_l_n, "NumericUpDownwnmodu_th_l_n")
        Me.NumericUpDownwnmodu_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_n.Name = "NumericUpDownwnmodu_th_l_n"
        Me.NumericUpDownwnmodu_th_l_n.Value = New Decimal(New Integer() {37, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownmodu_th_h_n, "NumericUpDownmodu_th_h_n")
        Me.NumericUpDownmodu_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_n.Name = "NumericUpDownmodu_th_h_n"
        Me.NumericUpDownmodu_th_h_n.Value = New Decimal(New Integer() {40, 0, 0, 0})
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.NumericUpDownnnoise2_th_l_n, "NumericUpDownnnoise2_th_l_n")
        Me.NumericUpDownnnoise2_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_n.Name = "NumericUpDownnnoise2_th_l_n"
        Me.NumericUpDownnnoise2_th_l_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownnoise2_th_h_n, "NumericUpDownnoise2_th_h_n")
        Me.NumericUpDownnoise2_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_n.Name = "NumericUpDownnoise2_th_h_n"
        Me.NumericUpDownnoise2_th_h_n.Value = New Decimal(New Integer() {55, 0, 0, 0})
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        resources.ApplyResources(Me.NumericUpDownrssi3_th_l_n, "NumericUpDownrssi3_th_l_n")
        Me.NumericUpDownrssi3_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_n.Name = "NumericUpDownrssi3_th_l_n"
        Me.NumericUpDownrssi3_th_l_n.Value = New Decimal(New Integer() {80, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownrssi3_th_h_n, "NumericUpDownrssi3_th_h_n")
        Me.NumericUpDownrssi3_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_n.Name = "NumericUpDownrssi3_th_h_n"
        Me.NumericUpDownrssi3_th_h_n.Value = New Decimal(New Integer() {81, 0, 0, 0})
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        resources.ApplyResources(Me.NumericUpDownpkdet_th_l_n, "NumericUpDownpkdet_th_l_n")
        Me.NumericUpDownpkdet_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_l_n.Name = "NumericUpDownpkdet_th_l_n"
        Me.NumericUpDownpkdet_th_l_n.Value = New Decimal(New Integer() {7, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownpkdet_th_h_n, "NumericUpDownpkdet_th_h_n")
        Me.NumericUpDownpkdet_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_n.Name = "NumericUpDownpkdet_th_h_n"
        Me.NumericUpDownpkdet_th_h_n.Value = New Decimal(New Integer() {8, 0, 0, 0})
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        resources.ApplyResources(Me.NumericUpDownwnmodu_th_l_w, "NumericUpDownwnmodu_th_l_w")
        Me.NumericUpDownwnmodu_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_w.Name = "NumericUpDownwnmodu_th_l_w"
        Me.NumericUpDownwnmodu_th_l_w.Value = New Decimal(New Integer() {103, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownmodu_th_h_w, "NumericUpDownmodu_th_h_w")
        Me.NumericUpDownmodu_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_w.Name = "NumericUpDownmodu_th_h_w"
        Me.NumericUpDownmodu_th_h_w.Value = New Decimal(New Integer() {110, 0, 0, 0})
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.NumericUpDownnnoise2_th_l_w, "NumericUpDownnnoise2_th_l_w")
        Me.NumericUpDownnnoise2_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_w.Name = "NumericUpDownnnoise2_th_l_w"
        Me.NumericUpDownnnoise2_th_l_w.Value = New Decimal(New Integer() {30, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownnoise2_th_h_w, "NumericUpDownnoise2_th_h_w")
        Me.NumericUpDownnoise2_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_w.Name = "NumericUpDownnoise2_th_h_w"
        Me.NumericUpDownnoise2_th_h_w.Value = New Decimal(New Integer() {32, 0, 0, 0})
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        resources.ApplyResources(Me.NumericUpDownrssi3_th_l_w, "NumericUpDownrssi3_th_l_w")
        Me.NumericUpDownrssi3_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_w.Name = "NumericUpDownrssi3_th_l_w"
        Me.NumericUpDownrssi3_th_l_w.Value = New Decimal(New Integer() {82, 0, 0, 0})
        resources.ApplyResources(Me.NumericUpDownrssi3_th_h_w, "NumericUpDownrssi3_th_h_w")
        Me.NumericUpDownrssi3_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_w.Name = "NumericUpDownrssi3_th_h_w"
        Me.NumericUpDownrssi3_th_h_w.Value = New Decimal(New Integer() {83, 0, 0, 0})
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.NumericUpDownpkdet_th_l_w, "NumericUpDownpkdet_th_l_w")
        Me.NumericUpDownpkdet_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_l_w.Name = "NumericUpDownpkdet_th_l_w"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDownpkdet_th_l_w.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'NumericUpDownpkdet_th_h_w
        '
        resources.ApplyResources(Me.NumericUpDownpkdet_th_h_w, "NumericUpDownpkdet_th_h_w")
        Me.NumericUpDownpkdet_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_w.Name = "NumericUpDownpkdet_th_h_w"
        Me.NumericUpDownpkdet_th_h_w.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'CheckBoxsq_pkdet_n
        '
        resources.ApplyResources(Me.CheckBoxsq_pkdet_n, "CheckBoxsq_pkdet_n")
        Me.CheckBoxsq_pkdet_n.Name = "CheckBoxsq_pkdet_n"
        Me.CheckBoxsq_pkdet_n.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_fm_modu_n
        '
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_n, "CheckBoxsq_fm_modu_n")
        Me.CheckBoxsq_fm_modu_n.Name = "CheckBoxsq_fm_modu_n"
        Me.CheckBoxsq_fm_modu_n.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_pkdet_w
        '
        resources.ApplyResources(Me.CheckBoxsq_pkdet_w, "CheckBoxsq_pkdet_w")
        Me.CheckBoxsq_pkdet_w.Name = "CheckBoxsq_pkdet_w"
        Me.CheckBoxsq_pkdet_w.UseVisualStyleBackColor = True
        '
        'CheckBoxsq_fm_modu_w
        '
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_w, "CheckBoxsq_fm_modu_w")
        Me.CheckBoxsq_fm_modu_w.Name = "CheckBoxsq_fm_modu_w"
        Me.CheckBoxsq_fm_modu_w.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.ButtonDebugMode)
        Me.TabPage6.Controls.Add(Me.TextBoxDebugParrword)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox写频快捷键Alt)
        Me.GroupBox9.Controls.Add(Me.CheckBox整机快捷键)
        Me.GroupBox9.Controls.Add(Me.ButtonAll_Write)
        Me.GroupBox9.Controls.Add(Me.Button退出调试)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownHP_LF)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownMP_LF)
        Me.GroupBox9.Controls.Add(Me.Label81)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_HF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_MF)
        Me.GroupBox9.Controls.Add(Me.NumericUpDownLP_LF)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.Button启动调试)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'CheckBox写频快捷键Alt
        '
        resources.ApplyResources(Me.CheckBox写频快捷键Alt, "CheckBox写频快捷键Alt")
        Me.CheckBox写频快捷键Alt.Name = "CheckBox写频快捷键Alt"
        Me.CheckBox写频快捷键Alt.UseVisualStyleBackColor = True
        '
        'CheckBox整机快捷键
        '
        resources.ApplyResources(Me.CheckBox整机快捷键, "CheckBox整机快捷键")
        Me.CheckBox整机快捷键.Name = "CheckBox整机快捷键"
        Me.CheckBox整机快捷键.UseVisualStyleBackColor = True
        '
        'ButtonAll_Write
        '
        resources.ApplyResources(Me.ButtonAll_Write, "ButtonAll_Write")
        Me.ButtonAll_Write.Name = "ButtonAll_Write"
        Me.ButtonAll_Write.UseVisualStyleBackColor = True
        '
        'Button退出调试
        '
        resources.ApplyResources(Me.Button退出调试, "Button退出调试")
        Me.Button退出调试.Name = "Button退出调试"
        Me.Button退出调试.UseVisualStyleBackColor = True
        '
        'NumericUpDownHP_HF
        '
        resources.ApplyResources(Me.NumericUpDownHP_HF, "NumericUpDownHP_HF")
        Me.NumericUpDownHP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_HF.Name = "NumericUpDownHP_HF"
        Me.NumericUpDownHP_HF.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumericUpDownHP_MF
        '
        resources.ApplyResources(Me.NumericUpDownHP_MF, "NumericUpDownHP_MF")
        Me.NumericUpDownHP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_MF.Name = "NumericUpDownHP_MF"
        Me.NumericUpDownHP_MF.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumericUpDownHP_LF
        '
        resources.ApplyResources(Me.NumericUpDownHP_LF, "NumericUpDownHP_LF")
        Me.NumericUpDownHP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHP_LF.Name = "NumericUpDownHP_LF"
        Me.NumericUpDownHP_LF.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Name = "Label85"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Name = "Label86"
        '
        'NumericUpDownMP_HF
        '
        resources.ApplyResources(Me.NumericUpDownMP_HF, "NumericUpDownMP_HF")
        Me.NumericUpDownMP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_HF.Name = "NumericUpDownMP_HF"
        Me.NumericUpDownMP_HF.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'NumericUpDownMP_MF
        '
        resources.ApplyResources(Me.NumericUpDownMP_MF, "NumericUpDownMP_MF")
        Me.NumericUpDownMP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_MF.Name = "NumericUpDownMP_MF"
        Me.NumericUpDownMP_MF.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'NumericUpDownMP_LF
        '
        resources.ApplyResources(Me.NumericUpDownMP_LF, "NumericUpDownMP_LF")
        Me.NumericUpDownMP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownMP_LF.Name = "NumericUpDownMP_LF"
        Me.NumericUpDownMP_LF.Value = New Decimal(New Integer() {140, 0, 0, 0})
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Name = "Label82"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Name = "Label83"
        '
        'NumericUpDownLP_HF
        '
        resources.ApplyResources(Me.NumericUpDownLP_HF, "NumericUpDownLP_HF")
        Me.NumericUpDownLP_HF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_HF.Name = "NumericUpDownLP_HF"
        Me.NumericUpDownLP_HF.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumericUpDownLP_MF
        '
        resources.ApplyResources(Me.NumericUpDownLP_MF, "NumericUpDownLP_MF")
        Me.NumericUpDownLP_MF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_MF.Name = "NumericUpDownLP_MF"
        Me.NumericUpDownLP_MF.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumericUpDownLP_LF
        '
        resources.ApplyResources(Me.NumericUpDownLP_LF, "NumericUpDownLP_LF")
        Me.NumericUpDownLP_LF.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownLP_LF.Name = "NumericUpDownLP_LF"
        Me.NumericUpDownLP_LF.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Name = "Label80"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'Button启动调试
        '
        resources.ApplyResources(Me.Button启动调试, "Button启动调试")
        Me.Button启动调试.Name = "Button启动调试"
        Me.Button启动调试.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'ButtonDebugMode
        '
        resources.ApplyResources(Me.ButtonDebugMode, "ButtonDebugMode")
        Me.ButtonDebugMode.Name = "ButtonDebugMode"
        Me.ButtonDebugMode.UseVisualStyleBackColor = True
        '
        'TextBoxDebugParrword
        '
        resources.ApplyResources(Me.TextBoxDebugParrword, "TextBoxDebugParrword")
        Me.TextBoxDebugParrword.Name = "TextBoxDebugParrword"
        '
        'GroupBox参数
        '
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqH)
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqM)
        Me.GroupBox参数.Controls.Add(Me.TextBoxFreqL)
        Me.GroupBox参数.Controls.Add(Me.TextBox参考晶体)
        Me.GroupBox参数.Controls.Add(Me.TextBox中频)
        Me.GroupBox参数.Controls.Add(Me.Label11)
        Me.GroupBox参数.Controls.Add(Me.Label10)
        Me.GroupBox参数.Controls.Add(Me.TextBox390电调电压)
        Me.GroupBox参数.Controls.Add(Me.TextBox370电调电压)
        Me.GroupBox参数.Controls.Add(Me.TextBox350电调电压)
        Me.GroupBox参数.Controls.Add(Me.Label9)
        Me.GroupBox参数.Controls.Add(Me.Label8)
        Me.GroupBox参数.Controls.Add(Me.Label7)
        Me.GroupBox参数.Controls.Add(Me.Label双音码静音时间)
        Me.GroupBox参数.Controls.Add(Me.ComboBox双音码静音时间)
        Me.GroupBox参数.Controls.Add(Me.Label首位码延时时间)
        Me.GroupBox参数.Controls.Add(Me.ComboBox首位码延时时间)
        Me.GroupBox参数.Controls.Add(Me.Label双音码延时时间)
        Me.GroupBox参数.Controls.Add(Me.ComboBox双音码延时时间)
        Me.GroupBox参数.Controls.Add(Me.LabelPTTID)
        Me.GroupBox参数.Controls.Add(Me.CheckBox侧音)
        Me.GroupBox参数.Controls.Add(Me.ComboBoxPTTID)
        Me.GroupBox参数.Controls.Add(Me.LabelPTTID码)
        Me.GroupBox参数.Controls.Add(Me.TextBoxPTTID码)
        Me.GroupBox参数.Controls.Add(Me.Label18)
        Me.GroupBox参数.Controls.Add(Me.ComboBox预载波时间)
        Me.GroupBox参数.Controls.Add(Me.Label19)
        Me.GroupBox参数.Controls.Add(Me.ComboBox特殊码延时)
        Me.GroupBox参数.Controls.Add(Me.Label20)
        Me.GroupBox参数.Controls.Add(Me.ComboBox自动复位时间)
        Me.GroupBox参数.Controls.Add(Me.Label21)
        Me.GroupBox参数.Controls.Add(Me.ComboBox组码)
        Me.GroupBox参数.Controls.Add(Me.Label22)
        Me.GroupBox参数.Controls.Add(Me.ComboBoxDTMF工作状态)
        Me.GroupBox参数.Controls.Add(Me.Label23)
        Me.GroupBox参数.Controls.Add(Me.TextBox遥晕)
        Me.GroupBox参数.Controls.Add(Me.Label24)
        Me.GroupBox参数.Controls.Add(Me.TextBox遥毙)
        Me.GroupBox参数.Controls.Add(Me.Label25)
        Me.GroupBox参数.Controls.Add(Me.TextBox激活)
        Me.GroupBox参数.Controls.Add(Me.CheckBox发送ANI)
        resources.ApplyResources(Me.GroupBox参数, "GroupBox参数")
        Me.GroupBox参数.Name = "GroupBox参数"
        Me.GroupBox参数.TabStop = False
        '
        'TextBoxFreqH
        '
        resources.ApplyResources(Me.TextBoxFreqH, "TextBoxFreqH")
        Me.TextBoxFreqH.Name = "TextBoxFreqH"
        '
        'TextBoxFreqM
        '
        resources.ApplyResources(Me.TextBoxFreqM, "TextBoxFreqM")
        Me.TextBoxFreqM.Name = "TextBoxFreqM"
        '
        'TextBoxFreqL
        '
        resources.ApplyResources(Me.TextBoxFreqL, "TextBoxFreqL")
        Me.TextBoxFreqL.Name = "TextBoxFreqL"
        '
        'TextBox参考晶体
        '
        resources.ApplyResources(Me.TextBox参考晶体, "TextBox参考晶体")
        Me.TextBox参考晶体.Name = "TextBox参考晶体"
        '
        'TextBox中频
        '
        resources.ApplyResources(Me.TextBox中频, "TextBox中频")
        Me.TextBox中频.Name = "TextBox中频"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox390电调电压
        '
        resources.ApplyResources(Me.TextBox390电调电压, "TextBox390电调电压")
        Me.TextBox390电调电压.Name = "TextBox390电调电压"
        '
        'TextBox370电调电压
        '
        resources.ApplyResources(Me.TextBox370电调电压, "TextBox370电调电压")
        Me.TextBox370电调电压.Name = "TextBox370电调电压"
        '
        'TextBox350电调电压
        '
        resources.ApplyResources(Me.TextBox350电调电压, "TextBox350电调电压")
        Me.TextBox350电调电压.Name = "TextBox350电调电压"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label双音码静音时间
        '
        resources.ApplyResources(Me.Label双音码静音时间, "Label双音码静音时间")
        Me.Label双音码静音时间.Name = "Label双音码静音时间"
        '
        'ComboBox双音码静音时间
        '
        Me.ComboBox双音码静音时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双音码静音时间.FormattingEnabled = True
        Me.ComboBox双音码静音时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码静音时间.Items"), resources.GetString("ComboBox双音码静音时间.Items1")})
        resources.ApplyResources(Me.ComboBox双音码静音时间, "ComboBox双音码静音时间")
        Me.ComboBox双音码静音时间.Name = "ComboBox双音码静音时间"
        '
        'Label首位码延时时间
        '
        resources.ApplyResources(Me.Label首位码延时时间, "Label首位码延时时间")
        Me.Label首位码延时时间.Name = "Label首位码延时时间"
        '
        'ComboBox首位码延时时间
        '
        Me.ComboBox首位码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox首位码延时时间.FormattingEnabled = True
        Me.ComboBox首位码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox首位码延时时间.Items"), resources.GetString("ComboBox首位码延时时间.Items1")})
        resources.ApplyResources(Me.ComboBox首位码延时时间, "ComboBox首位码延时时间")
        Me.ComboBox首位码延时时间.Name = "ComboBox首位码延时时间"
        '
        'Label双音码延时时间
        '
        resources.ApplyResources(Me.Label双音码延时时间, "Label双音码延时时间")
        Me.Label双音码延时时间.Name = "Label双音码延时时间"
        '
        'ComboBox双音码延时时间
        '
        Me.ComboBox双音码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双音码延时时间.FormattingEnabled = True
        Me.ComboBox双音码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码延时时间.Items"), resources.GetString("ComboBox双音码延时时间.Items1")})
        resources.ApplyResources(Me.ComboBox双音码延时时间, "ComboBox双音码延时时间")
        Me.ComboBox双音码延时时间.Name = "ComboBox双音码延时时间"
        '
        'LabelPTTID
        '
        resources.ApplyResources(Me.LabelPTTID, "LabelPTTID")
        Me.LabelPTTID.Name = "LabelPTTID"
        '
        'CheckBox侧音
        '
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        '
        'ComboBoxPTTID
        '
        Me.ComboBoxPTTID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID.FormattingEnabled = True
        Me.ComboBoxPTTID.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID.Items"), resources.GetString("ComboBoxPTTID.Items1")})
        resources.ApplyResources(Me.ComboBoxPTTID, "ComboBoxPTTID")
        Me.ComboBoxPTTID.Name = "ComboBoxPTTID"
        '
        'LabelPTTID码
        '
        resources.ApplyResources(Me.LabelPTTID码, "LabelPTTID码")
        Me.LabelPTTID码.Name = "LabelPTTID码"
        '
        'TextBoxPTTID码
        '
        resources.ApplyResources(Me.TextBoxPTTID码, "TextBoxPTTID码")
        Me.TextBoxPTTID码.Name = "TextBoxPTTID码"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'ComboBox预载波时间
        '
        Me.ComboBox预载波时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox预载波时间.FormattingEnabled = True
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1")})
        resources.ApplyResources(Me.ComboBox预载波时间, "ComboBox预载波时间")
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ComboBox特殊码延时
        '
        Me.ComboBox特殊码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox特殊码延时.FormattingEnabled = True
        Me.ComboBox特殊码延时.Items.AddRange(New Object() {resources.GetString("ComboBox特殊码延时.Items"), resources.GetString("ComboBox特殊码延时.Items1")})
        resources.ApplyResources(Me.ComboBox特殊码延时, "ComboBox特殊码延时")
        Me.ComboBox特殊码延时.Name = "ComboBox特殊码延时"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBox自动复位时间
        '
        Me.ComboBox自动复位时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动复位时间.FormattingEnabled = True
        Me.ComboBox自动复位时间.Items.AddRange(New Object() {resources.GetString("ComboBox自动复位时间.Items"), resources.GetString("ComboBox自动复位时间.Items1")})
        resources.ApplyResources(Me.ComboBox自动复位时间, "ComboBox自动复位时间")
        Me.ComboBox自动复位时间.Name = "ComboBox自动复位时间"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox组码
        '
        Me.ComboBox组码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox组码.FormattingEnabled = True
        Me.ComboBox组码.Items.AddRange(New Object() {resources.GetString("ComboBox组码.Items"), resources.GetString("ComboBox组码.Items1")})
        resources.ApplyResources(Me.ComboBox组码, "ComboBox组码")
        Me.ComboBox组码.Name = "ComboBox组码"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBoxDTMF工作状态
        '
        Me.ComboBoxDTMF工作状态.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF工作状态.FormattingEnabled = True
        Me.ComboBoxDTMF工作状态.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF工作状态.Items"), resources.GetString("ComboBoxDTMF工作状态.Items1")})
        resources.ApplyResources(Me.ComboBoxDTMF工作状态, "ComboBoxDTMF工作状态")
        Me.ComboBoxDTMF工作状态.Name = "ComboBoxDTMF工作状态"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TextBox遥晕
        '
        resources.ApplyResources(Me.TextBox遥晕, "TextBox遥晕")
        Me.TextBox遥晕.Name = "TextBox遥晕"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'TextBox遥毙
        '
        resources.ApplyResources(Me.TextBox遥毙, "TextBox遥毙")
        Me.TextBox遥毙.Name = "TextBox遥毙"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TextBox激活
        '
        resources.ApplyResources(Me.TextBox激活, "TextBox激活")
        Me.TextBox激活.Name = "TextBox激活"
        '
        'CheckBox发送ANI
        '
        resources.ApplyResources(Me.CheckBox发送ANI, "CheckBox发送ANI")
        Me.CheckBox发送ANI.Name = "CheckBox发送ANI"
        Me.CheckBox发送ANI.UseVisualStyleBackColor = True
        '
        'ColumnDTMF码1
        '
        resources.ApplyResources(Me.ColumnDTMF码1, "ColumnDTMF码1")
        Me.ColumnDTMF码1.Name = "ColumnDTMF码1"
        Me.ColumnDTMF码1.MaxInputLength = 16
        Me.ColumnDTMF码1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column别名1
        '
        resources.ApplyResources(Me.Column别名1, "Column别名1")
        Me.Column别名1.Name = "Column别名1"
        Me.Column别名1.MaxInputLength = 8
        Me.Column别名1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column接收频率
        '
        resources.ApplyResources(Me.Column接收频率, "Column接收频率")
        Me.Column接收频率.Name = "Column接收频率"
        Me.Column接收频率.MaxInputLength = 9
        Me.Column接收频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column发射频率
        '
        resources.ApplyResources(Me.Column发射频率, "Column发射频率")
        Me.Column发射频率.Name = "Column发射频率"
        Me.Column发射频率.MaxInputLength = 9
        Me.Column发射频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column亚音频解码
        '
        Me.Column亚音频解码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column亚音频解码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音频解码, "Column亚音频解码")
        Me.Column亚音频解码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "162.2", "167.9", "173.8", "179.9", "186.2", "192.8", "203.5", "210.7", "218.1", "225.7", "233.6", "241.8", "250.3", "D023N", "D025N", "D026N", "D031N", "D032N", "D043N", "D047N", "D051N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D125N", "D131N", "D132N", "D134N", "D143N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D223N", "D226N", "D243N", "D244N", "D245N", "D251N", "D261N", "D263N", "D265N", "D271N", "D306N", "D311N", "D315N", "D331N", "D343N", "D346N", "D351N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I", "D025I", "D026I", "D031I", "D032I", "D043I", "D047I", "D051I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D125I", "D131I", "D132I", "D134I", "D143I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D223I", "D226I", "D243I", "D244I", "D245I", "D251I", "D261I", "D263I", "D265I", "D271I", "D306I", "D311I", "D315I", "D331I", "D343I", "D346I", "D351I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音频解码.Name = "Column亚音频解码"
        Me.Column亚音频解码.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column亚音频编码
        '
        Me.Column亚音频编码.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column亚音频编码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音频编码, "Column亚音频编码")
    End Sub

End Class
