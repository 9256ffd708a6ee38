Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every enabled condition of the condition tabs over lst. With 兑奖 False, numbers that
    ''' fail a condition are removed in place and the result goes to the result page. With 兑奖 True
    ''' nothing is removed: each condition is only marked passed or failed for the one number, as
    ''' 综合过滤 does for the rule tabs. Every condition used adds a row to dgv过滤记录.
    ''' </summary>
    Friend Sub 过滤(lst As List(Of String), 兑奖 As Boolean)
        dgv过滤记录.Rows.Clear()
        '综合过滤1：每个面板的值框是0到9的数码，面板名即条件计算的特征
        Dim 名称() As String = {"胆码", "杀号", "和尾", "跨度", "最小号", "中间号", "最大号", "合跨合", "合跨差", "大数个数", "奇数个数", "质数个数"}
        Dim 面板() As Panel = {Panel胆码, Panel杀号, Panel和尾, Panel跨度, Panel最小号, Panel中间号, Panel最大号, Panel合跨合, Panel合跨差, Panel大数个数, Panel奇数个数, Panel质数个数}
        For i = 0 To 面板.Length - 1
            面板过滤(lst, 兑奖, 名称(i), 面板(i), False)
        Next
        '定位：值框是逗号隔开的和值
        名称 = {"和值", "奇数和", "偶数和", "大数和", "小数和", "质数和", "合数和"}
        面板 = {Panel和值, Panel奇数和, Panel偶数和, Panel大数和, Panel小数和, Panel质数和, Panel合数和}
        For i = 0 To 面板.Length - 1
            面板过滤(lst, 兑奖, 名称(i), 面板(i), True)
        Next
        '定位不定位
        多组过滤(lst, 兑奖, "不定位两码", dgv多组不定位两码, CheckBox119, {NumericUpDown69, NumericUpDown68},
                 Function(n, v, r) 中两码(n, Join(v.Split({"|"c, " "c}, StringSplitOptions.RemoveEmptyEntries), "/"), r, CheckBox117.Checked))
        多组过滤(lst, 兑奖, "定位两码合", dgv多组定位两码合匹配, CheckBox104, {NumericUpDown53, NumericUpDown52},
                 Function(n, v, r) 中定位复式匹配(条件计算.返回百十合(n) & 条件计算.返回百个合(n) & 条件计算.返回十个合(n), 定位拆分(v), r))
        多组过滤(lst, 兑奖, "定位两码差", dgv多组定位两码差匹配, CheckBox105, {NumericUpDown55, NumericUpDown54},
                 Function(n, v, r) 中定位复式匹配(条件计算.返回百十差(n) & 条件计算.返回百个差(n) & 条件计算.返回十个差(n), 定位拆分(v), r))
        多组过滤(lst, 兑奖, "定位两码积", dgv多组定位两码积匹配, CheckBox107, {NumericUpDown57, NumericUpDown56},
                 Function(n, v, r) 中定位复式匹配(条件计算.返回百十积(n) & 条件计算.返回百个积(n) & 条件计算.返回十个积(n), 定位拆分(v), r))
        '多组胆码容错
        多组过滤(lst, 兑奖, "多组胆码", dgv多组不定位匹配1, CheckBox75, {NumericUpDown29, NumericUpDown28, NumericUpDown17, NumericUpDown16},
                 Function(n, v, r) 中胆(n, v, r))
        多组过滤(lst, 兑奖, "不定位复式", dgv多组不定位匹配2, CheckBox80, {NumericUpDown21, NumericUpDown20, NumericUpDown19, NumericUpDown18},
                 Function(n, v, r) 中不定位复式匹配(n, v, r, CheckBox78.Checked))
        多组过滤(lst, 兑奖, "不定位复式", dgv多组不定位匹配3, CheckBox83, {NumericUpDown25, NumericUpDown24, NumericUpDown23, NumericUpDown22},
                 Function(n, v, r) 中不定位复式匹配(n, v, r, CheckBox81.Checked))
        多组过滤(lst, 兑奖, "两码积", dgv多组两码积匹配1, CheckBox139, {NumericUpDown81, NumericUpDown80, NumericUpDown79, NumericUpDown78},
                 Function(n, v, r) 公式检验("两码积", n, v, r, False, CheckBox137.Checked))
        'TabPage12：两码合差
        多组过滤(lst, 兑奖, "两码合差进位", dgv多组两码合差进位, CheckBox98, {NumericUpDown51, NumericUpDown50, NumericUpDown49, NumericUpDown48},
                 Function(n, v, r) 公式检验("两码合差", n, v, r, False, CheckBox96.Checked))
        多组过滤(lst, 兑奖, "两码合差不进位", dgv多组两码合差不进位, CheckBox95, {NumericUpDown47, NumericUpDown46, NumericUpDown45, NumericUpDown44},
                 Function(n, v, r) 中不定位复式匹配(条件计算.返回两码合差(n, Not CheckBox93.Checked, False), v, r, CheckBox93.Checked))
        多组过滤(lst, 兑奖, "两码差进位", dgv多组两码差进位, CheckBox92, {NumericUpDown43, NumericUpDown42, NumericUpDown41, NumericUpDown40},
                 Function(n, v, r) 公式检验("两码差", n, v, r, False, CheckBox90.Checked))
        多组过滤(lst, 兑奖, "两码差不进位", dgv多组两码差不进位, CheckBox89, {NumericUpDown39, NumericUpDown38, NumericUpDown35, NumericUpDown34},
                 Function(n, v, r) 公式检验("两码差0", n, v, r, False, CheckBox87.Checked))
        '分仓
        多组过滤(lst, 兑奖, "两码合", dgv多组两码合, CheckBox86, {NumericUpDown31, NumericUpDown30, NumericUpDown27, NumericUpDown26},
                 Function(n, v, r) 公式检验("两码合", n, v, r, False, CheckBox84.Checked))
        多组过滤(lst, 兑奖, "两码合", dgv多组两码合1, CheckBox136, {NumericUpDown77, NumericUpDown76, NumericUpDown75, NumericUpDown74},
                 Function(n, v, r) 公式检验("两码合", n, v, r, False, CheckBox134.Checked))
        多组过滤(lst, 兑奖, "定位复式", dgv多组定位复式匹配1, CheckBox56, {NumericUpDown2, NumericUpDown1},
                 Function(n, v, r) 中定位复式匹配(n, 定位拆分(v), r))
        多组过滤(lst, 兑奖, "定位复式", dgv多组定位复式匹配2, CheckBox37, {NumericUpDown4, NumericUpDown3},
                 Function(n, v, r) 中定位复式匹配(n, 定位拆分(v), r))
        'TabPage13：段组与分解式
        多组过滤(lst, 兑奖, "段组", dgv多组段组, CheckBox100, {NumericUpDown15, NumericUpDown14, NumericUpDown13, NumericUpDown5},
                 Function(n, v, r) 中段组(n, 拆分为数字数组(v), r))
        多组过滤(lst, 兑奖, "两码合段组", dgv多组两码合段组, CheckBox110, {NumericUpDown11, NumericUpDown10, NumericUpDown9, NumericUpDown8},
                 Function(n, v, r) 中段组(条件计算.返回两码合(n, True), 拆分为数字数组(v), r))
        多组过滤(lst, 兑奖, "两码差不进位段组", dgv多组两码差不进位段组, CheckBox113, {NumericUpDown61, NumericUpDown60, NumericUpDown37, NumericUpDown36},
                 Function(n, v, r) 中段组(条件计算.返回两码差(n, True, False), 拆分为数字数组(v), r))
        多组过滤(lst, 兑奖, "两码积段组", dgv多组两码积段组, CheckBox116, {NumericUpDown65, NumericUpDown64, NumericUpDown63, NumericUpDown62},
                 Function(n, v, r) 中段组(条件计算.返回两码积(n, True), 拆分为数字数组(v), r))
        多组过滤(lst, 兑奖, "两码差进位段组", dgv多组两码差进位段组, CheckBox133, {NumericUpDown73, NumericUpDown72, NumericUpDown71, NumericUpDown70},
                 Function(n, v, r) 中段组(条件计算.返回两码差(n, True, True), 拆分为数字数组(v), r))
        多组过滤(lst, 兑奖, "分解式", dgv多组分解式, CheckBox103, {NumericUpDown33, NumericUpDown32, NumericUpDown7, NumericUpDown6},
                 Function(n, v, r) 中分解式(n, 拆分为数字数组(v), CheckBox101.Checked))
        If Not 兑奖 Then 过滤结果处理(lst)
    End Sub

    ''' <summary>
    ''' One condition panel: its TextBox holds the values, its CheckBox enables it, and of its two
    ''' RadioButtons the right one (checked at start) keeps the numbers whose feature is among the
    ''' values while the left one removes them. 和值类 panels hold sums separated by any non-digit
    ''' ("3,12,27"); the others hold single digits ("039").
    ''' </summary>
    Private Sub 面板过滤(lst As List(Of String), 兑奖 As Boolean, 名称 As String, p As Panel, 和值类 As Boolean)
        Dim tb As TextBox = p.Controls.OfType(Of TextBox).First
        Dim 保留 As Boolean = p.Controls.OfType(Of RadioButton).OrderBy(Function(r) r.Left).Last.Checked
        Dim 值 As String = tb.Text.Trim
        If Not p.Controls.OfType(Of CheckBox).First.Checked OrElse Not 值.Any(Function(c) Char.IsDigit(c)) Then Exit Sub
        Dim 和值() As String = (From s In System.Text.RegularExpressions.Regex.Split(值, "\D+") Where s <> "" Select CStr(CInt(s))).ToArray
        Dim 中 As Func(Of String, Boolean)
        Select Case 名称
            Case "胆码"
                中 = Function(n) 中胆(n, 返回数字(值), "123")
            Case "杀号"
                中 = Function(n) 中胆(n, 返回数字(值), "0")
            Case Else
                Dim rl = GetType(条件计算).GetMethod("返回" & 名称)
                If 和值类 Then
                    中 = Function(n) 中和值(rl.Invoke(Nothing, {n}).ToString, 和值)
                Else
                    中 = Function(n) 值.Contains(rl.Invoke(Nothing, {n}).ToString)
                End If
        End Select
        记录过滤(lst, 兑奖, 名称, If(保留, "", "排除 ") & 值, Function(n) 中(n) = 保留)
    End Sub

    ''' <summary>
    ''' One multi-group grid: each enabled row (value, 范围, enabled) is a group that a number hits
    ''' or misses by 中. A number is kept when its count of missed groups lies within the range
    ''' spinners: {min, max} for every number, or, with four spinners, {min, max} for 豹子 and 组三
    ''' and {min2, max2} for 组六, as 综合过滤 does with its two pairs of bounds.
    ''' </summary>
    Private Sub 多组过滤(lst As List(Of String), 兑奖 As Boolean, 名称 As String, dgv As DataGridView, 启用 As CheckBox, 范围() As NumericUpDown, 中 As Func(Of String, String, String, Boolean))
        If Not 启用.Checked Then Exit Sub
        Dim 组 As New List(Of String())
        For Each r As DataGridViewRow In dgv.Rows
            If r.IsNewRow OrElse Not CBool(r.Cells(dgv.ColumnCount - 1).Value) Then Continue For
            ' The 分解式 grid has no 范围 column: its rows are (value, enabled).
            组.Add({r.Cells(0).Value & "", If(dgv.ColumnCount > 2, r.Cells(1).Value & "", "")})
        Next
        If 组.Count = 0 Then Exit Sub
        记录过滤(lst, 兑奖, 名称, Join((From g In 组 Select g(0) & "(" & g(1) & ")").ToArray, " ") & " 错" & 范围(0).Value & "-" & 范围(1).Value,
                 Function(n)
                     Dim 错 As Integer = 组.Where(Function(g) Not 中(n, g(0), g(1))).Count
                     Dim k As Integer = If(范围.Length = 4 AndAlso 返回组选类型(n) = "组六", 2, 0)
                     Return 错 >= 范围(k).Value AndAlso 错 <= 范围(k + 1).Value
                 End Function)
    End Sub

    ''' <summary>
    ''' Applies one condition to lst and logs it in dgv过滤记录 (序号, 条件, 条件内容, 剩余注数, 结果).
    ''' When filtering, failing numbers are removed and the row shows how many remain; in 兑奖 mode
    ''' the row of a condition the number fails turns red, as in 综合过滤.
    ''' </summary>
    Private Sub 记录过滤(lst As List(Of String), 兑奖 As Boolean, 名称 As String, 内容 As String, 符合 As Func(Of String, Boolean))
        Dim 失败 As Boolean
        For k = lst.Count - 1 To 0 Step -1
            If Not 符合(lst(k)) Then
                失败 = True
                If Not 兑奖 Then lst.RemoveAt(k)
            End If
        Next
        Dim i As Integer = dgv过滤记录.Rows.Add(0, 名称, 内容, If(兑奖, "", lst.Count.ToString), If(兑奖, If(失败, "不符", "符合"), ""))
        dgv过滤记录.Rows(i).Cells(0).Value = i + 1
        If 兑奖 AndAlso 失败 Then dgv过滤记录.Rows(i).DefaultCellStyle.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' A positional row holds one digit group per position separated by spaces ("1 23 X", X for an
    ''' empty position); a row typed without spaces ("123") gives one digit per position.
    ''' </summary>
    Private Function 定位拆分(v As String) As String()
        If v.Contains(" ") Then Return v.Split(" "c)
        Return v.Select(Function(c) c.ToString).ToArray
    End Function
End Class
