' Handlers on Form1 that fill, clear and fill in number grids inside group boxes, and that build a
' history table of formula picks. Each button finds its controls through 找控件 or 找控件组, either in
' its own parent GroupBox or in the selected tab of TabControl1. Button403 collects the checked
' formula names and copies the recent draws from dgv奖号 into 公式历史.dgv1. For each formula it seeds
' Rnd from the name, makes one pick per draw plus one for the next period, and checks each past
' pick with 公式检验. The paste handlers read the clipboard, and when 免费版 is set they stop adding rows
' at a fixed count.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button287_Click(sender As System.Object, e As System.EventArgs) Handles Button287.Click
        Dim 赋值值 As New List(Of String)
        Dim bt As Button = CType(sender, Button)
        ' The grid and ComboBox are looked up inside the button's own GroupBox, so the button must
        ' sit directly in it; with no selected rows nothing changes.
        Dim gp As GroupBox = CType(bt.Parent, GroupBox)
        Dim num1 As ComboBox = CType(找控件组(gp, "ComboBox")(0), ComboBox)
        Dim dgv As DataGridView = CType(找控件(gp, "DataGridView"), DataGridView)

        For rw As Integer = 0 To dgv.SelectedRows.Count - 1
            ' Writes the ComboBox choice into the second-to-last column of every selected row.
            dgv.SelectedRows(rw).Cells(dgv.ColumnCount - 2).Value = num1.Text
        Next

    End Sub


    Private Sub CheckBox165_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox165.CheckedChanged
        If CheckBox165.Checked = True Then
            ' The timer starts only when cx.彩票名称 contains one of these two names; unchecking stops
            ' it whatever the name.
            If cx.彩票名称.Contains("少數民族") OrElse cx.彩票名称.Contains("極速老少數") Then
                更新时间点 = Now
                Timer1.Start()
            End If
        Else
            Timer1.Stop()
        End If


    End Sub

    ''' <summary>
    ''' Written only by CheckBox165_CheckedChanged in this file, each time the timer is started.
    ''' </summary>
    Friend 更新时间点 As Date

    Private Sub 帮助说明ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 帮助说明ToolStripMenuItem.Click
        ' The help file path is the startup folder joined with a backslash, so the file must sit
        ' beside the executable.
        Help.ShowHelp(Me, Application.StartupPath & "\說明.chm")

    End Sub

    ''' <summary>
    ''' Builds four groups, each holding one six-digit run per character of 上期奖号. A run counts up
    ''' from a start digit, wrapping with Mod 10. For "38" the groups are {"345678","890123"},
    ''' {"890123","345678"}, {"678901","123456"} and {"789012","234567"}. An empty input gives four
    ''' empty arrays.
    ''' </summary>
    Private Function 一键出号(上期奖号 As String) As String()()
        Dim 数字 As Integer

        Dim 结果 As New List(Of String)
        Dim 多组 As New List(Of String)
        Dim 最终结果 As New List(Of String())

        多组.Clear()

        ' Each character is read with Val, and the run uses digits start to start+5.
        For ks As Integer = 0 To 上期奖号.Length - 1
            结果.Clear()
            数字 = Val(上期奖号(ks))
            For j = 0 To 5
                结果.Add(((数字 + j) Mod 10).ToString)
            Next
            多组.Add(Join(结果.ToArray, ""))
        Next
        最终结果.Add(多组.ToArray)

        多组.Clear()
        For ks As Integer = 0 To 上期奖号.Length - 1
            结果.Clear()
            数字 = Val(上期奖号(ks))
            数字 = (数字 + 5) Mod 10
            For j = 0 To 5
                结果.Add(((数字 + j) Mod 10).ToString)
            Next
            多组.Add(Join(结果.ToArray, ""))
        Next
        最终结果.Add(多组.ToArray)

        多组.Clear()
        For ks As Integer = 0 To 上期奖号.Length - 1
            结果.Clear()
            数字 = Val(上期奖号(ks))
            数字 = 9 - 数字
            For j = 0 To 5
                结果.Add(((数字 + j) Mod 10).ToString)
            Next
            多组.Add(Join(结果.ToArray, ""))
        Next
        最终结果.Add(多组.ToArray)

        多组.Clear()
        For ks As Integer = 0 To 上期奖号.Length - 1
            结果.Clear()
            数字 = Val(上期奖号(ks))
            数字 = (10 - 数字) Mod 10
            For j = 0 To 5
                结果.Add(((数字 + j) Mod 10).ToString)
            Next
            多组.Add(Join(结果.ToArray, ""))
        Next
        最终结果.Add(多组.ToArray)

        ' Groups keep their build order: plain, +5, 9-minus and 10-minus.
        Return 最终结果.ToArray

    End Function


    Private Sub Button402_Click(sender As Object, e As System.EventArgs) Handles Button402.Click

        ' The loop starts at 1, so group boxes on the first tab page are never reset.
        For ts = 1 To TabControl1.TabCount - 1

            Dim con() As Control = 找控件组(TabControl1.TabPages(ts), "GroupBox")

            For j = 0 To con.Length - 1

                If con(j).Text = "公安局系列3D" OrElse con(j).Text = "秒速3D远程" Then
                    Dim dgv As DataGridView = 找控件(con(j), "DataGridView")
                    dgv.Rows.Clear()
                ElseIf con(j).Text.Contains("六肖") Then
                    Dim tb As TextBox = 找控件(con(j), "TextBox")
                    tb.Clear()
                    ' The title goes back to the bare "六肖", so the Contains test still matches on
                    ' the next click.
                    con(j).Text = "六肖"
                End If
            Next

        Next


        TextBox139.Clear()
        TextBox138.Clear()
        GroupBox129.Text = "手动输入号码"
        GroupBox128.Text = "计划号码"

    End Sub

    Private Sub 注册须知ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 注册须知ToolStripMenuItem.Click
        代理规则.ShowDialog()
    End Sub

    Private Sub 软件教程ToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles 软件教程ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://tutorial.example")
    End Sub

    Private Sub Button403_Click(sender As Object, e As System.EventArgs) Handles Button403.Click
        Dim 表头标题 As New List(Of String)
        Dim 开出票数 As New List(Of String)
        Dim 出票 As New List(Of String)
        Dim Column As New DataGridViewTextBoxColumn
        Dim 期号 As String
        Dim 行业 As String
        ' The first TabControl inside the selected tab holds the formula pages. Its first page's
        ' first control is taken as the formula grid: column 0 is the enable checkbox and column 2
        ' is the formula name.
        Dim 设置 As TabControl = CType(找控件组(TabControl1.SelectedTab, "TabControl")(0), TabControl)
        Dim 测试 As Boolean
        Dim 出错次数 As Integer
        设置.SelectedIndex = 0
        If 设置.TabCount = 0 Then
            MsgBox("没有创建公式!")
            Exit Sub
        End If


        Dim dgv As DataGridView = 设置.TabPages(0).Controls(0)
        Dim 彩票名称 As String = TabControl1.SelectedTab.Text
        Dim gp As GroupBox = CType(找控件组(TabControl1.SelectedTab, "GroupBox")(0), GroupBox)
        Dim con() As Control = 找控件组(gp, "NumericUpDown")
        Dim 出书周期 As Integer
        ' 出书周期 is the number of latest draws to show. If 设置.Tag equals a period in column 0 of
        ' dgv奖号, it counts from that row to the end: 100 rows with a match at row 90 gives 10. If
        ' the Tag is missing, the catch uses the first NumericUpDown, capped at the row count. If
        ' the Tag has no match, it stays 0 and only the next-period row is produced.
        Try
            期号 = 设置.Tag.ToString
            For ao As Integer = dgv奖号.RowCount - 1 To 0 Step -1
                If dgv奖号.Item(0, ao).Value.ToString = 期号 Then
                    出书周期 = dgv奖号.RowCount - ao
                    Exit For
                End If
            Next
        Catch e2 As Exception
            出书周期 = Math.Min(CInt(CType(con(0), NumericUpDown).Value), dgv奖号.RowCount)
        End Try
        ' Both arrays start from the sixth NumericUpDown, so the group box needs at least six of
        ' them.
        Dim 人数() As Integer = {0}
        Dim 有效 As Integer() = New Integer(0) {}
        人数(0) = CInt(CType(con(5), NumericUpDown).Value)
        有效(0) = CInt(CType(con(5), NumericUpDown).Value)

        ' 人数 and 有效 grow with the number of NumericUpDown controls found. 胆3码5 and 胆3码6 read 人数(2),
        ' so they need more than seven of those controls.
        If con.Count > 6 Then
            Array.Resize(人数, 2)
            人数(1) = CInt(CType(con(6), NumericUpDown).Value)
            Array.Resize(有效, 2)
            有效(1) = CInt(CType(con(6), NumericUpDown).Value)
        End If
        If con.Count > 7 Then
            Array.Resize(人数, 3)
            人数(2) = CInt(CType(con(7), NumericUpDown).Value)
            Array.Resize(有效, 3)
            有效(2) = CInt(CType(con(7), NumericUpDown).Value)
        End If


        con = 找控件组(gp, "ComboBox")

        ' 行业 picks the Select Case branch below; with no ComboBox it is empty and the Case Else
        ' branch runs.
        If con.Length > 0 Then
            行业 = CType(con(0), ComboBox).Text
        Else
            行业 = ""
        End If

        Dim 中奖 As Boolean

        Dim 中央号码 As Boolean
        Dim 中位数 As Boolean

        con = 找控件组(gp, "CheckBox")
        中央号码 = CType(con(0), CheckBox).Checked
        中位数 = CType(con(0), CheckBox).Checked


        ' Only rows ticked in column 0 become columns, and their names later seed Rnd.
        For 行 As Integer = 0 To dgv.Rows.Count - 1
            If CBool(dgv.Item(0, 行).Value) = True Then
                表头标题.Add(dgv.Rows(行).Cells(2).Value.ToString)
            End If
        Next

        ' pm is the dialog's own grid. Formula columns are appended after its first two columns,
        ' the period and the draw, so pick cells are at 位数 + 2.
        Dim pm As DataGridView = 公式历史.dgv1

        ' One template column is set up once and cloned for each name, so every added column
        ' shares these sizing settings.
        Column.SortMode = DataGridViewColumnSortMode.NotSortable
        Column.FillWeight = 1

        If 彩票名称 = "6码任选" Then
            Column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            Column.Width = 100
        Else
            Column.AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End If


        For zz = 0 To 表头标题.Count - 1
            Column.HeaderText = 表头标题(zz)
            Column.Name = Column.HeaderText
            pm.Columns.Add(Column.Clone)
        Next
        For k = 2 To pm.ColumnCount - 1 : pm.Columns(k).HeaderCell = New DataGridViewColumnHeaderCell With {.Value = pm.Columns(k).Name} : Next ' Mono: a clone shares its header cell

        If cx.彩票名称.Contains("少數民族") OrElse cx.彩票名称.Contains("極速老少數") Then
            Dim zg As Integer = dgv奖号.RowCount - 出书周期
            Dim 最后一行 As Integer = dgv奖号.RowCount - 1

            ' For these lotteries only three characters of each draw are kept, starting at
            ' ComboBox26.SelectedIndex: "12345" with index 1 gives "234".
            For h As Integer = zg To 最后一行
                期号 = dgv奖号.Item(1, h).Value.ToString
                期号 = 期号.Substring(ComboBox26.SelectedIndex, 3)
                开出票数.Add(期号)
                pm.Rows.Add(dgv奖号.Item(0, h).Value.ToString, 期号)
            Next
        Else

            Dim zg As Integer = dgv奖号.RowCount - 出书周期
            Dim 最后一行 As Integer = dgv奖号.RowCount - 1
            For h As Integer = zg To 最后一行
                期号 = dgv奖号.Item(1, h).Value.ToString
                开出票数.Add(期号)
                pm.Rows.Add(dgv奖号.Item(0, h).Value.ToString, 期号)
            Next
        End If
        ' An extra row for the next period carries "???" as its draw. It gets picks but is never
        ' checked, because its index equals 开出票数.Count.
        pm.Rows.Add(cx.求下期期号(dgv奖号.Item(0, dgv奖号.RowCount - 1).Value.ToString), "???")

        For 位数 = 0 To 表头标题.Count - 1
            ' A negative argument reseeds Rnd with the formula name, so a name always yields the
            ' same pick sequence. CSng needs the name to be numeric.
            Rnd(-CSng(表头标题(位数)))

            ' The upper bound is inclusive on purpose, so the next-period row also gets a pick.
            For 期数 As Integer = 0 To 开出票数.Count

                If 期数 < 开出票数.Count Then
                    期号 = 开出票数(期数)
                End If


                Select Case 行业

                    ' Three picks are joined into one cell and need 人数 to have three entries. A
                    ' check that succeeds leaves the cell white, and one that fails colours it
                    ' red.
                    Case "胆3码5"
                        出票.Clear()
                        For i = 0 To 2
                            Dim 结果 As String = Rnd().ToString
                            结果 = 结果取号(结果, 人数(i), "")
                            出票.Add(结果)
                        Next
                        Dim 物件 As String = Join(出票.ToArray, "")
                        pm.Rows(期数).Cells(位数 + 2).Value = 物件

                        If 期数 < 开出票数.Count Then
                            中奖 = 公式检验(彩票名称, 期号, 物件, 行业, False, 中位数)
                            If 中奖 = True Then
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.White
                            Else
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.Red
                            End If
                        End If

                    Case "胆2码4"
                        出票.Clear()
                        ' ls collects the earlier picks for this cell and is passed as the third
                        ' argument, so each pick after the first sees the ones before it.
                        Dim ls As String = ""
                        ' Uses 人数(0) and 人数(1), so it needs the seventh NumericUpDown.
                        For i = 0 To 1
                            Dim 结果 As String = Rnd().ToString
                            结果 = 结果取号(结果, 人数(i), ls)
                            ls += 结果
                            出票.Add(结果)
                        Next
                        Dim 物件 As String = Join(出票.ToArray, "")
                        pm.Rows(期数).Cells(位数 + 2).Value = 物件

                        If 期数 < 开出票数.Count Then
                            中奖 = 公式检验(彩票名称, 期号, 物件, 行业, 中央号码, 中位数)
                            If 中奖 = True Then
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.White
                            Else
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.Red
                                出错次数 += 1
                            End If
                        End If

                    Case "胆3码6"
                        出票.Clear()
                        Dim ls As String = ""
                        For i = 0 To 2
                            Dim 结果 As String = Rnd().ToString
                            结果 = 结果取号(结果, 人数(i), ls)
                            ls += 结果
                            出票.Add(结果)
                        Next
                        Dim 物件 As String = Join(出票.ToArray, "")
                        pm.Rows(期数).Cells(位数 + 2).Value = 物件

                        If 期数 < 开出票数.Count Then
                            中奖 = 公式检验(彩票名称, 期号, 物件, 行业, False, 中位数)
                            If 中奖 = True Then
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.White
                            Else
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.Red
                                出错次数 += 1
                            End If
                        End If

                    ' The pick comes from 产生随机大底 with the first count and is joined with "|"
                    ' rather than by plain concatenation.
                    Case "6码任选"
                        Dim 结果 As String() = 产生随机大底(有效(0))

                        Dim 物件 As String = Join(结果, "|")
                        pm.Rows(期数).Cells(位数 + 2).Value = 物件

                        If 期数 < 开出票数.Count Then
                            中奖 = 公式检验(彩票名称, 期号, 物件, 行业, False, 中位数)
                            If 中奖 = True Then
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.White
                            Else
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.Red
                                出错次数 += 1
                            End If
                        End If


                    ' Any other 行业, including an empty one, gets a single pick sized by 人数(0).
                    Case Else
                        Dim 结果 As String = Rnd().ToString
                        结果 = 结果取号(结果, 人数(0), "")
                        pm.Rows(期数).Cells(位数 + 2).Value = 结果

                        If 期数 < 开出票数.Count Then
                            中奖 = 公式检验(彩票名称, 期号, 结果, 行业, False, 中位数)
                            If 中奖 = True Then
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.White
                            Else
                                pm.Rows(期数).Cells(位数 + 2).Style.BackColor = Color.Red
                                出错次数 += 1
                            End If
                        End If

                End Select

            Next
        Next
        ' Only the local reference is dropped; the dialog keeps its grid with the rows just
        ' filled.
        pm = Nothing
        公式历史.ShowDialog()
        Exit Sub
    End Sub


    Private Sub Button419_Click(sender As Object, e As EventArgs) Handles Button419.Click
        Dim bt As Button = CType(sender, Button)
        Dim gp As GroupBox = CType(bt.Parent, GroupBox)
        Dim dgv As DataGridView = CType(找控件(gp, "DataGridView"), DataGridView)
        Dim com As ComboBox = CType(找控件组(gp, "ComboBox")(0), ComboBox)




        With dgv
            Dim zhantie As String = My.Computer.Clipboard.GetText()
            ' The clipboard text is split into number strings, and each row is added as number
            ' string, ComboBox text, True.
            Dim 数字2() As String = 返回数字数组(True, zhantie, " ")

            ' If the first piece already contains "|", each piece becomes its own row; otherwise
            ' all pieces are joined into one row. So "1|2|3 4|5|6" gives two rows, and "1 2 3"
            ' gives one row "1|2|3".
            If 数字2(0).Contains("|") Then

                For h = 0 To 数字2.Length - 1
                    If 免费版 = True Then
                        ' The limit is checked before each add, so rows added before it is reached
                        ' stay in the grid.
                        If dgv.RowCount >= 2 Then
                            MsgBox("免费版每页最多录入两注")
                            Exit Sub
                        End If
                    End If

                    .Rows.Add(数字2(h), com.Text, True)

                Next
            Else

                If 免费版 = True Then
                    If dgv.RowCount >= 2 Then
                        MsgBox("免费版每页最多录入两注")
                        Exit Sub
                    End If
                End If

                .Rows.Add(Join(数字2, "|"), com.Text, True)


            End If
        End With

    End Sub

    ''' <summary>
    ''' Shared by eighteen buttons, and each one works on the GroupBox it sits in. Every piece from
    ''' the clipboard becomes its own row.
    ''' </summary>
    Private Sub Button420_Click(sender As Object, e As System.EventArgs) Handles Button422.Click, Button421.Click, Button420.Click, Button434.Click, Button431.Click, Button439.Click, Button440.Click, Button437.Click, Button438.Click, Button435.Click, Button423.Click, Button424.Click, Button425.Click, Button426.Click, Button427.Click, Button428.Click, Button429.Click, Button430.Click
        Dim bt As Button = CType(sender, Button)
        Dim gp As GroupBox = CType(bt.Parent, GroupBox)
        Dim dgv As DataGridView = CType(找控件(gp, "DataGridView"), DataGridView)
        Dim com As ComboBox = CType(找控件组(gp, "ComboBox")(0), ComboBox)
        With dgv
            Dim zhantie As String = My.Computer.Clipboard.GetText()
            Dim 数字2() As String = 返回数字数组(True, zhantie, "胆3码5")

            For h = 0 To 数字2.Length - 1
                If 免费版 = True Then
                    Dim tex As String = gp.Text
                    ' The five-row limit applies only when the group's title contains "胆3码5";
                    ' other groups have no limit in this handler.
                    If tex.Contains("胆3码5") Then
                        If dgv.RowCount >= 5 Then
                            MsgBox("免费版每页最多录入五注")
                            Exit Sub
                        End If
                    End If

                End If

                .Rows.Add(数字2(h), com.Text, True)

            Next
        End With

    End Sub


End Class
