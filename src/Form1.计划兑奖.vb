' Tracks a multi-draw prediction plan against the draw grid dgv奖号, whose column 0 holds issue
' numbers and column 1 drawn numbers. 预测本期计划 stores the set typed in TextBox146 as 上期结果, starts or
' continues a cycle and appends or replaces a history line in lst计划历史. 上期计划兑奖 later tests the
' newest draw against that set through testresult, rewrites the last history line as hit, expired
' or pending, and restarts the cycle on a hit or expiry. Both rebuild TextBox141 from the history,
' optionally trimmed to the last N entries. The fields 上期结果, 周期开始, 周期结束 and 中出次数 are shared
' between the two and cleared by 重置计划.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set saved by the last prediction and checked at settlement; while it is empty, settlement
    ''' does nothing.
    ''' </summary>
    Private 上期结果 As String
    ''' <summary>
    ''' Grid row index where the current cycle begins; when it equals RowCount, no draw has arrived
    ''' since the cycle started.
    ''' </summary>
    Private 周期开始 As Integer
    ''' <summary>
    ''' Last row index of the cycle, start + length - 1: start 100 with length 3 gives 102.
    ''' </summary>
    Private 周期结束 As Integer
    ''' <summary>
    ''' Hits counted across settlements; used for the hit and miss totals and the rate.
    ''' </summary>
    Private 中出次数 As Integer

    Private Sub 上期计划兑奖(ByVal 计划类型 As String)
        '*****处理计划*****
        Dim 计划长度 As Integer
        Dim phs As TextBox

        Dim str_arry() As String = {}
        Dim lst_按期, lst_显示 As New List(Of String)

        Dim 计划思路 As String
        Dim 计划中断 As String '计划中断必须一致
        Dim 计划中断2 As String

        Dim fstr_预测3D As String

        Select Case 计划类型
            Case "前三码", "中三码", "后三码", "前二组选", "后二组选"

                计划思路 = TextBox140.Text
                计划中断 = TextBox145.Text '计划中断必须一致
                计划中断2 = TextBox144.Text
                计划长度 = NumericUpDown297.Value
                fstr_预测3D = TextBox143.Text

                phs = TextBox141
        End Select



        '处理兑奖
        If 上期结果 <> "" And 周期开始 <> dgv奖号.RowCount Then

            ' With CheckBox148 unchecked the set goes at the top, followed by a 20-dash rule;
            ' otherwise it is appended at the bottom further down.
            If CheckBox148.Checked = False Then
                lst_显示.Add(上期结果 & vbCrLf)
                lst_显示.Add(StrDup(20, "-") & vbCrLf)
            End If


            ' Count of numbers in the set, written into the history line.
            Dim 分析期数 As Integer = 返回数字数组(False, 上期结果, " ").Length
            ' The newest draw is always the last grid row.
            Dim 本期奖号 As String = dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString


            周期结束 = 周期开始 + 计划长度 - 1


            ' Issue at cycle start; its last 3 characters and those of the issue length - 1 steps
            ' later form the "start-end" label.
            Dim strkey As String = dgv奖号.Item(0, 周期开始).Value.ToString

            ' On a hit, the line gets the newest issue, the draw and the 计划中断 marker, and the next
            ' cycle starts at RowCount, the index the next draw will occupy.
            If testresult(计划类型, 本期奖号, 上期结果) = True Then
                中出次数 += 1

                lst计划历史.Item(lst计划历史.Count - 1) = Strings.Right(strkey, 3) & "-" & Strings.Right(cx.求下N期号(strkey, 计划长度 - 1), 3) & "    " & 计划思路 & 计划类型 & 分析期数 & "    " & Strings.Right(dgv奖号.Item(0, dgv奖号.RowCount - 1).Value.ToString, 3) & "    " & dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString & "     " & 计划中断 & vbCrLf


                周期开始 = dgv奖号.RowCount
                周期结束 = 周期开始 + 计划长度 - 1
            Else

                ' Miss on the cycle's final row: with start 100 and length 3, RowCount 103 makes
                ' row 102 the newest, so the plan expires with 计划中断2.
                If dgv奖号.RowCount - 1 = 周期结束 Then
                    lst计划历史.Item(lst计划历史.Count - 1) = Strings.Right(dgv奖号.Item(0, 周期开始).Value.ToString, 3) & "-" & Strings.Right(cx.求下N期号(strkey, 计划长度 - 1), 3) & "    " & 计划思路 & 计划类型 & 分析期数 & "    " & Strings.Right(dgv奖号.Item(0, dgv奖号.RowCount - 1).Value.ToString, 3) & "    " & dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString & "     " & 计划中断2 & vbCrLf


                    周期开始 = dgv奖号.RowCount
                    周期结束 = 周期开始 + 计划长度 - 1

                ElseIf 周期开始 <= dgv奖号.RowCount - 1 Then


                    ' Still inside the cycle, so the line is rebuilt with a period count of
                    ' RowCount - start + 1: start 100 and RowCount 102 give "3期".
                    lst计划历史.Item(lst计划历史.Count - 1) = Strings.Right(strkey, 3) & "-" & Strings.Right(cx.求下N期号(strkey, 计划长度 - 1), 3) & "    " & 计划思路 & 计划类型 & 分析期数 & "    " & dgv奖号.RowCount - 周期开始 + 1 & "期     " & fstr_预测3D & vbCrLf

                End If

            End If

            ' A copy is taken so trimming never alters lst计划历史.
            lst_按期 = New List(Of String)(lst计划历史)
            If CheckBox147.Checked = True Then
                ' Keeps only the last NumericUpDown298 entries, removing backward so indexes stay
                ' valid: 10 entries with value 4 remove indexes 5 to 0. If the value is at least
                ' the count, the loop does not run.
                For idx As Integer = lst_按期.Count - NumericUpDown298.Value - 1 To 0 Step -1
                    lst_按期.RemoveAt(idx)
                Next
            End If


            For i = 0 To lst_按期.Count - 1
                lst_显示.Add(lst_按期.Item(i))
            Next

            If TextBox147.Text <> "" Then
                lst_显示.Add(StrDup(20, "-") & vbCrLf)
                lst_显示.Add(TextBox147.Text & vbCrLf)
            End If

            If CheckBox148.Checked = True Then
                lst_显示.Add(StrDup(20, "-") & vbCrLf)
                lst_显示.Add(上期结果 & vbCrLf)
            End If

            ' Every entry already ends in a line break, so entries are joined with no separator.
            phs.Text = Join(lst_显示.ToArray, "")
        End If

        '*****处理兑奖*****

    End Sub

    ''' <summary>
    ''' Registers TextBox146 as the prediction for the next issue and shows the history with hit
    ''' statistics.
    ''' </summary>
    Private Sub 预测本期计划(ByVal 计划类型 As String)
        ' The newest row is read below, so an empty grid is skipped.
        If dgv奖号.RowCount = 0 Then Exit Sub


        '*****处理计划*****

        Dim 计划长度 As Integer
        Dim 计划思路 As String
        Dim 计划中断 As String '计划中断必须一致
        Dim 计划中断2 As String
        Dim key As String
        Dim fstr_预测3D As String

        Dim phs As TextBox
        Dim str_arry() As String = {}
        Dim lst_按期, lst_显示 As New List(Of String)

        Select Case 计划类型
            Case "前三码", "中三码", "后三码", "前二组选", "后二组选"

                计划思路 = TextBox140.Text
                计划中断 = TextBox145.Text '计划中断必须一致
                计划中断2 = TextBox144.Text
                计划长度 = NumericUpDown297.Value
                fstr_预测3D = TextBox143.Text
                phs = TextBox141
        End Select
        '*****处理计划*****

        '*****处理兑奖*****

        Dim 本期结果 As String = TextBox146.Text
        Dim 分析期数 As Integer = 返回数字数组(False, 本期结果, " ").Length  '上期

        Dim 本期奖号 As String = dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString


        ' Zero means no cycle exists yet, so one begins at the row the next draw will take.
        If 周期开始 = 0 Then
            周期开始 = dgv奖号.RowCount
        ElseIf 周期开始 <> dgv奖号.RowCount Then
            If 上期结果 = 本期结果 Then Exit Sub '本期已紧接着上期兑奖，三不中二

            ' Reached when draws have arrived since the cycle began and the set has changed.
            If lst计划历史.Count > 0 Then
                ' A new draw has arrived without settlement, so the last entry is cut at its first
                ' ")", its line break dropped, and marked "未".
                lst计划历史.Item(lst计划历史.Count - 1) = lst计划历史.Item(lst计划历史.Count - 1).Split(")")(0).TrimEnd() & ")未" & vbCrLf
            End If

        Else
            '本期已紧接着上期，此时上期兑奖要以预测兑奖为主，常规兑奖为辅模式，如果辅兑奖矩阵模式必须以上期预测兑奖结果为辅

        End If

        上期结果 = 本期结果
        周期结束 = 周期开始 + 计划长度 - 1
        Dim conq As String = dgv奖号.Item(0, dgv奖号.RowCount - 1).Value.ToString
        ' Label runs from the next issue to the issue 计划长度 steps ahead of the newest, matching the
        ' span settlement later rebuilds from 周期开始.
        conq = Strings.Right(cx.求下期期号(conq), 3) & "-" & Strings.Right(cx.求下N期号(conq, 计划长度), 3) & "    " & 计划思路 & 计划类型 & 分析期数 & "    " & 1 & "期     " & fstr_预测3D & vbCrLf


        ' If the last line matches up to its first "期", it is replaced rather than appended, so
        ' repeating a prediction for the same range and set size adds no new line.
        If lst计划历史.Count = 0 Then
            lst计划历史.Add(conq)
        ElseIf lst计划历史.Last.Split("期")(0) = conq.Split("期")(0) Then
            lst计划历史.Item(lst计划历史.Count - 1) = conq
        Else
            lst计划历史.Add(conq)
        End If

        lst_按期 = New List(Of String)(lst计划历史)
        If CheckBox147.Checked = True Then
            For idx As Integer = lst_按期.Count - NumericUpDown298.Value - 1 To 0 Step -1
                lst_按期.RemoveAt(idx)
            Next
        End If

        If CheckBox148.Checked = False Then

            lst_显示.Add(本期结果 & vbCrLf)
            lst_显示.Add(StrDup(20, "-") & vbCrLf)


            ' The last entry is the new, unsettled one, so totals use Count - 1: 3 hits over 4
            ' settled lines show 75.00%.
            If lst_按期.Count > 1 Then
                lst_显示.Add("上期计划总期数[" & lst_按期.Count - 1 & "]期" & vbCrLf)
                lst_显示.Add("上期计划已出期数[" & 中出次数 & "]期" & vbCrLf)
                lst_显示.Add("上期计划未开期数[" & lst_按期.Count - 1 - 中出次数 & "]期" & vbCrLf)
                lst_显示.Add("上期计划兑奖回报率[" & Format(中出次数 / (lst_按期.Count - 1), "0.00%") & "]" & vbCrLf)
            End If

            lst_显示.Add(StrDup(20, "-") & vbCrLf)

            For i = 0 To lst_按期.Count - 1
                lst_显示.Add(lst_按期.Item(i))
            Next

            lst_显示.Add(StrDup(20, "-") & vbCrLf)


            If TextBox147.Text <> "" Then
                lst_显示.Add(TextBox147.Text & vbCrLf)
            End If
        Else
            ' Bottom layout: history first, then statistics, then the current set.
            For i = 0 To lst_按期.Count - 1
                lst_显示.Add(lst_按期.Item(i))
            Next
            lst_显示.Add(StrDup(20, "-") & vbCrLf)

            If lst_按期.Count > 1 Then
                lst_显示.Add("上期计划总期数[" & lst_按期.Count - 1 & "]期" & vbCrLf)
                lst_显示.Add("上期计划已出期数[" & 中出次数 & "]期" & vbCrLf)
                lst_显示.Add("上期计划未开期数[" & lst_按期.Count - 1 - 中出次数 & "]期" & vbCrLf)
                lst_显示.Add("上期计划兑奖回报率[" & Format(中出次数 / (lst_按期.Count - 1), "0.00%") & "]" & vbCrLf)
            End If

            lst_显示.Add(StrDup(20, "-") & vbCrLf)
            lst_显示.Add(本期结果 & vbCrLf)
            lst_显示.Add(StrDup(20, "-") & vbCrLf)
            If TextBox147.Text <> "" Then
                lst_显示.Add(TextBox147.Text & vbCrLf)
            End If

        End If


        phs.Text = Join(lst_显示.ToArray, "")
        Try
            ' Moves the caret to the end to scroll; empty text gives -1, which throws and is
            ' ignored.
            phs.SelectionStart = phs.Text.Length - 1
            phs.ScrollToCaret()
        Catch ex As Exception

        End Try

        '*****处理兑奖*****

    End Sub

    ''' <summary>
    ''' Returns True only for the five listed plan types when the set holds the exact slice: draw
    ''' "12345" checks "345" for 后三码 and "12" for 前二组选, so "21" would not match.
    ''' </summary>
    Private Function testresult(ByVal 计划类型 As String, ByVal 检验奖号 As String, ByVal 本期结果 As String) As Boolean

        Select Case 计划类型
            Case "前三码"
                ' The predicted set is split on every non-digit and must contain the exact slice of
                ' the drawn number. For 中三码 that slice is characters 1-3. 后三码 and 后二组选 read up to
                ' index 4, so drawn numbers need at least 5 characters.
                Dim str_arry() As String = 返回数字数组(False, 本期结果, " ")
                If str_arry.Contains(检验奖号.Substring(0, 3)) Then
                    Return True
                End If
            Case "中三码"
                Dim str_arry() As String = 返回数字数组(False, 本期结果, " ")
                If str_arry.Contains(检验奖号.Substring(1, 3)) Then
                    Return True
                End If
            Case "后三码"
                Dim str_arry() As String = 返回数字数组(False, 本期结果, " ")
                If str_arry.Contains(检验奖号.Substring(2, 3)) Then
                    Return True
                End If
            Case "前二组选"
                Dim str_arry() As String = 返回数字数组(False, 本期结果, " ")
                If str_arry.Contains(检验奖号.Substring(0, 2)) Then
                    Return True
                End If
            Case "后二组选"
                Dim str_arry() As String = 返回数字数组(False, 本期结果, " ")
                If str_arry.Contains(检验奖号.Substring(3, 2)) Then
                    Return True
                End If
        End Select

        Return False
    End Function

    Private Sub Button447_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button447.Click
        Try
            ' Copies the current set; clipboard failures are ignored.
            My.Computer.Clipboard.SetText(TextBox146.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button448_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button448.Click
        Try
            ' Pastes the clipboard as the current set and shows its number count in the group
            ' title.
            Me.TextBox146.Text = My.Computer.Clipboard.GetText
            GroupBox136.Text = "当前号码[" & 返回数字数组(False, Me.TextBox146.Text, " ").Length & "]个："
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears history, hits and the saved set; setting 周期开始 to RowCount makes the next prediction
    ''' begin its cycle at the next draw, and the empty set stops settlement until then.
    ''' </summary>
    Private Sub 重置计划()
        lst计划历史.Clear()
        中出次数 = 0
        上期结果 = ""
        周期开始 = dgv奖号.RowCount

        TextBox141.Clear()

        TextBox146.Clear()
    End Sub

    Private Sub Button449_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button449.Click
        ' Cancel leaves the plan untouched.
        If MsgBox("重置计划，不会清空兑奖信息，但会拦截顺期预测功能。" & vbCrLf & "重置请按[确定]，放弃请按[取消]", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        重置计划()
    End Sub

    Private Sub Button450_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button450.Click
        Try
            ' Takes the set from TextBox50, updates the count and switches to the plan tab.
            Me.TextBox146.Text = Me.TextBox50.Text
            GroupBox136.Text = "当前号码[" & 返回数字数组(False, Me.TextBox146.Text, " ").Length & "]个："
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub
End Class
