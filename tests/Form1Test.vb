' Base of the test classes that build Form1. Form1.New sets the module flag 启动标识 once per
' program run, and a second Form1 in one process would run the start-guarded handlers while it
' is still being laid out; so each test starts and ends with the flag cleared, as a fresh start.
<Collection("Form1")>
Public MustInherit Class Form1Test
    Implements IDisposable

    Protected Sub New()
        启动标识 = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        启动标识 = False
    End Sub

    ' Appends the draws to dgv奖号 as period / numbers rows (the history grid has these two columns).
    Protected Shared Sub 填奖号(f As Form1, ParamArray 奖号 As String())
        With f.dgv奖号
            .AllowUserToAddRows = False
            If .ColumnCount = 0 Then .Columns.Add("期号", "期号") : .Columns.Add("奖号", "奖号")
            For Each s In 奖号
                .Rows.Add((2026001 + .RowCount).ToString, s)
            Next
        End With
    End Sub

    ' Runs 动作 on the first open form of type T once it shows; 动作 must close it.
    Protected Shared Function 等对话框(Of T As Form)(动作 As Action(Of T)) As Timer
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim dlg = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                If dlg IsNot Nothing AndAlso dlg.Visible Then tm.Stop() : 动作(dlg)
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' Calls a private handler of the form, as its control would.
    Protected Shared Sub 调用(f As Form, 名称 As String, ParamArray 参数() As Object)
        f.GetType().GetMethod(名称, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, 参数)
    End Sub
End Class
