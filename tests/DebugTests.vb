''' <summary>
''' Checks the debug password and calibration transfer through the radio that StandInRadio starts,
''' using form a to write and form b to read, so only values that passed through the radio can
''' match. After LeaveDebug the radio refuses, outside debug mode, any access reaching past
''' &amp;H9000, so ReadCalibration must report 参数读频; Button2 on TabPage4 is expected to restore
''' default calibration values.
''' </summary>
Public Class DebugTests

    <Fact>
    Public Sub CalibrationRoundTripsOnlyInDebugMode()
        Using radio As New StandInRadio(True), a As JALRADOR.Form1 = radio.NewForm(), b As JALRADOR.Form1 = radio.NewForm()
            Assert.False(a.GroupBox7.Enabled)
            Assert.Contains("调试密码错误", a.EnterDebug("bad"))
            Assert.False(a.GroupBox9.Enabled)
            Assert.Null(a.EnterDebug(""))
            Assert.True(a.GroupBox5.Enabled)
            Assert.Null(a.StartDebug())

            a.NumericUpDownHP_HF.Value = 123
            a.NumericUpDownwnmodu_th_l_n.Value = 11
            a.TextBox宽频偏.Text = "55"
            a.CheckBox启用调试模式.Checked = True
            Assert.Null(a.WriteCalibration())
            Assert.Null(b.ReadCalibration())
            Assert.Equal(123D, b.NumericUpDownHP_HF.Value)
            Assert.Equal(11D, b.NumericUpDownwnmodu_th_l_n.Value)
            Assert.Equal("55", b.TextBox宽频偏.Text)
            Assert.True(b.CheckBox启用调试模式.Checked)

            Assert.Null(a.LeaveDebug())
            Assert.False(a.GroupBox7.Enabled)
            Assert.Contains("参数读频", b.ReadCalibration())

            b.TabControl嵌入信息.SelectedTab = b.TabPage4
            Assert.Null(b.EnterDebug(""))
            b.Button2.PerformClick()
            Assert.Equal(200D, b.NumericUpDownHP_HF.Value)
            Assert.Equal("", b.TextBox宽频偏.Text)
        End Using
    End Sub

End Class
