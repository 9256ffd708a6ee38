''' <summary>
''' Builds per-condition statistics tables from the rows of Form1.dgv交集工具 that are marked 交集时使用. For
''' each checked box in GroupBox1 it creates a tab holding a three-column grid. Each marked source
''' row is reordered through 排序大底 or 排序定位单码带次数, and a window of positions chosen by the two
''' NumericUpDowns is cut from the result. The windows of all rows are then tallied into one
''' frequency-sorted summary row labelled 独立大底：, which is appended last. The copy buttons read the
''' grid that generation placed as the first control of the selected tab, and they rely on that
''' summary being the final row. CheckBox25 switches between a plain ordering and a key：count
''' listing and rebuilds the tables when it changes; control states go through 记录.ini on load and
''' close.
''' </summary>
Public Class 大底参数统计
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This gate returns before anything is cleared, so the existing tabs stay as they were.
        If Form1.免费版 Then
            MsgBox("请注册后使用此功能！")
            Exit Sub
        End If
        Dim sltAry As New List(Of String())
        Dim rtnAry As New List(Of String)
        Dim rtnHead As New List(Of String)
        Dim posltAry As New List(Of String)
        Dim newCln As New DataGridViewTextBoxColumn
        Dim dataAry As New List(Of String())
        Dim chrCollect As New List(Of Char())
        Dim numAryCollect As New List(Of Integer())
        Dim numAryCollect2 As New List(Of Integer()())
        Dim sb As New Text.StringBuilder
        ' CheckBox31 is only forwarded to 排序大底, so its effect is decided there.
        Dim SortByHZ As Boolean = CheckBox31.Checked
        ' When true, cells list each key followed by "：" and its count, separated by three spaces,
        ' instead of the bare ordering.
        Dim SortByName As Boolean = CheckBox25.Checked
        ' Passed unchanged to 排序定位单码带次数 in the four-header branch and never modified here.
        Dim bl As Boolean = True
        ' Each checked box's text becomes one tab and also selects which branch below processes
        ' it; the CType expects every returned control to be a CheckBox.
        Dim Ary() As Control = Module1.找控件组(GroupBox1, "CheckBox")
        ' The spinners are 1-based, so subtracting 1 gives 0-based positions. Example: values 3
        ' and 5 give 2 and 4, and every Skip(nud1Val).Take(nud2Val - nud1Val + 1) below keeps the
        ' third to fifth items. If the second value is below the first, Take gets a count of zero
        ' or less and the window is empty.
        Dim nud1Val As Integer = Convert.ToInt32(NumericUpDown1.Value) - 1
        Dim nud2Val As Integer = Convert.ToInt32(NumericUpDown2.Value) - 1
        For Each item As Control In Ary
            Dim chk As CheckBox = CType(item, CheckBox)
            If chk.Checked Then rtnHead.Add(chk.Text)
        Next
        ' Every click rebuilds all tabs from scratch.
        TabControl1.TabPages.Clear()
        For idx As Integer = 0 To rtnHead.Count - 1
            TabControl1.TabPages.Add(rtnHead(idx))
            Dim newDgv As New DataGridView
            newDgv.Dock = DockStyle.Fill
            newDgv.AllowUserToAddRows = False
            newDgv.AllowUserToResizeRows = False
            newDgv.RowHeadersVisible = False
            newDgv.SelectionMode = DataGridViewSelectionMode.CellSelect
            newDgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            newDgv.BackgroundColor = Color.White
            Dim strAry() As String = {"条件", "大底", "截取"}
            ' The single newCln is reconfigured and cloned for each header, because one column
            ' instance cannot be added to a grid twice; only 条件 sizes to its content.
            For k As Integer = 0 To strAry.Length - 1
                newCln.HeaderText = strAry(k)
                If newCln.HeaderText = "条件" Then
                    newCln.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                Else
                    newCln.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                End If
                newCln.Name = newCln.HeaderText
                newDgv.Columns.Add(newCln.Clone)
            Next
            ' The grid goes on the tab just added, which makes it Controls(0) there; the copy
            ' buttons depend on that.
            TabControl1.TabPages(TabControl1.TabPages.Count - 1).Controls.Add(newDgv)
            Dim strHD As String = rtnHead(idx)
            ' These collections are shared across headers, so they are emptied for each tab;
            ' sltAry is refilled just below.
            dataAry.Clear()
            chrCollect.Clear()
            numAryCollect.Clear()
            numAryCollect2.Clear()
            With Form1.dgv交集工具
                sltAry.Clear()
                For i As Integer = 0 To .RowCount - 1
                    ' Only flagged rows count. Grid row i and sltAry(i) come from the same source
                    ' row, so the loops below write into the grid row with the matching index.
                    ' Column 3 becomes the 条件 text, and column 4 is split on spaces into the
                    ' items.
                    If CStr(.Rows(i).Cells(0).Value) = "交集时使用" Then
                        newDgv.Rows.Add(.Rows(i).Cells(3).Value)
                        sltAry.Add(.Rows(i).Cells(4).Value.ToString.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries))
                    End If
                Next
                ' The method name is "条件" plus the header with "：" and "位积" removed, so the header
                ' 第五位星 looks up 条件第五位星. GetMethod returns Nothing when no public method of that
                ' name exists, and the result is invoked only in the four-header case.
                rl = GetType(条件计算).GetMethod("条件" & Replace(Replace(strHD, "：", ""), "位积", ""))
                ' 万位 works on multi-character keys from 返回所有两码, while every other header works on
                ' the ten digit characters.
                If strHD = "万位" Then
                    For i As Integer = 0 To sltAry.Count - 1
                        ' Items are rejoined with "/" for 排序大底, which returns the ordered keys in
                        ' element 0 and their counts, index-aligned, in element 1.
                        Dim abc() As Object = 排序大底(Join(sltAry(i), "/"), True, strHD, SortByHZ)
                        Dim selected() As String = abc(0)
                        Dim dataAry2() As Integer = abc(1)
                        If SortByName Then
                            sb.Clear()
                            For k As Integer = 0 To dataAry2.Length - 1
                                sb.Append(selected(k))
                                sb.Append("：")
                                sb.Append(dataAry2(k))
                                sb.Append("   ")
                            Next
                            newDgv.Item(1, i).Value = sb.ToString
                        Else
                            newDgv.Item(1, i).Value = Join(selected, "/")
                        End If
                        newDgv.Item(2, i).Value = Join(selected.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray, "/")
                        ' Each row's cut is kept so the summary can count how many windows contain
                        ' each key.
                        dataAry.Add(selected.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray)
                    Next
                    ' Every key starts at 0, so keys that never fall in a window still appear in
                    ' the summary with count 0.
                    Dim allAry() As String = 返回所有两码()
                    Dim numAry(allAry.Length - 1) As Integer
                    For k As Integer = 0 To dataAry.Count - 1
                        For i As Integer = 0 To dataAry(k).Count - 1
                            numAry(Array.IndexOf(allAry, dataAry(k)(i))) += 1
                        Next
                    Next
                    ' Bubble sort on the two parallel arrays: higher counts come first, and ties
                    ' fall in ascending key order. Example: counts A=2, B=5, C=5 end as B, C, A.
                    For k As Integer = 0 To allAry.Length - 2
                        For i As Integer = 0 To allAry.Length - 2 - k
                            If ((numAry(i) < numAry(i + 1)) OrElse ((numAry(i) = numAry(i + 1)) AndAlso (allAry(i) > allAry(i + 1)))) Then
                                Dim n As Integer = numAry(i)
                                numAry(i) = numAry(i + 1)
                                numAry(i + 1) = n
                                Dim m As String = allAry(i)
                                allAry(i) = allAry(i + 1)
                                allAry(i + 1) = m
                            End If
                        Next
                    Next
                    If SortByName Then
                        sb.Clear()
                        For k As Integer = 0 To numAry.Length - 1
                            sb.Append(allAry(k))
                            sb.Append("：")
                            sb.Append(numAry(k))
                            sb.Append("   ")
                        Next
                        ' The summary row is added after all per-row rows, so it is the last grid
                        ' row. Its cut takes the same window from the sorted keys.
                        newDgv.Rows.Add("独立大底：", sb.ToString, Join(allAry.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray, "/"))
                    Else
                        newDgv.Rows.Add("独立大底：", Join(allAry, "/"), Join(allAry.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray, "/"))
                    End If
                Else
                    ' Digit orderings have ten positions, so both window ends are capped at index
                    ' 9.
                    nud1Val = Math.Min(nud1Val, 9)
                    nud2Val = Math.Min(nud2Val, 9)
                    Select Case strHD
                        Case "第五位星", "第四位与第一位", "第四位与第五位", "第五位与第一位"
                            For i As Integer = 0 To sltAry.Count - 1
                                Dim dataAry2() As String = sltAry(i)
                                rtnAry.Clear()
                                For k As Integer = 0 To dataAry2.Length - 1
                                    Dim str As String = dataAry2(k)
                                    ' Each item is mapped through the reflected method before the
                                    ' ordering is computed.
                                    str = rl.Invoke(dd, {str}).ToString
                                    rtnAry.Add(str)
                                Next
                                posltAry = New List(Of String)(rtnAry)
                                Dim abc() As Object = 排序定位单码带次数(posltAry.ToArray, bl)
                                ' Element 0 is one string whose "-"-separated parts are groups of
                                ' digit characters. Element 1 holds each group's counts, aligned
                                ' character by character.
                                Dim selected() As String = CStr(abc(0)).Split("-"c)
                                Dim dataAry3 As Integer()() = abc(1)
                                posltAry.Clear()
                                For k As Integer = 0 To selected.Length - 1
                                    Dim chars() As Char = selected(k).ToCharArray
                                    ' The window is applied inside each group. Example: with
                                    ' positions 2 to 4, the group "7315098642" is cut to "150".
                                    posltAry.Add(New String(chars.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray))
                                Next
                                ' Column 2 gets the groups' cuts joined with "=", and the cut
                                ' groups are kept in dataAry for the summary.
                                newDgv.Item(2, i).Value = Join(posltAry.ToArray, "=")
                                dataAry.Add(posltAry.ToArray)
                                If SortByName Then
                                    posltAry.Clear()
                                    ' With counts shown, each group becomes "digit：count" pairs,
                                    ' and the groups are joined with "=".
                                    For k As Integer = 0 To dataAry3.Length - 1
                                        sb.Clear()
                                        For j As Integer = 0 To dataAry3(k).Length - 1
                                            sb.Append(selected(k)(j))
                                            sb.Append("：")
                                            sb.Append(dataAry3(k)(j))
                                            sb.Append("   ")
                                        Next
                                        posltAry.Add(sb.ToString)
                                    Next
                                    newDgv.Item(1, i).Value = Join(posltAry.ToArray, "=")
                                Else
                                    newDgv.Item(1, i).Value = Join(selected, "=")
                                End If
                            Next
                            ' There are three counter rows of ten, one per group position.
                            ' dataAry(i)(j) is group j of row i, and each of its characters is
                            ' converted with Val to index the counter.
                            Dim dataAry4()() As Integer = New Integer(2)() {}
                            For i As Integer = 0 To dataAry4.Length - 1
                                dataAry4(i) = New Integer(9) {}
                            Next
                            For i As Integer = 0 To dataAry.Count - 1
                                For j As Integer = 0 To dataAry(i).Count - 1
                                    For k As Integer = 0 To dataAry(i)(j).Length - 1
                                        dataAry4(j)(Val(dataAry(i)(j)(k))) += 1
                                    Next
                                Next
                            Next
                            If SortByName Then
                                posltAry.Clear() : rtnAry.Clear()
                                ' Each group's ten digits are bubble-sorted by count, highest
                                ' first, with ties in ascending digit order. They are then
                                ' rendered with counts and cut, and the groups are joined with "="
                                ' to mirror the per-row cells.
                                For k As Integer = 0 To 2
                                    Dim chars() As Char = "0123456789".ToCharArray
                                    For i As Integer = 0 To chars.Length - 2
                                        For j As Integer = 0 To chars.Length - 2 - i
                                            If ((dataAry4(k)(j) < dataAry4(k)(j + 1)) OrElse ((dataAry4(k)(j) = dataAry4(k)(j + 1)) AndAlso (chars(j) > chars(j + 1)))) Then
                                                Dim n As Integer = dataAry4(k)(j)
                                                dataAry4(k)(j) = dataAry4(k)(j + 1)
                                                dataAry4(k)(j + 1) = n
                                                Dim m As Char = chars(j)
                                                chars(j) = chars(j + 1)
                                                chars(j + 1) = m
                                            End If
                                        Next
                                    Next
                                    sb.Clear()
                                    For i As Integer = 0 To dataAry4(k).Length - 1
                                        sb.Append(chars(i))
                                        sb.Append("：")
                                        sb.Append(dataAry4(k)(i))
                                        sb.Append("   ")
                                    Next
                                    posltAry.Add(sb.ToString)
                                    rtnAry.Add(New String(chars.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray))
                                Next
                                newDgv.Rows.Add("独立大底：", Join(posltAry.ToArray, "="), Join(rtnAry.ToArray, "="))
                            Else
                                ' Same ordering as the branch above, but the cell shows only the
                                ' ordered digits without their counts.
                                posltAry.Clear() : rtnAry.Clear()
                                For k As Integer = 0 To 2
                                    Dim chars() As Char = "0123456789".ToCharArray
                                    For i As Integer = 0 To chars.Length - 2
                                        For j As Integer = 0 To chars.Length - 2 - i
                                            If ((dataAry4(k)(j) < dataAry4(k)(j + 1)) OrElse ((dataAry4(k)(j) = dataAry4(k)(j + 1)) AndAlso (chars(j) > chars(j + 1)))) Then
                                                Dim n As Integer = dataAry4(k)(j)
                                                dataAry4(k)(j) = dataAry4(k)(j + 1)
                                                dataAry4(k)(j + 1) = n
                                                Dim m As Char = chars(j)
                                                chars(j) = chars(j + 1)
                                                chars(j + 1) = m
                                            End If
                                        Next
                                    Next
                                    sb.Clear()
                                    For i As Integer = 0 To dataAry4(k).Length - 1
                                        sb.Append(chars(i))
                                    Next
                                    posltAry.Add(sb.ToString)
                                    rtnAry.Add(New String(chars.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray))
                                Next
                                newDgv.Rows.Add("独立大底：", Join(posltAry.ToArray, "="), Join(rtnAry.ToArray, "="))
                            End If
                        Case Else
                            For i As Integer = 0 To sltAry.Count - 1
                                Dim abc() As Object = 排序大底(Join(sltAry(i), "/"), True, strHD, SortByHZ)
                                ' In this branch element 0 is a Char array of digits, and element
                                ' 1 holds their counts.
                                Dim selected() As Char = abc(0)
                                Dim dataAry2() As Integer = abc(1)
                                If SortByName Then
                                    sb.Clear()
                                    For k As Integer = 0 To dataAry2.Length - 1
                                        sb.Append(selected(k))
                                        sb.Append("：")
                                        sb.Append(dataAry2(k))
                                        sb.Append("   ")
                                    Next
                                    newDgv.Item(1, i).Value = sb.ToString
                                Else
                                    newDgv.Item(1, i).Value = New String(selected)
                                End If
                                newDgv.Item(2, i).Value = New String(selected.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray)
                                chrCollect.Add(selected.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray)
                            Next
                            ' Tallies the digits across all rows' cuts and sorts them like the 万位
                            ' summary. Example: cuts "12" and "23" give digit 2 a count of 2,
                            ' digits 1 and 3 a count of 1 and the rest 0, so the order is
                            ' "2130456789".
                            Dim allAry() As Char = "0123456789".ToCharArray
                            Dim numAry(allAry.Length - 1) As Integer
                            For k As Integer = 0 To chrCollect.Count - 1
                                For i As Integer = 0 To chrCollect(k).Count - 1
                                    numAry(Array.IndexOf(allAry, chrCollect(k)(i))) += 1
                                Next
                            Next
                            For k As Integer = 0 To allAry.Length - 2
                                For i As Integer = 0 To allAry.Length - 2 - k
                                    If ((numAry(i) < numAry(i + 1)) OrElse ((numAry(i) = numAry(i + 1)) AndAlso (allAry(i) > allAry(i + 1)))) Then
                                        Dim n As Integer = numAry(i)
                                        numAry(i) = numAry(i + 1)
                                        numAry(i + 1) = n
                                        Dim m As Char = allAry(i)
                                        allAry(i) = allAry(i + 1)
                                        allAry(i + 1) = m
                                    End If
                                Next
                            Next
                            If SortByName Then
                                sb.Clear()
                                For k As Integer = 0 To numAry.Length - 1
                                    sb.Append(allAry(k))
                                    sb.Append("：")
                                    sb.Append(numAry(k))
                                    sb.Append("   ")
                                Next
                                newDgv.Rows.Add("独立大底：", sb.ToString, New String(allAry.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray))
                            Else
                                newDgv.Rows.Add("独立大底：", New String(allAry), New String(allAry.Skip(nud1Val).Take(nud2Val - nud1Val + 1).ToArray))
                            End If
                    End Select
                End If
            End With
        Next
    End Sub
    ''' <summary>
    ''' Toggling the count display reruns the whole generation by clicking Button1, which also goes
    ''' through the free-version check.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        Button1.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies the selected cells row by row, with values in a row joined by spaces and rows joined
    ''' by CRLF. A row with no selected cell still yields an empty line.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dgv As New DataGridView
        Dim sltAry As New List(Of String)
        Dim rtnAry As New List(Of String)
        ' The grid is the first control on the tab, added during generation. Before a table is
        ' generated there is no selected tab, and nothing is copied.
        If TabControl1.SelectedTab Is Nothing Then Exit Sub
        dgv = TabControl1.SelectedTab.Controls(0)
        With dgv
            For i As Integer = 0 To .RowCount - 1
                rtnAry.Clear()
                For j As Integer = 0 To .ColumnCount - 1
                    If .Rows(i).Cells(j).Selected Then rtnAry.Add(.Rows(i).Cells(j).Value.ToString)
                Next
                sltAry.Add(Join(rtnAry.ToArray, " "))
            Next
            If sltAry.Count > 0 Then My.Computer.Clipboard.SetText(Join(sltAry.ToArray, vbCrLf))
        End With
    End Sub

    ''' <summary>
    ''' Copies the 截取 column (index 2) of every row except the last, giving the per-row cuts without
    ''' the 独立大底： summary. With AllowUserToAddRows off, Count - 2 is the last data row.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dgv As New DataGridView
        Dim sltAry As New List(Of String)
        If TabControl1.SelectedTab Is Nothing Then Exit Sub
        dgv = TabControl1.SelectedTab.Controls(0)
        With dgv
            For i As Integer = 0 To .Rows.Count - 2
                sltAry.Add(dgv.Rows(i).Cells(2).Value.ToString)
            Next
            If sltAry.Count > 0 Then My.Computer.Clipboard.SetText(Join(sltAry.ToArray, vbCrLf))
        End With
    End Sub

    ''' <summary>
    ''' Hands this form and 记录.ini in the application folder to Module1.保存条件; Load passes the same
    ''' path.
    ''' </summary>
    Private Sub 大底参数统计_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Module1.保存条件(Me, Application.StartupPath & "\记录.ini", False)
    End Sub

    ''' <summary>
    ''' The form takes Form1's icon, and the same 记录.ini path used on close is passed to
    ''' Module1.导入条件.
    ''' </summary>
    Private Sub 大底参数统计_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = Form1.Icon
        Module1.导入条件(Me, Application.StartupPath & "\记录.ini", False)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim dgv As New DataGridView
        Dim sltAry As New List(Of String)
        If TabControl1.SelectedTab Is Nothing Then Exit Sub
        dgv = TabControl1.SelectedTab.Controls(0)
        With dgv
            ' The loop runs exactly once, over the last row, so only the summary's 截取 cell is
            ' copied.
            For i As Integer = .Rows.Count - 1 To .Rows.Count - 1
                sltAry.Add(dgv.Rows(i).Cells(2).Value.ToString)
            Next
            If sltAry.Count > 0 Then My.Computer.Clipboard.SetText(Join(sltAry.ToArray, vbCrLf))
        End With
    End Sub

End Class
