' Event handlers for the rule-filter tabs. One handler runs the selected tab's rule grid over a
' copy of 直选全集 and writes the surviving numbers to the tab's first TextBox. The others copy text,
' tick or invert grid checkboxes, and send the values of ticked rows to dgv条件提取 or the clipboard.
' Every handler finds its controls with 找控件组 by position inside TabControl1's selected tab, so the
' order of controls on each tab decides which grid, box and range gets used.
Imports System.Math
Imports System.Text
Imports System.Threading, System.Globalization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each rule row either removes the candidates that fail 公式检验 or, when the row's last-column
    ''' tick is set, only adds one to their miss count. Survivors are then kept only if their miss
    ''' count lies within s1..s2, or s3..s4 for members of 组六直选全集.
    ''' </summary>
    Private Sub Button271_Click(sender As Object, e As EventArgs) Handles Button271.Click
        Dim result As New List(Of String)
        Dim nums As New List(Of Integer)
        Dim 分组标记 As Boolean
        Dim T As String
        Dim M As String
        Dim X As String
        Dim 全包含和值 As Boolean
        Dim tp As TabPage = TabControl1.SelectedTab
        ' Checkbox positions differ by tab: TabPage14 reads 全包含和值 from the second checkbox. Other
        ' tabs take both flags from the first checkbox.
        Dim ctr() As Control = 找控件组(tp, "CheckBox")

        Dim gb As GroupBox
        Dim dgv As DataGridView
        Dim s1, s2, s3, s4 As Integer
        '获取 大底方案
        If tp Is TabPage14 Then
            ' The rule grid and range boxes sit in the fifth GroupBox on TabPage14 and in the
            ' fourth on other tabs.
            gb = 找控件组(tp, "GroupBox")(4)
            全包含和值 = CType(ctr(1), CheckBox).Checked
        Else
            T = tp.Text
            gb = 找控件组(tp, "GroupBox")(3)
            分组标记 = CType(ctr(0), CheckBox).Checked
            全包含和值 = CType(ctr(0), CheckBox).Checked
        End If

        dgv = 找控件组(gb, "DataGridView")(0)
        ctr = 找控件组(gb, "NumericUpDown")
        s1 = CInt(CType(ctr(0), NumericUpDown).Value)
        s2 = CInt(CType(ctr(1), NumericUpDown).Value)
        ' With only two range controls, 组六 combinations use the same range, as in 综合过滤.
        If ctr.Length > 2 Then
            s3 = CInt(CType(ctr(2), NumericUpDown).Value)
            s4 = CInt(CType(ctr(3), NumericUpDown).Value)
        Else
            s3 = s1 : s4 = s2
        End If
        '获取 输出目标
        Dim t0 As TextBox = 找控件组(tp, "TextBox")(0)
        '复制全集
        result = New List(Of String)(直选全集)
        '创建序号表
        For i = 0 To result.Count - 1
            ' nums runs parallel to result, one miss counter per candidate at the same index.
            ' Every RemoveAt below drops both together to keep the indexes aligned.
            nums.Add(0)
        Next
        ' T is still unset on TabPage14 and compares unequal here. So 分组标记 is forced True
        ' everywhere except the 选号盘 tab, where the checkbox decides.
        If T <> "选号盘" Then 分组标记 = True

        If tp Is TabPage14 Then

            ' On TabPage14 each row carries its own T, M and X in columns 1 to 3, replacing the
            ' tab-level T.
            For r = 0 To dgv.RowCount - 1
                T = dgv(1, r).Value.ToString
                M = dgv(2, r).Value.ToString
                X = dgv(3, r).Value.ToString
                Dim 标记 As Boolean = CBool(dgv(dgv.ColumnCount - 1, r).Value)

                ' The loop walks backwards so that RemoveAt does not shift candidates that are not
                ' yet visited.
                For i = result.Count - 1 To 0 Step -1
                    Dim L As String = result(i)
                    If Not 公式检验(T, L, M, X, 分组标记, 全包含和值) Then
                        If 标记 Then
                            nums(i) += 1 '标记为不验
                        Else
                            result.RemoveAt(i)
                            nums.RemoveAt(i)
                        End If
                    End If
                Next
            Next
            For i = result.Count - 1 To 0 Step -1
                If 组六直选全集.Contains(result(i)) Then
                    ' Example: with s3=0 and s4=1, a 组六 candidate that failed two ticked rows has
                    ' nums=2 and is dropped.
                    If nums(i) < s3 Or nums(i) > s4 Then
                        result.RemoveAt(i)
                        nums.RemoveAt(i)
                    End If
                Else
                    If nums(i) < s1 Or nums(i) > s2 Then
                        result.RemoveAt(i)
                        nums.RemoveAt(i)
                    End If
                End If
            Next
        Else
            For r = 0 To dgv.RowCount - 1
                M = dgv(1, r).Value.ToString
                ' Grids whose third column is headed 和值范围 pass an empty X to 公式检验.
                If dgv.Columns(2).HeaderText <> "和值范围" Then
                    X = dgv(2, r).Value.ToString
                Else
                    X = ""
                End If

                Dim 标记 As Boolean = CBool(dgv(dgv.ColumnCount - 1, r).Value)
                If T = "选号盘" Then
                    For i = result.Count - 1 To 0 Step -1
                        Dim L As String = result(i)
                        ' On 选号盘 with grouping off, only candidates typed 组三 are tested. All
                        ' others pass the row untested.
                        If 分组标记 OrElse 返回组选类型(L) = "组三" Then
                            If Not 公式检验(T, L, M, X, 分组标记, 全包含和值) Then
                                If 标记 Then
                                    nums(i) += 1
                                Else
                                    result.RemoveAt(i)
                                    nums.RemoveAt(i)
                                End If
                            End If
                        End If
                    Next
                Else
                    For i = result.Count - 1 To 0 Step -1
                        Dim L As String = result(i)
                        If Not 公式检验(T, L, M, X, 分组标记, 全包含和值) Then
                            If 标记 Then
                                nums(i) += 1
                            Else
                                result.RemoveAt(i)
                                nums.RemoveAt(i)
                            End If
                        End If
                    Next
                End If
            Next
            Select Case T
                ' For these grouped modes, one range s1..s2 applies to every candidate.
                Case "组三", "组六", "组选", "包号组选", "未知方式5", "未知方式6", "未知方式7", "未知方式8", "未知方式9", "未知方式10"
                    For i = result.Count - 1 To 0 Step -1
                        If nums(i) < s1 Or nums(i) > s2 Then
                            result.RemoveAt(i)
                            nums.RemoveAt(i)
                        End If
                    Next
                Case Else
                    For i = result.Count - 1 To 0 Step -1
                        If 组六直选全集.Contains(result(i)) Then
                            If nums(i) < s3 Or nums(i) > s4 Then
                                result.RemoveAt(i)
                                nums.RemoveAt(i)
                            End If
                        Else
                            ' When grouping is off, non-组六 candidates skip the range check and are
                            ' always kept.
                            If 分组标记 Then
                                If nums(i) < s1 Or nums(i) > s2 Then
                                    result.RemoveAt(i)
                                    nums.RemoveAt(i)
                                End If
                            End If
                        End If
                    Next

            End Select
        End If

        '方案提取
        t0.Text = Join(result.ToArray, vbCrLf)
        ' The count is shown in the caption of the output box's container.
        t0.Parent.Text = "方案数：" & result.Count
    End Sub
    Private Sub Button272_Click(sender As Object, e As EventArgs) Handles Button272.Click

        Dim 信息盒子 As TextBox = 找控件组(TabControl1.SelectedTab, "TextBox")(0)
        Try
            ' Clipboard errors, including an empty text box, are ignored silently.
            My.Computer.Clipboard.SetText(信息盒子.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button276_Click(sender As Object, e As EventArgs) Handles Button276.Click
        Try
            ' Works on the grid that is the first control of the inner TabControl's current page.
            ' Any lookup failure is swallowed.
            Dim TC As TabControl = 找控件组(TabControl1.SelectedTab, "TabControl")(0)
            Dim dgv As DataGridView = TC.SelectedTab.Controls(0)
            For i = 0 To dgv.RowCount - 1
                dgv(0, i).Value = True
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button274_Click(sender As Object, e As EventArgs) Handles Button274.Click
        Try
            Dim TC As TabControl = 找控件组(TabControl1.SelectedTab, "TabControl")(0)
            Dim dgv As DataGridView = TC.SelectedTab.Controls(0)
            For i = 0 To dgv.RowCount - 1
                ' Inverts the tick in column 0 on every row.
                If CBool(dgv(0, i).Value) Then
                    dgv(0, i).Value = False
                Else
                    dgv(0, i).Value = True
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button206_Click(sender As Object, e As EventArgs) Handles Button206.Click
        Dim ls As New List(Of String)
        Dim TC As TabControl = 找控件组(TabControl1.SelectedTab, "TabControl")(0)
        Try
            Dim name As String = TabControl1.SelectedTab.Text '记录当前选项卡名称
            ' The last ComboBox names the grid column whose values are extracted.
            Dim cbb As ComboBox = 找控件组(TabControl1.SelectedTab, "ComboBox").Last '获取提取方式
            ' "全部" forces the inner TabControl to its first page before the grid is read.
            If cbb.Text = "全部" Then TC.SelectedIndex = 0
            Dim dgv As DataGridView = TC.SelectedTab.Controls(0)
            For i = 0 To dgv.Rows.Count - 1
                If CBool(dgv(0, i).Value) Then
                    ' The value is read by column name, so the combo text must match a column
                    ' name.
                    ls.Add(dgv(cbb.Text, i).Value.ToString)
                End If
            Next
            With dgv条件提取
                ' On 条件排除 with a specific method chosen, the category comes from ComboBox53 rather
                ' than the tab caption.
                If name = "条件排除" AndAlso cbb.Text <> "全部" Then name = ComboBox53.Text
                If CheckBox151.Checked Then .Rows.Clear()
                ' An empty target adopts this category. A different category needs confirmation,
                ' and Cancel leaves the target unchanged.
                If .RowCount = 0 Then
                    ComboBox74.Text = name
                ElseIf ComboBox74.Text <> name Then
                    If MsgBox("要修改原有大底方案类别吗？", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
                End If
                For i = 0 To ls.Count - 1
                    ' Rows are numbered RowCount+1 at the time of adding. For example, after three
                    ' rows the next is numbered 4.
                    .Rows.Add(.RowCount + 1, ls(i))
                Next
                If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                GroupBox138.Text = "方案总数：" & .RowCount
            End With
            ' Switches to the page that shows the extracted schemes.
            TabControl2.SelectedTab = TabPage33
        Catch ex As Exception
            Beep()
        End Try
    End Sub


    Private Sub Button275_Click(sender As Object, e As EventArgs) Handles Button275.Click
        Dim 获取选中方案 As New Text.StringBuilder
        Try
            Dim TC As TabControl = 找控件组(TabControl1.SelectedTab, "TabControl")(0)
            Dim cbb As ComboBox = 找控件组(TabControl1.SelectedTab, "ComboBox").Last '获取提取方式
            If cbb.Text = "全部" Then TC.SelectedIndex = 0
            Dim dgv As DataGridView = TC.SelectedTab.Controls(0)
            For i = 0 To dgv.Rows.Count - 1
                ' Each ticked value becomes one line, so the text ends with a line break.
                If CBool(dgv(0, i).Value) Then
                    获取选中方案.AppendLine(dgv(cbb.Text, i).Value.ToString)
                End If
            Next
            ' With nothing ticked the text is empty, SetText throws, and the handler beeps.
            My.Computer.Clipboard.SetText(获取选中方案.ToString)
        Catch ex As Exception
            Beep()
        End Try
    End Sub


End Class
