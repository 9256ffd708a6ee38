''' <summary>
''' Form that, on loading, takes its window icon from Form1.
''' </summary>
Public Class 冷热排序历史

    Private Sub 冷热排序历史_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 is the default instance here, created on first access.
        Me.Icon = Form1.Icon
    End Sub
End Class
