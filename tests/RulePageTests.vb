Imports System.IO
Imports System.Reflection

' Rule pages (TabControl1 on TabPage1) and the draw history, driven through Form1's handlers.
<Collection("Form1")>
Public Class RulePageTests
    Implements IDisposable

    ' Form1.New sets the module flag 启动标识 once per program run; each test starts as the
    ' program does, with the flag cleared.
    Public Sub New()
        启动标识 = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        启动标识 = False
    End Sub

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
    Public Sub Dropping_a_draw_file_on_TextBox175_fills_the_draw_history()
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
            End Using
        Finally
            Directory.Delete(目录, True)
        End Try
    End Sub
End Class
