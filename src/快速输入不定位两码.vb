''' <summary>
''' 快速输入定位两码 for unordered pairs: one box per pair 00 to 99, the smaller digit first. A pair
''' typed either way round in tb, e.g. "21", ticks the box "12".
''' </summary>
Public Class 快速输入不定位两码
    Inherits 快速输入定位两码

    Public Sub New()
        Name = "快速输入不定位两码"
        Text = "快速输入不定位两码"
    End Sub
    Protected Overrides Function 两码表() As String()
        Return 返回所有两码()
    End Function
    Protected Overrides Function 规范(ByVal 码 As String) As String
        Dim cs() As Char = 码.ToCharArray : Array.Sort(cs) : Return New String(cs)
    End Function
End Class
