' Computes statistics for a lottery draw given as a string of digit characters: sums, tails (Mod
' 10), differences, products, counts, one-character-per-position pattern strings and shape labels.
' Every function is Shared and reads only the string passed in, so they can be called in any
' order. Many 合 functions just take the tail of another function's result, so those pairs change
' together. Most functions index positions 0, 1 and 2 directly and need at least three characters,
' while the 5-prefixed functions and 返回包牛牛 handle any length. A result of -1, "无" or "" marks that
' the requested group does not occur in the number.
Partial Module Module1
    Partial Friend Class 条件计算
        ''' <summary>
        ''' Sums the digits 0 to 4. 个数 records whether any digit matched, because a sum of 0 is a
        ''' real result (058 gives 0) and must stay distinct from having no small digit, which
        ''' returns -1.
        ''' </summary>
        Public Shared Function 返回小数和(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer,  和值 As Integer
            Dim 循环 As Integer = 0, 本位 As Integer
            For 循环 = 0 To 奖号.Length - 1 Step 1
                本位 = Val(奖号(循环))
                If 本位 <= 4 Then
                    个数 += 1
                    和值 += 本位
                End If
            Next
            If 个数 > 0 Then Return 和值 Else Return -1
        End Function
        ''' <summary>
        ''' Same counting pattern for odd digits: 135 gives 9, and 246 has no odd digit so it gives
        ''' -1.
        ''' </summary>
        Public Shared Function 返回奇数和(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer,  和值 As Integer
            Dim 循环 As Integer = 0, 本位 As Integer
            For 循环 = 0 To 奖号.Length - 1 Step 1
                本位 = Val(奖号(循环))
                If 本位 Mod 2 = 1 Then
                    个数 += 1
                    和值 += 本位
                End If
            Next
            If 个数 > 0 Then Return 和值 Else Return -1
        End Function
        ''' <summary>
        ''' 0 counts as even, so 013 returns 0 rather than -1.
        ''' </summary>
        Public Shared Function 返回偶数和(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer,  和值 As Integer, 循环 As Integer = 0, 本位 As Integer
            For 循环 = 0 To 奖号.Length - 1 Step 1
                本位 = Val(奖号(循环))
                If 本位 Mod 2 = 0 Then
                    个数 += 1
                    和值 += 本位
                End If
            Next
            If 个数 > 0 Then Return 和值 Else Return -1
        End Function
        Public Shared Function 返回质数和(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer,  和值 As Integer
            Dim 质 As String = "2357"
            Dim 循环 As Integer = 0
            For 循环 = 0 To 奖号.Length - 1 Step 1
                ' Membership is tested on the characters themselves against "2357", not on numeric
                ' values.
                If 质.Contains(奖号(循环)) Then
                    个数 += 1
                    和值 += Val(奖号(循环))
                End If
            Next
            If 个数 > 0 Then Return 和值 Else Return -1
        End Function
        Public Shared Function 返回合数和(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer, 和值 As Integer, 质 As String = "2357"
            Dim 循环 As Integer = 0
            For 循环 = 0 To 奖号.Length - 1 Step 1
                ' Every digit outside "2357" is summed here, so 0 and 1 count alongside 4, 6, 8
                ' and 9; 019 gives 10.
                If Not 质.Contains(奖号(循环)) Then
                    个数 += 1
                    和值 += Val(奖号(循环))
                End If
            Next
            If 个数 > 0 Then Return 和值 Else Return -1
        End Function
        Public Shared Function 返回百十和(ByVal 奖号 As String) As Integer
            ' The positional functions read indexes 0, 1 and 2 directly, so a string shorter than
            ' three characters throws IndexOutOfRangeException.
            Return Val(奖号(0)) + Val(奖号(1))
        End Function
        Public Shared Function 返回百个和(ByVal 奖号 As String) As Integer
            Return Val(奖号(0)) + Val(奖号(2))
        End Function
        Public Shared Function 返回十个和(ByVal 奖号 As String) As Integer
            Return Val(奖号(1)) + Val(奖号(2))
        End Function
        Public Shared Function 返回大数合(ByVal 奖号 As String) As Integer
            Return 返回大数和(奖号) Mod 10
        End Function
        Public Shared Function 返回小数合(ByVal 奖号 As String) As Integer
            ' Mod keeps the sign of the dividend, so a -1 "none" result from the sum passes
            ' through unchanged: 567 has no small digit and gives -1 Mod 10 = -1.
            Return 返回小数和(奖号) Mod 10
        End Function
        Public Shared Function 返回奇数合(ByVal 奖号 As String) As Integer
            Return 返回奇数和(奖号) Mod 10
        End Function
        Public Shared Function 返回偶数合(ByVal 奖号 As String) As Integer
            Return 返回偶数和(奖号) Mod 10
        End Function
        Public Shared Function 返回质数合(ByVal 奖号 As String) As Integer
            Return 返回质数和(奖号) Mod 10
        End Function
        Public Shared Function 返回合数合(ByVal 奖号 As String) As Integer
            Return 返回合数和(奖号) Mod 10
        End Function
        Public Shared Function 返回百十合(ByVal 奖号 As String) As Integer
            Return 返回百十和(奖号) Mod 10
        End Function
        Public Shared Function 返回百个合(ByVal 奖号 As String) As Integer
            Return 返回百个和(奖号) Mod 10
        End Function
        Public Shared Function 返回十个合(ByVal 奖号 As String) As Integer
            Return 返回十个和(奖号) Mod 10
        End Function
        Public Shared Function 返回百十差(ByVal 奖号 As String) As Integer
            ' Taking the absolute value makes the order irrelevant: 3 and 8 give 5 either way.
            Return Math.Abs(Val(奖号(0)) - Val(奖号(1)))
        End Function
        Public Shared Function 返回百个差(ByVal 奖号 As String) As Integer
            Return Math.Abs(Val(奖号(0)) - Val(奖号(2)))
        End Function
        Public Shared Function 返回十个差(ByVal 奖号 As String) As Integer
            Return Math.Abs(Val(奖号(1)) - Val(奖号(2)))
        End Function
        Public Shared Function 返回百十积(ByVal 奖号 As String) As Integer
            ' In VB * binds tighter than Mod, so this is (a*b) Mod 10: 7 and 8 give 56, so the
            ' tail is 6.
            Return Val(奖号(0)) * Val(奖号(1)) Mod 10
        End Function
        Public Shared Function 返回百个积(ByVal 奖号 As String) As Integer
            Return Val(奖号(0)) * Val(奖号(2)) Mod 10
        End Function
        Public Shared Function 返回十个积(ByVal 奖号 As String) As Integer
            Return Val(奖号(1)) * Val(奖号(2)) Mod 10
        End Function
        Public Shared Function 返回最大号(ByVal 奖号 As String) As Integer
            Dim 号码 As Char() = 奖号.ToCharArray
            ' For digit characters, comparing Chars follows numeric order, so Max and Min of the
            ' characters give the largest and smallest digit.
            Return Val(号码.Max)
        End Function
        Public Shared Function 返回中间号(ByVal 奖号 As String) As Integer
            Dim 号码 As Char() = 奖号.ToCharArray
            Array.Sort(号码)
            ' After sorting, index 1 is the middle value of three digits. Repeated digits are
            ' kept, so 155 gives 5.
            Return Val(号码(1))
        End Function
        Public Shared Function 返回最小号(ByVal 奖号 As String) As Integer
            Dim 号码 As Char() = 奖号.ToCharArray
            Return Val(号码.Min)
        End Function
        Public Shared Function 返回积尾(ByVal 奖号 As String) As Integer
            Dim 积 As Integer = 1
            Dim 循环 As Integer
            ' Multiplies every digit, so any 0 forces the tail to 0. 257 gives 70, whose tail is
            ' 0.
            For 循环 = 0 To 奖号.Length - 1 Step 1
                积 *= Val(奖号(循环))
            Next
            Return 积 Mod 10
        End Function
        Public Shared Function 返回合合(ByVal 奖号 As String) As Integer
            ' By precedence this is (sum*2) Mod 10.
            Return 返回和值(奖号) * 2 Mod 10
        End Function
        Public Shared Function 返回差合(ByVal 奖号 As String) As Integer
            Dim 差合 As Integer
            Dim 号码 As Char() = 奖号.ToCharArray
            Array.Sort(号码)
            差合 += Math.Abs(Val(奖号(1)) - Val(奖号(0)))
            差合 += Math.Abs(Val(奖号(2)) - Val(奖号(0)))
            差合 += Math.Abs(Val(奖号(2)) - Val(奖号(1)))
            Return 差合 Mod 10
        End Function
        Public Shared Function 返回积合(ByVal 奖号 As String) As Integer
            ' The accumulator starts at 1, so 123 gives 1+2+3+6 = 12, tail 2.
            Dim 积合 As Integer = 1
            积合 += Val(奖号(1)) * Val(奖号(0))
            积合 += Val(奖号(2)) * Val(奖号(0))
            积合 += Val(奖号(2)) * Val(奖号(1))
            Return 积合 Mod 10
        End Function
        Public Shared Function 返回合积(ByVal 奖号 As String) As Integer
            ' Product of the three pairwise sums: 123 gives 3*4*5 = 60, tail 0.
            Dim 合积 As Integer = 1
            合积 *= (Val(奖号(1)) + Val(奖号(0)))
            合积 *= (Val(奖号(2)) + Val(奖号(0)))
            合积 *= (Val(奖号(2)) + Val(奖号(1)))
            Return 合积 Mod 10
        End Function
        Public Shared Function 返回差积(ByVal 奖号 As String) As Integer
            ' Any repeated digit makes one factor 0, so every number with a repeat yields 0.
            Dim 差积 As Integer = 1
            差积 *= Math.Abs(Val(奖号(1)) - Val(奖号(0)))
            差积 *= Math.Abs(Val(奖号(1)) - Val(奖号(2)))
            差积 *= Math.Abs(Val(奖号(2)) - Val(奖号(0)))
            Return 差积 Mod 10
        End Function
        Public Shared Function 返回积积(ByVal 奖号 As String) As Integer
            ' The result equals the square of the three-digit product: 123 gives 2*3*6 = 36, tail
            ' 6.
            Dim 积积 As Integer = 1
            积积 *= (Val(奖号(1)) * Val(奖号(0)))
            积积 *= (Val(奖号(2)) * Val(奖号(0)))
            积积 *= (Val(奖号(2)) * Val(奖号(1)))
            Return 积积 Mod 10
        End Function
        Public Shared Function 返回合跨合(ByVal 奖号 As String) As Integer
            Return (返回和尾(奖号) + 返回跨度(奖号)) Mod 10
        End Function
        Public Shared Function 返回合跨差(ByVal 奖号 As String) As Integer
            ' Unlike the 合 and 积 forms next to it, this difference is not reduced Mod 10.
            Return Math.Abs(返回和尾(奖号) - 返回跨度(奖号))
        End Function
        Public Shared Function 返回合跨积(ByVal 奖号 As String) As Integer
            Return (返回和尾(奖号) * 返回跨度(奖号)) Mod 10
        End Function
        Public Shared Function 返回位积合(ByVal 奖号 As String) As Integer
            Dim 位积 As Integer
            ' Positions are weighted 1, 2, 3 from the left: 123 gives 1+4+9 = 14, tail 4.
            For 循环 As Integer = 0 To 奖号.Length - 1 Step 1
                位积 += (循环 + 1) * Val(奖号(循环))
            Next
            Return 位积 Mod 10
        End Function
        Public Shared Function 返回反位积合(ByVal 奖号 As String) As Integer
            Dim 反位积 As Integer
            ' Positions are weighted 3, 2, 1 from the left: 123 gives 3+4+3 = 10, tail 0. A fourth
            ' position would get weight 0.
            For 循环 As Integer = 0 To 奖号.Length - 1
                反位积 += (3 - 循环) * Val(奖号(循环))
            Next
            Return 反位积 Mod 10
        End Function
        Public Shared Function 返回大数个数(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer
            For 循环 As Integer = 0 To 奖号.Length - 1
                ' The threshold is 5 and up, the same split that 返回大小 makes with > 4.
                If Val(奖号(循环)) >= 5 Then 个数 += 1
            Next
            Return 个数
        End Function
        Public Shared Function 返回奇数个数(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer
            For 循环 As Integer = 0 To 奖号.Length - 1
                If Val(奖号(循环)) Mod 2 = 1 Then 个数 += 1
            Next
            Return 个数
        End Function
        Public Shared Function 返回质数个数(ByVal 奖号 As String) As Integer
            Dim 个数 As Integer
            Dim 质数 As String = "2357"
            For 循环 As Integer = 0 To 奖号.Length - 1
                If 质数.Contains(奖号(循环)) Then
                    个数 += 1
                End If
            Next
            Return 个数
        End Function
        Public Shared Function 返回大小(ByVal 奖号 As String) As String
            Dim 大小 As New System.Text.StringBuilder
            ' Writes one character per position, in position order: 381 gives 小大小.
            For 循环 As Integer = 0 To 奖号.Length - 1
                If Val(奖号(循环)) > 4 Then
                    大小.Append("大")
                Else : 大小.Append("小")
                End If
            Next
            Return 大小.ToString
        End Function
        Public Shared Function 返回奇偶(ByVal 奖号 As String) As String
            Dim 奇偶 As New System.Text.StringBuilder
            For 循环 As Integer = 0 To 奖号.Length - 1
                If Val(奖号(循环)) Mod 2 = 1 Then
                    奇偶.Append("奇")
                Else : 奇偶.Append("偶")
                End If
            Next
            Return 奇偶.ToString
        End Function
        Public Shared Function 返回质合(ByVal 奖号 As String) As String
            Dim 质合 As New System.Text.StringBuilder
            For 循环 As Integer = 0 To 奖号.Length - 1
                If "2357".Contains(奖号(循环)) Then
                    质合.Append("质")
                Else
                    质合.Append("合")
                End If
            Next
            Return 质合.ToString
        End Function
        Public Shared Function 返回阴阳(ByVal 奖号 As String) As String
            Dim 阴阳 As New System.Text.StringBuilder
            For 循环 As Integer = 0 To 奖号.Length - 1
                ' Only 0, 2, 4 and 6 map to 阴; every other digit, 8 included, maps to 阳.
                If "0246".Contains(奖号(循环)) Then
                    阴阳.Append("阴")
                Else
                    阴阳.Append("阳")
                End If
            Next
            Return 阴阳.ToString
        End Function
        Public Shared Function 返回曲直(ByVal 奖号 As String) As String
            Dim 曲直 As New System.Text.StringBuilder
            For 循环 As Integer = 0 To 奖号.Length - 1
                ' Only 1, 3, 5 and 7 map to 曲; every other digit, 9 included, maps to 直.
                If "1357".Contains(奖号(循环)) Then
                    曲直.Append("曲")
                Else
                    曲直.Append("直")
                End If
            Next
            Return 曲直.ToString
        End Function
        Public Shared Function 返回定大号(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            Dim 大号 As New System.Text.StringBuilder
            Array.Sort(号码)
            ' Returns a single character after sorting, and for three digits index 2 is the
            ' largest.
            Return 号码(2)
        End Function
        Public Shared Function 返回定中号(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            Dim 中号 As New System.Text.StringBuilder
            Array.Sort(号码)
            Return 号码(1)
        End Function
        Public Shared Function 返回定小号(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            Dim 小号 As New System.Text.StringBuilder
            Array.Sort(号码)
            Return 号码(0)
        End Function
        Public Shared Function 返回形态1(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            Dim 半顺() As String = {"089", "190", "201", "302", "403", "504", "098"}

            ' The checks run in order and the first match wins: 豹子, then 对子, then 三顺, 半顺 or 杂六 on
            ' the sorted digits.
            If 奖号(0) = 奖号(1) AndAlso 奖号(0) = 奖号(2) AndAlso 奖号(1) = 奖号(2) Then
                Return "豹子"
            ElseIf 奖号(0) = 奖号(1) OrElse 奖号(0) = 奖号(2) OrElse 奖号(1) = 奖号(2) Then
                Return "对子"
            Else
                ' Sorting happens only here, after repeats have been excluded, so the three digits
                ' are distinct.
                Array.Sort(号码)
                If Val(号码(0)) = Val(号码(1)) - 1 AndAlso Val(号码(1)) = Val(号码(2)) - 1 Then
                    Return "三顺"
                ElseIf New String(号码) = "019" OrElse New String(号码) = "089" Then
                    Return "三顺"
                ElseIf Val(号码(0)) = Val(号码(1)) - 1 OrElse Val(号码(1)) = Val(号码(2)) - 1 Then
                    Return "半顺"
                ElseIf 半顺.Contains(New String(号码)) Then
                    Return "半顺"
                Else
                    Return "杂六"
                End If
            End If
        End Function
        Public Shared Function 返回形态2(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            ' The middle digit is compared with both ends, and ties fall through: 122 is neither 凸
            ' nor 凹 and ends as 上升, while 221 ends as 下降.
            If Val(奖号(1)) > Val(奖号(0)) AndAlso Val(奖号(1)) > Val(奖号(2)) Then
                Return "凸形"
            ElseIf Val(奖号(1)) < Val(奖号(0)) AndAlso Val(奖号(1)) < Val(奖号(2)) Then
                Return "凹形"
            ElseIf Val(奖号(1)) = Val(奖号(0)) AndAlso Val(奖号(1)) = Val(奖号(2)) Then
                Return "平行"
            ElseIf Val(奖号(0)) <= Val(奖号(1)) AndAlso Val(奖号(1)) <= Val(奖号(2)) Then
                Return "上升"
            Else
                Return "下降"
            End If
        End Function
        Public Shared Function 返回012路(ByVal 奖号 As String) As String
            Dim 路数 As New System.Text.StringBuilder
            For 循环 As Integer = 0 To 奖号.Length - 1
                路数.Append(Val(奖号(循环)) Mod 3)
            Next
            Return 路数.ToString
        End Function
        ''' <summary>
        ''' 公式检验按"返回"&amp;类型找到下面的形态；没有该形态时返回"无"，条件串中不会含有它。
        ''' 对子：恰好出现两次的数字写两遍，如112为"11"
        ''' </summary>
        Public Shared Function 返回对子(ByVal 奖号 As String) As String
            ' Groups follow order of first appearance, so in a longer string the earliest pair
            ' wins: 2211 gives 22.
            Dim 对 = 奖号.GroupBy(Function(c) c).Where(Function(g) g.Count = 2).Select(Function(g) g.Key & g.Key).FirstOrDefault
            Return If(对, "无")
        End Function
        Public Shared Function 返回豹子(ByVal 奖号 As String) As String
            ' Returns the whole input when every character is the same, so 777 comes back as 777.
            Return If(奖号.Length > 0 AndAlso 奖号.Distinct.Count = 1, 奖号, "无")
        End Function
        ''' <summary>
        ''' 各位都不同且连成一串的号码(如534、13524)，返回从小到大的顺子"345"
        ''' </summary>
        Public Shared Function 返回5顺(ByVal 奖号 As String) As String
            Dim 号码 As Char() = 奖号.ToCharArray
            Array.Sort(号码)
            ' Distinct digits whose maximum minus minimum equals their count minus one must be
            ' consecutive: 13524 sorts to 12345, and 5-1 = 4.
            If 号码.Length < 3 OrElse 号码.Distinct.Count < 号码.Length OrElse Val(号码.Last) - Val(号码(0)) <> 号码.Length - 1 Then Return "无"
            Return New String(号码)
        End Function
        ''' <summary>
        ''' 所有恰好出现两次的数字各写两遍，从小到大，如11223为"1122"
        ''' </summary>
        Public Shared Function 返回5对子(ByVal 奖号 As String) As String
            ' Each item is one digit written twice, so ordering the strings orders them by digit.
            Dim 对 = 奖号.GroupBy(Function(c) c).Where(Function(g) g.Count = 2).Select(Function(g) g.Key & g.Key).OrderBy(Function(x) x).ToArray
            Return If(对.Length > 0, Join(对, ""), "无")
        End Function
        ''' <summary>
        ''' 出现三次及以上的数字写三遍，如11121为"111"
        ''' </summary>
        Public Shared Function 返回5豹子(ByVal 奖号 As String) As String
            ' The digit is always written exactly three times, even when it appears four or five
            ' times: 11111 gives 111.
            Dim 豹 = 奖号.GroupBy(Function(c) c).Where(Function(g) g.Count >= 3).Select(Function(g) New String(g.Key, 3)).FirstOrDefault
            Return If(豹, "无")
        End Function
        ''' <summary>
        ''' 同5顺，但9与0相连(包角)，如901、8901；返回从顺子起点开始的各数，如"901"
        ''' </summary>
        Public Shared Function 返回5顺包角(ByVal 奖号 As String) As String
            ' Repeats are rejected first, so a run of the same length whose characters are all
            ' found in the input has the same digit set as the input.
            If 奖号.Length < 3 OrElse 奖号.Distinct.Count < 奖号.Length Then Return "无"
            ' Starting points are tried from 0 to 9 and the run wraps with Mod 10: start 8 with
            ' four digits builds 8901. A plain run such as 345 is found too.
            For 起点 As Integer = 0 To 9
                Dim 顺 As String = ""
                For i As Integer = 0 To 奖号.Length - 1
                    顺 &= ((起点 + i) Mod 10).ToString
                Next
                ' The first starting point that matches is returned.
                If 顺.All(Function(c) 奖号.Contains(c)) Then Return 顺
            Next
            Return "无"
        End Function
        ''' <summary>
        ''' 牛牛：任取三个数字之和为10的倍数时，其余数字之和的尾数为牛几(0为牛牛)；返回所有可能的牛数，无牛为""
        ''' </summary>
        Public Shared Function 返回包牛牛(ByVal 奖号 As String) As String
            ' The SortedSet drops duplicate niu values and makes the joined output ascending.
            Dim 牛 As New SortedSet(Of Integer)
            Dim 和 As Integer = 返回和值(奖号)
            ' With fewer than three digits no triple exists, and the result is "" rather than "无".
            If 奖号.Length < 3 Then Return ""
            ' Combinations are taken over position indexes written as strings, and each item is
            ' read character by character as positions. This holds while indexes stay single
            ' digits.
            For Each 三 As String In 组合(Enumerable.Range(0, 奖号.Length).Select(Function(i) i.ToString).ToArray, 3)
                Dim 三和 As Integer = 三.Sum(Function(c) Val(奖号(Val(c))))
                ' The tail of the remaining digits' sum is recorded: 12379 has total 22, and only
                ' 1+2+7 = 10 qualifies, so the rest 3+9 = 12 gives 2 and the result is "2".
                If 三和 Mod 10 = 0 Then 牛.Add((和 - 三和) Mod 10)
            Next
            Return String.Join("", 牛)
        End Function
    End Class
End Module
