' The full filter (过滤) as the user runs it: conditions set on the condition tabs, then Button22
' (run the filter) or a number typed into TextBox94 (the one-number check).
Public Class FilterTests
    Inherits Form1Test

    Private Shared Function 新窗口() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' 跨度 0 on 综合过滤1, 和值 3 or 6 on 定位, and a 胆码 group "1" hit once on 多组胆码容错.
    Private Shared Sub 设条件(f As Form1)
        f.TextBox5.Text = "0"
        f.TextBox3.Text = "3,6"
        f.CheckBox75.Checked = True
        f.dgv多组不定位匹配1.Rows.Add("1", "1", True)
    End Sub

    <Fact>
    Public Sub Run_button_keeps_the_numbers_that_meet_every_condition_and_logs_each_one()
        Using f = 新窗口()
            设条件(f)
            f.Button22.PerformClick()
            Assert.Same(f.TabPage11, f.TabControl2.SelectedTab)
            Assert.Equal("111", f.TextBox50.Text)
            Assert.Equal(999, f.TextBox51.Text.Split(" "c).Length)
            Assert.Equal("过滤结果1", f.GroupBox4.Text)
            Assert.Equal("过滤结果999", f.GroupBox3.Text)
            Assert.Equal({"跨度", "和值", "多组胆码"}, f.dgv过滤记录.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value.ToString))
        End Using
    End Sub

    <Fact>
    Public Sub Typing_a_number_shows_the_conditions_it_fails_and_clears_the_old_records()
        Using f = 新窗口()
            设条件(f)
            f.Button22.PerformClick()
            f.TextBox94.Text = "123"
            Dim 行 = f.dgv过滤记录.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
            Assert.Equal({"不符", "符合", "符合"}, 行.Select(Function(r) r.Cells(4).Value.ToString))
            Assert.Equal({Drawing.Color.Red, Drawing.Color.Empty, Drawing.Color.Empty}, 行.Select(Function(r) r.DefaultCellStyle.BackColor))
            Assert.Equal("111", f.TextBox50.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_disabled_condition_changes_nothing()
        Using f = 新窗口()
            f.TextBox5.Text = "0"
            f.CheckBox15.Checked = False
            f.Button22.PerformClick()
            Assert.Equal("过滤结果1000", f.GroupBox4.Text)
            Assert.Equal(0, f.dgv过滤记录.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub

    ' Two 胆码 groups "1" and "2" over the ten 豹子: 111 and 222 miss one group, the other eight
    ' miss both, so the 容错 range decides which are kept.
    <Theory>
    <InlineData(0, 0, "")>
    <InlineData(1, 1, "111 222")>
    <InlineData(1, 2, "000 111 222 333 444 555 666 777 888 999")>
    Public Sub A_group_grid_keeps_the_numbers_whose_missed_groups_lie_in_the_range(min As Integer, max As Integer, 结果 As String)
        Using f = 新窗口()
            f.TextBox5.Text = "0"
            f.CheckBox75.Checked = True
            f.dgv多组不定位匹配1.Rows.Add("1", "1", True)
            f.dgv多组不定位匹配1.Rows.Add("2", "1", True)
            f.NumericUpDown29.Value = min
            f.NumericUpDown28.Value = max
            f.Button22.PerformClick()
            Assert.Equal(结果, f.TextBox50.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Showing_the_group_types_sorts_the_result_instead_of_emptying_it()
        Using f = 新窗口()
            f.TextBox5.Text = "1"
            f.TextBox3.Text = "1"
            f.CheckBox67.Checked = True
            f.Button22.PerformClick()
            Assert.Equal(", 001|010|100, ", f.TextBox50.Text)
        End Using
    End Sub
End Class
