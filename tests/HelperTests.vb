' Module helpers: the rules the jobs rest on, related cases grouped.
Public Class HelperTests
    Inherits Form1Test

    ' The two-list tool (Button99) as the program joins it: ComboBox2's operation picks the 求交集 range or a difference.
    <Theory>
    <InlineData(去交集1, "002 003")>
    <InlineData(去交集2, "001 002 003 004")>
    <InlineData(去交集3, "001 004")>
    <InlineData(取交集1, "001")>
    <InlineData(取交集2, "004")>
    Public Sub Two_list_tool_operations(操作 As String, 结果 As String)
        Using f As New Form1
            f.TextBox42.Text = "003,001 002"
            f.TextBox44.Text = "002 004 003"
            f.NumericUpDown12.Value = 10
            f.ComboBox2.Text = 操作
            调用(f, "Button99_Click", Nothing, EventArgs.Empty)
            Assert.Equal(结果, f.TextBox45.Text.Trim)
            Assert.Equal(行数 & 结果.Split(" "c).Length, f.TextBox121.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Number_sets_cover_000_to_999()
        生成直选全集() : 生成组选全集()
        Assert.Equal(1000, 直选全集.Count)
        Assert.Equal({720, 270}, {组六直选全集.Count, 组三直选全集.Count})
        Assert.Equal({120, 90, 220}, {组六组选全集.Count, 组三组选全集.Count, 组选全集.Count})
        Assert.Equal("000", 直选全集(0))
        Assert.Equal(10, 产生随机大底(10).Distinct.Count)
        Assert.Equal("0123456789", 大底单码排序({"0", "1"}))
    End Sub

    <Fact>
    Public Sub Counts_0123D_by_positions_agreeing()
        Assert.Equal(_0123D理论上限, 统计0123D(混淆("0123456789", 3), "123"))
        Assert.Equal(_0123D理论上限, 统计0123D(混淆("0123456789", 3), "000"))
        Assert.Equal({1, 1, 1, 0}, 统计0123D({"456", "156", "126"}, "123"))
    End Sub

    ' A run that wraps past 9 is three in a row; 0, 2, 4 has no two digits next to each other.
    <Fact>
    Public Sub Shape_counts_wrapping_runs_as_three_in_a_row()
        Assert.Equal({"三顺", "三顺", "杂六"}, {条件计算.返回形态1("890"), 条件计算.返回形态1("901"), 条件计算.返回形态1("024")})
    End Sub

    <Fact>
    Public Sub Group_forms_and_complements()
        生成直选全集() : 生成组选全集()
        Assert.Equal({"112", "123"}, 转组({"321", "123", "112", "211"}).ToArray)
        Dim 直补() As String = 求直选补集({"000", "999"})
        Assert.Equal(998, 直补.Length)
        Assert.Equal("001", 直补(0))
        Dim 组补() As String = 求组选补集({"321", "112"})
        Assert.Equal(218, 组补.Length)
        Assert.DoesNotContain("123", 组补)
        Assert.Equal(220, 求组选补集({}).Length)
    End Sub

    ' 求交集 keeps a number when the count of sets lacking it is in range; 求连续错误交集 uses the longest run of sets in a row lacking it.
    <Theory>
    <InlineData(0, 0, "2", "2")>
    <InlineData(1, 1, "1", "1 3")>
    <InlineData(2, 2, "3", "")>
    <InlineData(0, 2, "1 2 3", "1 2 3")>
    Public Sub Intersection_ranges(下限 As Integer, 上限 As Integer, 交集 As String, 连续 As String)
        Dim 组 As New List(Of String()) From {New String() {"1", "2"}, New String() {"2", "3", ""}, New String() {"1", "2"}}
        Assert.Equal(交集, String.Join(" ", 求交集(组, 下限, 上限)))
        Assert.Equal(连续, String.Join(" ", 求连续错误交集(组, 下限, 上限)))
    End Sub

    <Theory>
    <InlineData(True, "2130456789", "1023456789-2301456789")>
    <InlineData(False, "2139876540", "1987654320-3298765410")>
    Public Sub Digit_rankings(小数在前 As Boolean, 单码 As String, 定位 As String)
        Assert.Equal(单码, 排序单码({"112", "223"}, 小数在前))
        Assert.Equal(定位, 排序定位单码({"12", "13"}, 小数在前))
        Dim r() As Object = 排序定位单码带次数({"1,23", "1,3"}, 小数在前)
        Assert.Equal(If(小数在前, "1023456789-3201456789", "1987654320-3298765410"), r(0))
        Assert.Equal({2, 0, 0, 0, 0, 0, 0, 0, 0, 0}, CType(r(1), Integer()())(0))
        Assert.Equal({2, 1, 0, 0, 0, 0, 0, 0, 0, 0}, CType(r(1), Integer()())(1))
    End Sub

    <Fact>
    Public Sub Base_ranking_for_parameter_table()
        Dim 两码() As Object = 排序大底("112/134", True, "万位", False)
        Assert.Equal({"12", "11", "13", "14"}, CType(两码(0), String()).Take(4).ToArray)
        Assert.Equal({2, 1, 1, 1}, CType(两码(1), Integer()).Take(4).ToArray)
        Dim 个位() As Object = 排序大底("112/134", True, "个位", True)
        Assert.Equal("0135678924", New String(CType(个位(0), Char())))
        Assert.Equal(55, 返回所有两码().Length)
    End Sub

    ' The 去码方案 summary (CheckBox58/144 rebuild TextBox46 from TextBox50/51) reaches a 条件计算 feature for every criterion.
    <Fact>
    Public Sub Kill_plan_summary_ranks_each_criterion()
        Using f As New Form1
            f.免费版 = False
            f.TextBox50.Text = "123 456"
            f.TextBox51.Text = "789"
            f.CheckBox58.Checked = Not f.CheckBox58.Checked
            f.CheckBox58.Checked = True
            Assert.Contains("百位：1402356789", f.TextBox46.Text)
            Assert.Contains("两码：12 13 23 45 46 56 00", f.TextBox46.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Parsing_keeps_numbers_as_typed()
        Assert.Equal({"112", "321"}, 返回数字数组(True, "321,112 321", 我身上有些钱))
        Assert.Equal({"321", "112"}, 返回数字数组不排序(True, "321,112 321", 我身上有些零钱))
        Assert.Equal(2, 返回中胆个数("123", "135"))
        Assert.Equal(1, 返回中胆个数("123", "3"c))
        Assert.Equal("0145", 去重("04151"))
        Assert.True(返回有重复("303")) : Assert.False(返回有重复("305"))
    End Sub

    <Fact>
    Public Sub Parameter_table_finds_its_check_boxes_in_screen_order()
        Using d As New 大底参数统计
            Dim 框() As Control = 找控件组(d.GroupBox1, "CheckBox")
            Assert.Equal(29, 框.Length)
            Assert.All(框, Sub(c) Assert.IsType(Of CheckBox)(c))
        End Using
    End Sub

    ' 公式检验 reaches these 条件计算 forms through "返回" & 类型.
    <Theory>
    <InlineData("对子", "121", "00 11 22", "", True)>
    <InlineData("对子", "123", "00 11 22", "", False)>
    <InlineData("豹子", "777", "666 777", "", True)>
    <InlineData("5顺", "534", "345 456", "", True)>
    <InlineData("5顺", "535", "345 355", "", False)>
    <InlineData("5对子", "1212", "1122", "", True)>
    <InlineData("5豹子", "1121", "111", "", True)>
    <InlineData("5顺包角", "091", "901", "", True)>
    <InlineData("包牛牛", "145", "0", "1", True)>
    <InlineData("包牛牛", "146", "0123456789", "0", True)>
    Public Sub Formula_test_forms(类型 As String, 号码 As String, 条件串 As String, 范围 As String, 中 As Boolean)
        Assert.Equal(中, 公式检验(类型, 号码, 条件串, 范围, False, False))
    End Sub
End Class
