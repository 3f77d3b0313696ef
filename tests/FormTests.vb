<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub FormOpensWithItsTabsAndComboItems()
        Using f As New JALRADOR.Form1()
            f.Show()
            Dim names = f.TabControl嵌入信息.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
            ' Captions are compared in order, so adding, renaming or moving a tab means changing
            ' this list.
            Assert.Equal(New String() {"信息", "信道", "功能设置", "侧键", "配置", "其他", "扫描", "DTMF", "调试", "静噪调试", "功率调试"}, names)
            Assert.Equal(120, f.ComboBox单独工作时间表.Items.Count)
            Assert.Equal(79, f.ComboBoxIntervalTimer.Items.Count)
            ' Only equal lengths are required here, not a fixed count.
            Assert.Equal(f.Column亚音频编码.Items.Count, f.Column亚音频解码.Items.Count)
            Assert.True(f.TabPage8.Controls.Contains(f.GroupBox2))
        End Using
    End Sub

End Class
