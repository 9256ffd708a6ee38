' Stand-in for the vendor's registration and agent rules dialog (代理规则): a plain dialog
' that opens and closes.
Public Class 代理规则
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "注册须知"
        Dim 关闭 As New System.Windows.Forms.Button With {.Text = "关闭", .DialogResult = System.Windows.Forms.DialogResult.OK}
        Me.Controls.Add(关闭)
        Me.AcceptButton = 关闭
    End Sub
End Class
