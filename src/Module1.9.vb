Partial Module Module1
    ' Placeholders until issue 3 (helpers) writes these members.
    Friend Const 我没有钱 As String = " "
    Friend Const 我身上有些钱 As String = ""
    Friend Const 我身上有些零钱 As String = ""
    Friend Const 我偏说还有 As String = ","
    Friend Const 分隔符4 As String = ";"
    Friend Const 分隔符5 As String = "|"
    Friend Const 分隔符6 As String = "/"
    Friend Const 行数 As String = "行数："
    Friend Const 行数0 As String = "行数：0"
    Friend Const 这人身上兵比我多 As String = "交集时使用"
    Friend Const free As String = ""
    Friend Const free_2 As String = ""
    Friend Const 去交集1 As String = "去交集1"
    Friend Const 去交集2 As String = "去交集2"
    Friend Const 去交集3 As String = "去交集3"
    Friend Const 取交集1 As String = "取交集1"
    Friend Const 取交集2 As String = "取交集2"
    Friend Function 去重(s As String) As String
        Throw New NotImplementedException()
    End Function
    Friend Function 返回有重复(s As String) As Boolean
        Throw New NotImplementedException()
    End Function
    Friend Function 返回所有两码() As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 统计0123D(大底() As String, 号码 As String) As Integer()
        Throw New NotImplementedException()
    End Function
    Friend Function 转组(s() As String) As List(Of String)
        Throw New NotImplementedException()
    End Function
    Friend Function 求直选补集(s() As String) As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 求组选补集(s() As String) As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 求交集(组 As List(Of String()), 下限 As Integer, 上限 As Integer) As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 求连续错误交集(组 As List(Of String()), a As Integer, b As Integer) As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 返回中胆个数(号码 As String, 胆码 As String) As Integer
        Throw New NotImplementedException()
    End Function
    Friend Function 排序单码(s() As String, b As Boolean) As String
        Throw New NotImplementedException()
    End Function
    Friend Function 排序定位单码(s() As String, b As Boolean) As String
        Throw New NotImplementedException()
    End Function
    Friend Function 排序定位单码带次数(s() As String, b As Boolean) As Object()
        Throw New NotImplementedException()
    End Function
    Friend Function 返回数字数组不排序(去掉重复 As Boolean, s As String, 类型 As String) As String()
        Throw New NotImplementedException()
    End Function
    Friend Function 排序大底(大底 As String, 小数在前 As Boolean, 条件名 As String, b As Boolean) As Object()
        Throw New NotImplementedException()
    End Function
End Module
