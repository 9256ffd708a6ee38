''' <summary>
''' Digit-string helpers and a dispatcher that decides whether a candidate number hits a draw result
''' under a named rule. 公式检验 first trims a 5-digit number to 3 digits using a form selection. It
''' then maps the rule name either to a derived digit string, built by 条件计算 or by reflection, or to
''' per-position code sets. The result goes to one of several matchers, and any unmatched or unknown
''' rule yields False.
''' </summary>
Module Module2

    ''' <summary>
    ''' Scans from index 2, so the first two characters are never taken. It keeps digits not in 避重
    ''' and not already taken, stops once 码数 are found, and returns them sorted rather than in found
    ''' order. For example, "1-3,5,3,8" with 码数 2 and 避重 "5" takes 3, skips 5 and the second 3, then
    ''' takes 8, giving "38". Fewer digits come back if the input runs out.
    ''' </summary>
    Friend Function 结果取号(ByVal s As String, ByVal 码数 As Integer, ByVal 避重 As String) As String '从开奖结果中取N个不重的数码
        Dim list As New List(Of String)
        Dim Dy As New Dictionary(Of String, Integer)
        s = s & ","
        For n As Integer = 2 To s.Length - 1
            If Dy.ContainsKey(s(n)) _
                OrElse 避重.Contains(s(n)) _
                OrElse Not IsNumeric(s(n)) Then Continue For
            Dy.Add(s(n), 0)
            list.Add(s(n))
            If Dy.Count = 码数 Then Exit For
        Next
        Dim a = Dy.Keys.ToArray : Array.Sort(a)
        Return Join(a, "")
    End Function

    Friend Function 去重不排序(ByVal s As String) As String '去重字符串中重复的字符
        ' An empty input returns "" without building the dictionary.
        If s = "" Then Return ""
        Dim Dy As New Dictionary(Of String, Integer)
        For n As Integer = 0 To s.Length - 1
            ' The dictionary acts as a set, so each character is kept only once and no sorting is
            ' applied.
            If Not Dy.ContainsKey(s(n)) Then Dy.Add(s(n), 0)
        Next
        Dim a(Dy.Count - 1) As String : Dy.Keys.CopyTo(a, 0) : Return Join(a, "")
    End Function

    Friend Function 返回数字排序(ByVal s As String) As String '将04151变成01145
        ' Characters are sorted individually, so "04151" becomes "01145" and multi-digit numbers
        ' are not kept together.
        Dim b As Char() = s.ToCharArray : Array.Sort(b) : Return New String(b)
    End Function

    Friend Function 产生随机大底(ByVal 注数 As Integer) As String()
        Dim n As Integer, list As New List(Of String)
        Dim p As New LinkedList(Of String)
        p = New LinkedList(Of String)(混淆("0123456789", 3))
        ' Removes 1000 - 注数 random entries from 000-999, leaving 注数 entries; with 注数 of 1000 or
        ' more nothing is removed.
        For x As Integer = 1 To 1000 - 注数
            ' CInt rounds Rnd()*(Count-1) to an index from 0 to Count-1; the two end indexes are
            ' reached only half as often as middle ones.
            n = CInt(Rnd() * (p.Count - 1))
            ' Remove(value) deletes the first node holding that value.
            p.Remove(p(n))
        Next
        Return p.ToArray
    End Function

    Friend Function 公式检验(类型 As String, 检验奖号 As String, 本期结果 As String, 范围 As String, 杀组三 As Boolean, 计重 As Boolean) As Boolean
        Dim 和 As Integer = 0
        Dim su, a(), q() As String
        ' A 5-digit number keeps 3 digits starting at the selected index, e.g. index 1 turns
        ' "12345" into "234".
        If 检验奖号.Length = 5 Then 检验奖号 = 检验奖号.Substring(Form1.ComboBox26.SelectedIndex, 3)
        Select Case 类型
            Case "直选复式", "组选复式", "顺子"
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "对子", "豹子", "5顺", "5对子", "5豹子", "5顺包角"
                ' The method name is built from the rule name, e.g. "对子" calls 返回对子 on 条件计算 with
                ' the 3-digit number as its only argument.
                rl = GetType(条件计算).GetMethod("返回" & 类型)
                su = rl.Invoke(dd, New Object() {检验奖号}).ToString()
                ' This is a plain substring test on the result text.
                If 本期结果.Contains(su) Then Return True
            Case "包牛牛", "18杂1", "21杂1", "23杂1", "24杂1", "25杂1"
                rl = GetType(条件计算).GetMethod("返回" & 类型)
                su = rl.Invoke(dd, New Object() {检验奖号}).ToString()
                If 中不定位复式匹配(su, 本期结果, 范围, 计重) Then Return True
            Case "两码合"
                检验奖号 = 条件计算.返回两码合(检验奖号, Not 计重)
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "两码差"
                检验奖号 = 条件计算.返回两码差(检验奖号, Not 计重, True)
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "两码差0"
                检验奖号 = 条件计算.返回两码差(检验奖号, Not 计重, False)
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "两码合差"
                检验奖号 = 条件计算.返回两码合差(检验奖号, Not 计重, True)
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "两码积"
                检验奖号 = 条件计算.返回两码积(检验奖号, Not 计重)
                If 中不定位复式匹配(检验奖号, 本期结果, 范围, 计重) Then Return True
            Case "百十个和差"
                检验奖号 = 条件计算.返回百十差(检验奖号).ToString & 条件计算.返回百个差(检验奖号).ToString & 条件计算.返回十个差(检验奖号).ToString
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配(检验奖号, a, 范围) Then Return True
            Case "百十个积差"
                检验奖号 = 条件计算.返回百十积(检验奖号).ToString & 条件计算.返回百个积(检验奖号).ToString & 条件计算.返回十个积(检验奖号).ToString
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配(检验奖号, a, 范围) Then Return True
            Case "中段组"
                a = 拆分为数字数组(本期结果)
                If 中段组(检验奖号, a, 范围) Then Return True
            Case "中分解式"
                a = 拆分为数字数组(本期结果)
                If 中分解式(检验奖号, a, 杀组三) Then Return True
            Case "中大底"
                ' Split with no arguments breaks the result on whitespace.
                a = 本期结果.Split()
                If 中大底(检验奖号, a) Then Return True
            Case "中定位复式"
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配(检验奖号, a, 范围) Then Return True
            Case "百十个和"
                检验奖号 = 条件计算.返回百十合(检验奖号).ToString & 条件计算.返回百个合(检验奖号).ToString & 条件计算.返回十个合(检验奖号).ToString
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配(检验奖号, a, 范围) Then Return True
            Case "进位合差"
                ' Digit pairs are (0,1), (0,2) and (1,2), matching the position order used above;
                ' each position gets its own code string.
                q = New String() {条件计算.返回进位合差(检验奖号.Substring(0, 2)).ToString, 条件计算.返回进位合差(检验奖号(0) & 检验奖号(2)).ToString, 条件计算.返回进位合差(检验奖号.Substring(1, 2)).ToString}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case "同胆码"
                ' Each position's code set joins three codes derived from the same digit.
                q = New String() {返回胆码(检验奖号(0)) & 返回对码(检验奖号(0)) & 返回和9码(检验奖号(0)), 返回胆码(检验奖号(1)) & 返回对码(检验奖号(1)) & 返回和9码(检验奖号(1)), 返回胆码(检验奖号(2)) & 返回对码(检验奖号(2)) & 返回和9码(检验奖号(2))}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case "同胆码2"
                q = New String() {返回胆码(检验奖号(0)) & 返回对码(检验奖号(0)) & 返回补码(检验奖号(0)), 返回胆码(检验奖号(1)) & 返回对码(检验奖号(1)) & 返回补码(检验奖号(1)), 返回胆码(检验奖号(2)) & 返回对码(检验奖号(2)) & 返回补码(检验奖号(2))}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case "同胆码1"
                q = New String() {返回胆码(检验奖号(0)) & 返回和9码(检验奖号(0)) & 返回补码(检验奖号(0)), 返回胆码(检验奖号(1)) & 返回和9码(检验奖号(1)) & 返回补码(检验奖号(1)), 返回胆码(检验奖号(2)) & 返回和9码(检验奖号(2)) & 返回补码(检验奖号(2))}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case "同胆码3"
                q = New String() {返回对码(检验奖号(0)) & 返回和9码(检验奖号(0)) & 返回补码(检验奖号(0)), 返回对码(检验奖号(1)) & 返回和9码(检验奖号(1)) & 返回补码(检验奖号(1)), 返回对码(检验奖号(2)) & 返回和9码(检验奖号(2)) & 返回补码(检验奖号(2))}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case "同胆码4"
                ' Each pair's combined value is reduced with 去重 before matching.
                q = New String() {去重(条件计算.返回合差积(检验奖号.Substring(0, 2)).ToString), 去重(条件计算.返回合差积(检验奖号(0) & 检验奖号(2)).ToString), 去重(条件计算.返回合差积(检验奖号.Substring(1, 2)).ToString)}
                a = 拆分为数字数组(本期结果)
                If 中定位复式匹配1(q, a, 范围) Then Return True
            Case Else
                Return False

        End Select
        ' Reached when a known rule's matcher finds no hit.
        Return False
    End Function

End Module
