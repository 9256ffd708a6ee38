' The pages 分组容错 (TabPage34), 历史过滤 (TabPage38), 冷热转换 (TabPage39) and 冷热夹心 (TabPage40),
' driven through Form1's handlers on a short draw history typed into dgv奖号.
Public Class HistoryPageTests
    Inherits Form1Test

    ' Buttons click only when the form is shown and their page is selected.
    Private Shared Function 开页(页 As Func(Of Form1, TabPage)) As Form1
        Dim f As New Form1
        f.Show()
        f.TabControl2.SelectedTab = 页(f)
        Return f
    End Function

    <Fact>
    Public Sub 分组容错_intersects_two_groups_as_by_hand()
        Using f = 开页(Function(x) x.TabPage34)
            f.dgv分组容错.Rows.Add(1, "123 456 789")
            f.dgv分组容错.Rows.Add(2, "123 456 000")
            f.ComboBox79.Text = "中大底"
            f.NumericUpDown351.Value = 2
            f.Button557.PerformClick()
            Assert.Equal("123 456", f.TextBox142.Text)
            ' No group may miss a number: the consecutive-error intersection is the same.
            f.Button558.PerformClick()
            Assert.Equal("123,456", f.TextBox142.Text)
            ' Testing one number against both groups: 789 is only in the first.
            f.TextBox172.Text = "789"
            Assert.Equal(System.Drawing.Color.Red, f.dgv分组容错.Rows(1).DefaultCellStyle.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub 分组容错_result_sent_to_交集工具_splits_back_into_its_numbers()
        Using f = 开页(Function(x) x.TabPage34)
            f.TextBox142.Text = "123 456"
            f.Button469.PerformClick()
            Assert.Equal({"123", "456"}, f.dgv交集工具.Rows(0).Cells(4).Value.ToString.Split(" "c))
        End Using
    End Sub

    <Fact>
    Public Sub 历史过滤_formula_mode_counts_the_result()
        Using f = 开页(Function(x) x.TabPage38)
            填奖号(f, "123", "456")
            f.RadioButton151.Checked = True
            f.ComboBox101.Text = "中大底"
            f.NumericUpDown312.Value = 2
            f.NumericUpDown358.Value = 2
            f.dgv历史过滤.Rows.Add(1, "123 456")
            f.dgv历史过滤.Rows.Add(2, "123 789")
            f.Button571.PerformClick()
            ' Draw 123 is in both rows, 456 misses one: the range 0-1 keeps the union.
            Assert.Equal("123-456-789", f.TextBox174.Text)
            Assert.Equal("结果数：3", f.GroupBox157.Text)
        End Using
    End Sub

    <Fact>
    Public Sub 历史过滤_169_mode_keeps_the_0D_range_of_each_row()
        Using f = 开页(Function(x) x.TabPage38)
            填奖号(f, "123")
            f.RadioButton169.Checked = True
            f.CheckBox230.Checked = True
            f.dgv历史过滤.Rows.Add(1, "123")
            f.dgv历史过滤.Rows.Add(2, "456")
            f.Button571.PerformClick()
            ' Sharing a position with 123 and none with 456: 9^3 - 8^3 numbers.
            Assert.Equal("结果数：217", f.GroupBox157.Text)
            ' With no mode picked and rows grouped by two, each row still gets its own column.
            f.RadioButton169.Checked = False
            f.NumericUpDown358.Value = 2
            f.CheckBox229.Checked = True
            f.Button571.PerformClick()
            Assert.Equal("结果数：217", f.GroupBox157.Text)
            Assert.Equal(3, f.dgv历史统计.ColumnCount)
        End Using
    End Sub

    <Fact>
    Public Sub 冷热转换_ranking_fills_its_columns()
        Using f = 开页(Function(x) x.TabPage39)
            填奖号(f, "123", "145", "167", "189", "234")
            f.dgv冷热排序.Rows.Add("胆码数", "胆码|有坐标", 3, "9", "1", 1)
            f.dgv冷热排序.CurrentCell = f.dgv冷热排序.Rows(0).Cells(0)
            f.Button575.PerformClick()
            ' Hottest digit of the 3 draws before each test draw is 1: 189 hits, 234 misses.
            With f.dgv冷热排序.Rows(0)
                Assert.Equal("1", .Cells("冷热参数码").Value)
                Assert.Equal("50.00%", .Cells("百分比").Value)
                Assert.Equal(1, .Cells("最多不中6").Value)
                Assert.Equal(1, .Cells("总中6").Value)
            End With
            Assert.Equal(3, f.dgv冷热历史.RowCount)
            Assert.Equal("√", f.dgv冷热历史.Rows(0).Cells("X").Value)
        End Using
    End Sub

    <Fact>
    Public Sub 冷热夹心_trend_counts_hits_of_two_imported_sets()
        Using f = 开页(Function(x) x.TabPage40)
            填奖号(f, "123", "555", "145", "123", "777", "888", "145", "145", "000", "123")
            f.dgv大底走势导入.Rows.Add(1, "A", "123 145", 2)
            f.dgv大底走势导入.Rows.Add(2, "B", "999", 1)
            f.Button582.PerformClick()
            With f.dgv大底走势导入
                Assert.Equal("A", .Rows(0).Cells("大底").Value)
                Assert.Equal(60.0, .Rows(0).Cells("已中次数").Value)
                Assert.Equal(2, .Rows(0).Cells("最长连中").Value)
                Assert.Equal(10, .Rows(1).Cells("连不中").Value)
            End With
            ' Trend column of A: hit runs counted, misses shown as X.
            Assert.Equal(2, f.dgv大底走势.Rows(3).Cells("A").Value)
            Assert.Equal("X", f.dgv大底走势.Rows(4).Cells("A").Value)
        End Using
    End Sub

    <Fact>
    Public Sub 冷热夹心_imported_file_is_read_back_as_its_numbers()
        Using f = 开页(Function(x) x.TabPage40)
            Dim 文件 As String = IO.Path.GetTempFileName()
            IO.File.WriteAllText(文件, "123,145")
            f.OpenFileDialog4.FileName = 文件
            GetType(Form1).GetMethod("OpenFileDialog4_FileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.OpenFileDialog4, New ComponentModel.CancelEventArgs})
            IO.File.Delete(文件)
            Assert.Equal({"123", "145"}, f.dgv大底走势导入.Rows(0).Cells("data").Value.ToString.Split())
        End Using
    End Sub
End Class
