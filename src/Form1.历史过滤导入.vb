' Handles buttons that move number sets between Form1's grids. Pasted sets go into dgv交集工具,
' numbered by the shared counter 粘贴大底数. Each row of dgv分组容错 is checked against a chosen formula
' through Module2.公式检验, and misses are coloured red. Rows from dgv提取结果, lst每组交集 or the 历史 column
' of dgv交集工具 are copied into dgv历史过滤, with radio buttons picking the group box shown. lst每组交集 must
' already be filled elsewhere before Button573 is used.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '依次将要粘贴的大底粘贴到界面上，同时记录大底数
    Private Sub Button568_Click(sender As Object, e As EventArgs) Handles Button568.Click
        With dgv交集工具
            ' Clearing the rows and resetting the counter together makes labels restart at 大底1.
            If CheckBox225.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim str大底 As String = TextBox174.Text
            ' Takes the digit runs out of the pasted text with the pattern \d+.
            Dim arr底 As String() = 返回数字数组(True, str大底, "\d+")
            If 免费版 Then
                ' The row count is checked before adding, so a refused paste leaves the counter
                ' unchanged.
                If .RowCount >= 5 Then
                    MsgBox("免费版仅支持5行数据，购买正式版解开限制")
                    Exit Sub
                End If
            End If
            粘贴大底数 += 1
            ' The third value is RowCount+1, a 1-based row number: with three rows present, the
            ' new row gets 4. The checked branch also fills four counts from 统计0123D and the
            ' sorted single codes.
            If CheckBox226.Checked Then
                Dim c0123() As Integer = 统计0123D(arr底, TextBox41.Text)
                .Rows.Add("", "", .RowCount + 1, "大底" & 粘贴大底数, Join(arr底, " "), arr底.Length, c0123(0), c0123(1), c0123(2), c0123(3), 大底单码排序(arr底))
            Else
                .Rows.Add("", "", .RowCount + 1, "大底" & 粘贴大底数, Join(arr底, " "), arr底.Length)
            End If
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    '检验选中组过滤公式，显示到分组列表中
    Private Sub Button565_Click(sender As Object, e As EventArgs) Handles Button565.Click
        Dim SelectTz As String = TextBox173.Text

        Dim lst过滤过结果 As New List(Of String)
        Dim lst未过滤 As New List(Of String())

        Dim 容错 As Boolean = CheckBox190.Checked
        Dim 方案 As String
        Dim 公式 As String
        ' RadioButton153 picks which pair of combo boxes supplies the scheme and formula.
        If RadioButton153.Checked Then
            方案 = ComboBox76.Text
            公式 = ComboBox77.Text
        Else
            方案 = ComboBox79.Text
            公式 = ComboBox78.Text
        End If

        Dim 过滤数 As Integer
        Dim 未过滤数 As Integer
        Dim 连续未中 As Integer
        Dim 最大连续未中 As Integer

        ' Each row counts as a hit or a miss, and a hit resets the current miss streak. For hit,
        ' miss, miss, hit, miss the totals are 2 hits, 3 misses and a longest streak of 2.
        For ii = 0 To dgv分组容错.RowCount - 1
            Dim SelectH As String = dgv分组容错.Item(1, ii).Value.ToString
            If Module2.公式检验(方案, SelectTz, SelectH, 公式, False, 容错) Then
                过滤数 += 1
                连续未中 = 0
                ' Hits reset the colour so that red left over from an earlier formula goes away.
                dgv分组容错.Rows(ii).DefaultCellStyle.BackColor = Color.Empty
            Else
                未过滤数 += 1
                连续未中 += 1
                If 最大连续未中 < 连续未中 Then
                    最大连续未中 = 连续未中
                End If
                dgv分组容错.Rows(ii).DefaultCellStyle.BackColor = Color.Red
            End If
        Next
        Label653.Text = "过滤数：" & 过滤数 & ",未过滤：" & 未过滤数 & ",最大连续未中：" & 最大连续未中 & ""

    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons. RadioButton169 shows GroupBox160, and either of
    ''' the other two shows GroupBox161.
    ''' </summary>
    Private Sub RadioButton151_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton151.CheckedChanged, RadioButton160.CheckedChanged, RadioButton169.CheckedChanged
        If RadioButton169.Checked Then
            GroupBox161.Visible = False
            GroupBox160.Visible = True
        Else
            GroupBox161.Visible = True
            GroupBox160.Visible = False
        End If
    End Sub

    Private Sub Button567_Click(sender As Object, e As EventArgs) Handles Button567.Click
        Dim SelectStr As String = ComboBox74.Text
        With dgv历史过滤
            ' This option copies column 1 of dgv提取结果, selects RadioButton169, titles the box 历史结果
            ' and skips the rest.
            If SelectStr = "方案过滤到干扰上期" Then
                RadioButton169.Checked = True
                If CheckBox233.Checked Then .Rows.Clear()
                For k = 0 To dgv提取结果.RowCount - 1
                    .Rows.Add(.RowCount + 1, dgv提取结果.Rows(k).Cells(1).Value.ToString)
                Next
                ' The scroll is guarded because an empty grid has no last row.
                If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                GroupBox158.Text = "历史结果【" & .RowCount
                TabControl2.SelectedTab = TabPage38
                Exit Sub
            End If
            Dim SHOWXY As Integer
            ' SHOWXY becomes 1 only when the text has 层过滤出干扰 but not 层干扰集. A nonzero value counts
            ' as true in the If.
            If SelectStr.Contains("层过滤出干扰") AndAlso Not SelectStr.Contains("层干扰集") Then
                SHOWXY = 1
            End If
            If SHOWXY Then
                RadioButton160.Checked = True
            Else
                RadioButton151.Checked = True
            End If
            If CheckBox233.Checked Then .Rows.Clear()
            For k = 0 To dgv提取结果.RowCount - 1
                .Rows.Add(.RowCount + 1, dgv提取结果.Rows(k).Cells(1).Value.ToString)
            Next
            If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
            GroupBox158.Text = "干扰结果【" & .RowCount
            TabControl2.SelectedTab = TabPage38
        End With
    End Sub

    Private Sub Button573_Click(sender As Object, e As EventArgs) Handles Button573.Click
        With dgv历史过滤
            ' The list must have been filled by the intersection step beforehand, or nothing is
            ' copied.
            If lst每组交集.Count = 0 Then
                MsgBox("首先执行冷热排序，在详情中查看最冷的方案，得出结论后当前界面内部执行交集工具，得出最冷方案的交集结果后，进行过滤")
                Exit Sub
            End If
            If CheckBox234.Checked Then
                .Rows.Clear()
            End If
            For j = 0 To lst每组交集.Count - 1
                .Rows.Add(.RowCount + 1, Join(lst每组交集(j), " "))
            Next
            ' The list was checked non-empty, so at least one row exists when this scroll runs.
            .FirstDisplayedScrollingRowIndex = .RowCount - 1
            GroupBox158.Text = "干扰结果【" & .RowCount
            TabControl2.SelectedTab = TabPage38
        End With
    End Sub

    Private Sub Button574_Click(sender As Object, e As EventArgs) Handles Button574.Click
        With dgv历史过滤
            RadioButton169.Checked = True
            If CheckBox235.Checked Then
                .Rows.Clear()
            End If
            For j = 0 To dgv交集工具.RowCount - 1
                ' Copies the cell in the column named 历史 from each intersection row.
                .Rows.Add(.RowCount + 1, dgv交集工具.Rows(j).Cells("历史").Value.ToString)
            Next
            If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
            GroupBox158.Text = "历史结果【" & .RowCount
            TabControl2.SelectedTab = TabPage38
        End With
    End Sub

    Private Sub Button575_Click(sender As Object, e As EventArgs) Handles Button575.Click
        ' The ranking runs first, so the detail view reads the scheme from the refreshed grid's
        ' current row.
        Call 冷热排序()
        Call 查看冷热详情(CStr(dgv冷热排序.CurrentRow.Cells("方案").Value))
    End Sub
End Class
