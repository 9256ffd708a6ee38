' Builds a trend grid for imported number sets ("大底") and feeds chosen sets to the intersection
' tool, along with loading draw-result files. Files dropped or opened are parsed by 返回数字数组 into
' rows of dgv大底走势导入, and each import row's Tag list of hit/miss marks drives 显示大底走势历史详情. That
' routine rebuilds dgv大底走势 with one column per import row and eight summary rows at the bottom.
' Sorting the import grid, whether by header, ComboBox103 or the direction radios, re-runs the
' rebuild. Clicks on the bottom rows mark columns, which Button581 then copies into dgv交集工具.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears and rebuilds every column and row, so it can run after any sort. The history rows
    ''' come first (0 to n-1, where n is the length of row 0's Tag list), then 期数 at n and 和数 at
    ''' n+1, then 大底, =直选, =组选, =胆拖, 注数 and 赔率 at n+2 to n+7.
    ''' </summary>
    Private Sub 显示大底走势历史详情()
        Dim col As New DataGridViewTextBoxColumn
        Dim 行数, rowin, i As Integer
        Dim lst As New List(Of String)

        col.SortMode = DataGridViewColumnSortMode.NotSortable
        col.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        With dgv大底走势
            .Columns.Clear()
            col.HeaderText = "期号"
            col.Name = col.HeaderText
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            col.Width = 78
            ' Clone lets one template column be reused: the first is fixed at 78 pixels, and the
            ' rest size to their displayed cells.
            .Columns.Add(col.Clone)
            col.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            For i = 0 To dgv大底走势导入.RowCount - 1
                col.HeaderText = dgv大底走势导入.Rows(i).Cells("大底").Value.ToString
                col.Name = col.HeaderText
                .Columns.Add(col.Clone)
                ' The Tag keeps the set's full number text, which the clipboard copy in
                ' CellMouseDown and the paste in Button581 read back.
                .Columns(i + 1).Tag = dgv大底走势导入.Rows(i).Cells("data").Value.ToString
            Next
            ' Under Mono a cloned column shares its header cell: each column gets its own, from its name.
            For Each c As DataGridViewColumn In .Columns : c.HeaderCell = New DataGridViewColumnHeaderCell With {.Value = c.Name} : Next
            Try
                ' Row 0's Tag sets how many history rows the grid has. If the import grid is empty
                ' or has no list there, the cast or index throws and the routine stops after
                ' building only the columns.
                lst = CType(dgv大底走势导入.Rows(0).Tag, List(Of String))   '目的时 得到表格的行数信息
            Catch ex As Exception
                ' The message shows only if old rows are still displayed. A first run with no data
                ' exits silently.
                If dgv大底走势.RowCount > 0 Then
                    MsgBox("发生了一个小错误。" & vbCrLf & "显示大底走势历史详情()")
                End If
                Exit Sub
            End Try
            For rowin = 0 To lst.Count - 1
                ' Column 1 receives lst(rowin) here, but the per-column loop below overwrites it
                ' with the same run count or X.
                .Rows.Add(lst大底统计期号(rowin), lst(rowin))
            Next
            '------------------开始循环遍历
            .Rows.Add("期数")
            For i = 0 To dgv大底走势导入.RowCount - 1
                For rowin = 1 To .ColumnCount - 1
                    ' The inner loop rewrites the same cell once per column. The result is each
                    ' set's 期数 cell holding "=等".
                    .Rows(.RowCount - 1).Cells(i + 1).Value = "=等"
                Next
            Next

            .Rows.Add("和数")
            For i = 0 To dgv大底走势导入.RowCount - 1
                For rowin = 1 To .ColumnCount - 1
                    .Rows(.RowCount - 1).Cells(i + 1).Value = "=和"
                Next
            Next

            .Rows.Add("大底")
            .Rows.Add("=直选")
            .Rows.Add("=组选")
            .Rows.Add("=胆拖")
            .Rows.Add("注数")
            .Rows.Add("赔率")
            For i = 0 To dgv大底走势导入.RowCount - 1
                ' Each import row's own Tag list is read here and indexed against the history rows
                ' created from row 0's count.
                lst = CType(dgv大底走势导入.Rows(i).Tag, List(Of String))
                行数 = 0
                ' A miss ("X") resets the count. A hit shows the length of the current run and is
                ' painted red. For example, X, √, √, X, √ shows X, 1, 2, X, 1.
                For rowin = 0 To lst.Count - 1
                    If lst(rowin) = "X" Then
                        行数 = 0
                        .Rows(rowin).Cells(i + 1).Value = lst(rowin)
                    Else
                        行数 += 1
                        .Rows(rowin).Cells(i + 1).Value = 行数
                        .Rows(rowin).Cells(i + 1).Style.BackColor = Color.Red
                    End If
                Next
                行数 = lst.Count + 2
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("大底").Value
                行数 += 1
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("=直选").Value
                行数 += 1
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("=组选").Value
                行数 += 1
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("=胆拖").Value
                行数 += 1
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("注数").Value
                行数 += 1
                .Rows(行数).Cells(i + 1).Value = dgv大底走势导入.Rows(i).Cells("赔率").Value
                行数 += 1
            Next
            Try
                ' Scrolls to the bottom so the summary rows are visible. The empty catch covers a
                ' grid the control can't scroll yet.
                .FirstDisplayedScrollingRowIndex = .RowCount - 1
            Catch ex As Exception

            End Try
        End With


    End Sub

    Private Sub Button582_Click(sender As Object, e As EventArgs) Handles Button582.Click
        统计大底走势()
    End Sub

    Private Sub OpenFileDialog4_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog4.FileOk
        With dgv大底走势导入
            Dim str, lst() As String
            For i As Integer = 0 To OpenFileDialog4.FileNames.Length - 1
                str = My.Computer.FileSystem.ReadAllText(OpenFileDialog4.FileNames(i), System.Text.Encoding.Default)
                ' 返回数字数组 turns the raw text into a string array. Its length becomes the count
                ' column, and the joined text becomes the data column.
                lst = 返回数字数组(True, str, "#30#")
                ' The check runs before adding, so in the free edition the sixth file stops the
                ' loop and any later files are skipped too.
                If 免费版 AndAlso .RowCount >= 5 Then
                    MsgBox("免费版只能导入5个以内的文件。", , )
                    Exit Sub
                End If
                ' The first cell is a running sequence number. ComboBox103 and the radio handlers
                ' sort by column 0 first to restore this order.
                .Rows.Add(.RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog4.FileNames(i)), Join(lst, " "), lst.Length)
            Next
        End With
    End Sub

    Private Sub dgv大底走势导入_Sorted(sender As Object, e As EventArgs) Handles dgv大底走势导入.Sorted
        ' 启动标识 keeps the rebuild from running during startup.
        If 启动标识 = False Then Exit Sub
        ' Sorting by column 0 is the reset step used before a real sort, so it is skipped here.
        ' Only the second sort rebuilds the trend grid.
        If dgv大底走势导入.SortedColumn.Index = 0 Then Exit Sub
        Try
            显示大底走势历史详情()
        Catch ex As Exception
            MsgBox("发生了一个小错误。" & vbCrLf & "显示大底走势历史详情()")
        End Try
    End Sub

    Private Sub dgv大底走势_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgv大底走势.CellMouseDown
        If e.ColumnIndex <= 0 Then Exit Sub
        ' The eighth row from the bottom acts as a selection toggle: each click flips a column's
        ' cell between light blue and no colour. Button581 pastes exactly the columns marked light
        ' blue here.
        If e.RowIndex = dgv大底走势.RowCount - 8 Then
            With dgv大底走势.Rows(e.RowIndex).Cells(e.ColumnIndex)
                If .Style.BackColor = Color.LightBlue Then
                    .Style.BackColor = Color.Empty
                Else
                    .Style.BackColor = Color.LightBlue
                End If
            End With
        ElseIf e.RowIndex = dgv大底走势.RowCount - 7 Then
            Try
1:
                Dim tb As New TextBox
                tb.Text = dgv大底走势.Columns(e.ColumnIndex).Tag.ToString
                tb.SelectAll()
                tb.Copy()
                With dgv大底走势.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    If .Style.BackColor <> Color.LightBlue Then
                        .Style.BackColor = Color.LightBlue
                    End If
                End With
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub dgv大底走势_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgv大底走势.CellMouseEnter
        ' The hand cursor appears only over the two clickable rows, and never over the 期号 column.
        If (e.RowIndex = dgv大底走势.RowCount - 7 OrElse e.RowIndex = dgv大底走势.RowCount - 8) AndAlso e.ColumnIndex > 0 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ComboBox103_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox103.SelectedIndexChanged
        With dgv大底走势导入
            ' Sorting by column 0 first returns the rows to import order before the chosen column
            ' is sorted.
            .Sort(.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            If RadioButton171.Checked Then
                .Sort(.Columns(ComboBox103.Text), System.ComponentModel.ListSortDirection.Ascending)
            Else
                .Sort(.Columns(ComboBox103.Text), System.ComponentModel.ListSortDirection.Descending)
            End If
        End With
    End Sub

    Private Sub RadioButton171_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton172.CheckedChanged, RadioButton171.CheckedChanged
        Dim cht As RadioButton = CType(sender, RadioButton)
        If 启动标识 = False Then Exit Sub
        ' Both radios raise CheckedChanged on a switch, so only the newly checked one re-sorts.
        ' This avoids sorting twice.
        If cht.Checked = False Then Exit Sub

        With dgv大底走势导入
            .Sort(.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            If RadioButton171.Checked Then
                .Sort(.Columns(ComboBox103.Text), System.ComponentModel.ListSortDirection.Ascending)
            Else
                .Sort(.Columns(ComboBox103.Text), System.ComponentModel.ListSortDirection.Descending)
            End If
        End With
    End Sub
    Private Sub Button581_Click_1(sender As Object, e As EventArgs) Handles Button581.Click
        Dim str As String
        Dim lst() As String
        With dgv交集工具
            ' With CheckBox237 on, the paste replaces the tool's rows and restarts the "粘贴"
            ' numbering at 1. Otherwise numbering continues from the last paste.
            If CheckBox237.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            For i As Integer = 1 To dgv大底走势.ColumnCount - 1
                If dgv大底走势.Rows(dgv大底走势.RowCount - 8).Cells(i).Style.BackColor = Color.LightBlue Then
                    str = dgv大底走势.Columns(i).Tag.ToString
                    lst = 返回数字数组(True, str, "#30#")
                    ' The cap counts rows already in dgv交集工具, not just those pasted now. Five
                    ' existing rows block every further paste.
                    If 免费版 AndAlso .RowCount >= 5 Then
                        MsgBox("免费版只能导入5个以内的文件。", , )
                        Exit Sub
                    End If
                    粘贴大底数 += 1
                    If CheckBox226.Checked Then
                        ' 统计0123D returns at least four counts, which fill the four columns after
                        ' the length. Its second argument comes from TextBox41.
                        Dim 赔率() As Integer = 统计0123D(lst, TextBox41.Text)
                        .Rows.Add("=", "=", .RowCount + 1, "粘贴" & 粘贴大底数, Join(lst, " "), lst.Length, 赔率(0), 赔率(1), 赔率(2), 赔率(3), 大底单码排序(lst))
                    Else
                        .Rows.Add("=", "=", .RowCount + 1, "粘贴" & 粘贴大底数, Join(lst, " "), lst.Length)
                    End If
                End If
            Next
            ' Switches to the tab holding the intersection tool so the pasted rows are shown.
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    Private Sub dgv大底走势_MouseLeave(sender As Object, e As EventArgs) Handles dgv大底走势.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub dgv大底走势_SelectionChanged(sender As Object, e As EventArgs) Handles dgv大底走势.SelectionChanged
        ' Clearing the current cell after each change keeps no cell looking selected in the trend
        ' grid.
        dgv大底走势.CurrentCell = Nothing
    End Sub

    Private Sub Button583_Click(sender As Object, e As EventArgs) Handles Button583.Click
        dgv大底走势导入.Rows.Clear()
    End Sub
    Private Sub TextBox175_DragDrop(sender As Object, e As DragEventArgs) Handles TextBox175.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop)
            ' Exactly one file is accepted, and the extension is compared as written, so ".TXT" is
            ' refused.
            If s.Count <> 1 Then
                MsgBox("只能源入一个文件文件。")
                Exit Sub
            ElseIf My.Computer.FileSystem.GetFileInfo(s(0)).Extension <> ".txt" Then
                MsgBox("只能源入Txt文件。")
                Exit Sub
            End If
            TextBox175.Text = s(0)
            If RadioButton173.Checked Then
                dgv奖号.Rows.Clear()
                ' A 1 ms interval makes Timer1_Tick load the file almost at once, outside the drop
                ' event.
                Timer1.Interval = 1
                Timer1.Start()
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Loads the draw file named in TextBox175, one "period,numbers" line per row as 保存数据
        ' writes it. With 自动更新 on, CheckBox165 restarts the timer to reload it.
        Timer1.Stop()
        If TextBox175.Text <> "" AndAlso My.Computer.FileSystem.FileExists(TextBox175.Text) Then
            dgv奖号.Rows.Clear()
            ' Splitting on both CRLF and LF handles either line ending, and RemoveEmptyEntries
            ' drops blank lines. Each line's comma- or tab-separated fields fill the row's cells
            ' from the left.
            For Each 行 As String In My.Computer.FileSystem.ReadAllText(TextBox175.Text, System.Text.Encoding.Default).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                dgv奖号.Rows.Add(行.Split(New String() {",", vbTab}, StringSplitOptions.RemoveEmptyEntries))
            Next
            If dgv奖号.RowCount > 0 Then dgv奖号.FirstDisplayedScrollingRowIndex = dgv奖号.RowCount - 1
        End If
        ' Set before calling the CheckBox165 handler, so any restart it makes reloads every 10
        ' seconds rather than every 1 ms.
        Timer1.Interval = 10000
        CheckBox165_CheckedChanged(CheckBox165, e)
    End Sub

    Private Sub RadioButton173_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton173.CheckedChanged, RadioButton174.CheckedChanged
        ' Only the whole-row mode takes a dropped draw file (TextBox175_DragDrop).
        TextBox175.Enabled = RadioButton173.Checked
    End Sub

    Private Sub RadioButton137_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton137.CheckedChanged, RadioButton138.CheckedChanged, RadioButton139.CheckedChanged
        Dim 单选 As RadioButton = sender
        ' ComboBox26's index is where a five-digit draw is cut to three digits.
        If 单选.Checked Then ComboBox26.SelectedIndex = Array.IndexOf(New RadioButton() {RadioButton137, RadioButton138, RadioButton139}, 单选)
    End Sub

    Private Sub TextBox175_DragEnter(sender As Object, e As DragEventArgs) Handles TextBox175.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Private Sub Button584_Click(sender As Object, e As EventArgs) Handles Button584.Click
        dgv奖号.Rows.Clear()
    End Sub
    Private Sub dgv大底走势导入_DragEnter(sender As Object, e As DragEventArgs) Handles dgv大底走势导入.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub

    Private Sub dgv大底走势导入_DragDrop(sender As Object, e As DragEventArgs) Handles dgv大底走势导入.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim s() As String = e.Data.GetData(DataFormats.FileDrop)
            Dim str, lst() As String
            With dgv大底走势导入
                For i As Integer = 0 To s.Length - 1
                    If My.Computer.FileSystem.GetFileInfo(s(i)).Extension <> ".txt" Then
                        MsgBox("跳过了一个非Txt文件。")
                        Continue For
                    End If
                    ' This path reads files as gb2312, while OpenFileDialog4_FileOk uses the
                    ' system default encoding.
                    str = My.Computer.FileSystem.ReadAllText(s(i), System.Text.Encoding.GetEncoding("gb2312"))
                    lst = 返回数字数组(True, str, "#30#")
                    ' The same five-row free-edition cap as the file dialog. Non-txt files are
                    ' skipped before the check and do not count.
                    If 免费版 AndAlso .RowCount >= 5 Then
                        MsgBox("免费版只能导入5个以内的文件。", , )
                        Exit Sub
                    End If
                    .Rows.Add(.RowCount + 1, My.Computer.FileSystem.GetName(s(i)), Join(lst, " "), lst.Length)
                Next
            End With
        End If
    End Sub

    Private Sub Button588_Click(sender As Object, e As EventArgs) Handles Button588.Click
        Dim lst As List(Of String) = New List(Of String)
        Dim i, minI, maxI As Integer
        Dim str As String
        With dgv交集工具
            If .RowCount > 0 Then
                Try
                    ' The spinners are 1-based and the rows 0-based. For example, 2 and 4 mark
                    ' rows 1, 2 and 3 with "=" and blank all others, and a minimum above the
                    ' maximum marks none.
                    minI = CInt(NumericUpDown371.Value) - 1
                    maxI = CInt(NumericUpDown372.Value) - 1
                    For i = 0 To .RowCount - 1
                        If i >= minI AndAlso i <= maxI Then
                            .Rows(i).Cells(0).Value = "="
                        Else
                            .Rows(i).Cells(0).Value = ""
                        End If
                    Next
                    MsgBox("交集添加全部完成", , )

                Catch ex As Exception

                End Try
            End If
        End With
    End Sub

    Private Sub Button592_Click(sender As Object, e As EventArgs) Handles Button592.Click
        Try
            ' Clipboard.SetText throws on an empty string, which the empty catch absorbs.
            My.Computer.Clipboard.SetText(TextBox177.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button589_Click(sender As Object, e As EventArgs) Handles Button589.Click
        ' The clipboard text is parsed the same way as imported files. The count is shown in the
        ' group title before 大底直选组选转换 runs.
        Dim lst As String() = 返回数字数组(True, My.Computer.Clipboard.GetText, "#30#")
        Try
            TextBox176.Text = Join(lst, " ")
            GroupBox166.Text = "大底 " & lst.Length
            大底直选组选转换()
        Catch ex As Exception

        End Try
    End Sub
End Class
