' Runs the cold/hot analysis panels of the main form. Selecting a row in dgv冷热排序 rebuilds dgv冷热历史
' from that row's Tag, a List(Of List(Of String)) with one entry per period, in either digit mode
' or three-position mode. Double-clicking the row replays the same Tag into the 冷热排序历史 dialog. The
' 大底 grid is filled from clipboard pastes, and 统计大底走势 scores each pasted set against recent draws.
' That scoring writes each row's hit/miss sequence into its Tag and fills lst大底统计期号 with the
' matching period numbers.
Imports BRITEREL.Module1
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "大底走势 "
    ''' <summary>
    ''' Counts pastes for the life of the form and only ever increases, so names such as 收藏3 stay
    ''' unique after rows are deleted.
    ''' </summary>
    Private 粘贴大底数1 As Integer
    ''' <summary>
    ''' Rebuilds every column and row of dgv冷热历史 for the plan named s. It reads the selected dgv冷热排序
    ''' row's Tag, so it only works when a row is current.
    ''' </summary>
    Private Sub 查看冷热详情(ByVal s As String)
        dgv冷热历史.Columns.Clear()
        Dim lst As New List(Of String)
        Dim newColumn As New DataGridViewTextBoxColumn
        Dim newColumn2 As New DataGridViewTextBoxColumn
        newColumn.SortMode = DataGridViewColumnSortMode.NotSortable
        newColumn.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        newColumn2.SortMode = DataGridViewColumnSortMode.NotSortable
        newColumn2.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        newColumn2.Width = 5
        newColumn2.DefaultCellStyle.BackColor = Color.Gray
        newColumn2.HeaderText = "-"
        GroupBox162.Text = s & "冷热分布详情"
        Try
            ' A plan whose name contains "数" is shown as one group of columns named "0" to "9".
            ' Any other name is shown as three position groups.
            If s.Contains("数") Then
                lst = {"期号", "奖号"}.ToList
                For i As Integer = 0 To 9
                    lst.Add(i.ToString)
                Next
                lst.Add("√")
                lst.Add("X")
                For i As Integer = 0 To lst.Count - 1
                    newColumn.Name = lst(i)
                    newColumn.HeaderText = newColumn.Name
                    dgv冷热历史.Columns.Add(newColumn.Clone)
                Next
            Else
                lst = {"期号", "奖号"}.ToList
                ' Names run 位10…位19, 位20…位29, 位30…位39, so the digit after 位 is the position and
                ' the last character is the column digit.
                For i As Integer = 1 To 3
                    For j As Integer = 0 To 9
                        lst.Add("位" & i & j.ToString)
                    Next
                Next
                lst.Add("√")
                lst.Add("X")
                For i As Integer = 0 To lst.Count - 1
                    newColumn.Name = lst(i)
                    If lst(i).Contains("位") Then
                        newColumn.HeaderText = newColumn.Name.Last
                    Else
                        newColumn.HeaderText = newColumn.Name
                    End If
                    dgv冷热历史.Columns.Add(newColumn.Clone)
                Next
                ' Each gray separator is placed by looking up a column's index at insert time. 位30
                ' is therefore found after the first insert has already shifted it right.
                dgv冷热历史.Columns.Insert(dgv冷热历史.Columns("位20").Index, newColumn2.Clone)
                dgv冷热历史.Columns.Insert(dgv冷热历史.Columns("位30").Index, newColumn2.Clone)
            End If
            ' Under Mono a cloned column shares its header cell: each column gets its own, from its name.
            For Each c As DataGridViewColumn In dgv冷热历史.Columns : c.HeaderCell = New DataGridViewColumnHeaderCell With {.Value = If(c.Name.StartsWith("位"), c.Name.Substring(2), If(c.Name = "", "-", c.Name))} : Next
            ' Widths are chosen from the header text set by the loop above, so this must run after
            ' it. Position columns now read "0"–"9" and fall to the default width of 18.
            With dgv冷热历史
                For i As Integer = 0 To .ColumnCount - 1
                    Select Case .Columns(i).HeaderText
                        Case "期号"
                            .Columns(i).Width = 78
                        Case "奖号"
                            .Columns(i).Width = 32
                        Case "√"
                            .Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                        Case "X"
                            .Columns(i).Width = 21
                        Case "-"
                            .Columns(i).Width = 5
                        Case Else
                            .Columns(i).Width = 18
                    End Select
                Next
            End With
            Dim oldList As New List(Of List(Of String))
            Dim lstStr As New List(Of String)
            ' Each inner list holds period, draw, per-column string, √ value, the reference set
            ' and the X value, at indexes 0 to 5.
            oldList = dgv冷热排序.CurrentRow.Tag
            If oldList Is Nothing Then Exit Sub
            Dim pre, baseCenter, base, lqy As String, bw0() As String, del, ad() As String
            If s.Contains("数") Then
                For i As Integer = 0 To oldList.Count - 1
                    ' The last entry gets no reference set and no red marks. Every earlier entry
                    ' is marked against its own item 4.
                    If i < oldList.Count - 1 Then pre = oldList(i).Item(1) : baseCenter = oldList(i).Item(4)
                    del = oldList(i).Item(5)
                    lqy = oldList(i).Item(2)
                    base = oldList(i).Item(3)
                    With dgv冷热历史
                        .Rows.Add(oldList(i).Item(0), oldList(i).Item(1))
                        For j As Integer = 0 To lqy.Length - 1
                            ' Character j goes to column "j". For example, lqy "5820…" puts '5'
                            ' under "0", and that cell turns red if baseCenter contains '5'.
                            .Rows(.RowCount - 1).Cells(j.ToString).Value = lqy(j)
                            If i < oldList.Count - 1 Then
                                If baseCenter.Contains(lqy(j)) Then .Rows(.RowCount - 1).Cells(j.ToString).Style.BackColor = Color.Red
                            End If
                        Next
                        .Rows(.RowCount - 1).Cells("√").Value = base
                        .Rows(.RowCount - 1).Cells("X").Value = del
                        If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                    End With
                Next
            Else
                For i As Integer = 0 To oldList.Count - 1
                    ' In position mode the strings hold three groups separated by "|", one per
                    ' position. bw0(j) is compared with position j+1.
                    If i < oldList.Count - 1 Then pre = oldList(i).Item(1) : baseCenter = oldList(i).Item(4) : bw0 = baseCenter.Split("|")
                    del = oldList(i).Item(5)
                    lqy = oldList(i).Item(2)
                    base = oldList(i).Item(3)
                    With dgv冷热历史
                        .Rows.Add(oldList(i).Item(0), oldList(i).Item(1))
                        ad = lqy.Split("|")
                        For j As Integer = 0 To ad.Length - 1
                            For k As Integer = 0 To ad(j).Length - 1
                                ' For example, lqy "42|9|1" puts '4' in 位10 and '2' in 位11 for
                                ' position 1, '9' in 位20 and '1' in 位30.
                                .Rows(.RowCount - 1).Cells("位" & (j + 1) & k.ToString).Value = ad(j)(k)
                                If i < oldList.Count - 1 Then
                                    If bw0(j).Contains(ad(j)(k)) Then .Rows(.RowCount - 1).Cells("位" & (j + 1) & k.ToString).Style.BackColor = Color.Red
                                End If
                            Next
                        Next
                        .Rows(.RowCount - 1).Cells("√").Value = base
                        .Rows(.RowCount - 1).Cells("X").Value = del
                        If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                    End With
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub dgv冷热排序_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgv冷热排序.SelectionChanged
        If dgv冷热排序.CurrentCell Is Nothing Then Exit Sub
        If dgv冷热排序.CurrentCell.ColumnIndex = -1 Then Exit Sub
        ' The handler only responds while the ranking grid holds exactly 12 rows. With any other
        ' count, selection changes are ignored.
        If dgv冷热排序.RowCount <> 12 Then
            Exit Sub
        End If
        If dgv冷热排序.CurrentRow Is Nothing Then
            Exit Sub
        End If
        If dgv冷热排序.CurrentRow.Index = -1 Then
            Exit Sub
        End If
        查看冷热详情(CStr(dgv冷热排序.CurrentRow.Cells("方案").Value))
    End Sub
    Private Sub dgv冷热排序_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv冷热排序.CellDoubleClick
        ' The row's history from its Tag: ranking, draw, current miss run, hit rate so far, period and pick.
        If e.RowIndex < 0 OrElse dgv冷热排序.Rows(e.RowIndex).Tag Is Nothing Then Exit Sub
        Dim 遗漏, 中 As Integer
        With 冷热排序历史.dgv1
            .Rows.Clear()
            For Each lst As List(Of String) In dgv冷热排序.Rows(e.RowIndex).Tag
                ' A √ adds a hit and resets the miss run, and an X lengthens the miss run. Any
                ' other marker leaves both counts unchanged.
                If lst(5) = "√" Then 中 += 1 : 遗漏 = 0
                If lst(5) = "X" Then 遗漏 += 1
                ' The rate divides hits by RowCount + 1, read before the Add. For example, 3 hits
                ' with 3 rows already shown gives 3/4 = 75.00%. Rows marked "???" show a blank
                ' rate.
                .Rows.Add(lst(2), lst(1), 遗漏, IIf(lst(5) = "???", "", Format(中 / (.RowCount + 1), "0.00%")), lst(0) & ":" & lst(3))
            Next
        End With
        冷热排序历史.ShowDialog()
    End Sub
    Private Sub dgv冷热历史_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles dgv冷热历史.CellPainting
        Dim lst As New List(Of String)
        ' Runs on every cell paint and passes MergeHeader the ten column names of each position
        ' group with the title 位1, 位2 or 位3.
        For j As Integer = 1 To 3
            lst.Clear()
            For i As Integer = 0 To 9
                lst.Add("位" & j & i)
            Next
            MergeHeader(dgv冷热历史, e, lst, "位" & j)
        Next
    End Sub
    Private Sub Button576_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button576.Click
        Dim myDgv As New DataGridView
        Dim mylst As New List(Of String)
        myDgv = dgv冷热排序
        ' The grid has to hold focus first so the SendKeys chord reaches it and not the button.
        myDgv.Focus()
        SendKeys.Send("^A")
    End Sub
    Private Sub Button577_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button577.Click
        Dim myDgv As New DataGridView
        Dim mylst As New List(Of String)
        myDgv = dgv冷热历史
        myDgv.Focus()
        SendKeys.Send("^A")
    End Sub
    Private Sub Button580_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button580.Click
        OpenFileDialog4.ShowDialog()
    End Sub
    Private Sub Button579_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button579.Click
        ' In the free edition the paste is refused once the grid already has five rows.
        If 免费版 Then If dgv大底走势导入.RowCount >= 5 Then MsgBox("免费版仅可用五行") : Exit Sub
        With dgv大底走势导入
            Dim s1 As String = My.Computer.Clipboard.GetText
            Dim st() As String = 返回数字数组(True, s1, " ") '得到用空格隔开的数字
            粘贴大底数1 += 1
            ' Join uses a single space by default, which matches the plain Split used when the
            ' data cell is read back in 统计大底走势.
            .Rows.Add(.RowCount + 1, "收藏" & 粘贴大底数1, Join(st), st.Length)
        End With
    End Sub
    Private Sub Button578_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button578.Click
        With dgv大底走势导入
            ' Takes the selected rows first: under Mono, SelectedRows does not follow a removal.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList
                .Rows.Remove(r)
            Next
        End With
    End Sub
    Private Sub 统计大底走势()
        ' The window is the smaller of the draws loaded and the number chosen, and it must be at
        ' least 10 periods.
        Dim 统计期数 As Integer = Math.Min(dgv奖号.RowCount, NumericUpDown大底走势统计期数.Value)
        With dgv大底走势导入
            If .RowCount = 0 Then Exit Sub
            If 统计期数 < 10 Then MsgBox("统计期数小于10期") : Exit Sub
            ' Sorting by the first column puts the rows back in paste order before each row is
            ' scored.
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(0), ComponentModel.ListSortDirection.Ascending)
            '计算获取所有期号最新排序 并统计冷热情况 存入信息
            Dim 连中数 As Integer
            Dim 连不中数 As Integer
            Dim 已中次数 As Integer
            Dim 最长连中 As Integer
            Dim 最长连不中 As Integer
            Dim 近10次已中 As Integer
            Dim 近5次已中 As Integer
            Dim 近5次中率 As Double
            Dim hashs As New Dictionary(Of String, Integer)
            Dim infoLst As New List(Of String)
            lst大底统计期号.Clear()
            For j = 0 To .RowCount - 1
                连中数 = 0
                连不中数 = 0
                最长连中 = 0
                最长连不中 = 0
                已中次数 = 0
                近10次已中 = 0
                近5次已中 = 0
                近5次中率 = 0
                hashs.Clear()
                infoLst.Clear()
                ' Split with no argument breaks on whitespace. Repeated numbers collapse into one
                ' dictionary key, so they count once.
                Dim myNums() As String = dgv大底走势导入.Rows(j).Cells("data").Value.ToString.Split
                For i = 0 To myNums.Length - 1
                    If Not hashs.ContainsKey(myNums(i)) Then hashs.Add(myNums(i), 0)
                Next
                With dgv奖号
                    统计期数 = Math.Min(.RowCount, NumericUpDown大底走势统计期数.Value)
                    ' The loop walks oldest to newest over the last 统计期数 draws. For example, 120
                    ' draws with a window of 50 covers rows 70 to 119.
                    For h As Integer = .RowCount - 统计期数 To .RowCount - 1
                        Dim myNum As String
                        ' Period numbers are collected only while scoring the first row, so
                        ' lst大底统计期号 gets one entry per draw in the window.
                        If j = 0 Then myNum = .Rows(h).Cells(0).Value.ToString : lst大底统计期号.Add(myNum)
                        myNum = .Rows(h).Cells(1).Value.ToString
                        ' For the 任七 and 任九 games, only the three characters starting at the index
                        ' chosen in ComboBox26 are matched.
                        If cx.彩票名称.Contains("任七") OrElse cx.彩票名称.Contains("任九") Then myNum = myNum.Substring(ComboBox26.SelectedIndex, 3)
                        If hashs.ContainsKey(myNum) Then
                            连中数 += 1
                            连不中数 = 0
                            已中次数 += 1
                            If 最长连中 < 连中数 Then 最长连中 = 连中数
                            If h >= .RowCount - 10 Then 近10次已中 += 1
                            If h >= .RowCount - 5 Then 近5次已中 += 1
                            infoLst.Add("√")
                        Else
                            连中数 = 0
                            连不中数 += 1
                            If 最长连不中 < 连不中数 Then 最长连不中 = 连不中数
                            infoLst.Add("X")
                        End If
                    Next
                End With
                ' This is the share of the last-10 hits that fell in the last 5, not a rate over 5
                ' draws. For example, 4 hits in 10 with 3 of them in the last 5 gives 0.75. With
                ' no hits in the last 10 it is 0.
                If 近10次已中 = 0 Then 近5次中率 = 0 Else 近5次中率 = Format(近5次已中 / 近10次已中, "0.00")
                dgv大底走势导入.Rows(j).Cells("连不中").Value = 连不中数
                dgv大底走势导入.Rows(j).Cells("最长连不中").Value = 最长连不中
                dgv大底走势导入.Rows(j).Cells("连中").Value = 连中数
                dgv大底走势导入.Rows(j).Cells("最长连中").Value = 最长连中
                ' Stored as a percentage of the window. For example, 12 hits over 50 periods gives
                ' 24.
                dgv大底走势导入.Rows(j).Cells("已中次数").Value = CDbl(Format(已中次数 * 100 / 统计期数, "0.00"))
                dgv大底走势导入.Rows(j).Cells("近5次中率").Value = 近5次中率
                ' Copies the sequence because infoLst is cleared and reused for the next row.
                ' Without the copy, every Tag would hold the same list.
                dgv大底走势导入.Rows(j).Tag = New List(Of String)(infoLst)
            Next
            ' The final sort uses the column named by ComboBox103's text. The order is ascending
            ' when RadioButton171 is checked and descending otherwise.
            dgv大底走势导入.Sort(dgv大底走势导入.Columns(ComboBox103.Text), IIf(RadioButton171.Checked, ComponentModel.ListSortDirection.Ascending, ComponentModel.ListSortDirection.Descending))
        End With
    End Sub
#End Region
End Class
