' The pages 分组容错 (TabPage34), 历史过滤 (TabPage38), 冷热转换 (TabPage39) and 冷热夹心 (TabPage40),
' driven through Form1's handlers on a short draw history typed into dgv奖号.
<Collection("Form1")>
Public Class HistoryPageTests
    Implements IDisposable

    ' A second Form1 in one process runs the import radio's handler during its layout, since
    ' 启动标识 stays True from the first; each test starts and ends with it False.
    Public Sub New()
        启动标识 = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        启动标识 = False
    End Sub

    ' Buttons click only when the form is shown and their page is selected.
    Private Shared Function 开页(页 As Func(Of Form1, TabPage)) As Form1
        Dim f As New Form1
        f.Show()
        f.TabControl2.SelectedTab = 页(f)
        Return f
    End Function

    Private Shared Sub 填奖号(f As Form1, ParamArray 奖号() As String)
        With f.dgv奖号
            .AllowUserToAddRows = False
            If .ColumnCount = 0 Then .Columns.Add("期号", "期号") : .Columns.Add("奖号", "奖号")
            .Rows.Clear()
            For i = 0 To 奖号.Length - 1
                .Rows.Add((2024001 + i).ToString, 奖号(i))
            Next
        End With
    End Sub

    <Fact>
    Public Sub 分组容错_result_sent_to_交集工具_splits_back_into_its_numbers()
        Using f = 开页(Function(x) x.TabPage34)
            f.TextBox142.Text = "123 456"
            f.Button469.PerformClick()
            Assert.Equal({"123", "456"}, f.dgv交集工具.Rows(0).Cells(4).Value.ToString.Split(" "c))
        End Using
    End Sub

    <Fact>
    Public Sub 冷热夹心_trend_counts_hits_of_two_imported_sets()
        Using f = 开页(Function(x) x.TabPage40)
            填奖号(f, "123", "555", "145", "123", "777", "888", "145", "145", "000", "123")
            f.dgv大底走势导入.Rows.Add(1, "A", "123 145", 2)
            f.dgv大底走势导入.Rows.Add(2, "B", "999", 1)
            f.Button582.PerformClick()
            With f.dgv大底走势导入
                Assert.Equal("A", .Rows(0).Cells("大底").Value)
                Assert.Equal(60.0, .Rows(0).Cells("已中次数").Value)
                Assert.Equal(2, .Rows(0).Cells("最长连中").Value)
                Assert.Equal(10, .Rows(1).Cells("连不中").Value)
            End With
            ' Trend column of A: hit runs counted, misses shown as X.
            Assert.Equal(2, f.dgv大底走势.Rows(3).Cells("A").Value)
            Assert.Equal("X", f.dgv大底走势.Rows(4).Cells("A").Value)
        End Using
    End Sub
End Class
