' The plan page (TabPage32) and the condition-extraction page (TabPage33), driven through Form1's handlers.
Public Class PlanPageTests
    Inherits Form1Test

    <Fact>
    Public Sub A_plan_whose_number_comes_up_in_the_next_draw_settles_as_a_hit()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage32
            填奖号(f, "456", "789")
            f.TextBox146.Text = "123,780"                  ' records this period's plan (前三码)
            填奖号(f, "123")                                ' the next draw
            f.Button452.PerformClick()                     ' 上期计划兑奖
            Assert.Contains("003    123     中" & vbCrLf, f.TextBox141.Text)
            f.TextBox146.Text = "111 222"                  ' the next plan shows the count
            Assert.Contains("上期计划已出期数[1]期" & vbCrLf, f.TextBox141.Text)
            Assert.Contains("上期计划兑奖回报率[100.00%]", f.TextBox141.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_plan_that_misses_for_its_whole_length_closes_with_the_miss_mark()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage32
            f.NumericUpDown297.Value = 1
            填奖号(f, "456")
            f.TextBox146.Text = "123"
            填奖号(f, "124")
            f.Button452.PerformClick()
            Assert.Contains("002    124     挂" & vbCrLf, f.TextBox141.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, "1 15", 3)>
    <InlineData(False, "0", 3)>
    <InlineData(True, "1 15", 5)>
    Public Sub The_condition_check_keeps_the_conditions_that_pass_or_fail_on_every_draw(全对 As Boolean, 留下 As String, 期数 As Integer)
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage33
            填奖号(f, "123", "145", "167")
            For Each c In {"1", "2", "0", "15"}
                f.dgv条件提取.Rows.Add(f.dgv条件提取.RowCount + 1, c)
            Next
            f.ComboBox74.Text = "直选复式"
            f.ComboBox75.Text = "123"                      ' at least one digit of the condition in the draw
            f.NumericUpDown301.Value = 期数                ' more than the 3 draws checks every draw
            f.NumericUpDown302.Value = 期数
            f.RadioButton146.Checked = Not 全对
            f.Button446.PerformClick()                     ' 条件检测
            Dim kept = From r As DataGridViewRow In f.dgv提取结果.Rows Select CStr(r.Cells(1).Value)
            Assert.Equal(留下, Join(kept.ToArray, " "))
            Assert.Equal("结果(" & kept.Count & ")", f.GroupBox139.Text)
            f.Button464.PerformClick()                     ' copies the conditions not kept, one a line
            Assert.Equal(Join({"1", "2", "0", "15"}.Except(kept).ToArray, vbCrLf), My.Computer.Clipboard.GetText)
            f.CheckBox151.Checked = True
            f.Button42.PerformClick()                      ' pastes them as the new conditions
            Assert.Equal(4 - kept.Count, f.dgv条件提取.RowCount)
            Assert.Equal("条-选(" & (4 - kept.Count) & ")", f.GroupBox138.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Stored_numbers_come_back_into_the_plan_when_ticked()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage32
            f.TextBox146.Text = "456 123"
            f.QQ_Button1.PerformClick()                    ' 存入备选
            f.TextBox146.Text = "789"
            f.QQ_Button1.PerformClick()
            f.QQ_dgv1.Item(0, 0).Value = True
            f.QQ_Button4.PerformClick()                    ' 取回计划
            Assert.Equal("123 456", f.TextBox146.Text)
            Assert.Equal("当前号码[2]个：", f.GroupBox136.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Numbers_sent_from_the_intersection_tool_become_this_periods_plan()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage3
            填奖号(f, "456")
            f.TextBox29.Text = "123 456"
            f.Button457.PerformClick()
            Assert.Same(f.TabPage32, f.TabControl2.SelectedTab)
            Assert.Contains("计划前三码2    1期", f.TextBox141.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Extracted_conditions_go_on_to_the_intersection_tool_and_the_history_filter()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage33
            f.dgv提取结果.Rows.Add(1, "123 456")
            f.Button455.PerformClick()
            Assert.Equal("123 456", f.dgv交集工具.Item(4, f.dgv交集工具.RowCount - 1).Value)
            f.TabControl2.SelectedTab = f.TabPage33
            f.Button567.PerformClick()
            Assert.Equal("123 456", f.dgv历史过滤.Item(1, f.dgv历史过滤.RowCount - 1).Value)
        End Using
    End Sub

    ' 特征规则: the random-pool search fills TabControl19 (its test sets the paid edition in its own call).
    Private Shared Sub 大底守恒(f As Form1)
        f.Show()
        f.TabControl2.SelectedTab = f.TabPage1
        f.TabControl1.SelectedTab = f.TabPage14
        填奖号(f, "123", "456", "789")
        f.NumericUpDown243.Value = 3                       ' 期数
        f.NumericUpDown244.Value = 0                       ' 命中率 0 % 至 100 %
        f.NumericUpDown246.Value = 2                       ' 号码集
        f.NumericUpDown277.Value = 1                       ' 一组数: 2 pools, one group tab
        f.NumericUpDown278.Value = 20                      ' 大底注数
        f.免费版 = False
        f.Button270.PerformClick()
        f.免费版 = True
    End Sub

    <Fact>
    Public Sub The_same_similar_different_ranking_writes_the_ranks_and_their_cuts()
        Using f As New Form1
            大底守恒(f)
            f.ComboBox53.Text = "两码合"
            f.NumericUpDown242.Value = 2                   ' 杀码名次 1 至 2
            f.Button397.PerformClick()
            Dim dgv As DataGridView = f.TabControl19.TabPages(0).Controls(0)
            Dim pool = dgv("前3后4", 0).Value.ToString.Split(" "c)
            Dim rank = 排序单码(pool.Select(Function(t) 条件计算.返回两码合(t, True)).ToArray, False)
            Assert.Equal(rank, dgv("直选", 0).Value)
            Assert.Equal(rank.Substring(0, 2), dgv("前3", 0).Value)
            Assert.Equal(1, CType(f.TabControl19.TabPages(1).Controls(0), DataGridView).RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub Ticked_pools_are_counted_and_sent_on()
        Using f As New Form1
            大底守恒(f)
            f.Button400.PerformClick()                     ' 次数分类
            Dim total = Aggregate r As DataGridViewRow In f.dgv次数分类.Rows Into Sum(CInt(r.Cells(2).Value))
            Assert.Equal(1000, total)
            f.ComboBox102.Text = "粘贴到历史过滤"
            f.Button459.PerformClick()
            Assert.Equal(2, f.dgv历史过滤.RowCount)
            Assert.Equal(CType(f.TabControl19.TabPages(0).Controls(0), DataGridView)("前3后4", 1).Value, f.dgv历史过滤.Item(1, 1).Value)
        End Using
    End Sub
End Class
