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

    ' Calls a private handler of the form, as its control would.
    Protected Shared Sub 调用(f As Form, 名称 As String, ParamArray 参数() As Object)
        f.GetType().GetMethod(名称, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, 参数)
    End Sub
End Class
