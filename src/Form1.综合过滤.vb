' Filters a set of three-digit numbers against the condition grids on the form's tab pages and
' shows the numbers that survive next to their complement. 综合过滤 is the core. It walks the tab
' pages, builds a description of each grid row, and tests each candidate with 公式检验. It then either
' removes failing candidates or, in 兑奖 mode, marks the whole tab as failed. The button handlers
' feed it either a copy of 直选全集 or one typed number, and they share TextBox139/TextBox138 with the
' conversion, copy and clear buttons. The report in TextBox137 is rebuilt from those two boxes
' whenever a sorting option changes.
Imports System.Management
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Counts how often each value appears, then groups the values by count. Each space-separated
    ''' token must convert to an integer from 0 to 999, or the index into cs fails. It returns two
    ''' parallel items: element 0 is the distinct counts in descending order, and element 1 is a
    ''' list of formatted values for each count. Example: {"1 2", "2 3"} gives cs(2)=2,
    ''' cs(1)=cs(3)=1 and all other values 0, so the result is counts {2,1,0} with groups [2], [1,3]
    ''' and the remaining 997 values.
    ''' </summary>
    Private Function 大底按次数统计分类(ByVal 大底() As String) As Object()
        Dim cs(999) As Integer
        Dim xlsts As New List(Of List(Of String)) '盛放当前号码写在XL里的列表,subst盛放getst的子列表
        Dim subst As New List(Of String)
        Dim XLst As New List(Of Integer)
        For Each it In 大底
            For Each s_ In it.Split(" ")
                cs(s_) += 1
            Next
        Next
        For i = 0 To cs.Length - 1
            ' Every slot is scanned, including unseen values, so a count of 0 is always among the
            ' distinct counts.
            If Not XLst.Contains(cs(i)) Then XLst.Add(cs(i))
        Next
        '按次数从高到低排序
        XLst.Sort()
        XLst.Reverse()
        For i = 0 To XLst.Count - 1
            '在大底里找出所有符合亮球次数的号码，如果存在，则加入到subst(可能有多个)
            subst.Clear()
            For j = 0 To cs.Length - 1
                If cs(j) = XLst(i) Then
                    subst.Add(Format(j, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(103710)))
                End If
            Next
            '把包含所有亮球号码的子列表加到xlsts中
            xlsts.Add(New List(Of String)(subst))
        Next
        Dim str_group(1) As Object
        str_group(0) = XLst.ToArray
        str_group(1) = xlsts
        Return str_group
    End Function
    Private Sub Button383_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button383.Click
        Try
            ' Clipboard.SetText throws on empty text, and the empty Catch makes copying an empty
            ' box do nothing.
            My.Computer.Clipboard.SetText(TextBox139.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button381_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button381.Click
        ' The target text box is stored in the dialog's Tag before the modal dialog opens; the
        ' dialog's result is not read here.
        SaveFileDialog2.Tag = TextBox139
        SaveFileDialog2.ShowDialog()
    End Sub
    Private Sub Button380_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button380.Click
        Dim numbers() As String = 返回数字数组(True, TextBox139.Text, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102128))
        numbers = 转组(numbers).ToArray
        If CheckBox67.Checked Then
            TextBox139.Text = 号码分类显示(Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)))
        Else
            TextBox139.Text = Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
        End If
        ' The count is taken before numbers is reused for the complement, so this must stay ahead
        ' of 求组选补集.
        GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564) & numbers.Length
        numbers = 求组选补集(numbers)
        If CheckBox67.Checked Then
            TextBox138.Text = 号码分类显示(Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)))
        Else
            TextBox138.Text = Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
        End If
        GroupBox128.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49286) & numbers.Count
    End Sub
    ''' <summary>
    ''' This mirrors Button380 but uses 转直 and 求直选补集 instead of the 组选 versions.
    ''' </summary>
    Private Sub Button379_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button379.Click
        Dim numbers() As String = 返回数字数组(True, TextBox139.Text, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102920))
        numbers = 转直(numbers).ToArray
        If CheckBox67.Checked Then
            TextBox139.Text = 号码分类显示(Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)))
        Else
            TextBox139.Text = Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
        End If
        GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564) & numbers.Length
        numbers = 求直选补集(numbers)
        If CheckBox67.Checked Then
            TextBox138.Text = 号码分类显示(Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)))
        Else
            TextBox138.Text = Join(numbers, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
        End If
        GroupBox128.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49286) & numbers.Count
    End Sub
    Private Sub Button378_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button378.Click
        Try
            My.Computer.Clipboard.SetText(TextBox138.Text)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Button377_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button377.Click
        TextBox139.Clear()
        TextBox138.Clear()
        GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564)
        GroupBox128.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49286)
    End Sub
    Private Sub Button376_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button376.Click
        Dim lst As New List(Of String)
        With TextBox135.Text
            ' Only the length and IsNumeric are checked. Both operands of Or are evaluated.
            If .Length <> 3 Or Not IsNumeric(TextBox135.Text) Then
                MsgBox(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102992))
                Exit Sub
            End If
            ' A single-element list runs 综合过滤 in 兑奖 mode, which marks tabs as failed instead of
            ' removing the number.
            lst.Add(.ToString)

        End With
        综合过滤(lst, True)
    End Sub
    Private Sub 综合过滤(ByVal lst As List(Of String), ByVal 兑奖 As Boolean)
        '兑奖标志用于区分兑奖号码时过滤和过滤直选大底时执行
        Dim max2 As Integer
        Dim min2 As Integer
        Dim 悔改 As Boolean
        Dim count3 As Integer
        Dim max3 As Integer
        Dim 取反 As Boolean
        Dim count4 As Integer
        Dim lianjie As String
        Dim count2_3_4 As Integer
        Dim 勾选 As Boolean
        Dim dann As String
        Dim 位置 As String
        Dim xi2 As String
        Dim colun As Integer
        Dim lst1 As New List(Of String)
        ' lst2 holds a failure count for each candidate at the same index as lst. Every RemoveAt
        ' on lst is paired with one on lst2 to keep them aligned.
        Dim lst2 As New List(Of Integer)
        For i = 0 To lst.Count - 1
            lst2.Add(0) '用于后面记录各个行不符合条件的行数
        Next
        dgv过滤记录1.Rows.Clear()
        ' The first and last tab pages are skipped.
        For i = 1 To TabControl1.TabCount - 2
            Dim tp As TabPage = TabControl1.TabPages(i)
            Dim ctrls As Control() = 找控件组(tp, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101686))
            Dim gp1 As GroupBox
            If tp Is TabPage14 Then
                ' On TabPage14 the grid sits in the fifth matching control and the flag comes from
                ' the second check box. Other pages use the fourth control and the first check
                ' box, and that check box sets both 取反 and 勾选.
                gp1 = 找控件组(tp, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101746))(4)
                勾选 = CType(ctrls(1), CheckBox).Checked
            Else
                lianjie = tp.Text
                gp1 = 找控件组(tp, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101746))(3)
                取反 = CType(ctrls(0), CheckBox).Checked
                勾选 = CType(ctrls(0), CheckBox).Checked
            End If
            Dim dgv1 As DataGridView = 找控件组(gp1, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102062))(0)
            ' A tab with an empty grid adds no record row and leaves the failure streak unchanged.
            If dgv1.RowCount = 0 Then Continue For
            Dim max As Integer
            Dim min As Integer
            ctrls = 找控件组(gp1, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102090))
            min = CInt(CType(ctrls(0), NumericUpDown).Value)
            max = CInt(CType(ctrls(1), NumericUpDown).Value)
            ' A fourth up-down pair gives separate bounds for candidates in 组六直选全集. min2 and max2
            ' keep older values otherwise, but they are only read when four controls exist.
            If ctrls.Length = 4 Then
                min2 = CInt(CType(ctrls(2), NumericUpDown).Value)
                max2 = CInt(CType(ctrls(3), NumericUpDown).Value)
            End If

            '初始化各行不符合情况
            For j = 0 To lst2.Count - 1
                ' Failure counts are reset for each tab, so the range check below only sees this
                ' tab's rows.
                lst2(j) = 0
            Next
            Dim tb As TextBox = 找控件组(tp, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101266))(0)
            lst1.Clear()
            ' colun goes to 1 as soon as this tab rejects the checked number in 兑奖 mode.
            colun = 0
            '按行遍历数据表
            For j = 0 To dgv1.RowCount - 1
                If tp Is TabPage14 Then '两两搭配
                    lianjie = dgv1.Item(1, j).Value.ToString
                    dann = dgv1.Item(2, j).Value.ToString
                    位置 = dgv1.Item(3, j).Value.ToString
                    Select Case lianjie
                        ' For these six connection types the row description leaves out the
                        ' position column.
                        Case vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3432), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3292), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(3004), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6356), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(6208), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(5452)
                            lst1.Add(lianjie & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(103720) & dann)
                        Case Else
                            lst1.Add(lianjie & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(103720) & dann & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101890) & 位置)
                    End Select
                Else
                    '不是两两搭配，有左右两列
                    dann = dgv1.Item(1, j).Value.ToString
                    ' When the third column has this header, the grid has no position column and
                    ' 位置 is passed to 公式检验 as empty.
                    If dgv1.Columns(2).HeaderText = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(1146) Then
                        位置 = ""
                        lst1.Add(dann)
                    Else
                        位置 = dgv1.Item(2, j).Value.ToString
                        lst1.Add(dann & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101890) & 位置)
                    End If

                End If
                悔改 = CType(dgv1.Item(dgv1.ColumnCount - 1, j).Value, Boolean)

                If lianjie <> vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45326) Then
                    取反 = True '两两搭配的是通所有值为True把真号排除，值为False取相反值后把假号排除
                End If
                ' The loop runs backwards so that RemoveAt does not shift indexes that have not
                ' been visited yet.
                For k = lst.Count - 1 To 0 Step -1
                    xi2 = lst(k)
                    If Not 公式检验(lianjie, xi2, dann, 位置, 取反, 勾选) Then
                        '返回False，说明不满足真值条件
                        If 悔改 Then
                            lst2(k) += 1
                        ElseIf Not 兑奖 Then
                            lst.RemoveAt(k)
                            lst2.RemoveAt(k)
                        Else
                            colun = 1
                            ' In 兑奖 mode the first rejection already fails the tab, so the
                            ' remaining candidates are not tested.
                            Exit For
                        End If
                    End If
                Next
            Next
            dgv过滤记录1.Rows.Add(dgv过滤记录1.RowCount + 1, lianjie, Join(lst1.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)), True)
            ' The tab index is stored in the record row's Tag, linking the row to its tab page.
            dgv过滤记录1.Rows(dgv过滤记录1.RowCount - 1).Tag = i

            If ctrls.Length = 2 Then
                For k = lst.Count - 1 To 0 Step -1
                    ' This runs even when no row counted failures. A count of 0 then removes every
                    ' candidate whenever min is above 0. Example: with min=1 and max=2, a count of
                    ' 3 removes the candidate.
                    If lst2(k) < min Or lst2(k) > max Then
                        If 兑奖 Then
                            colun = 1
                            Exit For
                        End If
                        lst.RemoveAt(k)
                        lst2.RemoveAt(k)
                    End If
                Next
            ElseIf ctrls.Length = 4 Then
                For k = lst.Count - 1 To 0 Step -1
                    ' Candidates in 组六直选全集 use the second range. Others are checked against the
                    ' first range only when 取反 is True.
                    If 组六直选全集.Contains(lst(k)) Then
                        If lst2(k) < min2 Or lst2(k) > max2 Then
                            If 兑奖 Then
                                colun = 1
                                Exit For
                            End If
                            lst.RemoveAt(k)
                            lst2.RemoveAt(k)
                        End If
                    Else
                        If 取反 Then
                            If lst2(k) < min Or lst2(k) > max Then
                                If 兑奖 Then
                                    colun = 1
                                    Exit For
                                End If
                                lst.RemoveAt(k)
                                lst2.RemoveAt(k)
                            End If
                        End If
                    End If
                Next
            End If

            If colun = 1 Then
                count3 += 1
                ' count3 is the current run of consecutive failed tabs and max3 is the longest
                ' run. count2_3_4 totals the failed tabs and count4 totals the passed ones.
                If max3 < count3 Then max3 = count3
                count2_3_4 += 1
                dgv过滤记录1.Rows(dgv过滤记录1.RowCount - 1).DefaultCellStyle.BackColor = Color.Red
            Else
                count3 = 0
                count4 += 1
                dgv过滤记录1.Rows(dgv过滤记录1.RowCount - 1).DefaultCellStyle.BackColor = Color.Empty
            End If
        Next
        Label551.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102162) & count4 & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102174) & count2_3_4 & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(103726) & max3

        If CheckBox66.Checked Then
            'add in 20190629
            Dim xuanhao As String
            For 百 = 0 To 9
                For 十 = 0 To 9
                    For 个 = 0 To 9
                        ' Concatenating the three digits keeps leading zeros, for example 0, 4 and
                        ' 7 give "047". All 1000 values are tried.
                        xuanhao = 百 & 十 & 个
                        '考虑时间更久但是占内存更少的写法
                        If 返回组选类型(xuanhao) = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101088) Then
                            ' The Contains check stops duplicates. lst2 is not extended, but it is
                            ' not read after this point.
                            If Not lst.Contains(xuanhao) Then
                                lst.Add(xuanhao)
                            End If

                        End If

                    Next
                Next
            Next
            ' Sorting puts the added numbers in order among the survivors, and the extra record
            ' row reuses 悔改 from the last grid row processed.
            lst.Sort()
            dgv过滤记录1.Rows.Add(dgv过滤记录1.RowCount + 1, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(100338), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(100338), vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101832), IIf(悔改, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101832), "").ToString)
        End If

        If Not 兑奖 Then
            Dim lst_补集() As String
            ' RadioButton101 keeps the straight list and its 直选 complement. Otherwise the list is
            ' first converted with 转组 and complemented with 求组选补集.
            If RadioButton101.Checked Then
                TextBox139.Text = Join(lst.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872)) '显示过滤后的大底
                GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564) & lst.Count
                TextBox136.Text = lst.Count.ToString
                lst_补集 = 求直选补集(lst.ToArray)
                TextBox138.Text = Join(lst_补集, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
                GroupBox128.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49286) & lst_补集.Count
            Else
                lst = 转组(lst.ToArray)
                TextBox139.Text = Join(lst.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
                GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564) & lst.Count
                TextBox136.Text = lst.Count.ToString
                lst_补集 = 求组选补集(lst.ToArray)
                TextBox138.Text = Join(lst_补集, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
                GroupBox128.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49286) & lst_补集.Count
            End If
            With TextBox137
                .Clear()
                .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102480))
                .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102500) & (lst.Count) & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102518))
                ' The report is built from the plain joined text, before the 号码分类显示 formatting
                ' below is applied.
                .AppendText(排序大底(TextBox139.Text, CheckBox178.Checked, CheckBox146.Checked))
                .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102542))
                .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102550))
                .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102500) & lst_补集.Count & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102518))
                .AppendText(排序大底(TextBox138.Text, CheckBox178.Checked, CheckBox146.Checked))
                .SelectionStart = 0
                .ScrollToCaret()
            End With
            ' TextBox139 is rewritten here so that the formatting, when enabled, starts from the
            ' joined list rather than from any earlier text.
            TextBox139.Text = Join(lst.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872))
            If CheckBox67.Checked Then
                TextBox139.Text = 号码分类显示(TextBox139.Text)
                TextBox138.Text = 号码分类显示(TextBox138.Text)
            End If
            GroupBox129.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(49564) & lst.Count '显示过滤后的大底最新个数
        End If
    End Sub
    Private Sub Button382_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button382.Click
        Dim lst As New List(Of String)
        ' Copying 直选全集 lets 综合过滤 remove entries without altering the shared full set. The list
        ' created just above is discarded.
        lst = New List(Of String)(直选全集)
        综合过滤(lst, False)
    End Sub
    ''' <summary>
    ''' Both sorting check boxes rebuild the report. The counts come from re-parsing the two text
    ''' boxes, so they follow whatever text the boxes hold.
    ''' </summary>
    Private Sub CheckBox178_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox178.CheckedChanged, CheckBox146.CheckedChanged
        With TextBox137
            .Clear()
            .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102480))
            .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102500) & 返回数字数组(True, TextBox139.Text, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102128)).Length & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102518))
            .AppendText(排序大底(TextBox139.Text, CheckBox178.Checked, CheckBox146.Checked))
            .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102542))
            .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102550))
            .AppendText(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102500) & 返回数字数组(True, TextBox138.Text, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102128)).Length & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102518))
            .AppendText(排序大底(TextBox138.Text, CheckBox178.Checked, CheckBox146.Checked))
            .SelectionStart = 0
            .ScrollToCaret()
        End With

    End Sub
End Class
