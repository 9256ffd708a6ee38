' Searches for generated number sets whose hit rate against the latest draws in dgv奖号 lies between
' a lower and an upper percentage, and lists the sets it accepts in a grid. Button270_Click reads
' its settings from the controls inside the clicked button's GroupBox and builds one grid tab per
' group in the page's TabControl. It then reseeds Rnd with a rising counter, asks 产生随机大底 for sets
' and scores them. The same button both starts and stops the run, using its caption as shared
' state.
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button270_Click(sender As Object, e As EventArgs) Handles Button270.Click
        If 免费版 Then
            MsgBox("哈哈哈,大数据守恒分析")
            Return
        End If


        ' Holds one value per extra NumericUpDown and grows to two or three entries when a seventh
        ' or eighth control exists, but only element 0 is passed on below.
        Dim 首次产生排序组 As Integer() = New Integer() {0}

        Dim bu As Button = CType(sender, Button)
        Dim gbox As GroupBox = CType(bu.Parent, GroupBox)
        Dim 选项卡 As TabPage = CType(bu.Parent.Parent, TabPage)
        Dim t1 As New DataGridViewTextBoxColumn
        Dim clms As New DataGridViewCheckBoxColumn
        Dim yfcs As New List(Of String)
        Dim 号码组 As New List(Of String)
        Dim 包含号码组 As New List(Of String)
        Dim 历史计数 As New List(Of Integer)
        Dim gezs As New StringBuilder
        Dim 位置 As String()


        Dim 期数 As Integer
        Dim 上限 As Double
        Dim 下限 As Double
        Dim cool() As Control
        Dim 奖号 As String = Nothing
        Dim 字典 As New Dictionary(Of String, Integer)


        Dim qs As String = 选项卡.Text

        ' Settings are read by position in the order 找控件组 returns them, so reordering the controls
        ' in the GroupBox changes which value is which.
        cool = 找控件组(gbox, "NumericUpDown")
        期数 = Convert.ToInt32(CType(cool(0), NumericUpDown).Value)

        下限 = Convert.ToDouble(CType(cool(1), NumericUpDown).Value / 100)
        上限 = Convert.ToDouble(CType(cool(2), NumericUpDown).Value / 100)
        ' The two bounds arrive as percentages divided by 100, so 30 and 60 become 0.3 and 0.6.
        If (上限 < 下限) Then MsgBox("上限不能小于下限") : Return
        If (期数 > dgv奖号.RowCount) Then MsgBox("期数不能大于开奖记录数") : Return


        Dim 号码集 As Integer = Convert.ToInt32(CType(cool(3), NumericUpDown).Value)
        Dim 一组数 As Integer = Convert.ToInt32(CType(cool(4), NumericUpDown).Value)
        首次产生排序组(0) = Convert.ToInt32(CType(cool(5), NumericUpDown).Value)

        t1.SortMode = DataGridViewColumnSortMode.NotSortable

        If cool.Count > 6 Then
            ReDim Preserve 首次产生排序组(1)
            首次产生排序组(1) = Convert.ToInt32(CType(cool(6), NumericUpDown).Value)
        End If

        If cool.Count > 7 Then
            ReDim Preserve 首次产生排序组(2)
            首次产生排序组(2) = Convert.ToInt32(CType(cool(7), NumericUpDown).Value)
        End If

        Dim 选择项 As String
        cool = 找控件组(gbox, "ComboBox")
        If cool.Length > 0 Then
            选择项 = CType(cool(0), ComboBox).Text
        Else
            选择项 = ""
        End If

        cool = 找控件组(gbox, "CheckBox")

        Dim 逆序 As Boolean = CType(cool(0), CheckBox).Checked
        Dim 正序 As Boolean = CType(cool(0), CheckBox).Checked
        ' The first and the last CheckBox are read; with a single CheckBox, both flags come from
        ' the same box.
        Dim 继续计算 As Boolean = CType(cool.Last, CheckBox).Checked


        Dim 选项卡控件容器 As TabControl = CType(找控件组(选项卡, "TabControl")(0), TabControl)


        ' A click made while the loop runs (through DoEvents) lands here, switches the caption and
        ' clears the tabs. The running loop sees the new caption before its next attempt and
        ' returns.
        If bu.Text = "停  止" Then
            bu.Text = "刷  新"
            选项卡控件容器.TabPages.Clear()
            Return
        End If

        bu.Text = "停  止"


        clms.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        clms.Width = 23

        选项卡控件容器.TabPages.Clear()

        Dim dv As DataGridView
        Dim 位置名 As String()
        Dim i As Integer

        ' The loop is inclusive, so 一组数 = 3 builds four tabs: 秘笈 plus groups 1 to 3.
        For i = 0 To 一组数
            dv = New DataGridView
            dv.Dock = DockStyle.Fill
            dv.AllowUserToAddRows = False
            dv.AllowUserToResizeRows = False
            dv.RowHeadersVisible = False
            dv.SelectionMode = DataGridViewSelectionMode.CellSelect
            dv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            dv.BackgroundColor = Color.White

            If i = 0 Then
                ReDim 位置名(6) : 位置名(0) = "大"
                位置名(1) = "5星"
                位置名(2) = "5星"
                位置名(3) = "前3后4"
                位置名(4) = "直选"
                位置名(5) = "前3"
                位置名(6) = "后3"
                位置 = 位置名
                选项卡控件容器.TabPages.Add("秘笈")
            Else
                ReDim 位置名(3) : 位置名(0) = "大"
                位置名(1) = "直选"
                位置名(2) = "前3"
                位置名(3) = "后3"
                位置 = 位置名
                选项卡控件容器.TabPages.Add("第  " & i & " 组")
            End If


            clms.HeaderText = "当"
            clms.Name = clms.HeaderText
            ' Each grid gets its own clone of the shared column templates, since one column object
            ' cannot belong to two grids.
            dv.Columns.Add(CType(clms.Clone, DataGridViewColumn))

            For n = 0 To 位置.Length - 1

                If 位置(n) = "前3后4" Then
                    t1.AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
                Else
                    t1.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
                End If

                t1.HeaderText = 位置(n)
                t1.Name = t1.HeaderText
                dv.Columns.Add(CType(t1.Clone, DataGridViewColumn))
            Next
            For Each c As DataGridViewColumn In dv.Columns : c.HeaderCell = New DataGridViewColumnHeaderCell With {.Value = c.Name} : Next ' Mono: a clone shares its header cell

            选项卡控件容器.TabPages(选项卡控件容器.TabPages.Count - 1).Controls.Add(dv)

        Next

        ' The number of sets to accept, for example 10 ^ 3 = 1000.
        Dim num1 As Integer = CInt(Math.Pow(号码集, 一组数))
        Dim num2 As Integer = 0
        Dim has As Integer
        Dim num As Double
        Dim str3 As String = ""

        ' Every accepted row goes into the 秘笈 grid; the group tabs stay empty.
        dv = CType(选项卡控件容器.TabPages(0).Controls(0), DataGridView)
        For i = 1 To num1

            If bu.Text = "刷  新" Then
                ToolStripStatusLabel1.Text = qs & " 分析停止"
                Return
            End If

            num2 += 1
            has = 0
            str3 = ""

            ' A negative argument reseeds Rnd, so each value of num2 gives a repeatable sequence,
            ' and num2 is stored in the row.
            Rnd(-num2)

            号码组.Clear()

            ' For these lottery names, only three characters are compared, starting at the index
            ' chosen in ComboBox26.
            If cx.彩票名称.Contains("时时彩") OrElse cx.彩票名称.Contains("快三") Then

                For m = dgv奖号.RowCount - 期数 To dgv奖号.RowCount - 1

                    奖号 = dgv奖号.Item(1, m).Value.ToString
                    奖号 = 奖号.Substring(ComboBox26.SelectedIndex, 3)
                    号码组.Add(奖号)

                Next

            Else

                For m = dgv奖号.RowCount - 期数 To dgv奖号.RowCount - 1

                    奖号 = dgv奖号.Item(1, m).Value.ToString
                    号码组.Add(奖号)

                Next

            End If

            ' The pass at n = 号码组.Count counts no hit, but it still requests one more set, and
            ' that set becomes str3.
            For n = 0 To 号码组.Count

                If n < 号码组.Count Then 奖号 = 号码组(n)

                位置 = 产生随机大底(首次产生排序组(0))
                str3 = Join(位置, " ")

                If n < 号码组.Count AndAlso 位置.Contains(奖号) Then has += 1

                num = has / 期数

                ' With 上限 = 0.6, the seventh hit gives 0.7 and ends the pass.
                If num > 上限 Then Exit For

                ' The pass stops once the target range can no longer be reached. With 期数 = 10, 下限
                ' = 0.3 and no hits by n = 7, (0 + 2) / 10 = 0.2 < 0.3.
                num = (has + (号码组.Count - 1 - n)) / 期数

                If num < 下限 Then Exit For

            Next

            num = has / 期数

            If 继续计算 Then

                ' With 继续计算 set, a set whose text is already in 字典 is rejected even if its ratio
                ' fits.
                If num >= 下限 AndAlso num <= 上限 AndAlso Not 字典.ContainsKey(str3) Then
                    dv.Rows.Add(True, dv.RowCount + 1, num2, Format(num, "0.000"), str3)
                    ToolStripStatusLabel1.Text = qs & " 上冲！已完成  " & i & "/" & (num1 - i) & " 组"
                    字典.Add(str3, 0)
                Else
                    ' Decrementing i repeats the iteration, so the loop runs until num1 sets have
                    ' been accepted.
                    i -= 1
                End If
            Else

                If num >= 下限 AndAlso num <= 上限 Then
                    dv.Rows.Add(True, dv.RowCount + 1, num2, Format(num, "0.000"), str3)
                    ToolStripStatusLabel1.Text = qs & " 上冲！已完成  " & i & "/" & (num1 - i) & " 组"
                Else
                    i -= 1
                End If

            End If

            ' Keeps the form responsive and allows the stop click to run.
            Application.DoEvents()

        Next

        ' The Tag records column 0 of the first draw in the analysed window.
        bu.Text = "刷  新"
        选项卡控件容器.Tag = dgv奖号.Item(0, dgv奖号.RowCount - 期数).Value.ToString

    End Sub

End Class
