' Ranks the digits 0 to 9 from cold to hot for each row of dgv冷热排序 and backtests that ranking
' against the draws in dgv奖号. For each row, a condition method on 条件计算 is chosen by the 冷热参数 cell
' and applied to every draw. A sliding window of 期数 draws supplies digit counts, and the counts
' order the digits. Chosen rank positions then give the predicted digits for each later draw. With
' "|有坐标" one ranking covers the whole draw; otherwise three rankings are kept, one per digit or
' digit pair, and hit streaks and per-period details are written back to the row.
Imports System.Windows.Forms.ListView
Imports System.Security.Cryptography
Imports System.Management


Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Grid rows are handled in order up to the new-row placeholder, and each row is independent
    ''' because its counters and lists are reset at the start. Any exception shows its message and
    ''' abandons the rows not yet processed.
    ''' </summary>
    Private Sub 冷热排序()
        Dim split() As String
        Dim ch() As Char, ch_ As Char
        Dim str_, str_a, str_b, sortStr As String
        ' n holds per-digit counts over the current window in coordinate mode and is later reused
        ' for summed hit scores. s_ holds one such count array for each of the three positions in
        ' the other mode.
        Dim n(9) As Integer, nClone(9) As Integer, s_(2)(), n_(2)() As Integer
        Dim left1(9) As Integer, left1_(9) As Integer
        Dim list_all_count As New List(Of String), list_one As New List(Of String)
        Dim list_line As New List(Of List(Of String))
        Dim nx() As String

        ' count is the current run of hits and count_ the current run of misses. cr and md keep
        ' the longest of each, and t counts all hits.
        Dim count As Integer, count_ As Integer, cr As Integer, md As Integer, t As Integer
        Dim cc, sx, sxx, lx As String, ji As Integer, hs As Integer, bol As Boolean
        Dim listcr(2)() As Integer, list1(9) As List(Of Boolean), list_(2)() As List(Of Boolean)
        Dim sum As Integer

        Dim hh, xx, xx2, k, I, p, q, z, w, xz As Integer

        Try
            Dim ww = dgv冷热排序

            bol = CheckBox243.Checked

            Dim zwList() As List(Of Boolean)
            Dim skjgc As Integer

            If bol Then
                sxx = ""
            Else
                sxx = "|单元"
            End If

            For hh = 0 To ww.RowCount - 1
                If ww.Rows(hh).IsNewRow Then Exit For
                lx = ww.Rows(hh).Cells("冷热参数").Value.ToString
                ji = ww.Rows(hh).Cells("期数").Value
                ' skjgc is how many drawn periods are backtested: the two spinner values added,
                ' then capped so ji rows remain before the range to seed the window. E.g. with 30
                ' and 10, 100 draws and ji = 20, skjgc = min(40, 80) = 40, so the window starts on
                ' rows 40–59 and rows 60–99 are tested.
                skjgc = Math.Min(CInt(NumericUpDown367.Value) + CInt(NumericUpDown375.Value), dgv奖号.RowCount - ji)

                ' cc holds rank positions as digit characters, e.g. "012" picks the first three
                ' entries of a ranking. It is replaced when CheckBox242 is checked and is written
                ' back at the end.
                cc = ww.Rows(hh).Cells("计算").Value.ToString
                ' In coordinate mode sx is handed to 中胆. In the other mode it lists the accepted
                ' counts of matching positions as digit characters.
                sx = ww.Rows(hh).Cells("手数").Value.ToString
                hs = ww.Rows(hh).Cells("和数加减").Value

                ' Reset per grid row so hit counts from the previous row don't carry over. Entries
                ' stay 0 until the history is at least NumericUpDown375 long.
                ReDim left1(9)

                ' list1(r) records, for each tested draw, whether the digit then at rank r
                ' appeared in the condition result.
                For xx = 0 To list1.Length - 1
                    list1(xx) = New List(Of Boolean)
                Next

                str_a = ww(1, hh).Value.ToString

                count = 0 : count_ = 0 : md = 0 : cr = 0 : t = 0

                ReDim n(9)

                ReDim s_(2), n_(2)
                For xx = 0 To s_.Length - 1
                    s_(xx) = New Integer(9) {}
                    n_(xx) = New Integer(9) {}
                Next

                list_one.Clear()
                list_line.Clear()

                If lx.Contains("|有坐标") Then
                    ' The condition method is looked up by name on 条件计算: 返回 plus the condition.
                    rl = GetType(条件计算).GetMethod("返回" & Replace(lx, "|有坐标", ""))

                    ' Seeds n with digit counts from the ji rows just before the tested range.
                    ' Every result character adds 1, so repeated digits count more than once.
                    For k = dgv奖号.RowCount - skjgc - ji To dgv奖号.RowCount - skjgc - 1
                        str_ = dgv奖号.Rows(k).Cells(1).Value.ToString

                        ' For 时时乐 names, only three characters starting at the offset chosen in
                        ' ComboBox26 are used.
                        If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)
                        str_a = rl.Invoke(dd, {str_}).ToString

                        For I = 0 To str_a.Length - 1
                            n(Val(str_a(I))) += 1
                        Next
                    Next k

                    ' q runs one past the last row. RowCount itself stands for the next, undrawn
                    ' period, whose id comes from 求下期期号 and whose draw is shown as "???".
                    For q = dgv奖号.RowCount - skjgc To dgv奖号.RowCount
                        list_one.Clear()
                        If q < dgv奖号.RowCount Then
                            list_one.Add(dgv奖号.Rows(q).Cells(0).Value.ToString)
                        Else
                            list_one.Add(cx.求下期期号(dgv奖号.Rows(q - 1).Cells(0).Value.ToString))
                        End If

                        ' ch is refilled because the previous sort permuted it.
                        ch = "0123456789".ToCharArray

                        ' The sort works on a copy so the running counts in n stay in digit order.
                        nClone = n.Clone

                        ' Sorting with n's counts as keys reorders ch alongside, so sortStr lists
                        ' digits from least to most frequent. Array.Sort is not stable, so the
                        ' order among equal counts is not guaranteed.
                        Array.Sort(nClone, ch)

                        sortStr = New String(ch)

                        ww.Rows(hh).Cells("冷热参数码").Value = sortStr

                        If q < dgv奖号.RowCount Then
                            str_ = dgv奖号.Rows(q).Cells(1).Value.ToString
                            If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)
                        Else
                            str_ = "???"
                        End If

                        list_one.Add(str_)
                        list_one.Add(sortStr)

                        ' When checked, the rank positions are chosen anew from recent
                        ' performance, namely how often each rank hit in the last NumericUpDown375
                        ' tested draws.
                        If CheckBox242.Checked Then
                            ' Here the characters '0'–'9' stand for rank positions, not digits.
                            ch = "0123456789".ToCharArray
                            For xx = 0 To 9
                                If list1(xx).Count >= NumericUpDown375.Value Then
                                    xx2 = 0
                                    ' E.g. with 25 recorded draws and a spinner of 10, entries 15
                                    ' to 24 are counted.
                                    For xy As Integer = list1(xx).Count - CInt(NumericUpDown375.Value) To list1(xx).Count - 1
                                        If list1(xx)(xy) Then xx2 += 1
                                    Next xy
                                    left1(xx) = xx2
                                End If
                            Next xx

                            left1_ = left1.Clone

                            ' Bubble sort by hit count, ascending, with ties put in lower rank
                            ' position first; the rank characters in ch move with their counts.
                            ' Afterwards the left end holds the ranks with the fewest recent hits.
                            For I = 0 To ch.Length - 2
                                For p = 0 To ch.Length - 2 - I
                                    If left1_(p) > left1_(p + 1) OrElse (left1_(p) = left1_(p + 1) AndAlso ch(p) > ch(p + 1)) Then
                                        xx2 = left1_(p)
                                        left1_(p) = left1_(p + 1)
                                        left1_(p + 1) = xx2
                                        ch_ = ch(p)
                                        ch(p) = ch(p + 1)
                                        ch(p + 1) = ch_
                                    End If
                                Next p
                            Next I

                            ' "前排" takes the hs rightmost ranks, the most hits; otherwise it takes
                            ' the hs with fewest. E.g. hs = 3 on "9081726354" gives "354" or
                            ' "908". Strings.Right and Left return the whole string when hs
                            ' exceeds 10 and throw when it is negative.
                            If ComboBox104.Text = "前排" Then
                                cc = Strings.Right(New String(ch), hs)
                            Else
                                cc = Strings.Left(New String(ch), hs)
                            End If
                        End If

                        list_all_count.Clear()
                        ' Maps each rank position in cc to the digit holding that rank. E.g. cc
                        ' "02" with sortStr "7391…" gives "79".
                        For qe As Integer = 0 To cc.Length - 1
                            list_all_count.Add(sortStr(Val(cc(qe))))
                        Next qe

                        str_b = String.Join("", list_all_count.ToArray)

                        ww.Rows(hh).Cells("冷热参数码").Value = str_b
                        list_one.Add(str_b)

                        ' Only drawn periods are scored and update the window; the next period
                        ' just shows the prediction.
                        If q < dgv奖号.RowCount Then

                            str_a = rl.Invoke(dd, {str_}).ToString
                            list_one.Add(str_a)

                            ' History is recorded against the ranking used for this prediction,
                            ' before draw q enters the counts.
                            For I = 0 To sortStr.Length - 1
                                If 返回中胆个数(str_a, sortStr(I)) > 0 Then
                                    list1(I).Add(True)
                                Else
                                    list1(I).Add(False)
                                End If
                            Next I

                            ' Adding draw q here and removing draw q−ji below keeps the window at
                            ' exactly ji draws. Before period q it covers q−ji..q−1, and
                            ' afterwards q−ji+1..q, ready for q+1.
                            For I = 0 To str_a.Length - 1
                                n(Val(str_a(I))) += 1
                            Next I

                            ' A hit extends the hit run and resets the miss run; a miss does the
                            ' reverse. Each run's maximum is tracked.
                            If 中胆(str_a, str_b, sx) Then
                                count_ = 0 : count += 1 : t += 1
                                If cr < count Then cr = count
                                list_one.Add("√")
                            Else
                                count_ += 1 : count = 0
                                If md < count_ Then md = count_
                                list_one.Add("X")
                            End If

                            str_ = dgv奖号.Rows(q - ji).Cells(1).Value.ToString

                            If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                            str_a = rl.Invoke(dd, {str_}).ToString

                            For I = 0 To str_a.Length - 1
                                n(Val(str_a(I))) -= 1
                            Next I

                        Else
                            list_one.Add("???")
                            list_one.Add("???")
                        End If
                        ' The list is copied because list_one is cleared and refilled for each
                        ' period.
                        list_line.Add(New List(Of String)(list_one))

                    Next q

                Else
                    '[ 没有坐标的冷热
                    rl = GetType(条件计算).GetMethod("返回" & Replace(lx, "|没有坐标", ""))

                    ' Each of the three positions gets a fresh hit-count array and ten history
                    ' lists, one per rank.
                    For z = 0 To 2
                        listcr(z) = New Integer(9) {}
                        ReDim zwList(9)
                        list_(z) = zwList
                        For xz = 0 To 9
                            list_(z)(xz) = New List(Of Boolean)
                        Next
                    Next

                    Select Case lx
                        ' For 单, 双, 大 and 小 the condition is applied to each single character.
                        ' Other conditions take the three pairs: first two, first and third, and
                        ' last two. E.g. "384" gives "38", "34" and "84".
                        Case "|单", "|双", "|大", "|小"

                            For k = dgv奖号.RowCount - skjgc - ji To dgv奖号.RowCount - skjgc - 1
                                str_ = dgv奖号.Rows(k).Cells(1).Value.ToString
                                If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                                For w = 0 To 2
                                    str_a = rl.Invoke(dd, {str_(w).ToString}).ToString

                                    For I = 0 To str_a.Length - 1
                                        s_(w)(Val(str_a(I))) += 1
                                    Next I
                                Next w
                            Next k

                        Case Else

                            For k = dgv奖号.RowCount - skjgc - ji To dgv奖号.RowCount - skjgc - 1
                                str_ = dgv奖号.Rows(k).Cells(1).Value.ToString
                                If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                                split = New String() {str_.Substring(0, 2), str_(0) & str_(2), str_.Substring(1, 2)}

                                For w = 0 To 2
                                    str_a = rl.Invoke(dd, {split(w)}).ToString

                                    For I = 0 To str_a.Length - 1
                                        s_(w)(Val(str_a(I))) += 1
                                    Next I
                                Next w
                            Next k

                    End Select

                    For q = dgv奖号.RowCount - skjgc To dgv奖号.RowCount
                        list_one.Clear()
                        If q < dgv奖号.RowCount Then
                            list_one.Add(dgv奖号.Rows(q).Cells(0).Value.ToString)
                        Else
                            list_one.Add(cx.求下期期号(dgv奖号.Rows(q - 1).Cells(0).Value.ToString))
                        End If

                        list_all_count.Clear()

                        ' Builds one cold-to-hot ranking per position from its own counts. The
                        ' three rankings are shown joined with "|".
                        For xx = 0 To 2
                            ch = "0123456789".ToCharArray

                            nClone = s_(xx).Clone

                            Array.Sort(nClone, ch)

                            str_a = New String(ch)
                            list_all_count.Add(str_a)
                        Next xx

                        nx = list_all_count.ToArray

                        ww.Rows(hh).Cells("冷热参数码").Value = String.Join("|", nx)

                        If q < dgv奖号.RowCount Then
                            str_ = dgv奖号.Rows(q).Cells(1).Value.ToString
                            If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                            ' The pairs of row q are kept for scoring and updating the counts
                            ' below.
                            split = New String() {str_.Substring(0, 2), str_(0) & str_(2), str_.Substring(1, 2)}
                        Else
                            str_ = "???"
                        End If

                        list_one.Add(str_)

                        list_one.Add(String.Join("|", nx))

                        ' Rank scores are summed over the three positions, so rank r scores
                        ' listcr(0)(r) + listcr(1)(r) + listcr(2)(r). One set of rank positions
                        ' then serves all three rankings.
                        If CheckBox242.Checked Then

                            For z = 0 To 2
                                For xx = 0 To 9

                                    If list_(z)(xx).Count >= NumericUpDown375.Value Then
                                        xx2 = 0
                                        For xy As Integer = list_(z)(xx).Count - CInt(NumericUpDown375.Value) To list_(z)(xx).Count - 1
                                            If list_(z)(xx)(xy) Then xx2 += 1
                                        Next xy
                                        listcr(z)(xx) = xx2
                                    End If
                                Next xx
                            Next z

                            ' n is cleared here to hold the summed scores rather than digit
                            ' counts.
                            ReDim n(9)

                            For xx = 0 To 9

                                sum = 0
                                For z = 0 To 2
                                    sum += listcr(z)(xx)
                                Next z
                                n(xx) = sum

                            Next xx

                            ch = "0123456789".ToCharArray

                            For I = 0 To ch.Length - 2
                                For p = 0 To ch.Length - 2 - I
                                    If n(p) > n(p + 1) OrElse (n(p) = n(p + 1) AndAlso ch(p) > ch(p + 1)) Then
                                        xx2 = n(p)
                                        n(p) = n(p + 1)
                                        n(p + 1) = xx2

                                        ch_ = ch(p)
                                        ch(p) = ch(p + 1)
                                        ch(p + 1) = ch_
                                    End If
                                Next p
                            Next I

                            If ComboBox104.Text = "前排" Then
                                cc = Strings.Right(New String(ch), hs)
                            Else
                                cc = Strings.Left(New String(ch), hs)
                            End If

                        End If

                        ' rnka(i) takes the digits from position i's ranking at the shared rank
                        ' positions in cc.
                        Dim rnka(2) As String

                        For xz = 0 To 2

                            list_all_count.Clear()
                            For qe As Integer = 0 To cc.Length - 1
                                list_all_count.Add(nx(xz)(Val(cc(qe))))
                            Next qe

                            rnka(xz) = String.Join("", list_all_count.ToArray)

                        Next xz

                        ww.Rows(hh).Cells("冷热参数码").Value = String.Join("|", rnka)
                        list_one.Add(String.Join("|", rnka))

                        If q < dgv奖号.RowCount Then

                            xx2 = 0
                            list_all_count.Clear()

                            ' Condition result for each of the three positions of draw q, in the
                            ' same split as the counts.
                            Select Case lx
                                Case "|单", "|双", "|大", "|小"
                                    For z = 0 To 2
                                        str_a = rl.Invoke(dd, {str_(z).ToString}).ToString
                                        list_all_count.Add(str_a)
                                    Next z
                                Case Else
                                    For z = 0 To 2
                                        str_a = rl.Invoke(dd, {split(z)}).ToString
                                        list_all_count.Add(str_a)
                                    Next z
                            End Select

                            list_one.Add(String.Join("|", list_all_count.ToArray))

                            ' Per-position, per-rank history is recorded before the counts move,
                            ' matching the rankings used for this draw.
                            For z = 0 To 2
                                For xx = 0 To 9

                                    If 返回中胆个数(list_all_count(z), nx(z)(xx)) > 0 Then
                                        list_(z)(xx).Add(True)
                                    Else
                                        list_(z)(xx).Add(False)
                                    End If
                                Next xx
                            Next z

                            ' Slides each position's window as in coordinate mode: draw q is added
                            ' and draw q−ji removed, keeping ji draws.
                            Select Case lx
                                Case "|单", "|双", "|大", "|小"

                                    For I = 0 To 2
                                        str_a = rl.Invoke(dd, {str_(I).ToString}).ToString

                                        For w = 0 To str_a.Length - 1
                                            s_(I)(Val(str_a(w))) += 1
                                        Next w
                                    Next I

                                    str_ = dgv奖号.Rows(q - ji).Cells(1).Value.ToString

                                    If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                                    For I = 0 To 2
                                        str_a = rl.Invoke(dd, {str_(I).ToString}).ToString

                                        For w = 0 To str_a.Length - 1
                                            s_(I)(Val(str_a(w))) -= 1
                                        Next w
                                    Next I

                                Case Else

                                    For I = 0 To 2
                                        str_a = rl.Invoke(dd, {split(I)}).ToString

                                        For w = 0 To str_a.Length - 1
                                            s_(I)(Val(str_a(w))) += 1
                                        Next w
                                    Next I

                                    str_ = dgv奖号.Rows(q - ji).Cells(1).Value.ToString
                                    If cx.彩票名称.Contains("时时乐") Then str_ = str_.Substring(ComboBox26.SelectedIndex, 3)

                                    ' split is rebuilt from row q−ji so the removal uses the same
                                    ' pairing as the addition.
                                    split = New String() {str_.Substring(0, 2), str_(0) & str_(2), str_.Substring(1, 2)}

                                    For I = 0 To 2
                                        str_a = rl.Invoke(dd, {split(I)}).ToString

                                        For w = 0 To str_a.Length - 1
                                            s_(I)(Val(str_a(w))) -= 1
                                        Next w
                                    Next I

                            End Select

                            If q < dgv奖号.RowCount Then

                                xx2 = 0

                                ' xx2 counts the positions, 0 to 3, whose result shares at least
                                ' one digit with that position's picked digits.
                                Select Case lx
                                    Case "|单", "|双", "|大", "|小"
                                        For I = 0 To 2
                                            str_a = list_all_count(I)

                                            If 返回中胆个数(str_a, rnka(I)) > 0 Then xx2 += 1
                                        Next I
                                    Case Else
                                        For I = 0 To 2
                                            str_a = list_all_count(I)

                                            If 返回中胆个数(str_a, rnka(I)) > 0 Then xx2 += 1
                                        Next I
                                End Select

                                ' A hit when sx contains that count as a character. E.g. sx "23"
                                ' accepts 2 or 3 matching positions.
                                If sx.Contains(xx2.ToString) Then
                                    count_ = 0 : count += 1 : t += 1
                                    If cr < count Then cr = count
                                    list_one.Add("√")
                                Else
                                    count_ += 1 : count = 0
                                    If md < count_ Then md = count_
                                    list_one.Add("X")
                                End If

                            End If

                        Else
                            list_one.Add("???")
                            list_one.Add("???")
                        End If
                        list_line.Add(New List(Of String)(list_one))

                    Next q
                End If

                ' The counters are written as follows: 最多不中6 gets the current miss run, 最多中6 the
                ' longest miss run, 总不中6 the current hit run and 总中6 the longest hit run.
                ww.Rows(hh).Cells("最多不中6").Value = count_
                ww.Rows(hh).Cells("最多中6").Value = md

                ww.Rows(hh).Cells("总不中6").Value = count
                ww.Rows(hh).Cells("总中6").Value = cr
                ' Hit rate is total hits over the skjgc tested periods. E.g. 25 hits in 40 shows
                ' 62.50%.
                ww.Rows(hh).Cells("百分比").Value = Format(t / skjgc, "0.00%")

                ' The Tag gets a copy of every period's entry: period id, draw, ranking, picked
                ' digits, then result and √ or X. The next period shows "???" for the last two.
                ww.Rows(hh).Tag = New List(Of List(Of String))(list_line)

                ' Writing cc back keeps the chosen rank positions, which a later run uses directly
                ' when CheckBox242 is unchecked.
                ww.Rows(hh).Cells("计算").Value = cc

            Next hh

            ' Scrolls the grid so its last row is displayed.
            ww.FirstDisplayedScrollingRowIndex = ww.RowCount - 1

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Sub
End Class
