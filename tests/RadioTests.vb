''' <summary>
''' Tests reading and writing through the radio that StandInRadio starts; form a writes and form b
''' reads over the same port, so only data that passed through the radio can match. The Read and
''' Write methods are expected to return Nothing on success and a message otherwise.
''' </summary>
Public Class RadioTests

    <Fact>
    Public Sub WriteThenReadBringsEverythingBack()
        Using radio As New StandInRadio(True), a As JALRADOR.Form1 = radio.NewForm(), b As JALRADOR.Form1 = radio.NewForm()
            a.ComboBox超时禁发.SelectedIndex = 7
            a.CheckBox蓝牙.Checked = True
            a.DataGridView1.Rows(0).Cells(a.Column接收频率.Index).Value = "462.55000"
            a.DataGridView1.Rows(0).Cells(a.Column扫描添加.Index).Value = "添加"
            a.DataGridView2.Rows(15).Cells(1).Value = "0123456789ABCD*#"
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            ' th-TH uses the Buddhist calendar, whose years run 543 ahead, so a culture-dependent
            ' date would break the yyyyMMdd programming date checked below.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("th-TH")
            Try
                Assert.Null(a.WriteRadio())
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try

            Assert.Null(b.ReadRadio())
            Assert.Equal(7, b.ComboBox超时禁发.SelectedIndex)
            Assert.True(b.CheckBox蓝牙.Checked)
            ' Only the receive frequency was set on form a, so the channel is expected back with
            ' the same transmit frequency.
            Assert.Equal("462.55000", b.DataGridView1.Rows(0).Cells(b.Column发射频率.Index).Value)
            Assert.Equal("添加", b.DataGridView1.Rows(0).Cells(b.Column扫描添加.Index).Value)
            Assert.Equal("0123456789ABCD*#", b.DataGridView2.Rows(15).Cells(1).Value)
            Assert.Equal(Date.Today.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture), b.TextBox最后编程日期.Text)
            ' SN-TEST is the serial number StandInRadio passes to the radio on its command line.
            Assert.Equal("SN-TEST", b.TextBox14.Text)
            Assert.Equal("SN-TEST", b.ToolStripStatusLabel序列号.Text)
            Assert.False(b.SerialPort1.IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub TheMostChannelsFitBelowTheCalibration()
        Try
            Using f As New JALRADOR.Form1()
                f.Show()
                ' Saving the maximum channel count makes the channel data as long as it can be;
                ' the test expects the last channel and the calibration both to survive, so the
                ' two areas must not overlap.
                f.NumericUpDown_信道总数.Value = f.NumericUpDown_信道总数.Maximum
                f.SaveConfig(JALRADOR.Form1.ConfigPath())
            End Using
            Using radio As New StandInRadio(True), a As JALRADOR.Form1 = radio.NewForm(), b As JALRADOR.Form1 = radio.NewForm()
                ' Debug mode is needed first, since the radio refuses calibration access outside
                ' it.
                Assert.Null(a.EnterDebug(""))
                a.NumericUpDownHP_HF.Value = 123
                Assert.Null(a.WriteCalibration())
                a.DataGridView1.Rows(a.DataGridView1.Rows.Count - 1).Cells(a.Column接收频率.Index).Value = "462.55000"
                Assert.Null(a.WriteRadio())
                Assert.Null(b.ReadRadio())
                Assert.Equal("462.55000", b.DataGridView1.Rows(b.DataGridView1.Rows.Count - 1).Cells(b.Column接收频率.Index).Value)
                Assert.Null(b.ReadCalibration())
                Assert.Equal(123D, b.NumericUpDownHP_HF.Value)
            End Using
        Finally
            IO.File.Delete(JALRADOR.Form1.ConfigPath())
        End Try
    End Sub

    <Fact>
    Public Sub WritePasswordGuardsTheRadio()
        Using radio As New StandInRadio(True), a As JALRADOR.Form1 = radio.NewForm(), b As JALRADOR.Form1 = radio.NewForm()
            a.TextBox写频新密码.Text = "1234"
            Assert.True(a.ChangePassword())
            a.ComboBox静噪等级.SelectedIndex = 2
            Assert.Null(a.WriteRadio())

            b.ComboBox静噪等级.SelectedIndex = 8
            b.TextBox写频密码.Text = "0000"
            ' The radio now holds password 1234, so 0000 is expected to be refused with a message
            ' containing 密码.
            Assert.Contains("密码", b.WriteRadio())
            b.TextBox_万能密码.Text = "9999"
            b.TextBox写频密码.Text = "9999"
            ' With 9999 in both 万能密码 and 写频密码, reading and writing are expected to succeed despite
            ' the 1234 set by form a.
            Assert.Null(b.ReadRadio())
            Assert.Equal(2, b.ComboBox静噪等级.SelectedIndex)
            b.ComboBox静噪等级.SelectedIndex = 8
            Assert.Null(b.WriteRadio())
            Assert.Null(a.ReadRadio())
            Assert.Equal(8, a.ComboBox静噪等级.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub SilentOrMissingPortEndsWithAMessage()
        Using radio As New StandInRadio(False), f As JALRADOR.Form1 = radio.NewForm()
            ' With nobody on the radio's end of the pair, the handshake goes unanswered and the
            ' port must be closed again.
            Assert.Contains("握手", f.ReadRadio())
            Assert.False(f.SerialPort1.IsOpen)
            f.COMToolStripMenuItem.Items.Add("/tmp/jalrador-no-such-port")
            f.COMToolStripMenuItem.SelectedItem = "/tmp/jalrador-no-such-port"
            Assert.Contains("无法打开端口", f.WriteRadio())
        End Using
    End Sub

End Class
