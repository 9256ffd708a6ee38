' Event handlers for a lottery form: they add or remove draw rows in dgv奖号, copy checked formulas
' into the grids on TabControl4's pages, score random picks against recent draws, and save the
' draw history to a text file. The grid on TabControl4 page k is paired with TabControl1 page k+1,
' so Button442 must fill those pages before Button209 simulates them. Adding a draw runs the plan,
' 冷热 and 大底 trend routines in order. dgv奖号 is shared by nearly every handler, and its first two
' columns hold the issue and the draw that 保存数据 writes out.
Imports System.Text
Imports System.Math
Imports System.Management
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region ""

    ''' <summary>
    ''' Copies the checked rows of the selected tab's current 大底 grid into its 投注结果 grid, choosing
    ''' the cells to write from the lottery tab and its combo boxes. Any exception only beeps, and
    ''' rows added before the failure stay in the grid.
    ''' </summary>
    Private Sub Button278_Click(sender As Object, e As EventArgs) Handles Button278.Click
        Dim 彩票名称 As String
        Dim 列表 As New StringBuilder
        Dim dgv大底 As DataGridView
        Dim dgv投注结果 As DataGridView
        Dim g As GroupBox
        Dim cob As ComboBox
        Dim 控件组 As Control()
        Try
            彩票名称 = TabControl1.SelectedTab.Text

            ' The grid is read from the first TabControl and the column name from the last
            ' ComboBox that 找控件组 returns for the selected page.
            Dim tc As TabControl = 找控件组(TabControl1.SelectedTab, "TabControl")(0)
            cob = 找控件组(TabControl1.SelectedTab, "ComboBox").Last

            ' When the column is 第一位, the inner tab is switched to its first page before its grid
            ' is read.
            If cob.Text = "第一位" Then tc.SelectedIndex = 0

            dgv大底 = tc.SelectedTab.Controls(0)

            ' 高频一星 pages take their result grid from the fifth GroupBox, all other pages from the
            ' fourth.
            If TabControl1.SelectedTab.Text = "高频一星" Then
                g = 找控件组(TabControl1.SelectedTab, "GroupBox")(4)
            Else
                g = 找控件组(TabControl1.SelectedTab, "GroupBox")(3)
            End If
            dgv投注结果 = 找控件组(g, "DataGridView")(0)
            控件组 = 找控件组(g, "ComboBox")

            ' With no ComboBox in that group, each row is written as row number, value and True.
            If 控件组.Count = 0 Then
                For i As Integer = 0 To dgv大底.Rows.Count - 1
                    ' Column 0 holds the check state, and only checked rows are copied. The row
                    ' number is RowCount + 1, so new rows continue the grid's numbering.
                    If CBool(dgv大底(0, i).Value) Then
                        dgv投注结果.Rows.Add(dgv投注结果.RowCount + 1, dgv大底(cob.Text, i).Value.ToString, True)
                    End If
                Next
            Else
                If 彩票名称 = "高频一星" Then
                    Dim 期数 As String = ComboBox53.Text
                    ' For 高频一星 the position comes from ComboBox53, not from cob, and the written
                    ' row also carries that position text.
                    Select Case 期数
                        Case "第二位", "第三位", "第四位", "万位", "千位", "百位"

                            For i As Integer = 0 To dgv大底.Rows.Count - 1
                                If CBool(dgv大底(0, i).Value) Then
                                    ' Any text other than 大 or 单 in the first ComboBox is replaced
                                    ' with 大 before it is written.
                                    If 控件组(0).Text = "大" OrElse 控件组(0).Text = "单" Then
                                    Else
                                        控件组(0).Text = ("大")
                                    End If
                                    dgv投注结果.Rows.Add(dgv投注结果.RowCount + 1, 期数, dgv大底(cob.Text, i).Value.ToString, 控件组(0).Text, True)
                                End If

                            Next
                        Case Else
                            '组合方向不同
                            For i As Integer = 0 To dgv大底.Rows.Count - 1
                                If CBool(dgv大底(0, i).Value) Then
                                    dgv投注结果.Rows.Add(dgv投注结果.RowCount + 1, 期数, dgv大底(cob.Text, i).Value.ToString, 控件组(0).Text, True)
                                End If
                            Next
                    End Select

                Else
                    ' Positions from 第二位 onward write no direction cell. 第一位 and other values add
                    ' the first ComboBox's text as a third cell.
                    Select Case cob.Text
                        Case "第二位", "第三位", "第四位", "万位", "千位", "百位"
                            '组合方向相同
                            For i As Integer = 0 To dgv大底.Rows.Count - 1
                                If CBool(dgv大底(0, i).Value) Then
                                    dgv投注结果.Rows.Add(dgv投注结果.RowCount + 1, dgv大底(cob.Text, i).Value.ToString, True)
                                End If

                            Next
                        Case Else
                            '组合方向不同
                            For i As Integer = 0 To dgv大底.Rows.Count - 1
                                If CBool(dgv大底(0, i).Value) Then
                                    dgv投注结果.Rows.Add(dgv投注结果.RowCount + 1, dgv大底(cob.Text, i).Value.ToString, 控件组(0).Text, True)
                                End If
                            Next
                    End Select
                End If
            End If

        Catch ex As Exception
            Beep()

        End Try
    End Sub

    ''' <summary>
    ''' Adds a draw to dgv奖号 and then runs the plan and trend updates. Empty input adds nothing and
    ''' runs nothing.
    ''' </summary>
    Private Sub Button201_Click(sender As Object, e As EventArgs) Handles Button201.Click
        Dim s As String
        If RadioButton173.Checked Then
            ' Here the input is a whole row: commas and tabs split it into one cell per piece, and
            ' empty pieces are dropped.
            s = InputBox("最后一位填-1", "", "", -1, -1)
            If s <> "" Then
                dgv奖号.Rows.Add(s.Split(New String() {",", vbTab}, StringSplitOptions.RemoveEmptyEntries))
            End If
        Else
            ' Here only the draw is typed. Its issue is computed by cx.求下期期号 from the last row's
            ' column 0, so at least one row must already exist.
            s = InputBox("", "", "", -1, -1)
            If s <> "" Then
                dgv奖号.Rows.Add(cx.求下期期号(dgv奖号.Rows(dgv奖号.RowCount - 1).Cells(0).Value.ToString), s)
            End If
        End If
        If s <> "" Then
            ' Any failure below is reported and skips every later step, including the
            ' trend updates.
            Try
                dgv奖号.FirstDisplayedScrollingRowIndex = dgv奖号.RowCount - 1

                Dim 单选 As RadioButton
                ' Each control in GroupBox133 is taken as a RadioButton. For the checked one, the
                ' previous plan is settled before the current one is predicted.
                With GroupBox133
                    For Each 单选 In .Controls
                        If 单选.Checked Then
                            Call 上期计划兑奖(单选.Text)
                            Call 预测本期计划(单选.Text)
                        End If
                    Next
                End With

                If CheckBox236.Checked Then
                    Call 冷热排序()
                    ' Details are shown for the row current in dgv冷热排序 after the sort. With no
                    ' current row, the exception is reported by the MsgBox below.
                    Call 查看冷热详情(dgv冷热排序.CurrentRow.Cells("方案").Value.ToString)
                End If
                Call 统计大底走势()
                Call 显示大底走势历史详情()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Removes the newest draw and needs at least one row.
    ''' </summary>
    Private Sub Button202_Click(sender As Object, e As EventArgs) Handles Button202.Click
        dgv奖号.Rows.RemoveAt(dgv奖号.RowCount - 1)
    End Sub

    ''' <summary>
    ''' Scores each seed row of every TabControl4 grid by how many of the recent draws its random
    ''' picks hit. The grid is then sorted by hit rate and renumbered.
    ''' </summary>
    Private Sub Button209_Click(sender As Object, e As EventArgs) Handles Button209.Click
        Dim 随机号码 As Single
        Dim 结果No(0) As Integer
        Dim gs位数 As List(Of String) = New List(Of String)
        Dim gs大底 As List(Of String) = New List(Of String)
        Dim gs号码 As List(Of String) = New List(Of String)
        Dim gs赔率 As List(Of Integer) = New List(Of Integer)
        Dim 列表 As New StringBuilder
        Dim dg组合 As System.Collections.Generic.Dictionary(Of String, Integer) = New System.Collections.Generic.Dictionary(Of String, Integer)

        For k As Integer = 0 To TabControl4.TabCount - 1
            ' TabControl4 page k is paired with TabControl1 page k+1, whose first GroupBox holds
            ' the simulation settings.
            Dim g组合 As GroupBox = 找控件组(TabControl1.TabPages(k + 1), "GroupBox")(0)
            Dim tp As TabPage = g组合.Parent

            Dim dgv大底 As DataGridView = TabControl4.TabPages(k).Controls(0)

            Dim 是否分组 As String = TabControl4.TabPages(k).Text

            Dim 控件组 = 找控件组(g组合, "NumericUpDown")
            ' Example: a setting of 100 with 80 rows gives 80, so the loop below reads rows 0 to
            ' 79.
            Dim last期数 As Integer = Math.Min(CType(控件组(0), NumericUpDown).Value, dgv奖号.RowCount)
            Dim 最小金额 As Double = CType(控件组(1), NumericUpDown).Value / 100
            Dim 中就停 As Double = CType(控件组(2), NumericUpDown).Value / 100
            Dim 期数 As Integer = CType(控件组(3), NumericUpDown).Value
            Dim 倍投方式 As Integer = CType(控件组(4), NumericUpDown).Value

            结果No(0) = CType(控件组(5), NumericUpDown).Value
            ' 结果No grows to two or three entries only when the group has seven or eight
            ' NumericUpDowns. The pick loops read 结果No(j) up to index 1 or 2, so they rely on
            ' those counts.
            If 控件组.Count > 6 Then
                ReDim Preserve 结果No(1)
                结果No(1) = CType(控件组(6), NumericUpDown).Value
            End If
            If 控件组.Count > 7 Then
                ReDim Preserve 结果No(2)
                结果No(2) = CType(控件组(7), NumericUpDown).Value
            End If

            控件组 = 找控件组(g组合, "ComboBox")
            Dim 方向 As String

            If 控件组.Length > 0 Then
                方向 = CType(控件组(0), ComboBox).Text

            Else
                方向 = ""
            End If

            控件组 = 找控件组(g组合, "CheckBox")
            Dim 可重复 As Boolean = CType(控件组(0), CheckBox).Checked
            Dim 同向 As Boolean = CType(控件组(0), CheckBox).Checked
            Dim 三中二 As Boolean = CType(控件组.Last, CheckBox).Checked

            gs大底.Clear()

            ' The last last期数 draws, at most every row of dgv奖号.
            For j As Integer = dgv奖号.RowCount - last期数 To dgv奖号.RowCount - 1
                Dim ss = dgv奖号(1, j).Value.ToString
                gs大底.Add(ss)
            Next
            Dim 中奖总期数中奖 As Integer

            For 模拟期数 As Integer = 0 To dgv大底.RowCount - 1
                ' Rnd with a negative argument reseeds the generator, so column 1's seed gives the
                ' same sequence every run and a row's result can be reproduced.
                Call Rnd(-CInt(dgv大底(1, 模拟期数).Value))
                Dim 后N期中奖总期数 As Integer = 0
                Dim 投注结果 As String = ""

                ' The loop runs one step past the history. That last step makes a pick without
                ' scoring it, and that pick is what lands in column 3.
                For i As Integer = 0 To gs大底.Count
                    Dim s中奖结果 As String

                    If i < gs大底.Count Then
                        s中奖结果 = gs大底(i)
                    End If

                    Select Case 是否分组

                        Case "全部"
                            gs位数.Clear()
                            For j As Integer = 0 To 2
                                随机号码 = Rnd()
                                投注结果 = 随机号码
                                投注结果 = 结果取号(投注结果, 结果No(j), "")
                                gs位数.Add(投注结果)
                            Next
                            投注结果 = Join(gs位数.ToArray, ",")
                            If i < gs大底.Count Then
                                If 公式检验(是否分组, s中奖结果, 投注结果, 方向, False, 同向) Then
                                    后N期中奖总期数 += 1
                                End If
                            End If

                        ' In the directional cases, each pick gets the picks made so far through
                        ' 投注结果_首. Only this case passes 可重复 to 公式检验.
                        Case "<--"
                            gs位数.Clear()
                            Dim 投注结果_首 As String = ""
                            For j As Integer = 0 To 1
                                随机号码 = Rnd()
                                投注结果 = 随机号码
                                投注结果 = 结果取号(投注结果, 结果No(j), 投注结果_首)
                                投注结果_首 += 投注结果
                                gs位数.Add(投注结果)
                            Next
                            投注结果 = Join(gs位数.ToArray, ",")
                            If i < gs大底.Count Then
                                If 公式检验(是否分组, s中奖结果, 投注结果, 方向, 可重复, 同向) Then
                                    后N期中奖总期数 += 1
                                End If
                            End If

                        Case "-->"
                            Dim 投注结果_首 As String = ""
                            gs位数.Clear()
                            For j As Integer = 0 To 2
                                随机号码 = Rnd()
                                投注结果 = 随机号码
                                投注结果 = 结果取号(投注结果, 结果No(j), 投注结果_首)
                                投注结果_首 += 投注结果
                                gs位数.Add(投注结果)
                            Next
                            投注结果 = Join(gs位数.ToArray, ",")
                            If i < gs大底.Count Then
                                If 公式检验(是否分组, s中奖结果, 投注结果, 方向, False, 同向) Then
                                    后N期中奖总期数 += 1
                                End If
                            End If

                        Case "高频一星"
                            ' For 高频一星, a hit means the draw is one of the random 大底 entries.
                            Dim 随机大底 As String() = 产生随机大底(结果No(0))
                            投注结果 = Join(随机大底, ",")
                            If i < gs大底.Count Then
                                If 随机大底.Contains(s中奖结果) Then
                                    后N期中奖总期数 += 1
                                End If
                            End If

                        Case Else
                            随机号码 = Rnd()
                            投注结果 = 随机号码
                            投注结果 = 结果取号(投注结果, 结果No(0), "")
                            If i < gs大底.Count Then
                                If 公式检验(是否分组, s中奖结果, 投注结果, 方向, False, 同向) Then
                                    后N期中奖总期数 += 1
                                End If
                            End If
                    End Select
                Next
                '来用作显示下期预测

                Dim ds As Double = 后N期中奖总期数 / last期数

                ' The hit share is stored as a percentage with two decimals. Example: 12 hits over
                ' 80 draws gives 0.15, which is stored as 15.00.
                dgv大底(2, 模拟期数).Value = CDbl(Format(ds * 100, "0.00"))
                dgv大底(3, 模拟期数).Value = 投注结果
                ToolStripStatusLabel1.Text = 是否分组 & ": ' "

                ' Refresh repaints the status label during a long run without letting other
                ' events run.
                ToolStripStatusLabel1.Owner.Refresh()
            Next


            ' Sorting by hit rate descending and then renumbering column 0 makes the row numbers
            ' the rank.
            dgv大底.Sort(dgv大底.Columns(2), System.ComponentModel.ListSortDirection.Descending)
            For i As Integer = 0 To dgv大底.RowCount - 1
                dgv大底(0, i).Value = i + 1
            Next
            ToolStripStatusLabel1.Text = 是否分组 & ": 大底模拟完毕"

            ToolStripStatusLabel1.Owner.Refresh()

        Next
    End Sub
#End Region

    ''' <summary>
    ''' Removes the selected rows from the selected 大底 grid.
    ''' </summary>
    Private Sub Button208_Click(sender As Object, e As EventArgs) Handles Button208.Click

        Dim dgv大底 As DataGridView
        dgv大底 = TabControl4.SelectedTab.Controls(0)

        ' The selected rows are taken first, since under Mono SelectedRows does not follow a removal.
        ' The rows are then renumbered from 1.
        For Each r As DataGridViewRow In dgv大底.SelectedRows.Cast(Of DataGridViewRow).ToList
            dgv大底.Rows.Remove(r)
        Next

        ' Renumbering keeps column 0 running 1..n after the gaps.
        For i As Integer = 0 To dgv大底.RowCount - 1
            dgv大底(0, i).Value = i + 1
        Next


    End Sub

    Private Sub Button207_Click(sender As Object, e As EventArgs) Handles Button207.Click
        Dim dgv大底 As DataGridView
        dgv大底 = TabControl4.SelectedTab.Controls(0)
        dgv大底.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Empties the grid on every TabControl4 page.
    ''' </summary>
    Private Sub Button210_Click(sender As Object, e As EventArgs) Handles Button210.Click
        Dim dgv大底 As DataGridView
        For i As Integer = 0 To TabControl4.TabCount - 1

            dgv大底 = TabControl4.TabPages(i).Controls(0)
            dgv大底.Rows.Clear()

        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the TabControl4 grids from the checked rows of each formula grid.
    ''' </summary>
    Private Sub Button442_Click(sender As Object, e As EventArgs) Handles Button442.Click
        Dim 公式表 As New List(Of DataGridView)
        Dim 最后页 As Integer = 0
        ' Tab k of TabControl4 holds the checked formulas of TabControl1 tab k+1 (Button209), taken
        ' from the 第00组 grid that Button203 builds on that page: seed 段方案, 命中率 and 总数.
        For p As Integer = 1 To TabControl1.TabCount - 1
            Dim 源 As DataGridView = Nothing
            Dim 公式页 As Control() = 找控件组(TabControl1.TabPages(p), "TabControl")
            If 公式页.Length > 0 AndAlso CType(公式页(0), TabControl).TabCount > 0 Then 源 = TryCast(CType(公式页(0), TabControl).TabPages(0).Controls(0), DataGridView)
            ' A first inner grid without a 段方案 column counts as no source, so that page is
            ' skipped.
            If 源 IsNot Nothing AndAlso Not 源.Columns.Contains("段方案") Then 源 = Nothing
            公式表.Add(源)
            If 源 IsNot Nothing Then 最后页 = p
        Next
        ' Only missing pages are created, from the current count up to the last page that has a
        ' source. Example: with 2 pages and 最后页 = 4, pages 2 and 3 are added and named after
        ' TabControl1 pages 3 and 4.
        For k As Integer = TabControl4.TabCount To 最后页 - 1
            Dim dgv As New DataGridView
            dgv.Dock = DockStyle.Fill
            dgv.AllowUserToAddRows = False
            dgv.RowHeadersVisible = False
            dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            dgv.BackgroundColor = Color.White
            dgv.Columns.Add("序号", "序号")
            dgv.Columns.Add("段方案", "段方案")
            dgv.Columns.Add("命中率", "命中率")
            dgv.Columns.Add("总数", "总数")
            TabControl4.TabPages.Add(TabControl1.TabPages(k + 1).Text)
            TabControl4.TabPages(k).Controls.Add(dgv)
        Next
        For k As Integer = 0 To 最后页 - 1
            ' Pages without a source keep their current rows. Pages with one are cleared and
            ' refilled.
            If 公式表(k) Is Nothing Then Continue For
            Dim dgv As DataGridView = TabControl4.TabPages(k).Controls(0)
            dgv.Rows.Clear()
            For i As Integer = 0 To 公式表(k).RowCount - 1
                If CBool(公式表(k)(0, i).Value) Then
                    dgv.Rows.Add(dgv.RowCount + 1, 公式表(k)("段方案", i).Value, 公式表(k)("命中率", i).Value, 公式表(k)("总数", i).Value)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies each pick in column 3 of the selected grid to the clipboard, one per line. An empty
    ''' grid gives an empty string, which Clipboard.SetText rejects, so that case also ends in the
    ''' beep.
    ''' </summary>
    Private Sub Button443_Click(sender As Object, e As EventArgs) Handles Button443.Click
        Dim 预测 As New StringBuilder
        Try
            Dim dgv大底 As DataGridView = TabControl4.SelectedTab.Controls(0)
            For i As Integer = 0 To dgv大底.RowCount - 1
                预测.AppendLine(dgv大底(3, i).Value.ToString)
            Next
            My.Computer.Clipboard.SetText(预测.ToString)
        Catch ex As Exception
            Beep()
        End Try
    End Sub

    ''' <summary>
    ''' Three buttons share this manual save.
    ''' </summary>
    Private Sub Button196_Click(sender As Object, e As EventArgs) Handles Button196.Click, Button412.Click, Button413.Click
        Call 保存数据()
    End Sub

    Private Sub RadioButton149_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton149.CheckedChanged, RadioButton150.CheckedChanged
        ' Timer2 (every 5 minutes) saves the draw history while 每5分钟保存 is chosen.
        Timer2.Enabled = RadioButton150.Checked
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Call 保存数据()
    End Sub

#Region "0"


    ''' <summary>
    ''' Writes dgv奖号 as "issue,draw" lines to &lt;StartupPath&gt;\&lt;lottery name&gt;.txt,
    ''' overwriting the file in the system default encoding.
    ''' </summary>
    Private Sub 保存数据()
        Dim 列表 As New List(Of String)
        For i As Integer = 0 To dgv奖号.RowCount - 1
            列表.Add(dgv奖号.Item(0, i).Value.ToString & "," & dgv奖号.Item(1, i).Value.ToString)
        Next

        ' For these lotteries only the newest 2000 lines are kept. Example: 2500 rows skip 500,
        ' and with fewer than 2000 the negative skip keeps them all.
        If cx.彩票名称.Contains("时时彩") OrElse cx.彩票名称.Contains("1.5分彩") Then
            列表 = 列表.Skip(列表.Count - 2000).ToList
        End If


        My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\" & cx.彩票名称 & ".txt", Join(列表.ToArray, vbCrLf), False, System.Text.Encoding.Default)
    End Sub

#End Region

End Class
