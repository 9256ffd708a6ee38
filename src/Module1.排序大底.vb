' Helpers for analysing three-character number strings and for building and finding WinForms
' controls. 排序大底 splits a block of text into entries and runs each one through a method on 条件计算
' that it looks up by name. It then tallies the digits or two-code values those methods return and
' ranks them by frequency. 摆控件 creates a flowing grid of checked CheckBoxes, and 找控件组 collects
' controls of one type back in reading order.
Imports System.Text.Encoding
Imports System.Text
Imports System.Security.Cryptography
Imports System.Reflection
Imports System.Object
Imports updt
Imports System.Management
Imports System.Net.Sockets
Imports System.Linq.Enumerable
Imports System.Drawing
Partial Module Module1
    Friend Function 转直(ss As String()) As List(Of String)
        Dim 直码 As New List(Of String)
        ' Used only as a set: the Integer value is never read, and ContainsKey keeps each expanded
        ' string once across all inputs.
        Dim 排序替补 As New Dictionary(Of String, Integer)
        For i = 0 To ss.Length - 1
            Dim l() As String = 直选化(ss(i))
            For ii = 0 To l.Length - 1
                If Not 排序替补.ContainsKey(l(ii)) Then
                    排序替补.Add(l(ii), 0)
                End If
            Next
        Next
        ' An empty input gives c(-1), a zero-length array, so the function returns an empty list.
        Dim c(排序替补.Count - 1) As String
        排序替补.Keys.CopyTo(c, 0)
        ' Array.Sort uses its default string comparison, so the result is ordered text regardless
        ' of the order of the inputs.
        Array.Sort(c)
        直码 = c.ToList
        Return 直码
    End Function
    ''' <summary>
    ''' Searches direct children only, matching any type whose name contains the keyword, and
    ''' returns the first hit in Controls order or Nothing.
    ''' </summary>
    Friend Function 找控件(容器 As Control, 类型关键字 As String) As Control
        For Each c As Control In 容器.Controls
            If c.GetType.Name.Contains(类型关键字) Then
                Return c
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Same direct-children search, but the control's Text must also equal 文本 exactly.
    ''' </summary>
    Friend Function 找控件(容器 As Control, 类型关键字 As String, 文本 As String) As Control
        For Each c As Control In 容器.Controls
            If c.GetType.Name.Contains(类型关键字) AndAlso c.Text = 文本 Then
                Return c
            End If
        Next
        Return Nothing
    End Function
    Friend Function 找控件组(容器 As Control, 类型关键字 As String) As Control()
        Dim lst As New List(Of Control)
        Dim 位置 As New List(Of Point)
        找控件组递归(容器, 类型关键字, lst)
        ' Screen positions are computed once, and every swap moves the control and its point
        ' together so the two lists stay aligned.
        For i = 0 To lst.Count - 1
            位置.Add(lst.Item(i).PointToScreen(Point.Empty))
        Next
        ' Bubble sort into reading order: top to bottom by screen Y, then left to right by X.
        ' Equal positions are never swapped, so they keep their discovery order.
        For I As Integer = 0 To lst.Count - 2
            For ii = 0 To lst.Count - 2 - I
                Dim 位置2 As Point = 位置.Item(ii)
                Dim 位置3 As Point = 位置.Item(ii + 1)
                If 位置2.Y > 位置3.Y Then
                    Dim mc As Control = lst.Item(ii)
                    lst.Item(ii) = lst.Item(ii + 1)
                    lst.Item(ii + 1) = mc
                    Dim mp As Point = 位置.Item(ii)
                    位置.Item(ii) = 位置.Item(ii + 1)
                    位置.Item(ii + 1) = mp
                ElseIf 位置2.Y = 位置3.Y AndAlso 位置2.X > 位置3.X Then
                    Dim mc As Control = lst.Item(ii)
                    lst.Item(ii) = lst.Item(ii + 1)
                    lst.Item(ii + 1) = mc
                    Dim mp As Point = 位置.Item(ii)
                    位置.Item(ii) = 位置.Item(ii + 1)
                    位置.Item(ii + 1) = mp
                End If
            Next
        Next
        Return lst.ToArray
    End Function
    Private Sub 找控件组递归(容器 As Control, 类型关键字 As String, lst As List(Of Control))
        For Each c As Control In 容器.Controls
            ' For "CheckBox" a match is a childless CheckBox.
            If 类型关键字 = "CheckBox" Then
                If c.Controls.Count = 0 Then
                    If c.GetType.Name = "CheckBox" Then
                        lst.Add(c)
                    End If
                ElseIf c.Controls.Count > 0 Then
                    找控件组递归(c, 类型关键字, lst)
                End If
            Else
                ' The name must match exactly, and a matching control's own children are not
                ' searched.
                If c.GetType.Name = 类型关键字 Then
                    lst.Add(c)
                ElseIf c.Controls.Count > 0 Then
                    找控件组递归(c, 类型关键字, lst)
                End If
            End If
        Next
    End Sub
    Friend Function 返回组选类型(奖号 As String) As String
        ' Needs at least three characters or indexing throws. For example "555" gives 豹子, "112"
        ' gives 组三 and "123" gives 组六.
        If 奖号(0) = 奖号(1) AndAlso 奖号(1) = 奖号(2) Then
            Return "豹子"
        ElseIf 奖号(0) = 奖号(1) OrElse 奖号(0) = 奖号(2) OrElse 奖号(1) = 奖号(2) Then
            Return "组三"
        Else
            Return "组六"
        End If
    End Function
    Friend Function inttostr(ByVal a() As Integer) As String()
        Dim sz(a.Length - 1) As String
        For i = 0 To a.Length - 1
            ' Implicit Integer-to-String conversion, so 7 becomes "7".
            sz(i) = a(i)
        Next
        Return sz
    End Function
    Friend Function strtoint(ByVal a() As String) As Integer()
        Dim sz(a.Length - 1) As Integer
        For i = 0 To a.Length - 1
            ' Implicit conversion: a non-numeric string throws InvalidCastException, and "1.6"
            ' rounds to 2.
            sz(i) = a(i)
        Next
        Return sz
    End Function
    Friend Sub 摆控件(容器 As GroupBox, 左边距 As Integer, 上边距 As Integer, 宽度 As Integer, 高度 As Integer, 文本内容 As List(Of String), c As Control)
        Dim 排序 As Integer
        Dim 临时左边距 As Integer = 左边距
        With 容器
            For i = 0 To 文本内容.Count - 1
                Dim cb As New CheckBox
                ' Names are the container's name plus "号码" plus a 0-based index, because 排序 starts
                ' at 0 and is incremented after use.
                cb.Name = 容器.Name & "号码" & 排序
                排序 = 排序 + 1
                cb.Checked = True
                cb.Text = 文本内容.Item(i)
                cb.Width = 宽度
                cb.Height = 高度
                cb.Left = 左边距
                cb.Top = 上边距
                .Controls.Add(cb)
                If c Is 容器 Then
                    ' A box advances only if a further box of the same width would still fit. With
                    ' width 40, start 10 and a container 200 wide, boxes land at 10, 50, 90 and
                    ' 130, and then 130+80=210 wraps back to 10 one row down.
                    If 左边距 + 2 * cb.Width < .Width Then
                        左边距 += cb.Width
                    Else
                        左边距 = 临时左边距
                        上边距 += cb.Height
                    End If
                Else
                    ' When c is another control, its Left edge rather than the container width is
                    ' the right-hand limit for wrapping.
                    If 左边距 + 2 * cb.Width < c.Left Then
                        左边距 += cb.Width
                    Else
                        左边距 = 临时左边距
                        上边距 += cb.Height
                    End If
                End If

            Next
        End With
    End Sub
    Friend Function 排序大底(大底 As String, 小数在前 As Boolean, 显示次数 As Boolean) As String
        Dim mc As Char, mt As Integer
        Dim mStr As String
        Dim ms() As String, sz() As String
        Dim sb As New System.Text.StringBuilder
        Dim f2(23) As String
        f2(0) = "百位" : f2(1) = "十位" : f2(2) = "个位" : f2(3) = "和尾"
        f2(4) = "大数个数" : f2(5) = "奇数个数" : f2(6) = "跨度" : f2(7) = "最大号"
        f2(8) = "中间号" : f2(9) = "最小号" : f2(10) = "百十合" : f2(11) = "百个合"
        f2(12) = "十个合" : f2(13) = "百十差" : f2(14) = "百个差" : f2(15) = "十个差"
        f2(16) = "积尾" : f2(17) = "合跨合" : f2(18) = "位积合" : f2(19) = "大小合"
        f2(20) = "012路" : f2(21) = "杀号" : f2(22) = "两码合不去重" : f2(23) = "两码"
        ' RemoveEmptyEntries stops adjacent separators from producing empty entries. A bare LF is
        ' not a separator.
        ms = 大底.Split(New String() {" ", "大底", "彩", "计划", "共", "个号码", vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To f2.Length - 1
            If f2(i).Contains("赛") Then
                rl = GetType(条件计算).GetMethod("亏" & Replace(Replace(f2(i), ":", ""), "色波", ""))
            ElseIf f2(i) = "大小" OrElse f2(i) = "单双" Then
                rl = GetType(条件计算).GetMethod("亏" & f2(i) & "组")
            Else
                ' For these labels the lookup is "返回" plus the label, for example 返回百位. If no such
                ' method exists, rl is Nothing and the Invoke below throws.
                rl = GetType(条件计算).GetMethod("返回" & f2(i))
            End If
            If f2(i) = "两码" Then
                Dim k() As String = 返回所有两码()
                ' There is one counter per slot of the list from 返回所有两码. A returned value missing
                ' from that list gives IndexOf -1 and an out-of-range exception.
                Dim cj(54) As Integer
                For ii = 0 To ms.Length - 1
                    mStr = ms(ii)
                    sz = rl.Invoke(dd, {mStr})
                    For iii = 0 To sz.Length - 1
                        cj(Array.IndexOf(k, sz(iii))) += 1
                    Next
                Next
                If 小数在前 Then
                    For il As Integer = 0 To k.Length - 2
                        For ili As Integer = 0 To k.Length - 2 - il
                            ' Higher counts move first. On equal counts 小数在前 puts the smaller
                            ' string first, and the other branch puts the larger first.
                            If cj(ili) < cj(ili + 1) OrElse (cj(ili) = cj(ili + 1) AndAlso k(ili) > k(ili + 1)) Then
                                mt = cj(ili) : cj(ili) = cj(ili + 1) : cj(ili + 1) = mt
                                mStr = k(ili) : k(ili) = k(ili + 1) : k(ili + 1) = mStr
                            End If
                        Next
                    Next
                Else
                    For il As Integer = 0 To k.Length - 2
                        For ili As Integer = 0 To k.Length - 2 - il
                            If cj(ili) < cj(ili + 1) OrElse (cj(ili) = cj(ili + 1) AndAlso k(ili) < k(ili + 1)) Then
                                mt = cj(ili) : cj(ili) = cj(ili + 1) : cj(ili + 1) = mt
                                mStr = k(ili) : k(ili) = k(ili + 1) : k(ili + 1) = mStr
                            End If
                        Next
                    Next
                End If
                ' With counts, each entry is written as value:count followed by a blank line;
                ' without counts, only the ranked values are joined by spaces.
                If 显示次数 Then
                    sb.Append(f2(i) & "：")
                    For fy = 0 To cj.Length - 1
                        sb.Append(k(fy))
                        sb.Append(":")
                        sb.Append(cj(fy))
                        sb.Append(" ")
                    Next
                    sb.AppendLine()
                    sb.AppendLine()
                Else
                    sb.AppendLine(f2(i) & "：" & String.Join(" ", k))
                End If

            Else
                Dim 三码计数(9) As Integer
                For ii = 0 To ms.Length - 1
                    mStr = ms(ii)
                    ' The result is read as text, and every character counts once. So a result
                    ' like "385" adds one each to digits 3, 8 and 5, and totals can exceed the
                    ' number of entries.
                    mStr = rl.Invoke(dd, {mStr}).ToString
                    For iii = 0 To mStr.Length - 1
                        三码计数(Val(mStr(iii))) += 1
                    Next
                Next
                ' The digits are kept as characters and swapped alongside their counts, so the
                ' final string lists digits from most to least frequent.
                Dim cc() As Char = "0123456789".ToCharArray
                If 小数在前 Then
                    For il As Integer = 0 To cc.Length - 2
                        For ili As Integer = 0 To cc.Length - 2 - il
                            ' The tie rule matches the two-code branch: with 小数在前, equal counts
                            ' list the smaller digit first.
                            If 三码计数(ili) < 三码计数(ili + 1) OrElse (三码计数(ili) = 三码计数(ili + 1) AndAlso cc(ili) > cc(ili + 1)) Then
                                mt = 三码计数(ili) : 三码计数(ili) = 三码计数(ili + 1) : 三码计数(ili + 1) = mt
                                mc = cc(ili) : cc(ili) = cc(ili + 1) : cc(ili + 1) = mc
                            End If
                        Next
                    Next
                Else
                    For il As Integer = 0 To cc.Length - 2
                        For ili As Integer = 0 To cc.Length - 2 - il
                            If 三码计数(ili) < 三码计数(ili + 1) OrElse (三码计数(ili) = 三码计数(ili + 1) AndAlso cc(ili) < cc(ili + 1)) Then
                                mt = 三码计数(ili) : 三码计数(ili) = 三码计数(ili + 1) : 三码计数(ili + 1) = mt
                                mc = cc(ili) : cc(ili) = cc(ili + 1) : cc(ili + 1) = mc
                            End If
                        Next
                    Next
                End If
                If 显示次数 Then
                    sb.Append(f2(i) & "：")
                    For jI = 0 To 三码计数.Length - 1
                        sb.Append(cc(jI))
                        sb.Append(":")
                        sb.Append(三码计数(jI))
                        sb.Append(" ")
                    Next
                    sb.AppendLine()
                    sb.AppendLine()
                Else
                    ' Without counts the line is the label followed by the ten digits in ranked
                    ' order, such as 百位：3851026479.
                    sb.AppendLine(f2(i) & "：" & New String(cc))
                End If
            End If
        Next
        Return sb.ToString
    End Function
End Module
