''' <summary>
''' Walks every tab page and its group boxes looking for controls cut off by their parent,
''' overlapping a sibling or lacking a caption, and for grid columns without a header, gathering all
''' problems so that one run reports them together.
''' </summary>
Public Class LayoutTests

    'Every visible control of a tab lies inside its parent, apart from its siblings, and has its caption.
    <Fact>
    Public Sub EveryTabIsLaidOutAndCaptioned()
        Using f As New JALRADOR.Form1()
            f.Show()
            Dim problems As New List(Of String)
            For Each page As TabPage In f.TabControl嵌入信息.TabPages
                ' Selecting the page first matters: a control on a hidden tab reports Visible as
                ' False and would be skipped.
                f.TabControl嵌入信息.SelectedTab = page
                Check(page, problems)
            Next
            For Each column As DataGridViewColumn In f.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Concat(f.DataGridView2.Columns.Cast(Of DataGridViewColumn)())
                If column.HeaderText = "" Then problems.Add(column.Name & " has no header")
            Next
            Assert.Empty(problems)
            Assert.True(f.Width <= 1280 AndAlso f.Height <= 1024, "the window is larger than 1280x1024")
            Assert.True(f.TabControl嵌入信息.Bottom <= f.StatusStrip1.Top)
        End Using
    End Sub

    Private Shared Sub Check(ByVal parent As Control, ByVal problems As List(Of String))
        Dim shown As Control() = parent.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToArray()
        For i As Integer = 0 To shown.Length - 1
            Dim c As Control = shown(i)
            ' Bounds are in the parent's client coordinates, so containment in ClientRectangle
            ' means nothing sticks out.
            If Not parent.ClientRectangle.Contains(c.Bounds) Then problems.Add(c.Name & " is cut off by " & parent.Name)
            For j As Integer = i + 1 To shown.Length - 1
                If c.Bounds.IntersectsWith(shown(j).Bounds) Then problems.Add(c.Name & " overlaps " & shown(j).Name)
            Next
            If (TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is GroupBox) AndAlso c.Text.Trim() = "" Then
                problems.Add(c.Name & " has no caption")
            End If
            ' Only group boxes are descended into; controls inside other containers are not
            ' checked.
            If TypeOf c Is GroupBox Then Check(c, problems)
        Next
    End Sub

End Class
