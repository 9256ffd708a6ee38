Partial Public Class Form1
    ' Placeholder until issue 4 (the full filter) writes it.
    Friend Sub 过滤(lst As List(Of String), 兑奖 As Boolean)
        Throw New NotImplementedException()
    End Sub
End Class
