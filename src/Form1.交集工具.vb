' Moves and combines number sets ("大底") for Form1. Sets can be pasted in from the ticked rows of
' the first grid in TabControl19 or from a text box, exported to text files, or intersected.
' Pasted rows in dgv交集工具 are labelled "粘贴N" from the shared 粘贴大底数 counter, which goes back to zero
' whenever a clear option empties that grid, and 免费版 caps that grid at five rows. The intersect
' buttons read dgv交集工具 rows whose first cell is non-empty and split column 4 on spaces. They put
' the result in TextBox29 and its length in TextBox123.
Imports System.Data.OleDb
Imports System.Text
Imports BRITEREL.Module1
Imports System.Management
Imports Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any failure, such as a missing "前3后4" column or a non-Boolean value in column 0, is caught
    ''' below and only beeps, so part of the paste may already be done. ComboBox102's text picks
    ''' where the ticked rows go; any other text just collects them and does nothing more.
    ''' </summary>
    Private Sub Button459_Click(sender As Object, e As EventArgs) Handles Button459.Click
        '功能:选择组合至（大底走势图）
        Dim dgv As DataGridView
        Dim 选择 As New List(Of String)
        With TabControl19
            Try
                ' Shows the first tab so that its first control is the grid that holds the tick
                ' boxes.
                .SelectedIndex = 0
                dgv = .SelectedTab.Controls(0)
                For i As Integer = 0 To dgv.Rows.Count - 1
                    If dgv.Item(0, i).Value Then
                        选择.Add(dgv.Item("前3后4", i).Value.ToString)
                    End If
                Next
                Dim 大底号 As String = TabControl1.SelectedTab.Text
                If ComboBox102.Text = "粘贴到大底过滤" Then
                    With dgv交集工具
                        If CheckBox224.Checked Then
                            dgv交集工具.Rows.Clear()
                            粘贴大底数 = 0
                        End If
                        For i As Integer = 0 To 选择.Count - 1
                            ' Split with no arguments breaks on whitespace, so "01 02 03" gives
                            ' three codes and the length column shows 3.
                            Dim 大底() As String = 选择(i).Split
                            If 免费版 Then
                                ' The cap is checked before each row is added. With 3 rows present
                                ' and 4 ticked, two are added and then the message ends the loop.
                                If .RowCount >= 5 Then
                                    MsgBox("免费版每页最多过滤5个大底！")
                                    Exit Sub
                                End If
                            End If
                            粘贴大底数 += 1
                            If CheckBox226.Checked Then
                                Dim new小底() As Integer
                                ' Only the first four values returned are shown. The sorted-code
                                ' column is also only filled in this branch.
                                new小底 = 统计0123D(大底, TextBox41.Text)
                                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底), 大底.Length, new小底(0), new小底(1), new小底(2), new小底(3), 大底单码排序(大底))
                            Else
                                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底), 大底.Length)
                            End If
                        Next
                        TabControl2.SelectedTab = TabPage3
                    End With
                ElseIf ComboBox102.Text = "粘贴到历史过滤" Then
                    With dgv历史过滤
                        RadioButton169.Checked = True
                        If CheckBox224.Checked Then
                            .Rows.Clear()
                        End If
                        For i As Integer = 0 To 选择.Count - 1
                            .Rows.Add(.RowCount + 1, 选择(i))
                        Next
                        ' With no rows there is no row to scroll to, and the count is still shown.
                        If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                        GroupBox158.Text = "历史过滤    数量 [" & .RowCount
                    End With
                    TabControl2.SelectedTab = TabPage38
                ElseIf ComboBox102.Text = "粘贴到大底走势" Then
                    ' The cap is checked once, against the rows already in the grid, before any of
                    ' this paste is added.
                    If 免费版 Then
                        If dgv大底走势导入.RowCount >= 5 Then
                            MsgBox("免费版每页最多过滤5个大底！")
                            Exit Sub
                        End If
                    End If
                    With dgv大底走势导入
                        If CheckBox224.Checked Then
                            .Rows.Clear()
                        End If
                        For i As Integer = 0 To 选择.Count - 1
                            粘贴大底数1 += 1
                            Dim arr() As String = 选择(i).Split
                            .Rows.Add(.RowCount + 1, "粘贴" & 粘贴大底数1, 选择(i), arr.Length)
                        Next
                    End With
                    TabControl2.SelectedTab = TabPage40
                End If
            Catch ex As Exception
                Beep()
            End Try
        End With
    End Sub
    Private Sub Button460_Click(sender As Object, e As EventArgs) Handles Button460.Click
        '功能:选择导出文件
        Dim dgv As DataGridView
        Dim 选择 As New List(Of String)
        With TabControl19
            Try
                Dim 大底号 As String = TabControl1.SelectedTab.Text
                .SelectedIndex = 0
                dgv = .SelectedTab.Controls(0)
                For i As Integer = 0 To dgv.Rows.Count - 1
                    If dgv.Item(0, i).Value Then
                        选择.Add(dgv.Item("前3后4", i).Value.ToString)
                    End If
                Next
                Dim fbd As New FolderBrowserDialog
                ' Only Cancel stops here; any other result writes to the chosen path.
                If fbd.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                Else
                    For i As Integer = 0 To 选择.Count - 1
                        Dim 号码 As String = 选择(i)
                        Dim a() As String = 返回数字数组(True, 号码)
                        ' One file per ticked entry, named by the page and the entry's place in 选择.
                        My.Computer.FileSystem.WriteAllText(fbd.SelectedPath & "\" & 大底号 & (i + 1) & ".txt", Join(a), False, Encoding.Default)
                    Next
                End If
            Catch
                Beep()
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Adds the single set typed in TextBox50 as one row. CheckBox172 decides whether the grid and
    ''' counter are reset first.
    ''' </summary>
    Private Sub Button461_Click(sender As Object, e As EventArgs) Handles Button461.Click
        '功能:复制到过滤
        Dim 小底() As Integer
        With dgv交集工具
            If CheckBox172.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim 大底 As String = TextBox50.Text
            Dim 大底数组() As String = 返回数字数组(True, 大底)
            If 免费版 Then
                If .RowCount >= 5 Then
                    MsgBox("免费版每页最多过滤5个大底！")
                    Exit Sub
                End If
            End If
            粘贴大底数 += 1
            If CheckBox226.Checked Then
                小底 = 统计0123D(大底数组, TextBox41.Text)

                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底数组), 大底数组.Length, 小底(0), 小底(1), 小底(2), 小底(3), 大底单码排序(大底数组))
            Else

                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底数组), 大底数组.Length)
            End If
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    ''' <summary>
    ''' Works like Button461_Click, but reads TextBox51 and is cleared by CheckBox187. The
    ''' free-version cap, counter and extra columns are handled the same way.
    ''' </summary>
    Private Sub Button462_Click(sender As Object, e As EventArgs) Handles Button462.Click
        '功能:复制到过滤
        Dim 小底() As Integer
        With dgv交集工具
            If CheckBox187.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim 大底 As String = TextBox51.Text
            Dim 大底数组() As String = 返回数字数组(True, 大底)
            If 免费版 Then
                If .RowCount >= 5 Then
                    MsgBox("免费版每页最多过滤5个大底！")
                    Exit Sub
                End If
            End If
            粘贴大底数 += 1
            If CheckBox226.Checked Then
                小底 = 统计0123D(大底数组, TextBox41.Text)
                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底数组), 大底数组.Length, 小底(0), 小底(1), 小底(2), 小底(3), 大底单码排序(大底数组))
            Else

                .Rows.Add("", "", .RowCount + 1, "粘贴" & 粘贴大底数, Join(大底数组), 大底数组.Length)
            End If
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub
    ''' <summary>
    ''' Both radio buttons raise this handler, so Button155 always follows RadioButton147's state
    ''' whichever one changed.
    ''' </summary>
    Private Sub RadioButton147_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton148.CheckedChanged, RadioButton147.CheckedChanged
        If RadioButton147.Checked Then
            Button155.Enabled = True
        Else
            Button155.Enabled = False
        End If
    End Sub

    Private Sub Button463_Click(sender As Object, e As EventArgs) Handles Button463.Click
        '功能:交集求交集
        Dim ls大底 As New List(Of String())
        Dim arr待交集 As New List(Of String())
        Dim arr() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                ' Rows with an empty column 0 are skipped. Among the rest, a non-empty column 1
                ' decides whether the row joins the sets passed to 求交集.
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    If CStr(.Rows(i).Cells(1).Value) <> "" Then
                        ls大底.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                    Else
                        arr待交集.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                    End If
                End If
            Next
            ' Passes 0 and the last index of ls大底 as the two bounds.
            arr = 求交集(ls大底, 0, ls大底.Count - 1)
            TextBox29.Text = Join(arr)
            TextBox123.Text = arr.Length.ToString
        End With
    End Sub

    Private Sub Button464_Click(sender As Object, e As EventArgs) Handles Button464.Click
        '功能:提取条件号码
        Dim ls条件号码 As New Dictionary(Of String, Integer)
        Dim ls待复制 As New List(Of String)
        Dim 号码 As String
        With dgv提取结果
            For i As Integer = 0 To .RowCount - 1
                号码 = .Rows(i).Cells(1).Value.ToString
                If Not ls条件号码.ContainsKey(号码) Then
                    ls条件号码.Add(号码, 0)
                End If
            Next
        End With
        ' Every dgv条件提取 number missing from that set is queued, each on its own line. A number
        ' repeated in this grid is queued each time, because the set is never added to here.
        With dgv条件提取
            For i As Integer = 0 To .RowCount - 1
                号码 = .Rows(i).Cells(1).Value.ToString
                If Not ls条件号码.ContainsKey(号码) Then
                    ls待复制.Add(号码)
                End If
            Next
        End With
        ' Clipboard.SetText rejects an empty string, so with no new number nothing is copied.
        If ls待复制.Count > 0 Then My.Computer.Clipboard.SetText(Join(ls待复制.ToArray, vbCrLf))
    End Sub

    '分组========================================================
    Private Sub TextBox135_TextChanged(sender As Object, e As EventArgs) Handles TextBox135.TextChanged

    End Sub
    Private Sub TextBox94_TextChanged(sender As Object, e As EventArgs) Handles TextBox94.TextChanged
        Dim i As String = TextBox94.Text
        ' Only a three-character numeric text, such as "123", triggers Button58. Texts like "12"
        ' or "1a3" return quietly.
        If Not i.Length = 3 Or Not IsNumeric(i) Then Return
        Button58.PerformClick()
    End Sub

    ''' <summary>
    ''' Cuts the list into consecutive groups of 每N个分一组 sets. Each group is intersected with the
    ''' per-group bounds, and those results are intersected again with the overall bounds. With 7
    ''' sets and N = 3, the groups are sets 1–3 and 4–6, and set 7 takes no part. If N is 0 no group
    ''' forms, because the count is at least 1 once a set is added.
    ''' </summary>
    Private Function 分组交集(lst大底 As List(Of String()), 每N个分一组 As Integer, 每组下限 As Integer, 每组上限 As Integer, 总下限 As Integer, 总上限 As Integer) As String()
        Dim 分组() As String
        Dim lst待分组 As New List(Of String())
        Dim lst各组交集 As New List(Of String())
        Dim lst组合体 As New List(Of List(Of String()))
        For i As Integer = 0 To lst大底.Count - 1
            lst待分组.Add(lst大底(i))
            If lst待分组.Count = 每N个分一组 Then
                ' A copy is stored because lst待分组 is cleared and reused for the next group.
                lst组合体.Add(New List(Of String())(lst待分组))
                lst待分组.Clear()
            End If
        Next
        For i As Integer = 0 To lst组合体.Count - 1
            lst待分组 = lst组合体(i)
            分组 = 求交集(lst待分组, 每组下限, 每组上限)
            lst各组交集.Add(CType(分组.Clone, String()))
        Next
        ' Keeps a copy of every group's result in the shared lst每组交集 before the final pass.
        lst每组交集 = New List(Of String())(lst各组交集)
        分组 = 求交集(lst各组交集, 总下限, 总上限)
        Return 分组
    End Function

    Private Sub Button465_Click(sender As Object, e As EventArgs) Handles Button465.Click
        ' The NumericUpDown values are Decimal and are converted to Integer on assignment. The
        ' overall lower bound comes from NumericUpDown309 and the upper from NumericUpDown308.
        Dim 每N个分一组, 每组下限, 每组上限, 总下限, 总上限 As Integer
        每N个分一组 = NumericUpDown305.Value
        每组下限 = NumericUpDown306.Value
        每组上限 = NumericUpDown307.Value
        总下限 = NumericUpDown309.Value
        总上限 = NumericUpDown308.Value
        Dim lst大底 As New List(Of String())
        Dim lst组合体 As New List(Of List(Of String()))
        Dim 分组() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    lst大底.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                End If
            Next
        End With
        分组 = 分组交集(lst大底, 每N个分一组, 每组下限, 每组上限, 总下限, 总上限)
        TextBox29.Text = Join(分组)
        TextBox123.Text = 分组.Length.ToString
    End Sub
    ''' <summary>
    ''' Collects the same rows as Button465_Click. It hands them to 求连续错误交集 with the two settings
    ''' from NumericUpDown310 and NumericUpDown311, and shows the result the same way.
    ''' </summary>
    Private Sub Button466_Click(sender As Object, e As EventArgs) Handles Button466.Click
        Dim 允许的相邻组最大差距, 连续尽量选择组内连续的最佳组数 As Integer
        允许的相邻组最大差距 = NumericUpDown310.Value
        连续尽量选择组内连续的最佳组数 = NumericUpDown311.Value
        Dim lst大底 As New List(Of String())
        Dim lst组合体 As New List(Of List(Of String()))
        Dim 分组() As String
        With dgv交集工具
            For i As Integer = 0 To .RowCount - 1
                If CStr(.Rows(i).Cells(0).Value) <> "" Then
                    lst大底.Add(.Rows(i).Cells(4).Value.ToString.Split(" "c))
                End If
            Next
            分组 = 求连续错误交集(lst大底, 允许的相邻组最大差距, 连续尽量选择组内连续的最佳组数)
            TextBox29.Text = Join(分组)
            TextBox123.Text = 分组.Length.ToString
        End With
    End Sub
    '-----------------------------------------------------
    Private Sub ComboBox76_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox76.SelectedIndexChanged
        ' The listed modes switch ComboBox77 off; any other text, including an empty one, switches
        ' it back on.
        Select Case ComboBox76.Text
            Case "相同涨幅", "相同降幅", "涨不相同", "降不相同", "相同和值", "相同跨度", "不相同跨度", "添加上期条件"
                ComboBox77.Enabled = False
            Case Else
                ComboBox77.Enabled = True
        End Select
    End Sub

End Class
