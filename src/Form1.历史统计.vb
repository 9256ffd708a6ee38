' Builds a list of filter rows from clipboard text, then checks them against the most recent draws
' in dgv奖号 and intersects the surviving candidate sets into TextBox174. Button572 fills dgv历史过滤,
' Button569 clears it, and Button571 runs 历史统计. 历史统计 works in one of two modes chosen by 判断表达.
' With no expression, it filters each row's own numbers by ranges of 统计0123D counts. With an
' expression, it counts how many arrays in each group of rows miss each draw. When CheckBox229 is
' set, it also writes every intermediate figure into dgv历史统计, and Button566 and Button564 pass the
' joined result on to the clipboard or TextBox146.
Imports M = System.Math

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Counts each non-digit character of 大底, sorts the characters by count ascending (Array.Sort
    ''' reorders arr to follow Num_arr), and returns the rarest as element 0 and the most frequent
    ''' as element 1. Example: "12,34;56,78" gives ';'=1 and ','=2, so it returns {";", ","}. Rows
    ''' then split on ';' and numbers within a row on ','. With one separator kind, both elements
    ''' are equal, and ties have no guaranteed order. It returns Nothing when there are no
    ''' non-digits.
    ''' </summary>
    Private Function 返回大底间分隔符(ByVal 大底 As String) As String()
        Dim Shai出现字符数字 As New List(Of String), Shai出现字符数字_Num As New List(Of Integer)
        For D As Integer = 0 To 大底.Length - 1
            If IsNumeric(大底(D)) = False Then
                If Shai出现字符数字.Contains(大底(D)) = True Then
                    ' The two lists stay parallel, so a character's count sits at the same index
                    ' as the character.
                    Shai出现字符数字_Num(Shai出现字符数字.IndexOf(大底(D))) += 1
                Else
                    Shai出现字符数字.Add(大底(D))
                    Shai出现字符数字_Num.Add(1)
                End If
            End If
        Next
        Dim arr = Shai出现字符数字.ToArray
        Dim Num_arr = Shai出现字符数字_Num.ToArray
        Array.Sort(Num_arr, arr)

        If Shai出现字符数字.Count > 0 Then
            Dim ARR间隔符(1) As String
            ARR间隔符(0) = arr(0)
            ARR间隔符(1) = arr.Last
            Return ARR间隔符
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Appends filter rows from the clipboard, numbering each RowCount+1. In the two expression
    ''' modes, the text is parsed by 返回数字数组不排序 with the expression from ComboBox101 or ComboBox99.
    ''' Otherwise, it splits on the rarest separator. Any exception ends the import silently and
    ''' keeps rows already added; one example is text with no separator, which leaves 分隔符 as
    ''' Nothing.
    ''' </summary>
    Private Sub Button572_Click(sender As System.Object, e As System.EventArgs) Handles Button572.Click
        Try
            Dim RnR As String = My.Computer.Clipboard.GetText
            Dim CCC1, CCC2, 分隔符 As String()
            If RadioButton151.Checked = True Then
                CCC1 = 返回数字数组不排序(True, RnR, ComboBox101.Text)
            ElseIf RadioButton160.Checked = True Then
                CCC1 = 返回数字数组不排序(True, RnR, ComboBox99.Text)
            Else
                分隔符 = 返回大底间分隔符(RnR)
                CCC1 = RnR.Split(New String() {分隔符(0)}, StringSplitOptions.RemoveEmptyEntries)
            End If

            ' In history-filter mode, each row is normalised to numbers joined by "-". 历史统计 reads
            ' that form back with 返回数字数组(..., "-").
            If RadioButton169.Checked = True Then
                With dgv历史过滤
                    For colID As Integer = 0 To CCC1.Length - 1
                        CCC2 = CCC1(colID).Split(New String() {分隔符(1)}, StringSplitOptions.RemoveEmptyEntries)
                        .Rows.Add(.RowCount + 1, Join(CCC2, "-"))
                    Next colID
                    ' Shows the newest row; the guard avoids setting a scroll index on an empty
                    ' grid.
                    If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                    GroupBox158.Text = "历史过滤：" & CStr(.RowCount)
                End With
            Else
                With dgv历史过滤
                    For colID As Integer = 0 To CCC1.Length - 1
                        .Rows.Add(.RowCount + 1, CCC1(colID))
                    Next colID
                    If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                    GroupBox158.Text = "历史过滤：" & CStr(.RowCount)
                End With
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Removes all filter rows, so numbering in the next import restarts at 1.
    ''' </summary>
    Private Sub Button569_Click(sender As System.Object, e As System.EventArgs) Handles Button569.Click
        dgv历史过滤.Rows.Clear()
    End Sub
    Private Sub Button571_Click(sender As System.Object, e As System.EventArgs) Handles Button571.Click
        历史统计()
    End Sub

    ''' <summary>
    ''' Returns the members of 直选全集 whose 统计0123D counts against 大底 fall inside every enabled range.
    ''' _0123D容错范围 holds "min-max" strings and needs at least four entries, because indexes 0 to 3
    ''' are parsed first. Disabled indexes are parsed but not checked. Example: with range "1-3"
    ''' enabled at index 0, a candidate whose first count is 4 is dropped and one with 2 is kept.
    ''' </summary>
    Private Function 大底0123D范围过滤(ByVal 大底() As String, ByVal _0123D容错范围() As String, ByVal _0123D使用() As Boolean) As String()
        Dim _0123DMin(3), _0123DMax(3) As Integer
        For i As Integer = 0 To 3
            _0123DMin(i) = CInt(_0123D容错范围(i).Split("-"c)(0))
            _0123DMax(i) = CInt(_0123D容错范围(i).Split("-"c)(1))
        Next i
        ' Passed stays 0 while the candidate fits; the first failing enabled index sets it to 1
        ' and stops the check.
        Dim Passed As Integer
        Dim Shai大底 As New List(Of String), arr() As String = 直选全集.ToArray, New0123D() As Integer
        For D As Integer = 0 To arr.Length - 1
            New0123D = 统计0123D(大底, arr(D))
            Passed = 0
            For i As Integer = 0 To _0123D容错范围.Length - 1
                If _0123D使用(i) = True Then
                    If New0123D(i) < _0123DMin(i) OrElse New0123D(i) > _0123DMax(i) Then
                        Passed = 1
                        Exit For
                    End If
                End If
            Next i
            If Passed = 0 Then Shai大底.Add(arr(D))
        Next D
        Return Shai大底.ToArray()
    End Function

    Private Sub 历史统计()
        '检验类型  历史过滤 或 统计容错范围内期数
        Dim 检验标志 As Boolean
        ' Group size for the expression mode; it is 1 in history-filter mode, so each row forms
        ' its own group.
        Dim range As Integer
        If RadioButton169.Checked = True Then '历史过滤
            range = 1
        Else
            range = CInt(NumericUpDown358.Value)
        End If
        Dim maxx2, minx2, minx1, minx0 As Integer
        ' Each tolerance is either one NumericUpDown's value or another's negated value, depending
        ' on a radio button. A negative tolerance narrows the observed range instead of widening
        ' it. maxx2 serves the miss-count mode, and the other three serve the 统计0123D mode.
        maxx2 = CInt(IIf(RadioButton167.Checked = True, CInt(NumericUpDown360.Value), -CInt(NumericUpDown366.Value)))
        minx2 = CInt(IIf(RadioButton161.Checked = True, CInt(NumericUpDown313.Value), -CInt(NumericUpDown363.Value)))
        minx1 = CInt(IIf(RadioButton163.Checked = True, CInt(NumericUpDown361.Value), -CInt(NumericUpDown364.Value)))
        minx0 = CInt(IIf(RadioButton165.Checked = True, CInt(NumericUpDown362.Value), -CInt(NumericUpDown365.Value)))
        Dim 容错0123D() As Integer = {minx2, minx1, minx0}
        ' Upper clamps for the widened bounds of counts 0, 1 and 2.
        Dim Val012Max() As Integer = {729, 243, 27}

        Dim Shai大底 As New List(Of String()), Shai大底第几期符合 As New List(Of String), Shai大底62期 As New List(Of String()), Dic大底 As New List(Of String()), Shai大底组合 As New List(Of List(Of String()))
        Dim 历史几期内 As Integer = CInt(M.Min(NumericUpDown312.Value, dgv奖号.RowCount)), 中出 As Integer = CInt(NumericUpDown359.Value), 排除 As Integer = CInt(NumericUpDown357.Value)
        Dim OKNG, 间隔符(), str1() As String, 判断条件, 判断表达 As String
        Dim 是否包含相同的数 As Boolean = CheckBox227.Checked
        If RadioButton151.Checked = True Then
            判断表达 = ComboBox101.Text : 判断条件 = ComboBox100.Text
        ElseIf RadioButton160.Checked = True Then
            判断表达 = ComboBox99.Text : 判断条件 = ComboBox98.Text
        Else
            判断表达 = "NNNNNNNNNNNNNNNNNNNN" : 判断条件 = ""
        End If

        间隔符 = 混淆("0123456789", 3)
        ' Builds one array per filter row, in grid order, with the 间隔符 entries that pass 公式检验 for
        ' that row; in the 169 mode a row's own numbers are its array.
        For B As Integer = 0 To dgv历史过滤.RowCount - 1
            ' Cleared for each row; ToArray below copies the survivors, so earlier entries are
            ' unaffected.
            Shai大底第几期符合.Clear()
            ' The all-N string marks the no-expression mode, where a row supplies its own numbers
            ' and the candidate scan is skipped.
            If 判断表达 = "NNNNNNNNNNNNNNNNNNNN" Then Shai大底62期.Add(返回数字数组(True, dgv历史过滤.Item(1, B).Value.ToString, "-")) : Continue For
            For C As Integer = 0 To 间隔符.Length - 1
                OKNG = 间隔符(C)
                If 公式检验(判断表达, OKNG, dgv历史过滤.Item(1, B).Value.ToString, 判断条件, 检验标志, 是否包含相同的数) Then Shai大底第几期符合.Add(OKNG)
            Next C
            Shai大底62期.Add(Shai大底第几期符合.ToArray())
        Next B

        ' Cuts the row arrays into consecutive groups of range and drops a trailing shorter group.
        ' Example: 7 rows with range 3 give rows 1-3 and 4-6, and row 7 is ignored. A copy of
        ' Dic大底 is stored because Dic大底 is cleared and reused.
        For i As Integer = 0 To Shai大底62期.Count - 1
            Dic大底.Add(Shai大底62期(i))
            '添加新OK与大底的组合
            If Dic大底.Count = range Then
                Shai大底组合.Add(New List(Of String())(Dic大底))
                Dic大底.Clear()
            End If
        Next i

        With dgv历史统计
            .Columns.Clear()
            ' Data columns are named "1", "2", ..., one per row array (no-expression mode) or per
            ' group, and cells are addressed by (i + 1).ToString. The grid rows are the recent
            ' draws followed by two summary rows, and iRowID below must follow that order.
            If CheckBox229.Checked = True Then
                Dim cln As New DataGridViewTextBoxColumn
                cln.SortMode = DataGridViewColumnSortMode.NotSortable
                cln.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                cln.HeaderText = "期数" : cln.FillWeight = 1
                .Columns.Add(CType(cln.Clone, DataGridViewTextBoxColumn))
                For clnID As Integer = 1 To If(判断表达 = "NNNNNNNNNNNNNNNNNNNN", Shai大底62期.Count, Shai大底组合.Count)
                    cln.HeaderText = clnID.ToString : cln.Name = cln.HeaderText
                    .Columns.Add(CType(cln.Clone, DataGridViewTextBoxColumn))
                Next clnID
                For Each c As DataGridViewColumn In .Columns : c.HeaderCell = New DataGridViewColumnHeaderCell With {.Value = If(c.Name = "", "期数", c.Name)} : Next ' Mono: a clone shares its header cell
                .Columns(0).Frozen = True

                ' 历史几期内 is at most the row count of dgv奖号, so the start index is not negative.
                For R As Integer = dgv奖号.RowCount - 历史几期内 To dgv奖号.RowCount - 1
                    .Rows.Add(dgv奖号.Rows(R).Cells(0).Value)
                Next R
                .Rows.Add("三码统计数")
                .Rows.Add("遗漏统计数")
            End If
        End With

        ' For each row array, keeps the minimum and maximum of the first three 统计0123D counts over
        ' the recent draws. Max starts at 0 and Min at Integer.MaxValue.
        If 判断表达 = "NNNNNNNNNNNNNNNNNNNN" Then
            Dim a1, iRowID As Integer
            With dgv奖号
                For i As Integer = 0 To Shai大底62期.Count - 1
                    iRowID = 0
                    Dim Min0123Da(2), Max0123Da(2) As Integer
                    Dim Min0123D(2), Max0123D(2) As Integer
                    For f As Integer = 0 To Min0123D.Length - 1
                        Min0123D(f) = Integer.MaxValue : Min0123Da(f) = Integer.MaxValue
                    Next f
                    For R As Integer = .RowCount - 历史几期内 To .RowCount - 1
                        Dim 奖号 As String = .Rows(R).Cells(1).Value.ToString
                        ' For lottery names containing 体彩 or 竞彩, only three characters of the
                        ' draw, starting at the ComboBox26 index, are compared.
                        If cx.彩票名称.Contains("体彩") OrElse cx.彩票名称.Contains("竞彩") Then 奖号 = 奖号.Substring(ComboBox26.SelectedIndex, 3)
                        Dim Ok0123D() As Integer = 统计0123D(Shai大底62期(i), 奖号)
                        For j As Integer = 0 To 2
                            a1 = Ok0123D(j)
                            If Min0123D(j) > a1 Then Min0123D(j) = a1
                            If Max0123D(j) < a1 Then Max0123D(j) = a1
                        Next j
                        If CheckBox229.Checked = True Then
                            Dim str() As String
                            ' Shows every count except the last one returned by 统计0123D.
                            ReDim str(Ok0123D.Length - 2)
                            For j As Integer = 0 To Ok0123D.Length - 2
                                str(j) = Ok0123D(j).ToString
                            Next j
                            dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = Join(str, ",")
                        End If
                        '添加完每期后才加1
                        iRowID += 1
                    Next R
                    Dim 实际值(2), 统计值(2) As String
                    For j As Integer = 0 To 2
                        实际值(j) = Min0123D(j).ToString & "-" & Max0123D(j).ToString
                    Next j
                    ' Fills the "三码统计数" row, which follows the draw rows.
                    If CheckBox229.Checked = True Then
                        dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = Join(实际值, ",")
                        iRowID += 1
                    End If

                    For j As Integer = 0 To 2
                        ' Widens the observed range by the tolerance and clamps it to
                        ' 0..Val012Max(j). Example: observed 2-5 gives 1-6 with tolerance 1 and
                        ' 3-4 with tolerance -1.
                        Min0123Da(j) = CInt(M.Min(M.Max(Min0123D(j) - 容错0123D(j), 0), Val012Max(j)))
                        Max0123Da(j) = CInt(M.Max(M.Min(Max0123D(j) + 容错0123D(j), Val012Max(j)), 0))
                        统计值(j) = Min0123Da(j).ToString & "-" & Max0123Da(j).ToString
                    Next j
                    ' Fills the "遗漏统计数" row.
                    If CheckBox229.Checked = True Then
                        dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = Join(统计值, ",")
                        iRowID += 1
                    End If

                    ' A fourth, disabled range is appended because 大底0123D范围过滤 parses four ranges;
                    ' CheckBox230 to CheckBox232 choose which of the first three apply.
                    ReDim Preserve 统计值(3)
                    统计值(3) = "0-0"
                    str1 = 大底0123D范围过滤(Shai大底62期(i), 统计值, New Boolean() {CheckBox230.Checked, CheckBox231.Checked, CheckBox232.Checked, False})
                    ' Clone gives the list its own array rather than str1 itself.
                    Shai大底.Add(CType(str1.Clone, String()))
                Next i
                ' Combines the per-row survivors with 求交集, using 中出 and 排除 from NumericUpDown359
                ' and NumericUpDown357.
                str1 = 求交集(Shai大底, 中出, 排除)
                TextBox174.Text = Join(str1.ToArray, "-")
                GroupBox157.Text = "结果数：" & str1.Count
                GroupBox159.Text = "统计结果："
            End With
        Else
            ' For each group and draw, a1 counts the group's arrays that lack the draw as an exact
            ' element, so a1 runs from 0 to range.
            Dim a1, 最少未含, 最多未含, iRowID As Integer
            With dgv奖号
                For i As Integer = 0 To Shai大底组合.Count - 1
                    最少未含 = range
                    最多未含 = 0
                    iRowID = 0
                    For R As Integer = .RowCount - 历史几期内 To .RowCount - 1
                        Dim 奖号 As String = .Rows(R).Cells(1).Value.ToString
                        If cx.彩票名称.Contains("体彩") OrElse cx.彩票名称.Contains("竞彩") Then 奖号 = 奖号.Substring(ComboBox26.SelectedIndex, 3)

                        a1 = 0
                        For J As Integer = 0 To Shai大底组合(i).Count - 1
                            If Shai大底组合(i)(J).Contains(奖号) = False Then a1 += 1
                        Next J
                        ' 最少未含 tracks the smallest a1, starting from range, and 最多未含 the largest,
                        ' starting from 0.
                        If 最少未含 > a1 Then 最少未含 = a1
                        If 最多未含 < a1 Then 最多未含 = a1

                        If CheckBox229.Checked = True Then
                            dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = a1
                        End If

                        iRowID += 1
                    Next R
                    ' Despite the names, 目标范围 is the lower bound and 实际值 the upper one; both are
                    ' the observed miss counts widened by maxx2 and clamped to 0..range. Example:
                    ' range 3, observed 1-2 and maxx2 1 give 0-3.
                    Dim 实际值, 目标范围 As Integer
                    目标范围 = M.Min(M.Max(最少未含 - maxx2, 0), range)
                    实际值 = M.Max(M.Min(最多未含 + maxx2, range), 0)

                    If CheckBox229.Checked = True Then
                        dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = 最少未含 & "-" & 最多未含
                        iRowID += 1
                        dgv历史统计.Rows(iRowID).Cells((i + 1).ToString).Value = 目标范围 & "-" & 实际值
                        iRowID += 1
                    End If

                    ' The group's arrays go to 求交集 with that range, and the result becomes one
                    ' entry for the final 求交集.
                    str1 = 求交集(Shai大底组合(i), 目标范围, 实际值)
                    Shai大底.Add(CType(str1.Clone, String()))
                Next i
                str1 = 求交集(Shai大底, 中出, 排除)
                TextBox174.Text = Join(str1.ToArray, "-")
                GroupBox157.Text = "结果数：" & str1.Count
                GroupBox159.Text = "统计历史期数："
            End With
        End If

        ' Sizes each data column to its text in the second-to-last row plus one pixel; when
        ' CheckBox229 built the grid, that row is "三码统计数". Column 0 keeps its width, and the view
        ' then scrolls to the last row.
        With dgv历史统计
            Dim grpht As Drawing.Graphics
            grpht = .CreateGraphics
            Dim szht As SizeF
            If .RowCount > 0 Then
                For i As Integer = 1 To .ColumnCount - 1
                    szht = grpht.MeasureString(.Rows(.RowCount - 2).Cells(i).Value.ToString, .DefaultCellStyle.Font)
                    .Columns(i).Width = CInt(M.Ceiling(szht.Width)) + 1
                Next i
                .FirstDisplayedScrollingRowIndex = .RowCount - 1
            End If
            grpht.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Copies the result to the clipboard; the empty Catch absorbs any clipboard error.
    ''' </summary>
    Private Sub Button566_Click(sender As System.Object, e As System.EventArgs) Handles Button566.Click
        Try
            My.Computer.Clipboard.SetText(TextBox174.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passes the result to TextBox146, shows how many numbers it holds, and switches to TabPage32.
    ''' </summary>
    Private Sub Button564_Click(sender As System.Object, e As System.EventArgs) Handles Button564.Click
        Try
            TextBox146.Text = TextBox174.Text
            ' "," is no play type, so the count splits on every non-digit, the "-" that joins TextBox174
            ' included.
            GroupBox136.Text = "7、对话框：共有" & CStr(返回数字数组(False, TextBox146.Text, ",").Length) & "个数字"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub

End Class
