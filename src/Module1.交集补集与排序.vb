Partial Module Module1
    '两组号码工具(Form1.两表运算)用的常量
    Friend Const 我没有钱 As String = " " '号码之间、同行各注之间的分隔符
    Friend Const 我身上有些钱 As String = "直选" '返回数字数组的类型：每个号码按原样保留
    Friend Const 我身上有些零钱 As String = "直选单式" '转直前取号，同样按原样保留
    Friend Const 我偏说还有 As String = ","
    Friend Const 分隔符4 As String = ";"
    Friend Const 分隔符5 As String = "|"
    Friend Const 分隔符6 As String = "/"
    Friend Const 行数 As String = "注数："
    Friend Const 行数0 As String = 行数 & "0"
    Friend Const 这人身上兵比我多 As String = "交集时使用" '交集工具第0、1列的标记，大底参数统计只读这样标记的行
    Friend Const free As String = "免费版每组最多录入两注"
    Friend Const free_2 As String = "免费版每组最多录入五注"
    Friend Const 去交集1 As String = "两组共有(交集)"
    Friend Const 去交集2 As String = "两组合并(并集)"
    Friend Const 去交集3 As String = "去掉共有(只在一组)"
    Friend Const 取交集1 As String = "组1去掉组2"
    Friend Const 取交集2 As String = "组2去掉组1"

    ''' <summary>
    ''' 去掉重复字符并从小到大排列，如04151变成0145
    ''' </summary>
    Friend Function 去重(ByVal s As String) As String
        Return 返回数字排序(去重不排序(s))
    End Function
    Friend Function 返回有重复(ByVal s As String) As Boolean
        Return 去重不排序(s).Length < s.Length
    End Function
    ''' <summary>
    ''' 00到99中前位不大于后位的55个两码：00,01,…,09,11,…,99
    ''' </summary>
    Friend Function 返回所有两码() As String()
        Dim lst As New List(Of String)
        For i As Integer = 0 To 9
            For j As Integer = i To 9
                lst.Add(i & j)
            Next
        Next
        Return lst.ToArray
    End Function
    ''' <summary>
    ''' 第k个数 = 大底中与号码恰好有k个位置相同的注数(k = 0..3)，000-999对"123"为{729,243,27,1}
    ''' </summary>
    Friend Function 统计0123D(ByVal 大底() As String, ByVal 号码 As String) As Integer()
        Dim 计数(3) As Integer, n As Integer
        For Each s As String In 大底
            n = 0
            For i As Integer = 0 To Math.Min(s.Length, 号码.Length) - 1
                If s(i) = 号码(i) Then n += 1
            Next
            If n <= 3 Then 计数(n) += 1
        Next
        Return 计数
    End Function
    ''' <summary>
    ''' 转直的对应：每个号码组选化，去重后排序
    ''' </summary>
    Friend Function 转组(ByVal ss As String()) As List(Of String)
        Dim 组码 As List(Of String) = ss.Select(Function(s) 组选化(s)).Distinct.ToList
        组码.Sort()
        Return 组码
    End Function
    Friend Function 求直选补集(ByVal ss As String()) As String()
        Return 直选全集.Except(ss).ToArray
    End Function
    Friend Function 求组选补集(ByVal ss As String()) As String()
        Return 组选全集.Except(转组(ss)).ToArray
    End Function
    ''' <summary>
    ''' 各组并集中，不含该号的组数在[下限,上限]内的号码，从小到大。(0,0)为各组都有，(0,组数-1)为并集
    ''' </summary>
    Friend Function 求交集(ByVal 组 As List(Of String()), ByVal 下限 As Integer, ByVal 上限 As Integer) As String()
        Dim 次数 As New Dictionary(Of String, Integer)
        For Each 大底 As String() In 组
            For Each s As String In 大底.Distinct
                If s = "" Then Continue For
                If 次数.ContainsKey(s) Then 次数(s) += 1 Else 次数.Add(s, 1)
            Next
        Next
        Dim 结果() As String = 次数.Keys.Where(Function(s) 组.Count - 次数(s) >= 下限 AndAlso 组.Count - 次数(s) <= 上限).ToArray
        Array.Sort(结果)
        Return 结果
    End Function
    ''' <summary>
    ''' 各组按顺序排列，某号码连续不在的组数为连续错误；取并集中最长连续错误在[下限,上限]内的号码，从小到大。
    ''' (0,0)同求交集的各组都有
    ''' </summary>
    Friend Function 求连续错误交集(ByVal 组 As List(Of String()), ByVal 下限 As Integer, ByVal 上限 As Integer) As String()
        Dim 各组 As List(Of HashSet(Of String)) = 组.Select(Function(a) New HashSet(Of String)(a)).ToList
        Dim 结果 As New List(Of String)
        Dim 连错, 最长 As Integer
        For Each s As String In 组.SelectMany(Function(a) a).Distinct
            If s = "" Then Continue For
            连错 = 0 : 最长 = 0
            For Each h As HashSet(Of String) In 各组
                If h.Contains(s) Then
                    连错 = 0
                Else
                    连错 += 1
                    If 最长 < 连错 Then 最长 = 连错
                End If
            Next
            If 最长 >= 下限 AndAlso 最长 <= 上限 Then 结果.Add(s)
        Next
        结果.Sort()
        Return 结果.ToArray
    End Function
    ''' <summary>
    ''' 胆码中有几个字符在号码中出现，同中胆
    ''' </summary>
    Friend Function 返回中胆个数(ByVal 号码 As String, ByVal 胆码 As String) As Integer
        Dim n As Integer
        For Each c As Char In 胆码
            If 号码.Contains(c) Then n += 1
        Next
        Return n
    End Function
    ''' <summary>
    ''' 项按次数从多到少(次数从小到大为真时从少到多)排名，次数相同时小数在前为真则前面的项在前；计数随之重排
    ''' </summary>
    Private Function 按次数排名(ByVal 项() As String, ByVal 计数() As Integer, ByVal 小数在前 As Boolean, Optional ByVal 次数从小到大 As Boolean = False) As String()
        Dim 序() As Integer = Enumerable.Range(0, 项.Length).OrderBy(Function(i) If(次数从小到大, 计数(i), -计数(i))).ThenBy(Function(i) If(小数在前, i, -i)).ToArray
        Dim 原() As Integer = CType(计数.Clone, Integer())
        For i As Integer = 0 To 序.Length - 1
            计数(i) = 原(序(i))
        Next
        Return 序.Select(Function(i) 项(i)).ToArray
    End Function
    Private ReadOnly 单码() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
    ''' <summary>
    ''' 0-9按在各号码中出现的次数排名，多的在前；布尔值为真时次数相同的小号在前
    ''' </summary>
    Friend Function 排序单码(ByVal ss As String(), ByVal 小数在前 As Boolean) As String
        Dim 计数(9) As Integer
        For Each s As String In ss
            For Each c As Char In s
                If c >= "0"c AndAlso c <= "9"c Then 计数(Val(c)) += 1
            Next
        Next
        Return Join(按次数排名(单码, 计数, 小数在前), "")
    End Function
    Friend Function 排序定位单码(ByVal ss As String(), ByVal 小数在前 As Boolean) As String
        Return 排序定位单码带次数(ss, 小数在前)(0)
    End Function
    ''' <summary>
    ''' 每个位置各排一次单码，用"-"连接；号码含分隔符("1,23,456")时按分隔符分位，否则每个字符一位。
    ''' 返回{排名串, 每位按排名顺序的次数 Integer()()}
    ''' </summary>
    Friend Function 排序定位单码带次数(ByVal ss As String(), ByVal 小数在前 As Boolean) As Object()
        Dim 位计数 As New List(Of Integer())
        For Each s As String In ss
            Dim 位() As String = If(s.All(Function(c) Char.IsDigit(c)), s.Select(Function(c) c.ToString).ToArray, 拆分为数字数组(s))
            For i As Integer = 0 To 位.Length - 1
                If 位计数.Count <= i Then 位计数.Add(New Integer(9) {})
                For Each c As Char In 位(i)
                    位计数(i)(Val(c)) += 1
                Next
            Next
        Next
        Dim 排名() As String = 位计数.Select(Function(x) Join(按次数排名(单码, x, 小数在前), "")).ToArray
        Return {String.Join("-", 排名), 位计数.ToArray}
    End Function
    ''' <summary>
    ''' 同返回数字数组，但保持号码原来的先后顺序
    ''' </summary>
    Friend Function 返回数字数组不排序(ByVal 去掉重复 As Boolean, ByVal s As String, ByVal 类型 As String) As String()
        Return 返回数字数组(去掉重复, s, 类型, False)
    End Function
    ''' <summary>
    ''' 大底参数统计用：条件名为"万位"时统计各号码的两码(返回所有两码中的55个)，其它条件统计各号码在该条件
    ''' (条件计算."返回"&amp;条件名，没有时为号码本身)下的单码。返回{排名后的项(String()或Char()), 对应次数 Integer()}；
    ''' 和值排序为真时按次数从小到大显示。
    ''' </summary>
    Friend Function 排序大底(ByVal 大底 As String, ByVal 小数在前 As Boolean, ByVal 条件名 As String, ByVal 和值排序 As Boolean) As Object()
        Dim ms() As String = 大底.Split(New String() {"/", " ", "|", ",", vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        If 条件名 = "万位" Then
            Dim k() As String = 返回所有两码()
            Dim cj(k.Length - 1) As Integer
            For Each s As String In ms
                For Each m As String In 条件计算.返回两码(s)
                    cj(Array.IndexOf(k, m)) += 1
                Next
            Next
            Return {按次数排名(k, cj, 小数在前, 和值排序), cj}
        End If
        Dim 条件 As Reflection.MethodInfo = If(GetType(条件计算).GetMethod("返回" & 条件名, {GetType(String)}), GetType(条件计算).GetMethod("返回胆码"))
        Dim 计数(9) As Integer
        For Each s As String In ms
            For Each c As Char In 条件.Invoke(Nothing, {s}).ToString
                If c >= "0"c AndAlso c <= "9"c Then 计数(Val(c)) += 1
            Next
        Next
        Return {Join(按次数排名(单码, 计数, 小数在前, 和值排序), "").ToCharArray, 计数}
    End Function
End Module
