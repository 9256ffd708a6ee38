Imports System.Runtime.CompilerServices

Partial Module Module1


    ''' <summary>
    ''' 判断奖号中的两码组合出现次数是否在范围内
    ''' </summary>
    ''' <param name="奖号">排号为"012"</param>
    ''' <param name="范围">连码匹配出 符合范围内的中奖注数</param>
    ''' <param name="计重">计重则为两码出现2次即奖励2注 否则只奖励1注</param>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 中两码(奖号 As String, 两码 As String, 范围 As String, 计重 As Boolean) As Boolean
        ' The draw is reduced to its three two-digit pairs after sorting its characters, so the
        ' order of digits is ignored. 奖号 needs at least three characters, or the indexing below
        ' throws. Example: "210" sorts to "012" and yields the pairs "01", "02" and "12".
        Dim zj As New List(Of String)
        Dim zj_arr() As Char = 奖号.ToCharArray()
        Dim Dic As New Dictionary(Of String, Integer)
        Dim count As Integer
        Array.Sort(zj_arr)
        zj.Add(zj_arr(0) & zj_arr(1))
        zj.Add(zj_arr(0) & zj_arr(2))
        zj.Add(zj_arr(1) & zj_arr(2))
        ' Each "/"-separated selection is character-sorted in the same way and kept once as a
        ' dictionary key, whose value is never read. So "21" and "12" both become the single key
        ' "12", and empty entries are dropped.
        Dim split_号码() As String = 两码.Split(New String() {"/"}, StringSplitOptions.RemoveEmptyEntries)
        Dim i1 As Integer
        For i1 = 0 To split_号码.Length - 1
            Dim zj_str() As Char = split_号码(i1).ToCharArray()
            Array.Sort(zj_str)
            split_号码(i1) = New String(zj_str)
            '判断字典是否已存在当前中奖号码
            If Not Dic.ContainsKey(New String(zj_str)) Then
                Dic.Add(New String(zj_str), 0)
            End If
        Next
        Dim i2 As Integer
        ' With 计重, each of the three draw pairs found among the keys counts, so a repeated pair
        ' scores twice: draw "112" gives "11", "12", "12", and selection "12" counts 2. Without
        ' it, each distinct key found in the draw counts once, so the same case counts 1.
        If 计重 Then
            For i2 = 0 To zj.Count - 1
                If Dic.ContainsKey(zj(i2)) Then
                    count += 1
                End If
            Next
        Else
            For i2 = 0 To Dic.Keys.Count - 1
                If zj.Contains(Dic.Keys(i2)) Then
                    count += 1
                End If
            Next
        End If

        ' 范围 is tested as a substring for the count's digits, e.g. 范围 "1,2" accepts counts 1 and 2
        ' and rejects 0.
        If 范围.Contains(count.ToString) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 返回不重复不递减的数字
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 返回数字(s As String) As String
        Dim a As New List(Of String)
        Dim i As Integer
        ' Each character is tested alone with IsNumeric, so only characters that are numeric on
        ' their own survive. The digit-only string, e.g. "12" from "1a2", is then handed to 去重.
        For i = 0 To s.Length - 1
            Dim t As String = s(i)
            If IsNumeric(t) Then
                a.Add(t)
            End If
        Next
        Return 去重(Join(a.ToArray, ""))
    End Function
    ''' <summary>
    ''' 返回不去重但是会去掉非数字
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 返回数字不去重(s As String) As String
        Dim a As New List(Of String)
        Dim i As Integer
        ' This is the same filter without 去重, so repeats and order are kept: "1a2b2" gives "122".
        For i = 0 To s.Length - 1
            Dim t As String = s(i)
            If IsNumeric(t) Then
                a.Add(t)
            End If
        Next
        Return Join(a.ToArray, "")
    End Function

    ''' <summary>
    ''' 拆分所有文字为数字数组 重复自动清理
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 拆分为数字数组(s As String) As String()
        Dim a As New List(Of String), tmp As New List(Of String)
        Dim i2() As String
        Dim i As Integer
        ' Every distinct non-numeric character becomes a separator. The input is split on them
        ' with empty pieces dropped, so "123,,321 44" gives "123", "321" and "44".
        For i = 0 To s.Length - 1
            If Not IsNumeric(s(i)) AndAlso Not a.Contains(s(i)) Then
                a.Add(s(i))
            End If
        Next
        Dim str As String
        ' When the input has only digits the separator array is empty. String.Split then falls
        ' back to whitespace, so the whole string comes back as one piece.
        i2 = s.Split(a.ToArray, StringSplitOptions.RemoveEmptyEntries)
        ' Within each piece, repeated characters are removed, keeping the first occurrence and the
        ' order: "44" becomes "4" and "121" becomes "12".
        For i = 0 To i2.Length - 1
            tmp.Clear()
            str = i2(i)
            Dim num As Integer
            For num = 0 To str.Length - 1
                If Not tmp.Contains(str(num)) Then
                    tmp.Add(str(num))
                End If
            Next
            i2(i) = Join(tmp.ToArray, "")
        Next
        Return i2
    End Function
    ''' <summary>
    ''' 返回所有数字 分成数组
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 返回数字数组(去掉重复 As Boolean, s As String, Optional 类型 As String = "", Optional 排序 As Boolean = True) As String()
        ' t collects the result. twe first holds the separators and is later reused as a grouping
        ' buffer, and t2 holds the pieces of one group on the compound 组选 path.
        Dim t As New List(Of String), twe As New List(Of String), t2 As New List(Of String)
        ' Any exception while parsing shows a message box and makes the function return an empty
        ' array.
        Try
            Select Case 类型
                Case "定位"
                    Dim i As Integer
                    ' Every branch starts the same way, collecting each non-numeric character,
                    ' repeats included, as a split separator.
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    Dim i1() As String, i2 As Integer
                    i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                    For i2 = 0 To i1.Length - 1
                        ' For 定位, each piece passes through 去重. Whole pieces are de-duplicated
                        ' only with 去掉重复, and sorted only with 排序.
                        s = 去重(i1(i2))
                        If 去掉重复 Then
                            If Not t.Contains(s) Then
                                t.Add(s)
                            End If
                        Else
                            t.Add(s)
                        End If
                    Next
                    If 排序 Then t.Sort()
                Case "单式"
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    Dim i1() As String, i2 As Integer
                    i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                    For i2 = 0 To i1.Length - 1
                        ' For 单式, sorting the characters makes a piece order-independent. "321"
                        ' and "123" both become "123" and, with 去掉重复, collapse into one entry.
                        Dim s1() As Char = i1(i2).ToCharArray()
                        Array.Sort(s1)
                        If 去掉重复 Then
                            If Not t.Contains(New String(s1)) Then
                                t.Add(New String(s1))
                            End If
                        Else
                            t.Add(New String(s1))
                        End If
                    Next
                    If 排序 Then t.Sort()
                Case "组选"
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    '判断下有没有重复排号 有就进入复式数字判断
                    Dim i1() As String = s.Split(New String() {"/", "-", "#"}, StringSplitOptions.RemoveEmptyEntries), 重复 As Integer = 0
                    Dim i2 As Integer
                    For i2 = 0 To i1.Length - 1
                        Dim i3() As String = i1(i2).Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                        If i3.Length <> 1 Then
                            重复 = 1
                            Exit For
                        End If
                    Next
                    If 重复 = 0 Then
                        ' On the simple path every piece is character-sorted, exactly as in 单式.
                        i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                        For i2 = 0 To i1.Length - 1
                            Dim s1() As Char = i1(i2).ToCharArray()
                            Array.Sort(s1)
                            If 去掉重复 Then
                                If Not t.Contains(New String(s1)) Then
                                    t.Add(New String(s1))
                                End If
                            Else
                                t.Add(New String(s1))
                            End If
                        Next
                        If 排序 Then t.Sort()
                    Else
                        Dim j As Integer
                        For j = 0 To i1.Length - 1
                            ' On the compound path, groups with no digits are skipped, and each
                            ' piece in a group is character-sorted and optionally de-duplicated.
                            ' The group is always sorted and joined with "/", whatever 排序 says,
                            ' and the groups themselves are never sorted. Example: "43,12/56"
                            ' gives "12/34" and "56".
                            Dim t3() As String = i1(j).Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries), k As Integer
                            If t3.Length = 0 Then
                                Continue For
                            End If
                            t2.Clear()
                            For k = 0 To t3.Length - 1
                                Dim s1() As Char = t3(k).ToCharArray()
                                Array.Sort(s1)
                                If 去掉重复 Then
                                    If Not t2.Contains(New String(s1)) Then
                                        t2.Add(New String(s1))
                                    End If
                                Else
                                    t2.Add(New String(s1))
                                End If
                            Next
                            t2.Sort()
                            s = Join(t2.ToArray, "/")
                            If 去掉重复 Then
                                If Not t.Contains(s) Then
                                    t.Add(s)
                                End If
                            Else
                                t.Add(s)
                            End If
                        Next
                    End If

                Case "组二", "组二胆", "组二定二码", "组三", "组三胆", "组三定二码", "组六", "组六胆", "组六定二码", "直选组合", "三码组合"
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    Dim i1() As String, i2 As Integer
                    i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                    For i2 = 0 To i1.Length - 1
                        ' For the grouped plays, each piece passes through 去重, and consecutive
                        ' pieces are joined in threes with ",": the first three pieces form one
                        ' entry, the next three the next. 排序 is not applied here.
                        s = 去重(i1(i2))
                        i1(i2) = s
                    Next
                    Dim j As Integer
                    ' If the piece count is not a multiple of three, i1(j) runs past the end of
                    ' the array. The exception is caught below and the result is empty.
                    For i = 0 To i1.Length - 1 Step 3
                        twe.Clear()
                        For j = i To i + 2
                            twe.Add(i1(j))
                        Next
                        s = Join(twe.ToArray, ",")
                        If 去掉重复 Then
                            If Not t.Contains(s) Then
                                t.Add(s)
                            End If
                        Else
                            t.Add(s)
                        End If
                    Next
                Case "两码组合"
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    Dim i1() As String, i2 As Integer
                    i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                    For i2 = 0 To i1.Length - 1
                        s = 去重(i1(i2))
                        i1(i2) = s
                    Next
                    Dim j As Integer
                    ' 两码组合 works the same way but in pairs. An odd piece count ends in the same
                    ' caught exception and an empty result.
                    For i = 0 To i1.Length - 1 Step 2
                        twe.Clear()
                        For j = i To i + 1
                            twe.Add(i1(j))
                        Next
                        s = Join(twe.ToArray, ",")
                        If 去掉重复 Then
                            If Not t.Contains(s) Then
                                t.Add(s)
                            End If
                        Else
                            t.Add(s)
                        End If
                    Next
                Case Else
                    Dim i As Integer
                    For i = 0 To s.Length - 1
                        Dim x1 As String = s(i)
                        If Not IsNumeric(x1) Then
                            twe.Add(x1)
                        End If
                    Next
                    Dim i1() As String, i2 As Integer
                    ' For any other type, pieces are kept as they are, with optional
                    ' de-duplication and sorting; "12,34,12" with 去掉重复 gives "12" and "34".
                    i1 = s.Split(twe.ToArray, StringSplitOptions.RemoveEmptyEntries)
                    For i2 = 0 To i1.Length - 1
                        s = i1(i2)
                        If 去掉重复 Then
                            If Not t.Contains(s) Then
                                t.Add(s)
                            End If
                        Else
                            t.Add(s)
                        End If
                    Next
                    If 排序 Then t.Sort()
            End Select
        Catch ex As Exception
            MsgBox("函数：返回数字数组，解析遇到错误")
            t.Clear()
        End Try

        Return t.ToArray
    End Function

    ''' <summary>
    ''' Returns True only when some element of 和值内容 equals 和值 exactly as a string, so "5" does not
    ''' match "05".
    ''' </summary>
    <MethodImpl(MethodImplOptions.NoInlining)>
    Friend Function 中和值(和值 As String, 和值内容() As String) As Boolean
        If 和值内容.Contains(和值) Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
