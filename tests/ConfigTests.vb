''' <summary>
''' Checks that what SaveConfig writes to the file at ConfigPath governs each Form1 created
''' afterwards, and that the side-key list editor changes the combo lists in place. The file is
''' deleted in Finally so that later forms, here and in other tests, start without it.
''' </summary>
Public Class ConfigTests

    <Fact>
    Public Sub SavedConfigurationIsInForceInTheNextForm()
        Dim image As String = IO.Path.GetTempFileName()
        Try
            Using f As New JALRADOR.Form1()
                f.Show()
                f.NumericUpDown_信道总数.Value = 8
                ' The limits count in tens of hertz: 43000000 is shown below as 430.00000 MHz.
                f.NumericUpDown_最小频率.Value = 43000000
                f.NumericUpDown_最大频率.Value = 44000000
                f.CheckBox_省电模式.Checked = False
                Assert.False(f.ComboBox_省电模式.Enabled)
                f.ComboBox_侧键配置选择.SelectedIndex = 0
                f.DataGridView3.CurrentCell = f.DataGridView3.Rows(1).Cells(0)
                f.EditKeyList(f.Button_移除)
                f.SaveConfig(JALRADOR.Form1.ConfigPath())
            End Using

            Using g As New JALRADOR.Form1()
                g.Show()
                Assert.Equal(8, g.DataGridView1.Rows.Count)
                Assert.Equal("430.00000-440.00000MHz", g.ToolStripStatusLabel频率范围.Text)
                ' 445 MHz lies above the saved 440 MHz limit, so an error text is expected.
                Assert.NotNull(g.FrequencyError("445.00000"))
                g.TabControl嵌入信息.SelectedTab = g.TabPage2
                Assert.False(g.ComboBox_省电模式.Enabled)
                Assert.True(g.ComboBox_省电模式.Visible)
                g.CheckBox_设置选项隐藏.Checked = True
                Assert.False(g.ComboBox_省电模式.Visible)
                Assert.Equal(17, g.ComboBox侧键1短按.Items.Count)
                Assert.DoesNotContain("监听", g.ComboBox侧键1短按.Items.Cast(Of String)())
                g.ComboBox侧键1短按.SelectedItem = "手电筒"
                g.SaveImageFile(image)
                g.新建NToolStripMenuItem.PerformClick()
                Assert.Null(g.OpenImageFile(image))
                Assert.Equal("手电筒", g.ComboBox侧键1短按.SelectedItem)
            End Using
        Finally
            IO.File.Delete(JALRADOR.Form1.ConfigPath())
        End Try

        Using h As New JALRADOR.Form1()
            h.Show()
            h.NumericUpDown_信道总数.Value = 8
            ' Without the file, 8 no longer gives 8 rows, showing the form is back on its own
            ' settings; the image saved with 8 channels is then expected to be refused.
            Assert.Equal(16, h.DataGridView1.Rows.Count)
            Assert.NotNull(h.OpenImageFile(image))
        End Using
        IO.File.Delete(image)
    End Sub

    <Fact>
    Public Sub SideKeyListIsEditedInPlace()
        Using f As New JALRADOR.Form1()
            f.Show()
            f.ComboBox_侧键配置选择.SelectedIndex = 3
            Dim before As Integer = f.ComboBox侧键2长按.Items.Count
            f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(0)
            f.EditKeyList(f.Button_移除)
            f.DataGridView4.CurrentCell = f.DataGridView4.Rows(0).Cells(0)
            ' Two presses of 增加 are expected to add one entry only, appended last as 关闭, so the
            ' count is back where it was before the removal.
            f.EditKeyList(f.Button_增加)
            f.EditKeyList(f.Button_增加)
            Assert.Equal(before, f.ComboBox侧键2长按.Items.Count)
            Assert.Equal("关闭", f.ComboBox侧键2长按.Items(before - 1))
            f.EditKeyList(f.Button_向上移动)
            Assert.Equal("关闭", f.ComboBox侧键2长按.Items(before - 2))
            Assert.Equal("关闭", f.DataGridView3.Rows(before - 2).Cells(0).Value)
            f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(0)
            f.EditKeyList(f.Button_向上移动)
            ' Moving the top row up is expected to leave it in place, so the one move down swaps
            ' the first two entries.
            f.EditKeyList(f.Button_向下移动)
            Assert.Equal("瞬间监听", f.ComboBox侧键2长按.Items(0))
            Assert.Equal("监听", f.ComboBox侧键2长按.Items(1))
        End Using
    End Sub

End Class
