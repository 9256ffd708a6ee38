' Recomputes a chain of number grids held on the inner tabs of the selected page. Each row of the
' first inner grid is split on spaces, every code is converted according to the type chosen in
' ComboBox53, the results are sorted, and the sorted string plus two position slices are written
' back into that row. Each later inner tab is then rebuilt from the previous tab's "前3" column, a
' group of rows at a time, using the same sort and slicing. Other handlers count codes by
' frequency into dgv次数分类, copy selected groups to the clipboard, jump to tabs from the filter
' record grid, and keep CheckBox114 and ComboBox54 in step with the chosen type.
Imports System.Math
Imports System.Net.Sockets
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "================集““杀””于一身的大底内容================="
    ''' <summary>
    ''' All settings come from controls found by position through 找控件组 on the selected tab. The
    ''' order of its GroupBoxes, NumericUpDowns and CheckBoxes therefore decides which value lands
    ''' in which variable.
    ''' </summary>
    Private Sub Button397_Click(sender As Object, e As EventArgs) Handles Button397.Click
        Dim cname As New DataGridViewTextBoxColumn()
        Dim cname1 As New DataGridViewCheckBoxColumn()
        Dim ls_所有原码列表结果 As New List(Of String)
        Dim ls_所有结果 As New List(Of String)
        Dim ls_结果 As New List(Of String)
        Dim ls_行索引 As New List(Of Integer)
        Dim qishu, qishu2 As Integer
        Dim ls_次数分类 As New List(Of List(Of String))
        Dim jieguo() As Integer, jieguo2() As Object
        Dim r1112, r1, r2 As String
        Dim z1112() As String
        Dim tab As TabPage = TabControl1.SelectedTab
        Dim leixing As String = ComboBox53.Text
        Dim dgv1, dgv2 As DataGridView
        Dim gb As GroupBox
        Dim tab_内码 As TabControl

        Dim kq1, kq2 As Integer
        '-----------组，起始位-----------
        gb = 找控件组(tab, "GroupBox")(0)
        ' zuhe is the number of previous-tab rows merged into one row of each later inner tab.
        Dim zuhe As Integer = CType(找控件组(gb, "NumericUpDown")(3), NumericUpDown).Value

        gb = 找控件组(tab, "GroupBox")(2)
        ' kq1..kq2 and qishu..qishu2 are inclusive 1-based character ranges. For example, kq1=2
        ' and kq2=4 give Substring(1, 3), which is characters 2 to 4. A range past the end of the
        ' sorted string makes Substring throw.
        kq1 = CType(找控件组(gb, "NumericUpDown")(0), NumericUpDown).Value
        kq2 = CType(找控件组(gb, "NumericUpDown")(1), NumericUpDown).Value
        qishu = CType(找控件组(gb, "NumericUpDown")(2), NumericUpDown).Value
        qishu2 = CType(找控件组(gb, "NumericUpDown")(3), NumericUpDown).Value

        Dim jishu3, jishu2 As Boolean
        ' jishu3 reaches the two-code routines negated, while jishu2 is handed to the sort
        ' routines.
        jishu3 = CType(找控件组(gb, "CheckBox")(0), CheckBox).Checked '相加几码直合
        jishu2 = CType(找控件组(gb, "CheckBox")(1), CheckBox).Checked
        '-----------组，-----------

        '-----------组-----------
        tab_内码 = 找控件组(tab, "TabControl")(0)
        gb = 找控件组(tab, "GroupBox")(1)


        ' An empty inner tab control stops here, before any grid is touched.
        If tab_内码.TabCount = 0 Then MsgBox("没有可统计的内迷结果.") : Exit Sub
        tab_内码.SelectedIndex = 0
        ' The grid must be the first control on every inner tab page, because each page is read
        ' through Controls(0).
        dgv1 = tab_内码.TabPages(0).Controls(0)

        ' Each row is handled on its own, and its results overwrite the 直选, 前3 and 后3 cells of
        ' that same row.
        For i = 0 To dgv1.RowCount - 1
            ls_所有原码列表结果.Clear()
            For j = i To i
                ' A cell holding Nothing makes ToString throw, and the handler has no Catch.
                r1112 = dgv1("前3后4", j).Value.ToString
                ls_所有原码列表结果.Add(r1112)
            Next

            ' The method name is the type text with "定位" and "两码差" removed and "返回" put in front.
            ' It is looked up for every row, even when the branch below does not use it. A name
            ' with no public method on 条件计算 leaves rl as Nothing, and the Invoke calls then throw.
            rl = GetType(条件计算).GetMethod("返回" & Replace(Replace(leixing, "定位", ""), "两码差", ""))

            Select Case leixing
                Case "两码合", "两码积"
                    '----------------
                    ls_所有结果.Clear()
                    For k As Integer = 0 To ls_所有原码列表结果.Count - 1
                        ' Splitting on a single space means two spaces in a row produce an empty
                        ' code that is still passed on for conversion.
                        z1112 = (ls_所有原码列表结果.Item(k)).Split(" "c)
                        For k2 As Integer = 0 To z1112.Length - 1
                            r1112 = z1112(k2)
                            ' These two types pass the code plus a flag, while the Case Else
                            ' call passes the code alone. The argument count must match the
                            ' looked-up method's signature, or Invoke throws.
                            r1112 = rl.Invoke(dd, New Object() {r1112, Not jishu3}).ToString
                            ls_所有结果.Add(r1112)
                        Next
                    Next
                    ' The converted codes replace the source list, so the sort below sees results
                    ' rather than the raw codes.
                    ls_所有原码列表结果 = New List(Of String)(ls_所有结果)

                Case "两码差"
                    ls_所有结果.Clear()
                    For k As Integer = 0 To ls_所有原码列表结果.Count - 1
                        z1112 = (ls_所有原码列表结果.Item(k)).Split(" "c)
                        For k2 As Integer = 0 To z1112.Length - 1
                            r1112 = z1112(k2)
                            ' The same routine serves 两码差 and 两码差0, and only the third
                            ' argument differs between them.
                            r1112 = 条件计算.返回两码差(r1112, Not jishu3, True).ToString
                            ls_所有结果.Add(r1112)
                        Next
                    Next
                    ls_所有原码列表结果 = New List(Of String)(ls_所有结果)

                Case "两码差0"
                    ls_所有结果.Clear()
                    For k As Integer = 0 To ls_所有原码列表结果.Count - 1
                        z1112 = (ls_所有原码列表结果.Item(k)).Split(" "c)
                        For k2 As Integer = 0 To z1112.Length - 1
                            r1112 = z1112(k2)
                            r1112 = 条件计算.返回两码差(r1112, Not jishu3, False).ToString
                            ls_所有结果.Add(r1112)
                        Next
                    Next
                    ls_所有原码列表结果 = New List(Of String)(ls_所有结果)

                Case Else
                    ls_所有结果.Clear()
                    For k As Integer = 0 To ls_所有原码列表结果.Count - 1
                        z1112 = (ls_所有原码列表结果.Item(k)).Split(" "c)
                        For k2 As Integer = 0 To z1112.Length - 1
                            r1112 = z1112(k2)
                            r1112 = rl.Invoke(dd, New Object() {r1112}).ToString
                            ls_所有结果.Add(r1112)
                        Next
                    Next
                    ls_所有原码列表结果 = New List(Of String)(ls_所有结果)
            End Select
            '----------------
            If leixing = "定位含和值" OrElse leixing = "定位含乘积" OrElse leixing = "定位含两码差" OrElse leixing = "定位012路" Then
                r1112 = 排序定位单码(ls_所有原码列表结果.ToArray, jishu2)
                z1112 = r1112.Split("-"c)
                ls_结果.Clear()
                For k2 As Integer = 0 To z1112.Length - 1
                    r1 = z1112(k2).Substring(kq1 - 1, kq2 - kq1 + 1)
                    ls_结果.Add(r1)
                Next
                r1 = Join(ls_结果.ToArray, " ")

                ls_结果.Clear()
                For k2 As Integer = 0 To z1112.Length - 1
                    r2 = z1112(k2).Substring(qishu - 1, qishu2 - qishu + 1)
                    ls_结果.Add(r2)
                Next
                r2 = Join(ls_结果.ToArray, " ")

                dgv1("直选", i).Value = r1112
                dgv1("前3", i).Value = r1
                dgv1("后3", i).Value = r2
            Else
                ' Every other type yields one string, which is sliced directly.
                r1112 = 排序单码(ls_所有原码列表结果.ToArray, jishu2)
                r1 = r1112.Substring(kq1 - 1, kq2 - kq1 + 1)
                r2 = r1112.Substring(qishu - 1, qishu2 - qishu + 1)

                dgv1("直选", i).Value = r1112
                dgv1("前3", i).Value = r1
                dgv1("后3", i).Value = r2
            End If

            '----------------
        Next

        ' Tab j is built from tab j-1, so the tabs must be rebuilt in ascending order, and each
        ' one works on its predecessor's freshly written rows.
        For j As Integer = 1 To tab_内码.TabCount - 1
            tab_内码.SelectedIndex = j
            dgv1 = tab_内码.TabPages(j - 1).Controls(0)
            dgv2 = tab_内码.TabPages(j).Controls(0)
            ' Clearing first means every click rebuilds these grids completely instead of
            ' appending to them.
            dgv2.Rows.Clear()
            ' Rows are taken zuhe at a time. The inner loop always reads zuhe rows, so only
            ' complete groups of the previous tab's rows are used.
            For i As Integer = 0 To dgv1.RowCount - zuhe Step zuhe
                ls_所有原码列表结果.Clear()
                For j2 As Integer = i To i + zuhe - 1
                    ' Later tabs read the "前3" slice rather than the original "前3后4" text, so
                    ' every level works on the range picked at the level before it.
                    r1112 = dgv1("前3", j2).Value.ToString
                    ls_所有原码列表结果.Add(r1112)
                Next

                If leixing = "定位含和值" OrElse leixing = "定位含乘积" OrElse leixing = "定位含两码差" OrElse leixing = "定位012路" Then
                    r1112 = 排序定位单码(ls_所有原码列表结果.ToArray, jishu2)
                    z1112 = r1112.Split("-"c)
                    ls_结果.Clear()
                    For k2 As Integer = 0 To z1112.Length - 1
                        r1 = z1112(k2).Substring(kq1 - 1, kq2 - kq1 + 1)
                        ls_结果.Add(r1)
                    Next
                    r1 = Join(ls_结果.ToArray, " ")

                    ls_结果.Clear()
                    For k2 As Integer = 0 To z1112.Length - 1
                        r2 = z1112(k2).Substring(qishu - 1, qishu2 - qishu + 1)
                        ls_结果.Add(r2)
                    Next
                    r2 = Join(ls_结果.ToArray, " ")

                    ' The values are a check value, a 1-based sequence number, the full sorted
                    ' string and the two slices. They must match the grid's column order.
                    dgv2.Rows.Add(True, dgv2.RowCount + 1, r1112, r1, r2)
                Else
                    r1112 = 排序单码(ls_所有原码列表结果.ToArray, jishu2)
                    r1 = r1112.Substring(kq1 - 1, kq2 - kq1 + 1)
                    r2 = r1112.Substring(qishu - 1, qishu2 - qishu + 1)

                    dgv2.Rows.Add(True, dgv2.RowCount + 1, r1112, r1, r2)
                End If


            Next
        Next
    End Sub

    Private Sub dgv过滤记录1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv过滤记录1.CellDoubleClick
        ' Clicks on the column header (RowIndex -1) and on rows whose first cell reads "起始号码" are
        ' ignored. Any other row carries in its Tag the index of the page to show.
        If e.RowIndex <= -1 OrElse dgv过滤记录1.Item(0, e.RowIndex).Value.ToString = "起始号码" Then Exit Sub
        TabControl1.SelectedIndex = CType(dgv过滤记录1.CurrentRow.Tag, Integer)
    End Sub

    Private Sub dgv过滤记录1_SelectionChanged(sender As Object, e As EventArgs) Handles dgv过滤记录1.SelectionChanged
        ' The selection is cleared on every change, so this grid never shows a highlighted row.
        ' The double-click handler relies on CurrentRow, not on the selection.
        dgv过滤记录1.ClearSelection()
    End Sub

    ''' <summary>
    ''' Reads the first inner tab of TabControl19, whatever page is currently selected.
    ''' </summary>
    Private Sub Button400_Click(sender As Object, e As EventArgs) Handles Button400.Click
        Try
            Dim dgv1, dgv2 As DataGridView
            Dim st1 As String
            Dim ls_所有原码列表结果 As New List(Of String)
            Dim jieguo() As Integer, jieguo2() As Object
            Dim ls_次数分类 As New List(Of List(Of String))
            Dim tab_内码 As TabControl = TabControl19
            dgv1 = tab_内码.TabPages(0).Controls(0)

            ls_所有原码列表结果.Clear()
            For i = 0 To dgv1.RowCount - 1
                st1 = dgv1("前3后4", i).Value.ToString
                ls_所有原码列表结果.Add(st1)
            Next

            ' Element 0 of the result is an Integer array of counts. Element 1 is a list of code
            ' groups, matched to those counts by index.
            jieguo2 = 大底按次数统计分类(ls_所有原码列表结果.ToArray)
            dgv2 = dgv次数分类
            dgv2.Rows.Clear()
            jieguo = CType(jieguo2(0), Integer())
            ls_次数分类 = CType(jieguo2(1), List(Of List(Of String)))

            For j As Integer = 0 To jieguo.Length - 1
                ' Each output row holds a sequence number, the count value, how many codes share
                ' it, and those codes joined by spaces. Having fewer groups than counts throws,
                ' and the Catch below reports it.
                dgv2.Rows.Add(dgv2.RowCount + 1, jieguo(j), ls_次数分类(j).Count, String.Join(" ", ls_次数分类(j).ToArray))
            Next
            dgv2 = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button398_Click(sender As Object, e As EventArgs) Handles Button398.Click
        Try
            Dim ls_所有原码列表结果 As New List(Of String)
            Dim dgv1 = dgv次数分类
            ' Cell 3 holds the space-joined codes written by Button400_Click.
            For i As Integer = 0 To dgv1.SelectedRows.Count - 1
                ls_所有原码列表结果.Add(dgv1.SelectedRows(i).Cells(3).Value.ToString)
            Next

            ' Clipboard.SetText throws on an empty string, so with no rows selected the empty
            ' Catch swallows the error and the clipboard is left unchanged.
            My.Computer.Clipboard.SetText(String.Join(" ", ls_所有原码列表结果.ToArray))
            dgv1 = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox53_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox53.SelectedIndexChanged
        ' CheckBox114 is enabled only for the four two-code types, which are the ones
        ' Button397_Click calls with an extra flag.
        Select Case ComboBox53.Text
            Case "两码合", "两码积", "两码差", "两码差0"
                CheckBox114.Enabled = True
            Case Else
                CheckBox114.Enabled = False
        End Select

        Select Case ComboBox53.Text
            ' ComboBox54 takes its items and current text from ComboBox41 for these types and from
            ' ComboBox42 for "两码差". Any other type leaves it unchanged.
            Case "两码合", "两码差0", "两码积", "定位含和值", "定位含乘积", "定位含两码差"
                ' The items are copied one at a time and replace whatever list ComboBox54 held
                ' before.
                ComboBox54.Items.Clear()
                For i As Integer = 0 To ComboBox41.Items.Count - 1
                    ComboBox54.Items.Add(ComboBox41.Items.Item(i))
                Next
                ComboBox54.Text = ComboBox41.Text

            Case "两码差"
                ComboBox54.Items.Clear()
                For i As Integer = 0 To ComboBox42.Items.Count - 1
                    ComboBox54.Items.Add(ComboBox42.Items.Item(i))
                Next
                ComboBox54.Text = ComboBox42.Text
            Case Else
        End Select
    End Sub

#End Region

End Class
