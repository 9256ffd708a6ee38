' Event handlers for the self-service formula tabs, which test randomly drawn candidate numbers
' against a window of past draws and then narrow the results over several groups. Button203 draws
' candidates, keeps those whose hit rate over the last 周期 rows of dgv奖号 falls between the two
' limits, and builds the inner TabControl with one grid per group. Button277 reads that TabControl
' and fills each later tab from fixed-size chunks of the tab before it, so Button203 has to run
' first. Button346 and Button347 delete selected rows from, or empty, the grid in the clicked
' button's group box.
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button203_Click(sender As Object, e As EventArgs) Handles Button203.Click
        If 免费版 Then MsgBox("免费版不支持自助公式") : Exit Sub

        Dim 选组数(0) As Integer
        Dim aButton As Button = sender
        Dim aGroupBox As GroupBox = aButton.Parent
        Dim aTabPage As TabPage = aButton.Parent.Parent
        Dim 奖号column As New DataGridViewTextBoxColumn
        Dim id_column As New DataGridViewCheckBoxColumn
        Dim 选号集 As New List(Of String)
        Dim 单组奖号集 As New List(Of String)
        Dim ls至尾含中间号码 As New List(Of String)
        Dim ls中对 As New List(Of Integer)
        Dim sb As New Text.StringBuilder
        Dim dict中奖号 As New Dictionary(Of String, Integer)
        Dim tab_name As String = aTabPage.Text
        Dim controls() As Control
        Dim 中间号码 As String
        Dim 单组总数 As Integer
        Dim 中奖号号码 As String
        Dim 历史奖号 As String
        Dim 命中率 As Double

        controls = 找控件组(aGroupBox, "NumericUpDown")
        Dim 周期 As Integer = CInt(CType(controls(0), NumericUpDown).Value)
        Dim 命中率下限 As Double = CDbl(CType(controls(1), NumericUpDown).Value / 100)
        Dim 命中率上限 As Double = CDbl(CType(controls(2), NumericUpDown).Value / 100)
        If 命中率上限 < 命中率下限 Then MsgBox("命中率上限必须大于或等于命中率下限") : Exit Sub
        ' The window is the last 周期 rows, so this check keeps the starting row index at zero or
        ' above.
        If 周期 > Me.dgv奖号.RowCount Then MsgBox("周期不能大于历史奖号行数") : Exit Sub
        Dim 前 As Integer = CInt(CType(controls(3), NumericUpDown).Value)
        Dim 位数 As Integer = CInt(CType(controls(4), NumericUpDown).Value)
        选组数(0) = CInt(CType(controls(5), NumericUpDown).Value)
        奖号column.SortMode = DataGridViewColumnSortMode.NotSortable
        If controls.Count > 6 Then
            ReDim Preserve 选组数(1)
            选组数(1) = CInt(CType(controls(6), NumericUpDown).Value)
        End If
        If controls.Count > 7 Then
            ReDim Preserve 选组数(2)
            选组数(2) = CInt(CType(controls(7), NumericUpDown).Value)
        End If

        controls = 找控件组(aGroupBox, "ComboBox")
        ' Without a ComboBox, 中间号码 is left empty.
        If controls.Length > 0 Then : 中间号码 = CType(controls(0), ComboBox).Text : Else : 中间号码 = "" : End If

        controls = 找控件组(aGroupBox, "CheckBox")
        Dim 包含胆拖 As Boolean = CType(controls(0), CheckBox).Checked
        Dim 定位生成 As Boolean = CType(controls(0), CheckBox).Checked
        ' The last CheckBox turns on duplicate filtering, so the same number is never listed twice
        ' in group 00.
        Dim 初始包中间 As Boolean = CType(controls.Last, CheckBox).Checked

        Dim aTabControl As TabControl = 找控件组(aTabPage, "TabControl")(0)
        ' The button toggles: a second click while generating changes its text, and the loop sees
        ' that at its next pass because DoEvents lets the click run.
        If aButton.Text = "停止生成" Then
            aButton.Text = "立即生成"
            aTabControl.TabPages.Clear()
        Else
            aButton.Text = "停止生成"
            id_column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            id_column.Width = 23

            aTabControl.TabPages.Clear()
            Dim dgv As DataGridView
            Dim columns() As String
            ' Builds 位数 + 1 tabs, "第00组" plus one per group; with 位数 2 these are 第00组, 第1组 and
            ' 第2组.
            For i As Integer = 0 To 位数
                dgv = New DataGridView
                dgv.Dock = DockStyle.Fill
                dgv.AllowUserToAddRows = False
                dgv.AllowUserToResizeRows = False
                dgv.RowHeadersVisible = False
                dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
                dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                dgv.BackgroundColor = Color.White
                If i = 0 Then
                    columns = {"序号", "段方案", "命中率", "总数"}
                    aTabControl.TabPages.Add("第00组")
                Else
                    columns = {"序号", "命中", "序号", "方案"}
                    aTabControl.TabPages.Add("第" & i & "组")
                End If
                id_column.HeaderText = "对"
                id_column.Name = id_column.HeaderText
                dgv.Columns.Add(id_column.Clone)
                For j As Integer = 0 To columns.Length - 1
                    ' The shared column template is reconfigured before each Clone, so every
                    ' column gets its own header and sizing.
                    If columns(j) = "序号" Then : 奖号column.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill : Else : 奖号column.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells : End If
                    奖号column.HeaderText = columns(j)
                    奖号column.Name = 奖号column.HeaderText
                    dgv.Columns.Add(奖号column.Clone)
                Next
                For Each c As DataGridViewColumn In dgv.Columns : c.HeaderCell = New DataGridViewColumnHeaderCell With {.Value = c.Name} : Next ' Mono: a clone shares its header cell
                aTabControl.TabPages(aTabControl.TabPages.Count - 1).Controls.Add(dgv)
            Next


            单组总数 = CInt(前 ^ 位数)
            Dim 方案数 As Integer = 0
            dgv = aTabControl.TabPages(0).Controls(0)
            ' The loop counts accepted rows, not attempts: a rejected candidate decrements i,
            ' while 方案数 keeps rising. With 前 3 and 位数 2 it runs until 9 rows are accepted or the
            ' button is clicked again.
            For i As Integer = 1 To 单组总数
                ' After a stop, the grid is left unsorted and the next button is not clicked.
                If aButton.Text = "立即生成" Then ToolStripStatusLabel1.Text = tab_name & "已生成完成！！！" : Exit Sub
                方案数 += 1
                Dim 中奖数 As Integer = 0
                中奖号号码 = ""
                ' Rnd with a negative argument reseeds, so the same 方案数 always replays the same
                ' random sequence.
                Rnd(-方案数)
                单组奖号集.Clear()
                ' The window is the last 周期 rows.
                For j As Integer = Me.dgv奖号.RowCount - 周期 To Me.dgv奖号.RowCount - 1
                    历史奖号 = dgv奖号.Item(1, j).Value.ToString
                    单组奖号集.Add(历史奖号)
                Next
                ' Runs one pass more than there are history rows; that extra pass, k = Count,
                ' draws a number but does not test it. When the loop is not left early, this last
                ' draw is the number that gets listed.
                For k As Integer = 0 To 单组奖号集.Count
                    If k < 单组奖号集.Count Then : 历史奖号 = 单组奖号集(k) : End If
                    Select Case tab_name
                        Case "定0位"
                            选号集.Clear()
                            ' 定0位 reads all three 选组数 entries, so its group box needs at least
                            ' eight NumericUpDowns.
                            For ii As Integer = 0 To 2                     '教学随机选号
                                中奖号号码 = Rnd().ToString
                                中奖号号码 = 结果取号(中奖号号码, 选组数(ii), "")
                                选号集.Add(中奖号号码)
                            Next
                            中奖号号码 = Join(选号集.ToArray, ",")
                            If k < 单组奖号集.Count AndAlso 公式检验(tab_name, 历史奖号, 中奖号号码, 中间号码, False, 定位生成) Then : 中奖数 += 1 : End If     '教学进行公式判断
                        Case "定01位"
                            选号集.Clear()
                            Dim 临时中奖号码 As String = ""
                            ' Each pick after the first receives the earlier picks in 临时中奖号码, so
                            ' 结果取号 can take them into account.
                            For ii As Integer = 0 To 1                     '教学随机选号
                                中奖号号码 = Rnd().ToString
                                中奖号号码 = 结果取号(中奖号号码, 选组数(ii), 临时中奖号码)
                                临时中奖号码 &= 中奖号号码
                                选号集.Add(中奖号号码)
                            Next
                            中奖号号码 = Join(选号集.ToArray, ",")
                            If k < 单组奖号集.Count AndAlso 公式检验(tab_name, 历史奖号, 中奖号号码, 中间号码, 包含胆拖, 定位生成) Then : 中奖数 += 1 : End If     '教学进行公式判断
                        Case "定012位"
                            选号集.Clear()
                            Dim 临时中奖号码 As String = ""
                            For ii As Integer = 0 To 2                     '教学随机选号
                                中奖号号码 = Rnd().ToString
                                中奖号号码 = 结果取号(中奖号号码, 选组数(ii), 临时中奖号码)
                                临时中奖号码 &= 中奖号号码
                                选号集.Add(中奖号号码)
                            Next
                            中奖号号码 = Join(选号集.ToArray, ",")
                            If k < 单组奖号集.Count AndAlso 公式检验(tab_name, 历史奖号, 中奖号号码, 中间号码, False, 定位生成) Then : 中奖数 += 1 : End If     '教学进行公式判断
                        Case Else
                            中奖号号码 = Rnd().ToString
                            中奖号号码 = 结果取号(中奖号号码, 选组数(0), "")
                            If k < 单组奖号集.Count AndAlso 公式检验(tab_name, 历史奖号, 中奖号号码, 中间号码, False, 定位生成) Then : 中奖数 += 1 : End If     '教学进行公式判断
                    End Select

                    命中率 = 中奖数 / 周期
                    ' Stops as soon as the hits alone exceed the upper limit.
                    If 命中率 > 命中率上限 Then Exit For
                    命中率 = (中奖数 + ((单组奖号集.Count - 1) - k)) / 周期
                    If 命中率 < 命中率下限 Then Exit For
                Next

                命中率 = 中奖数 / 周期
                If 初始包中间 Then
                    If 命中率 >= 命中率下限 AndAlso 命中率 <= 命中率上限 AndAlso Not dict中奖号.ContainsKey(中奖号号码) Then
                        ' Values fill the columns 对, 序号, 段方案, 命中率 and 总数, so the candidate number
                        ' goes into the last column, where Button277 reads it.
                        dgv.Rows.Add(True, dgv.RowCount + 1, 方案数, Format(命中率, "0.0000000000"), 中奖号号码)
                        ToolStripStatusLabel1.Text = tab_name & " 当前推荐 " & i & "  " & 单组总数 - i & " 号段 "
                        dict中奖号.Add(中奖号号码, 0)
                    Else
                        i -= 1
                    End If
                Else
                    If 命中率 >= 命中率下限 AndAlso 命中率 <= 命中率上限 Then
                        dgv.Rows.Add(True, dgv.RowCount + 1, 方案数, Format(命中率, "0.0000000000"), 中奖号号码)
                        ToolStripStatusLabel1.Text = tab_name & " 当前推荐 " & i & "  " & 单组总数 - i & " 号段 "
                    Else
                        i -= 1
                    End If
                End If
                ' Keeps the form responsive and lets the stop click come through.
                Application.DoEvents()
            Next
            ' The rates are stored as text with ten fixed decimals; for values from 0 to 1 they
            ' all have the same length, so text order matches numeric order.
            dgv.Sort(dgv.Columns("命中率"), System.ComponentModel.ListSortDirection.Descending)
            ' Sorting scrambles the running numbers, so they are rewritten in the new order.
            For k As Integer = 0 To dgv.RowCount - 1
                dgv.Item("序号", k).Value = k + 1
            Next
            aButton.Text = "立即生成"
            ' Stores the first-column value of the first row in the window.
            aTabControl.Tag = Me.dgv奖号.Item(0, Me.dgv奖号.RowCount - 周期).Value.ToString
            ' Clicks the tab page's second Button automatically after a full, unstopped run.
            Dim 第一按钮 As Button = 找控件组(aTabPage, "Button")(1)
            第一按钮.PerformClick()
        End If
    End Sub


    Private Sub Button277_Click(sender As Object, e As EventArgs) Handles Button277.Click
        Dim 奖号column As New DataGridViewTextBoxColumn
        Dim id_column As New DataGridViewCheckBoxColumn
        Dim str至尾 As List(Of String) = New List(Of String)
        Dim ls中间索引号 As List(Of String) = New List(Of String)
        Dim ls匹配中间码 As List(Of String) = New List(Of String)
        Dim ls中对 As List(Of Integer) = New List(Of Integer)
        Dim 中间号码, 中间索引号, 匹配中间索引号至尾 As String
        Dim controls() As Control
        Dim 总控件 As TabControl
        Dim 推荐行数, 要号起始位, 要号终止位, 匹配码起始位, 匹配码终止位 As Integer
        Dim 包含胆拖 As Boolean

        ' Works on whichever outer tab is selected, not on the tab of the clicked button.
        Dim aTabPage As TabPage = Me.TabControl1.SelectedTab
        Dim tab_name As String = aTabPage.Text

        controls = 找控件组(aTabPage, "GroupBox")
        Dim aGroupBox As GroupBox = controls(0)
        推荐行数 = CInt(CType(找控件组(aGroupBox, "NumericUpDown")(3), NumericUpDown).Value)

        controls = 找控件组(aTabPage, "GroupBox")
        ' The third group box gives 1-based, inclusive character ranges: start 2 and end 4 become
        ' Substring(1, 3), the characters from 2 to 4. The end positions must not exceed the
        ' length of any part being sliced.
        Dim 控件集() As Control = 找控件组(controls(2), "NumericUpDown")
        要号起始位 = CInt(CType(控件集(0), NumericUpDown).Value)
        要号终止位 = CInt(CType(控件集(1), NumericUpDown).Value)
        匹配码起始位 = CInt(CType(控件集(2), NumericUpDown).Value)
        匹配码终止位 = CInt(CType(控件集(3), NumericUpDown).Value)
        包含胆拖 = CType(找控件组(controls(2), "CheckBox")(0), Global.System.Windows.Forms.CheckBox).Checked

        总控件 = 找控件组(aTabPage, "TabControl")(0)

        controls = 找控件组(aTabPage, "GroupBox")
        ' Without the tabs created by Button203 there is nothing to read.
        If 总控件.TabCount = 0 Then MsgBox("请先生成推荐号码") : Exit Sub

        ' Each tab is built from the one before it, so the tabs are filled in order, and each is
        ' selected so its progress is shown.
        For idx As Integer = 1 To 总控件.TabCount - 1
            总控件.SelectedIndex = idx
            Dim 组源dgv As DataGridView = 总控件.TabPages(idx - 1).Controls(0)
            Dim 组推dgv As DataGridView = 总控件.TabPages(idx).Controls(0)
            组推dgv.Rows.Clear()

            ' Source rows are taken in chunks of 推荐行数; only complete chunks are used. With 推荐行数
            ' 3, 9 source rows give 3 rows in group 1 and 1 in group 2.
            For sno As Integer = 0 To 组源dgv.RowCount - 推荐行数 Step 推荐行数
                str至尾.Clear()
                For rno As Integer = sno To sno + 推荐行数 - 1

                    ' Group 1 reads the number from the last column of group 00 (总数). Later groups
                    ' read the second-to-last column, the second 序号, which holds the 中间索引号 slice
                    ' written below, so each group chains on the slice taken from the group
                    ' before.
                    If idx = 1 Then
                        中间号码 = 组源dgv.Item(组源dgv.ColumnCount - 1, rno).Value.ToString
                    Else
                        中间号码 = 组源dgv.Item(组源dgv.ColumnCount - 2, rno).Value.ToString
                    End If
                    str至尾.Add(中间号码)
                Next
                ' The positional tabs get a "-"-separated result whose parts are each sliced and
                ' then joined with commas. Every other tab slices the single string from 排序单码
                ' directly.
                If tab_name = "定0位" OrElse tab_name = "定01位" OrElse tab_name = "定012位" Then
                    中间号码 = 排序定位单码(str至尾.ToArray, 包含胆拖)
                    Dim s3 = 中间号码.Split("-"c)
                    ls匹配中间码.Clear()
                    ' Takes the 要号 slice of every part; with parts "123-456", start 1 and end 2,
                    ' the result is "12,45".
                    For k As Integer = 0 To s3.Length - 1
                        中间索引号 = s3(k).Substring(要号起始位 - 1, 要号终止位 - 要号起始位 + 1)
                        ls匹配中间码.Add(中间索引号)
                    Next
                    中间索引号 = Join(ls匹配中间码.ToArray, ",")
                    ls匹配中间码.Clear()
                    ' The same loop again, using the 匹配码 range.
                    For k As Integer = 0 To s3.Length - 1
                        匹配中间索引号至尾 = s3(k).Substring(匹配码起始位 - 1, 匹配码终止位 - 匹配码起始位 + 1)
                        ls匹配中间码.Add(匹配中间索引号至尾)
                    Next
                    匹配中间索引号至尾 = Join(ls匹配中间码.ToArray, ",")

                    组推dgv.Rows.Add(True, 组推dgv.RowCount + 1, 中间号码, 中间索引号, 匹配中间索引号至尾)
                Else
                    中间号码 = 排序单码(str至尾.ToArray, 包含胆拖)
                    中间索引号 = 中间号码.Substring(要号起始位 - 1, 要号终止位 - 要号起始位 + 1)
                    匹配中间索引号至尾 = 中间号码.Substring(匹配码起始位 - 1, 匹配码终止位 - 匹配码起始位 + 1)

                    组推dgv.Rows.Add(True, 组推dgv.RowCount + 1, 中间号码, 中间索引号, 匹配中间索引号至尾)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Assumes the clicked button sits in a group box that holds a DataGridView.
    ''' </summary>
    Private Sub Button346_Click(sender As Object, e As EventArgs) Handles Button346.Click
        Dim aGroupBox As GroupBox = CType(sender, Button).Parent
        Dim aDataGridView As DataGridView = 找控件组(aGroupBox, "DataGridView")(0)
        ' Takes the selected rows first: under Mono, SelectedRows does not follow a removal.
        For Each r As DataGridViewRow In aDataGridView.SelectedRows.Cast(Of DataGridViewRow).ToList
            aDataGridView.Rows.Remove(r)
        Next
        ' Writes each row's 1-based position into its first cell, so the numbering stays
        ' continuous after rows are removed.
        For j As Integer = 0 To aDataGridView.RowCount - 1
            aDataGridView.Rows(j).Cells(0).Value = j + 1
        Next
    End Sub

    Private Sub Button347_Click(sender As Object, e As EventArgs) Handles Button347.Click
        Dim aGroupBox As GroupBox = CType(sender, Button).Parent
        Dim aDataGridView As DataGridView = 找控件组(aGroupBox, "DataGridView")(0)
        ' Removes every row; there is no confirmation.
        aDataGridView.Rows.Clear()
    End Sub
End Class
