' The set tools of TabControl2: 交集工具 (TabPage3), the two-list tool (TabPage2), the result
' page's 粘贴杀 and the PK10 converter (TabPage5).
Public Class SetToolTests
    Inherits Form1Test

    <Fact>
    Public Sub Two_pasted_and_marked_sets_give_their_intersection()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage3
            For Each 大底 In {"123 456 789", "789,456 000"}
                Clipboard.SetText(大底)
                f.Button76.PerformClick()
            Next
            f.Button78.PerformClick()
            f.Button465.PerformClick()
            Assert.Equal("456 789", f.TextBox29.Text)
            Assert.Equal("2", f.TextBox123.Text)
            f.TextBox41.Text = "456"
            Assert.Equal({2, 0, 0, 1}, Enumerable.Range(6, 4).Select(Function(c) CInt(f.dgv交集工具.Rows(1).Cells(c).Value)))
        End Using
    End Sub

    <Fact>
    Public Sub Two_list_tool_takes_list_2_from_list_1()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage2
            f.TextBox42.Text = "123 456 789"
            f.TextBox44.Text = "456 000"
            f.ComboBox2.Text = 取交集1
            f.Button99.PerformClick()
            Assert.Equal({"123", "789"}, 返回数字数组(True, f.TextBox45.Text))
            Assert.Equal(行数 & 2, f.TextBox121.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Paste_kill_removes_the_pasted_numbers_from_the_result_and_reruns_by_group()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage5
            f.TextBox50.Text = "123 456 789 321"
            f.TextBox30.Text = "123"
            f.Button155.PerformClick()
            Assert.Equal("321 456 789", f.TextBox31.Text)
            f.CheckBox43.Checked = True
            Assert.Equal("456 789", f.TextBox31.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PK10_converter_writes_each_digit_as_a_car_number()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage5
            f.TabControl20.SelectedTab = f.TabPage42
            f.TextBox176.Text = "305"
            f.Button590.PerformClick()
            Assert.Equal("03 10 05", f.TextBox177.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Result_page_group_conversion_shows_the_complement_and_sorts_by_class()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage11
            f.CheckBox67.Checked = True
            f.TextBox50.Text = "321 123 112 555"
            f.Button113.PerformClick()
            Assert.Equal("555, 112, 123", f.TextBox50.Text)
            Assert.Equal("未选号码:217", f.GroupBox3.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Result_page_resorts_the_plan_of_current_and_remaining_numbers()
        Using f As New Form1
            f.免费版 = False
            f.TextBox50.Text = "123 456"
            f.TextBox51.Text = "789"
            f.CheckBox58.Checked = True
            Assert.Contains("初始号码[2个]--------百位：14", f.TextBox46.Text)
            Assert.Contains("剩余号码[1个]", f.TextBox46.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Dropped_txt_file_becomes_a_row_that_the_intersections_can_split()
        Dim 目录 As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(目录)
        Dim 文件 As String = IO.Path.Combine(目录, "交集测试.txt")
        IO.File.WriteAllText(文件, "123,456" & vbCrLf & "789")
        Using f As New Form1
            Dim 数据 As New DataObject(DataFormats.FileDrop, New String() {文件})
            调用(f, "dgv交集工具_DragDrop", f.dgv交集工具, New DragEventArgs(数据, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
            Assert.Equal(1, f.dgv交集工具.RowCount)
            Assert.Equal("123 456 789", f.dgv交集工具.Rows(0).Cells(4).Value)
        End Using
        IO.Directory.Delete(目录, True)
    End Sub

    <Fact>
    Public Sub Clicking_a_header_of_the_mark_grids_does_not_throw()
        Using f As New Form1
            调用(f, "dgv交集工具_CellClick", f.dgv交集工具, New DataGridViewCellEventArgs(0, -1))
            调用(f, "dgv冷热排序_CellClick", f.dgv冷热排序, New DataGridViewCellEventArgs(-1, 0))
        End Using
    End Sub
End Class
