' Rule pages (TabControl1 on TabPage1) and the draw history, driven through Form1's handlers.
Public Class RulePageTests
    Inherits Form1Test

    Private Shared Sub 显示规则页(f As Form1)
        f.Show()
        f.TabControl2.SelectedTab = f.TabPage1
        f.TabControl1.SelectedTab = f.TabPage19
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Applying_a_rule_leaves_only_the_numbers_that_pass_with_their_count()
        Using f As New Form1
            显示规则页(f)
            f.DataGridView1.Rows.Add(1, "123 456 789", False)
            f.NumericUpDown250.Value = 0
            f.NumericUpDown249.Value = 0
            f.Button271.PerformClick()
            Assert.Equal("123" & vbCrLf & "456" & vbCrLf & "789", f.TextBox132.Text)
            Assert.Equal("方案数：3", f.GroupBox113.Text)
        End Using
    End Sub

    <Fact>
    Public Sub A_flagged_rule_only_counts_failures_within_the_tolerance_range()
        Using f As New Form1
            显示规则页(f)
            f.DataGridView1.Rows.Add(1, "123 456", False)
            f.DataGridView1.Rows.Add(2, "123", True)
            f.NumericUpDown250.Value = 1
            f.NumericUpDown249.Value = 1
            f.Button271.PerformClick()
            Assert.Equal("456", f.TextBox132.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Dropping_a_draw_file_fills_the_draw_history_which_then_loses_its_last_row_and_clears()
        Dim 目录 As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(目录)
        Dim 文件 As String = Path.Combine(目录, "draws.txt")
        File.WriteAllText(文件, "2024001,123" & vbCrLf & "2024002,456" & vbCrLf & "2024003,789" & vbCrLf)
        Try
            Using f As New Form1
                f.Show()
                Dim 数据 As New DataObject(DataFormats.FileDrop, New String() {文件})
                Dim 参数 As New DragEventArgs(数据, 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
                GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TextBox175, New Object() {参数})
                Dim 截止 As Date = Now.AddSeconds(5)
                Do While f.dgv奖号.RowCount < 3 AndAlso Now < 截止
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                Loop
                Assert.Equal(3, f.dgv奖号.RowCount)
                Assert.Equal("2024003", f.dgv奖号(0, 2).Value)
                Assert.Equal("789", f.dgv奖号(1, 2).Value)
                Assert.False(f.Timer1.Enabled)
                f.TabControl2.SelectedTab = f.TabPage1
                f.TabControl1.SelectedTab = f.TabPage30
                f.Button202.PerformClick()
                Assert.Equal("2024002", f.dgv奖号(0, f.dgv奖号.RowCount - 1).Value)
                f.Button584.PerformClick()
                Assert.Equal(0, f.dgv奖号.RowCount)
            End Using
        Finally
            Directory.Delete(目录, True)
        End Try
    End Sub
    ' Shows 公式历史 through Button403 and returns the picks of its first formula, one per draw.
    Private Shared Function 公式历史选号(f As Form1) As List(Of String)
        Dim 选号 As New List(Of String)
        Using 等对话框(Of 公式历史)(Sub(d)
                                    For r As Integer = 0 To d.dgv1.RowCount - 2
                                        选号.Add(d.dgv1(2, r).Value.ToString)
                                    Next
                                    d.Close()
                                End Sub)
            f.Button403.PerformClick()
        End Using
        Return 选号
    End Function

    <Fact>
    Public Sub Back_test_gives_the_hit_rate_checked_against_the_picks_in_the_formula_history()
        Using f As New Form1
            f.免费版 = False
            显示规则页(f)
            For i As Integer = 1 To 3
                f.dgv奖号.Rows.Add("202400" & i, "000")
            Next
            f.NumericUpDown125.Value = 3
            f.NumericUpDown122.Value = 0
            f.NumericUpDown93.Value = 100
            f.NumericUpDown92.Value = 1
            f.NumericUpDown91.Value = 1
            f.NumericUpDown90.Value = 3
            f.Button203.PerformClick()
            ' A formula's picks depend only on its seed: drawing exactly its picks makes it hit 3 of 3.
            Dim 选号 As List(Of String) = 公式历史选号(f)
            Assert.Equal(3, 选号.Count)
            For i As Integer = 0 To 2
                f.dgv奖号(1, i).Value = 选号(i)
            Next
            f.Button203.PerformClick()
            Dim 公式 As DataGridView = f.TabControl3.TabPages(0).Controls(0)
            Assert.Equal("1.0000000000", 公式("命中率", 0).Value)

            f.TabControl1.SelectedTab = f.TabPage30
            f.Button442.PerformClick()
            f.Button209.PerformClick()
            Dim 回测 As DataGridView = f.TabControl4.TabPages(0).Controls(0)
            Assert.Equal(f.TabPage19.Text, f.TabControl4.TabPages(0).Text)
            Assert.Equal(100.0, 回测(2, 0).Value)
            Assert.Equal(公式("总数", 0).Value, 回测(3, 0).Value)
        End Using
    End Sub
    <Fact>
    Public Sub Checked_formulas_go_to_the_rule_grid_and_its_rows_can_be_deleted_or_cleared()
        Using f As New Form1
            f.免费版 = False
            显示规则页(f)
            For i As Integer = 1 To 3
                f.dgv奖号.Rows.Add("202400" & i, "123")
            Next
            f.NumericUpDown125.Value = 3
            f.NumericUpDown122.Value = 0
            f.NumericUpDown92.Value = 3
            f.NumericUpDown90.Value = 3
            f.Button203.PerformClick()
            f.TabControl3.SelectedIndex = 0
            Dim 公式 As DataGridView = f.TabControl3.TabPages(0).Controls(0)
            Assert.Equal(3, 公式.RowCount)
            f.Button274.PerformClick()
            Assert.False(CBool(公式(0, 0).Value))
            f.Button276.PerformClick()
            公式(0, 1).Value = False
            f.Button278.PerformClick()
            Assert.Equal(2, f.DataGridView1.RowCount)
            Assert.Equal(公式("总数", 2).Value, f.DataGridView1(1, 1).Value)
            f.DataGridView1.ClearSelection()
            f.DataGridView1.Rows(0).Selected = True
            f.Button346.PerformClick()
            Assert.Equal(1, f.DataGridView1.RowCount)
            Assert.Equal(1, f.DataGridView1(0, 0).Value)
            f.Button347.PerformClick()
            Assert.Equal(0, f.DataGridView1.RowCount)
        End Using
    End Sub
    <Fact>
    Public Sub Random_pool_search_lists_the_seeds_whose_pools_hit_within_the_bounds()
        Using f As New Form1
            f.免费版 = False
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage1
            f.TabControl1.SelectedTab = f.TabPage14
            Application.DoEvents()
            For i As Integer = 1 To 3
                f.dgv奖号.Rows.Add("202400" & i, "123")
            Next
            f.NumericUpDown243.Value = 3
            f.NumericUpDown244.Value = 0
            f.NumericUpDown245.Value = 100
            f.NumericUpDown246.Value = 2
            f.NumericUpDown277.Value = 1
            f.NumericUpDown278.Value = 500
            f.Button270.PerformClick()
            Dim 秘笈 As TabPage = f.TabControl19.TabPages(0)
            Dim 结果 As DataGridView = 秘笈.Controls(0)
            Assert.Equal("秘笈", 秘笈.Text)
            Assert.Equal(2, 结果.RowCount)
            Assert.Equal(1, 结果(2, 0).Value)
            Assert.Equal(500, 结果(4, 0).Value.ToString.Split(" "c).Length)
            Assert.Equal("2024001", f.TabControl19.Tag)
        End Using
    End Sub
End Class
