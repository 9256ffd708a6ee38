' Digit helpers for number strings whose first three characters are read as hundreds, tens and
' units. 排列 lists every distinct ordering of a string's characters using swap-based recursion,
' collecting results in a shared array that q clears first. 条件计算 maps each digit through +5,
' 9-minus and 10-minus transforms and concatenates the results per digit, in some cases passing
' them through 去重不排序. It also gives sums, span, sorted pairs and absent digits. Digits are read
' with Val, so a non-digit character counts as 0.
Imports System.Text

Partial Module Module1
    Class 排列
        ''' <summary>
        ''' Shared across calls; each q call replaces it, so results from an earlier call must be
        ''' used before the next one.
        ''' </summary>
        Shared TotalArray() As String = {}
        Public Shared Function q(ByVal s As String, ByVal inst As String) As String()
            TotalArray = {}
            ExePerm(s, inst)
            Return TotalArray
        End Function
        ''' <summary>全排列
        '''
        ''' </summary>
        ''' <param name="strVal">排列的字符串</param>
        ''' <param name="inst">间隔符</param>
        ''' <remarks></remarks>
        Public Shared Sub ExePerm(ByVal strVal As String, ByVal inst As String)
            Dim len As Integer = strVal.Length
            ' An empty string gives an empty array and Perm(…, 0, -1), which records one empty
            ' result, so q("") returns {""}.
            Dim ListTar(len - 1) As String
            For i As Integer = 0 To len - 1
                ListTar(i) = strVal.Chars(i)
            Next
            Perm(ListTar, 0, len - 1, inst)
        End Sub

        ''' <summary>全排列
        '''
        ''' </summary>
        ''' <param name="ListTar">引用变量</param>
        ''' <param name="k">参数</param>
        ''' <param name="m">长度</param>
        ''' <param name="inst">参数</param>
        ''' <remarks></remarks>
        Public Shared Sub Perm(ByRef ListTar() As String, ByVal k As Integer, ByVal m As Integer, ByVal inst As String)
            ' k > m means every position is fixed, so the current arrangement is one finished
            ' ordering.
            If k > m Then
                Dim szRar As New StringBuilder
                For i As Integer = 0 To m
                    szRar.Append(ListTar(i))
                    szRar.Append(inst)
                Next

                ' Trim strips only whitespace, so the trailing separator disappears when inst is "
                ' " ("1 2 3 " becomes "1 2 3") but stays when it is ",".
                Dim output As String = szRar.ToString().Trim()               'result
                ' Repeated characters produce identical orderings; for "112", only 3 of the 6
                ' arrangements are kept.
                If Not TotalArray.Contains(output) Then
                    ReDim Preserve TotalArray(TotalArray.Length)
                    TotalArray(TotalArray.Length - 1) = output
                End If
            Else
                For I As Integer = k To m
                    Swap(ListTar(k), ListTar(I))
                    Perm(ListTar, k + 1, m, inst)
                    Swap(ListTar(k), ListTar(I))
                Next
            End If
        End Sub
        ''' <summary>互换位置
        '''
        ''' </summary>
        ''' <param name="Num1">参数1</param>
        ''' <param name="Num2">参数2</param>
        ''' <remarks></remarks>
        Public Shared Sub Swap(ByRef Num1 As String, ByRef Num2 As String)
            ' Array elements passed ByRef are updated in place, which is how Perm's swaps reach
            ' ListTar.
            Dim temp As String = Num1
            Num1 = Num2
            Num2 = temp
        End Sub
    End Class

    Partial Class 条件计算

        ''' <summary>
        ''' These positional readers need at least three characters and throw an index error on
        ''' shorter input.
        ''' </summary>
        Public Shared Function 返回百位(ByVal 奖号 As String) As String

            Return 奖号(0)
        End Function
        Public Shared Function 返回十位(ByVal 奖号 As String) As String

            Return 奖号(1)
        End Function
        Public Shared Function 返回个位(ByVal 奖号 As String) As String

            Return 奖号(2)
        End Function
        Public Shared Function 返回百十位(ByVal 奖号 As String) As String

            Return 奖号.Substring(0, 2)
        End Function

        Public Shared Function 返回百个位(ByVal 奖号 As String) As String

            Return 奖号(0) & 奖号(2)
        End Function
        Public Shared Function 返回十个位(ByVal 奖号 As String) As String

            Return 奖号.Substring(1, 2)
        End Function

#Region "多码之间的运算"
        '*******************************************************************************************************************
        Public Shared Function 返回胆码(ByVal 奖号 As String) As String

            Return 奖号
        End Function
        Public Shared Function 返回不定位胆(ByVal 奖号 As String) As String

            Return 奖号
        End Function
        Public Shared Function 返回补码(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                ' (10 - d) Mod 10 maps 0 to 0 and 3 to 7.
                tmp.Add((10 - Val(奖号(i))) Mod 10)
            Next

            Return Join(tmp.ToArray, "")
        End Function
        Public Shared Function 返回对码(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                ' Example: 3 becomes 8 and 7 becomes 2.
                tmp.Add((Val(奖号(i)) + 5) Mod 10)
            Next

            Return Join(tmp.ToArray, "")
        End Function
        Public Shared Function 返回和9码(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                ' No Mod is applied here, so a non-digit (Val 0) gives 9.
                tmp.Add((9 - Val(奖号(i))))
            Next

            Return Join(tmp.ToArray, "")
        End Function

        ''' <summary>
        ''' For each digit, appends the digit, its +5 code and its 9-minus code: "12" gives "168" +
        ''' "277" = "168277".
        ''' </summary>
        Public Shared Function 返回胆对九(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String
                y = 返回对码(x)
                tmp.Add(y)

                y = 返回和9码(x)
                tmp.Add(y)

            Next
            Return Join(tmp.ToArray, "")
        End Function
        '*********************************************
        Public Shared Function 返回胆对九去重(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String
                y = 返回对码(x)
                tmp.Add(y)
                y = 返回和9码(x)
                tmp.Add(y)
            Next
            Dim 杀数 As String
            杀数 = Join(tmp.ToArray, "")
            Return 去重不排序(杀数)
        End Function
        ''' <summary>
        ''' Per digit: the digit, +5 code and 10-minus code, so 3 gives "387".
        ''' </summary>
        Public Shared Function 返回胆对补(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String

                y = 返回对码(x)
                tmp.Add(y)

                y = 返回补码(x)
                tmp.Add(y)

            Next
            Return Join(tmp.ToArray, "")
        End Function
        Public Shared Function 返回胆对补去重(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String

                y = 返回对码(x)
                tmp.Add(y)

                y = 返回补码(x)
                tmp.Add(y)

            Next
            Dim 杀数 As String
            杀数 = Join(tmp.ToArray, "")

            Return 去重不排序(杀数)
        End Function
        '*********************************************
        Public Shared Function 返回胆九补(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String
                y = 返回和9码(x)
                tmp.Add(y)
                y = 返回补码(x)
                tmp.Add(y)
            Next
            Return Join(tmp.ToArray, "")
        End Function
        Public Shared Function 返回胆九补去重(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                tmp.Add(x)
                Dim y As String
                y = 返回和9码(x)
                tmp.Add(y)
                y = 返回补码(x)
                tmp.Add(y)
            Next
            Dim 杀数 As String
            杀数 = Join(tmp.ToArray, "")

            Return 去重不排序(杀数)
        End Function
        '*********************************************
        Public Shared Function 返回对九补(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                Dim y As String

                y = 返回对码(x)
                tmp.Add(y)

                y = 返回和9码(x)
                tmp.Add(y)
                y = 返回补码(x)
                tmp.Add(y)
            Next

            Return Join(tmp.ToArray, "")
        End Function
        '*********************************************
        Public Shared Function 返回对九补去重(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                Dim x As String = 奖号(i)
                Dim y As String

                y = 返回对码(x)
                tmp.Add(y)

                y = 返回和9码(x)
                tmp.Add(y)
                y = 返回补码(x)
                tmp.Add(y)
            Next

            Return 去重不排序(Join(tmp.ToArray, ""))
        End Function
#End Region
        '-----------------------------------------------------
        Public Shared Function 返回码差积(ByVal 奖号 As String) As String
            ' Joins the 返回两码差 and 返回两码积 results with no separator.
            Dim tmp As New List(Of String)
            Dim output As String

            output = 返回两码差(奖号, False, True)
            tmp.Add(output)

            output = 返回两码积(奖号, False)
            tmp.Add(output)

            output = Join(tmp.ToArray, "")
            Return output
        End Function

        Public Shared Function 返回进位码差(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            Dim output As String

            output = 返回两码差(奖号, False, True)
            tmp.Add(output)

            output = Join(tmp.ToArray, "")
            Return output
        End Function
        ''' <summary>
        ''' Returns the input unchanged unless 去掉重复 is set.
        ''' </summary>
        Public Shared Function 返回不定位复式(ByVal 奖号 As String, ByVal 去掉重复 As Boolean) As String
            Return If(去掉重复, 去重不排序(奖号), 奖号)

        End Function
        ''' <summary>
        ''' 定位三码复式
        ''' </summary>
        ''' <param name="奖号"></param>
        ''' <returns></returns>


        Public Shared Function 返回定位复式(ByVal 奖号 As String) As String

            ' Example: "123" gives "1,2,3".
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                tmp.Add(奖号(i))
            Next

            Return Join(tmp.ToArray, ",")
        End Function

        ''' <summary>
        ''' Three pair values in fixed order (hundreds-tens, hundreds-units, tens-units),
        ''' comma-separated.
        ''' </summary>
        Public Shared Function 返回定位两码合复式(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            tmp.Add(返回百十合(奖号).ToString)
            tmp.Add(返回百个合(奖号).ToString)
            tmp.Add(返回十个合(奖号).ToString)

            Return Join(tmp.ToArray, ",")

        End Function
        Public Shared Function 返回定位两码差复式(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            tmp.Add(返回百十差(奖号).ToString)
            tmp.Add(返回百个差(奖号).ToString)
            tmp.Add(返回十个差(奖号).ToString)

            Return Join(tmp.ToArray, ",")
        End Function
        Public Shared Function 返回定位两码积复式(ByVal 奖号 As String) As String

            Dim tmp As New List(Of String)
            tmp.Add(返回百十积(奖号).ToString)
            tmp.Add(返回百个积(奖号).ToString)
            tmp.Add(返回十个积(奖号).ToString)

            Return Join(tmp.ToArray, ",")
        End Function
        Public Shared Function 返回合变(ByVal 奖号 As String) As String
            ' Example "589": x = 13 Mod 10 = 3, y = 17 Mod 10 = 7, result (3+7) Mod 10 = "0".
            Dim x As Integer = (Val(奖号(0)) + Val(奖号(1))) Mod 10
            Dim y As Integer = (Val(奖号(1)) + Val(奖号(2))) Mod 10
            Return ((x + y) Mod 10).ToString
        End Function
        Public Shared Function 返回差变(ByVal 奖号 As String) As String
            ' Example "589": x = |5-8| = 3, y = |8-9| = 1, result |3-1| = "2".
            Dim x As Integer = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
            Dim y As Integer = Math.Abs(Val(奖号(1)) - Val(奖号(2)))
            Return Math.Abs(x - y).ToString
        End Function

        Public Shared Function 返回杀号(ByVal 奖号 As String) As String

            Dim SB As New Text.StringBuilder

            ' Lists the digits that do not appear, ascending: "589" gives "0123467".
            For i As Integer = 0 To 9
                If 奖号.Contains(i.ToString) = False Then
                    SB.Append(i.ToString)
                End If
            Next

            Return SB.ToString
        End Function
        Public Shared Function 返回两码(ByVal 奖号 As String) As String()

            Dim tmp() As Char = 奖号.ToCharArray   '---------------将号码转化为字符数组
            ' Sorting makes the pairs independent of input order: "952" sorts to "259" and gives
            ' "25", "29", "59". Extra characters beyond three are ignored after the sort.
            Array.Sort(tmp)                 '---------------数组排序

            Dim Rtn(2) As String

            Rtn(0) = tmp(0) & tmp(1)
            Rtn(1) = tmp(0) & tmp(2)
            Rtn(2) = tmp(1) & tmp(2)

            Return Rtn
        End Function
#Region "和与跨度"
        '*******************************************************************************************************************
        Public Shared Function 返回和尾(ByVal 奖号 As String) As Integer
            ' Example: "589" sums to 22, so the tail is 2.
            Return 返回和值(奖号) Mod 10
        End Function
        Public Shared Function 返回跨度(ByVal 奖号 As String) As Integer

            Dim tmp() As Char = 奖号.ToCharArray
            ' Char comparison matches numeric order for digits: "589" gives 9-5 = 4.
            Return Val(tmp.Max) - Val(tmp.Min)
        End Function
        Public Shared Function 返回和值(ByVal 奖号 As String) As Integer
            Dim Result As Integer
            For i As Integer = 0 To 奖号.Length - 1
                Result += Val(奖号.Chars(i))
            Next

            Return Result
        End Function
        Public Shared Function 返回大数和(ByVal 奖号 As String) As Integer
            Dim Dcount, BigSum, tmp As Integer    '----------------计数

            For i As Integer = 0 To 奖号.Length - 1
                tmp = Val(奖号.Chars(i))
                '------------------------------------------------
                If tmp >= 5 Then
                    Dcount += 1
                    BigSum += tmp
                End If
            Next
            '------------------------------------------------
            If Dcount > 0 Then
                Return BigSum
            Else
                Return -1
            End If

        End Function
#End Region
    End Class

End Module
