' Stand-in for the vendor's sign-in, account and payment service client (用户登录). There is
' no signed-in account here, so every account menu answers "尚未登录或绑定", and it never
' makes the program paid.
Public Class 用户登录
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As New System.Windows.Forms.TabControl
    Public tps As System.Windows.Forms.TabPage() = {}
    Public 成功用户名 As String = ""
    Public 成功密码 As String = ""
    Public 成功邀请码 As String = ""
    Public 公告 As String = ""

    Public Sub New()
        Me.Controls.Add(TabControl1)
    End Sub

    ' No account service here: no account is ever found.
    Public Function 获取用户信息(ByVal 用户名 As String, ByVal 密码 As String, ByVal 显示 As Boolean) As Boolean
        Return False
    End Function

    Public Sub 充值()
    End Sub

    Public Sub 查看收支记录()
    End Sub

    Public Sub 获取公告()
    End Sub
End Class
