''' <summary>
''' Checks image files: values set on many controls and grids survive SaveImageFile, the reset of 新建
''' and OpenImageFile, which is expected to return Nothing on success and a message otherwise; a
''' file of the wrong length is refused without changing the form; frequency text is range-checked;
''' and PutText cuts text only between characters.
''' </summary>
Public Class ImageTests

    ''' <summary>
    ''' Looks the cell up by the column's Index, so the tests do not depend on column order.
    ''' </summary>
    Private Shared Function Cell(ByVal f As JALRADOR.Form1, ByVal row As Integer, ByVal column As DataGridViewColumn) As Object
        Return f.DataGridView1.Rows(row).Cells(column.Index).Value
    End Function

    <Fact>
    Public Sub ChangesSurviveSaveNewAndOpen()
        Dim path As String = IO.Path.GetTempFileName()
        Using f As New JALRADOR.Form1()
            f.Show()
            f.ComboBox静噪等级.SelectedIndex = 5
            f.CheckBox按键音.Checked = False
            f.TextBox对讲机名称.Text = "对讲机A"
            'Typed into the combo's edit box (Mono keeps it in textbox_ctrl): the list's selection stays behind.
            Dim typed As TextBox = CType(GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.ComboBoxIntervalTimer), TextBox)
            ' The form's list selection is left unchanged here, so the index 78 expected after
            ' opening shows the image took the typed text.
            typed.Text = f.ComboBoxIntervalTimer.Items(78).ToString()
            f.DataGridView1.Rows(2).Cells(f.Column接收频率.Index).Value = "435.12500"
            f.DataGridView1.Rows(2).Cells(f.Column发射频率.Index).Value = "440.00000"
            f.DataGridView1.Rows(2).Cells(f.Column信令.Index).Value = "D754I"
            f.DataGridView1.Rows(2).Cells(f.Column信道名称.Index).Value = "频道三"
            f.DataGridView2.Rows(4).Cells(0).Value = "队长"
            f.DataGridView2.Rows(4).Cells(1).Value = "12A*#"
            f.TabControl嵌入信息.SelectedTab = f.TabPage1
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(5).Cells(f.Column接收频率.Index)
            f.DataGridView1.BeginEdit(True)
            ' The edit is still open when saving; the test expects it to be committed and padded,
            ' 462.55 coming back as 462.55000.
            f.DataGridView1.EditingControl.Text = "462.55"
            f.SaveImageFile(path)

            f.新建NToolStripMenuItem.PerformClick()
            Assert.Equal(0, f.ComboBox静噪等级.SelectedIndex)
            Assert.True(f.CheckBox按键音.Checked)
            Assert.Null(Cell(f, 2, f.Column接收频率))

            Assert.Null(f.OpenImageFile(path))
            Assert.Equal(5, f.ComboBox静噪等级.SelectedIndex)
            Assert.False(f.CheckBox按键音.Checked)
            Assert.Equal("对讲机A", f.TextBox对讲机名称.Text)
            Assert.Equal(78, f.ComboBoxIntervalTimer.SelectedIndex)
            Assert.Equal("435.12500", Cell(f, 2, f.Column接收频率))
            Assert.Equal("440.00000", Cell(f, 2, f.Column发射频率))
            Assert.Equal("D754I", Cell(f, 2, f.Column信令))
            Assert.Equal("频道三", Cell(f, 2, f.Column信道名称))
            ' Row 3 was never filled, so an empty channel is expected to come back empty rather
            ' than with a default frequency.
            Assert.Null(Cell(f, 3, f.Column接收频率))
            Assert.Equal("462.55000", Cell(f, 5, f.Column接收频率))
            Assert.Equal("队长", f.DataGridView2.Rows(4).Cells(0).Value)
            Assert.Equal("12A*#", f.DataGridView2.Rows(4).Cells(1).Value)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub FileOfAnotherLengthIsRefused()
        Dim path As String = IO.Path.GetTempFileName()
        Using f As New JALRADOR.Form1()
            f.Show()
            ' New Byte(n - 2) has n - 1 elements, one byte short of ImageLength; the index 3 set
            ' after writing it must survive the refusal.
            IO.File.WriteAllBytes(path, New Byte(f.ImageLength() - 2) {})
            f.ComboBox静噪等级.SelectedIndex = 3
            Assert.NotNull(f.OpenImageFile(path))
            Assert.Equal(3, f.ComboBox静噪等级.SelectedIndex)
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub FrequencyOutOfRangeOrNotANumberIsRefused()
        Using f As New JALRADOR.Form1()
            f.Show()
            Assert.Null(f.FrequencyError("400.00000"))
            ' Both ends of 400 to 470 MHz are accepted, and a value without decimals counts as a
            ' frequency.
            Assert.Null(f.FrequencyError("470"))
            Assert.Contains("超出范围", f.FrequencyError("470.00001"))
            Assert.Contains("超出范围", f.FrequencyError("399.99999"))
            Assert.Contains("不是频率", f.FrequencyError("43x.125"))
        End Using
    End Sub

    <Fact>
    Public Sub LongTextIsCutAtACharacterBoundary()
        Dim buffer(7) As Byte
        JALRADOR.Form1.PutText(buffer, 0, 7, "一二三四")
        Assert.Equal("一二三", JALRADOR.Form1.GetText(buffer, 0, 7))
        ' The field is bytes 0 to 6; the fourth character does not fit after the first three, so
        ' it is dropped whole and byte 6 is expected to be set to &HFF rather than hold part of a
        ' character.
        Assert.Equal(&HFF, buffer(6))
    End Sub

End Class
