' Shared helpers for a number-lottery tool, built around three-digit strings made from the digits
' 0 to 9. Module-level lists hold the full direct and group sets; the 生成 routines fill them from
' the combination and product generators below. 生成组三组选全集 reads 组六组选全集, so the group-six set must
' be built first, as 生成组选全集 does. Other helpers map digits, rank digits by frequency, reformat
' numbers, send a GB2312-coded request string over HTTP and write a control tree to an XML file.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Xml
Imports System.Threading
Imports System.Text
Imports System.Net
Partial Module Module1
    Friend 直选全集 As List(Of String) = New List(Of String)
    Friend 组六直选全集 As List(Of String) = New List(Of String)
    Friend 组三直选全集 As List(Of String) = New List(Of String)
    Friend 组六组选全集 As List(Of String) = New List(Of String)
    Friend 组三组选全集 As List(Of String) = New List(Of String)
    Friend 组选全集 As List(Of String) = New List(Of String)
    Friend 基本号码 As List(Of String) = New List(Of String)
    Friend _12选9模板 As List(Of String) = New List(Of String)
    Friend _0123D理论上限() As Integer = {729, 243, 27, 1}
    Friend 启动标识 As Boolean
    Friend rl As Reflection.MethodInfo
    Friend dd As New 条件计算
    Friend 上传失败次数 As Integer
    Friend 上传成功次数 As Integer
#Region "内部函数"
    ''' <summary>
    ''' A single string of plan names separated by "|". Some names appear more than once, so code
    ''' that splits it should not assume each name has one index.
    ''' </summary>
    Friend 全部位置 As String = "否定|防守|收|开码|后面|米|正块|有|加|再分|靴|单的麻的|顺位欧路基|顺时锁的|顺位欧路六合|后三|前三|体彩四星追号|体彩三星追号|体彩二星追号|后三直选|前三直选|后二直选|前二直选|后二组选|前二组选|后三组选|前三组选|后三组六|后三组三|前三组六|前三组三|前二和值|后二和值|后三和值|前三和值|跨度和值|后二单选直选除C|前二单选直选除C|前三单选直选|后三单选直选|后三单选组选组六|后三单选组选组三|前三单选组选组六|前三单选组选组三|后三组选和值组选组六|后三组选和值组选组六四码|后三组选和值组选组三|后三组选和值组选组六F码|前三组选和值组选组六|前三组选和值组选组三|前二和值组六|前二和值组三|后二和值组六|后二和值组三|后四直选|前三单选直选三码|前三单选直选二码|后三单选直选三码|后三单选直选二码|前四直选|后三单选组选三码组六|后三单选组选二码组六|后四直选F码|后四组6|后三组三F码|后三和值组三F码|后三和值组六F码|后四组24|后四组12|后四组6二码|后四组4|七码五中二|四码二中二|四码四中二|后面单的麻的|任选除四和五两个定位胆胆码及后二组选和值组六|任选除五定位胆胆码及任选组选包胆两码组二和值组六|后二直选|后二组选|前二直选|后三直选|后三组六|后三组三|前三组六|前三组三|前二和值|后二和值|后三和值|前三和值|跨度和值|后二单选直选除C|前二单选直选除C|前三单选直选|后三单选直选|后三组选和值组六|后三组选和值组六四码|后三组选和值组三|后三组选和值组六F码|前三组选和值组六|前三组选和值组三|前二和值组六|前二和值组三|后二和值组六|后二和值组三|第一位|第二位|第三位|第四位|第五位|任选除二和五定位胆两个杀号及后定单的麻的|任选先二胆后定单的麻的|任选先二杀四五胆后定二组六轮其余|任选除二后定单的麻的|任选除二和四两个定位胆杀号及后定单的麻的|任选除四定位胆两个杀号组选包胆两码二和值组六|任选除四定位胆两个杀号组选包胆两码二和值组三|任选除四定位胆两个杀号及后定单的麻的|任选除五定位胆两个杀号及后定单的麻的|任选先二天后二轮二例|任选除五定位胆两个杀号及后三组六|任选除五定位胆两个杀号及后三组三|一二期翻倍|一期一二期翻倍|一二三期翻倍|高频杀一二期|甩一期购二期|甩一期购三期|一二期翻倍甩一期|一二期从保甩一期|一二期反倍甩一期|甩一期购二期二奖|甩二期购三期|甩二期购三期一奖|甩二期购三期二奖|一二期从保甩二期|一二期翻倍甩二期|全包|对九|和八|和七|后面头五位|第十名|一四六七九双|二三五八十|前二|后二|组选六|组选三|前三|后三|大小单双|第十名和大小单双|第三名两面|第四名两面|第五名两面|第六名两面|第七名两面|第八名两面|前五|后五|前六|后六|前七|后七|前八|后八|第一名后三|第一名后二|第二名后三|第四名后三|第四名后二|第五名后三|第六名后三|第一名前四|前三胆杀五六后二轮|前二胆杀七八后二轮|前三杀七八后二轮|第一杀七八九后二轮|前三杀七八后二轮|组三|第一名前三|第二名前三|前一|前二五胆|后二五胆|任选二二三胆杀后定单的麻的|四于三你得三你|任选一二三胆杀后定单的麻的|前二五杀后定单的麻的和值组六|前二五杀后定单的麻的和值组三|任选二杀后定单的麻的二三胆|任选二杀后定单的麻的七八五六五六|前二组选和值组三胆杀后定单的麻的|前二组选和值组六胆杀后定单的麻的|一二三期翻倍保本|四五期翻倍四五期翻倍|二五八十期翻倍|一五期翻倍|麻将|新麻将|出六不中|四五期翻倍|红中赚先二胆后定单的麻的|前二五杀五六前二轮二例|来顺|第一单号两面|第二单号两面|后二五胆|任选三二五中前后定单的麻的|任选十抓二或十抓一|任意六五加单号|任选一|任选前一|任选先一杀本一倍翻倍|任选先一杀本一倍翻倍|任选先一杀前一倍翻倍|重赚任选先"
    Private ctop As Integer = 0
    Private cleft As Integer = 0
    Private cheight As Integer = 0
    Private cwidth As Integer = 0
    Friend isEnLarged As Boolean
    ''' <summary>
    ''' Each byte of the GB2312 encoding has pwd added to it as an Integer, so nothing wraps. The
    ''' sums are joined with the letter "l". For example, "A" (byte 65) with pwd 5 gives "70", and
    ''' "AB" gives "70l71".
    ''' </summary>
    Friend Function 字符串字节加密(str As String, pwd As Integer) As String
        '原理是将每一个字节码+密码
        Dim xy() As Byte, arr As New List(Of String), ii As Integer
        xy = Encoding.GetEncoding("GB2312").GetBytes(str)
        arr.Clear()
        For ii = 0 To xy.Length - 1
            arr.Add((xy(ii) + pwd).ToString())
        Next
        Return Join(arr.ToArray(), "l")
    End Function
    ''' <summary>
    ''' Reverses 字符串字节加密 with the same key. Each "l"-separated number has the key subtracted and
    ''' goes back into a byte. CByte throws if the result falls outside 0 to 255, which happens when
    ''' the key does not match. An empty input splits into one empty piece, and CInt throws on it.
    ''' </summary>
    Friend Function 字符串字节解密(str As String, key As Integer) As String
        Dim ge() As String, tt As New List(Of Byte),
            arr As New List(Of String), ii As Integer
        ge = Split(str, "l")
        tt.Clear()

        For ii = 0 To ge.Length - 1
            tt.Add(CByte(CInt(ge(ii)) - key))
        Next
        Return Encoding.GetEncoding("GB2312").GetString(tt.ToArray())
    End Function
    ''' <summary>
    ''' The host and path are the argument run through 字符串字节加密 with key 783, so each byte becomes a
    ''' number from 783 to 1038. The method returns the whole response body as text.
    ''' </summary>
    Friend Function sendstr(str As String) As String
        Dim arr As New List(Of String)
        Dim wb As New WebClient()
        Dim req As HttpWebRequest, res As HttpWebResponse, ts As String, sr As StreamReader
        req = HttpWebRequest.Create(New Uri("http://" & 字符串字节加密(str, 783)))
        ' The limit is 1000 ms. GetResponse throws a WebException on timeout or on an error
        ' status, and that exception reaches the caller.
        req.Timeout = 1000
        req.Method = "GET"
        req.UserAgent = "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1; SV1; .NET CLR 2.0.50727)"
        req.KeepAlive = True
        ' Setting Proxy to Nothing makes the request skip any default system proxy and connect
        ' directly.
        req.Proxy = Nothing
        req.Accept = "text/js,javascript"
        res = req.GetResponse
        sr = New StreamReader(res.GetResponseStream)
        ts = sr.ReadToEnd()
        sr.Close()
        res.Close()
        req.Abort()
        Return ts
    End Function
    ''' <summary>
    ''' 取组合
    ''' </summary>
    ''' <param name="s">带取值的序列，如字符串数组，字符数组等类型</param>
    ''' <param name="n">选择的数据个数</param>
    ''' <returns>返回string类型数组</returns>
    Public Function 组合(s As String(), n As Integer) As String()
        '排列组合算法
        Dim ss As String()
        ' The array grows by one slot per combination through ReDim Preserve, so each result is
        ' copied into a new array.
        ss = {}
        Dim a(n - 1) As Integer '序列（下标）
        Dim temp As String '取出的一组数
        Dim i, j, k, m, p As Integer
        For i = 0 To n - 1
            a(i) = i
        Next
        ' The indices in a stay strictly increasing, so results come out in lexicographic index
        ' order. The loop checks before it emits, so the last combination, where a(0) = s.Length -
        ' n, is added after the loop. For example, {"1","2","3","4"} with n=2 gives 12, 13, 14,
        ' 23, 24 inside the loop and then 34.
        Do Until a(0) = s.Length - n
            temp = ""

            For j = 0 To n - 1
                temp = temp & s(a(j))
            Next
            ReDim Preserve ss(ss.Length)
            ss(ss.Length - 1) = temp
            k = a.Length - 1
            Do While k >= 0
                ' Finds the rightmost index still below its maximum, s.Length - (n - k). It
                ' increments that index and resets each later index to one more than the one
                ' before it.
                If a(k) <> s.Length - (a.Length - k) Then
                    a(k) = a(k) + 1
                    For m = k + 1 To a.Length - 1
                        a(m) = a(m - 1) + 1
                    Next
                    Exit Do
                Else
                    k = k - 1
                End If
            Loop
        Loop
        '最后输出全部取值（暂存）, 没有数字为重复的
        temp = ""
        For p = 0 To n - 1
            temp = temp & s(a(p))
        Next
        ReDim Preserve ss(ss.Length)
        ss(ss.Length - 1) = temp
        '最后输出全部取值,没有数字为重复的
        组合 = ss

    End Function

    ''' <summary>
    ''' Same algorithm as the String() overload, but results go into a List. With "0123456789" and
    ''' n=3 it gives 120 strings of strictly increasing digits, from "012" to "789".
    ''' </summary>
    Public Function 组合(s As Char(), n As Integer) As String()

        '排列组合算法
        Dim a(n - 1) As Integer '序列（下标）
        Dim temp As String '取出的一组数
        Dim i, j, k, m, p As Integer
        Dim ss As List(Of String) = New List(Of String)
        For i = 0 To n - 1
            a(i) = i
        Next
        Do Until a(0) = s.Length - n
            temp = ""

            For j = 0 To n - 1
                temp = temp & s(a(j))
            Next

            ss.Add(temp)
            k = a.Length - 1
            Do While k >= 0
                If a(k) <> s.Length - (a.Length - k) Then
                    a(k) = a(k) + 1
                    For m = k + 1 To a.Length - 1
                        a(m) = a(m - 1) + 1
                    Next
                    Exit Do
                Else
                    k = k - 1
                End If
            Loop
        Loop
        '最后输出全部取值（暂存）, 没有数字为重复的
        temp = ""
        For p = 0 To n - 1
            temp = temp & s(a(p))
        Next
        ss.Add(temp)
        '最后输出全部取值,没有数字为重复的
        Return ss.ToArray
    End Function
    ''' <summary>
    ''' Builds every length-n string over the characters of s, repeats allowed, as an odometer:
    ''' s.Length ^ n strings. Positions a(1) to a(n) are the digits, and a(0) only takes the final
    ''' carry. With "0123456789" and n=3 the result is "000" to "999" in order, 1000 entries.
    ''' </summary>
    Friend Function 混淆(s As String, n As Integer) As String()

        '变量n为选取个数，如3位数选2个就n=2
        Dim i As Integer
        Dim a(n) As Integer
        Dim b As StringBuilder '2个循环组成一个N位数列
        b = New StringBuilder
        '计算出并赋值给b
        Dim temp(s.Length ^ n - 1) As String
        Do While a(0) = 0
            b.Clear()
            For k = 0 To n - 1
                b.Append(s(a(k + 1)))
            Next
            '2个循环完成，输出N位数
            temp(i) = b.ToString()
            i += 1
            a(n) += 1 '调节检测计数单元个数,一个循环完毕,第一个计数单元加1
            '分析循环结束的规律条件
            For j = n To 1 Step -1
                If a(j) = s.Length Then
                    a(j - 1) += 1
                    a(j) = 0
                End If
            Next
        Loop
        '当第0个计数单元的值不为0时,表示计数完成,退出循环
        Return temp
    End Function
    ''' <summary>
    ''' Lists the non-decreasing index sequences of length n, that is, multisets. Each element is
    ''' followed by inst. Trim removes the trailing separator only when inst is whitespace. For
    ''' example, s="012" with n=2 and inst " " gives "0 0", "0 1", "0 2", "1 1", "1 2", "2 2".
    ''' </summary>
    Friend Function 组选混淆(s As String, n As Integer, inst As String) As String()
        '用途是防止组三组选第一个出现重复
        '变量n为选取个数，如3位数选2个就n=2
        Dim i As Integer
        Dim a(n) As Integer
        Dim b As StringBuilder '2个循环组成一个N位数列
        Dim e As Integer
        Dim m As List(Of String) = New List(Of String)
        '计算出并赋值给b
        b = New StringBuilder
        Do While a(0) = 0
            b.Clear()
            For i = 0 To n - 1
                b.Append(s(a(i + 1)))
                b.Append(inst)
            Next

            m.Add(b.ToString.Trim)
            '2个循环完成，输出N位数
            e = n 'e变量的值之前为最高有效位不为初值0的值,修改为混淆值
            ' e becomes the position just left of the first index at its maximum, s.Length - 1, or
            ' n if none is. Incrementing a(e) and copying it to every position right of e keeps
            ' the sequence non-decreasing. When e reaches 0, a(0) becomes 1 and the loop ends.
            For i = 0 To n
                If a(i) = s.Length() - 1 Then
                    e = i - 1
                    Exit For
                End If
            Next
            a(e) += 1
            '前进1位，其他位改为混淆值
            For i = n To e + 1 Step -1
                a(i) = a(e)
            Next

            '3个循环完成，表示1号位的数已经全部枚举，此时自动跳到，下一个输入的最高有效位数减1的循环
        Loop
        '当第0个计数单元的值不为0时,表示计数完成,退出循环
        Return m.ToArray
    End Function
    ''' <summary>
    ''' 取多组组合,没有重复值,这里的组合是已知数组组合
    ''' </summary>
    ''' <param name="s">带取值的序列，如字符串数组，字符数组等类型</param>
    ''' <param name="n">选择的数据个数</param>
    ''' <returns>返回string类型数组</returns>
    Public Function 组合(s As String(), n As Integer, inst As String) As String()
        '排列组合算法
        Dim ss As List(Of String)
        ss = New List(Of String)
        Dim a(n - 1) As Integer '序列（下标）
        Dim temp As StringBuilder '取出的一组数
        temp = New StringBuilder
        Dim i, j, k, m, p As Integer
        For i = 0 To n - 1
            a(i) = i
        Next
        Do Until a(0) = s.Length - n
            temp.Clear()

            For j = 0 To n - 1
                temp.Append(s(a(j)))
                temp.Append(inst)
            Next
            ss.Add(temp.ToString.Trim)
            k = a.Length - 1
            Do While k >= 0
                If a(k) <> s.Length - (a.Length - k) Then
                    a(k) = a(k) + 1
                    For m = k + 1 To a.Length - 1
                        a(m) = a(m - 1) + 1
                    Next
                    Exit Do
                Else
                    k = k - 1
                End If
            Loop
        Loop
        '最后输出全部取值（暂存）, 没有数字为重复的
        temp.Clear()
        For p = 0 To n - 1
            temp.Append(s(a(p)))
            temp.Append(inst)
        Next

        ss.Add(temp.ToString.Trim)
        '最后输出全部取值,没有数字为重复的
        Return ss.ToArray()
    End Function
    Friend Sub 生成组六组选全集()
        组六组选全集 = 组合("0123456789".ToCharArray(), 3).ToList()
    End Sub
    ''' <summary>
    ''' Relies on 组六组选全集 already being filled. If that list is empty, the Contains check removes
    ''' nothing, and the strictly increasing strings stay in 组三组选全集.
    ''' </summary>
    Friend Sub 生成组三组选全集()
        组三组选全集.Clear()
        Dim temp As New List(Of String)
        Dim i As Integer
        '找混淆数，等同于组六组选全集
        temp = 混淆("0123456789", 3).ToList
        For i = 0 To temp.Count - 1
            '不含组六组选中的数，对余下组三组选数进行筛选
            If (temp(i)(0) = temp(i)(1) AndAlso temp(i)(1) = temp(i)(2)) = False _
                AndAlso temp(i)(0) <= temp(i)(1) AndAlso temp(i)(1) <= temp(i)(2) _
                Then
                ' Non-decreasing strings that are not triples still include strictly increasing
                ' ones such as "123". This drops them and leaves the 90 with exactly one pair.
                If 组六组选全集.Contains(temp(i)) = False Then
                    组三组选全集.Add(temp(i))
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' 生成组选第一所有特征号最小的全集
    ''' </summary>
    Friend Sub 生成组选全集()
        生成组六组选全集()
        生成组三组选全集()
        组选全集.Clear()

        Dim i As Integer
        '计算出并赋值给b
        For i = 0 To 组六组选全集.Count - 1
            组选全集.Add(组六组选全集(i))
        Next

        For i = 0 To 组三组选全集.Count - 1
            组选全集.Add(组三组选全集(i))
        Next

        ' Adds the ten triples "000" to "999". With 120 and 90 above, that is 220 entries, sorted
        ' as strings.
        For i = 0 To 9
            组选全集.Add(StrDup(3, i.ToString()))
        Next
        组选全集.Sort()

    End Sub

    ''' <summary>
    ''' Keeps the strings of 混淆 whose three digits are all different, in ascending order: 10 × 9 × 8
    ''' = 720 permutations.
    ''' </summary>
    Friend Sub 生成组六直选全集()
        Dim kk As String()
        kk = 混淆("0123456789", 3)
        Dim ss As New List(Of String)
        组六直选全集.Clear()
        For Each j As String In kk
            '仅取出三个数都不相同的数（组六直选全集）
            '前两个相同的排除
            If j(0) = j(1) OrElse j(0) = j(2) Then
                Continue For
            End If
            '后两个相同的排除
            If j(1) = j(2) Then
                Continue For
            End If
            组六直选全集.Add(j)
        Next

    End Sub
    Friend Sub 生成组三直选全集()
        Dim kk As String()
        kk = 混淆("0123456789", 3)
        Dim ss As New List(Of String)
        组三直选全集.Clear()
        For Each j As String In kk
            ' Triples go, and the next check keeps only strings with a pair. That leaves 270.
            If j(0) = j(1) AndAlso j(0) = j(2) AndAlso j(1) = j(2) Then
                Continue For
            End If
            If j(0) = j(1) OrElse j(0) = j(2) OrElse j(1) = j(2) Then
            Else
                Continue For
            End If
            组三直选全集.Add(j)
        Next


    End Sub
    ''' <summary>
    ''' Rebuilds the group-six and group-three direct sets, then replaces 直选全集 with the full
    ''' 1000-string product.
    ''' </summary>
    Friend Sub 生成直选全集()
        生成组六直选全集()
        生成组三直选全集()
        直选全集 = 混淆("0123456789", 3).ToList
    End Sub
    ''' <summary>
    ''' Counts how often each digit appears across all strings. Val turns each character into the
    ''' index of Cx. The ten digits are then bubble-sorted by count, highest first, with smaller
    ''' digits first on ties. For example, {"12","23"} gives counts 2:2, 1:1, 3:1, which yields
    ''' "2130456789".
    ''' </summary>
    Friend Function 大底单码排序(ss As String()) As String
        '用来给底码重新排序，因为底码是要求顺序出的
        '按每个号码出现的个数排顺序，个数相同的小号在前
        Dim i As Integer, j As Integer, x As Char, y As Integer, z As Integer
        Dim Cx(9) As Integer '作为统计角标的个数
        Dim tt As String
        For i = 0 To ss.Length - 1
            tt = ss(i)
            For j = 0 To tt.Length - 1
                Cx(Val(tt(j))) += 1  '将第j个字符转为整数
            Next
        Next
        Dim chars() As Char '用来存放中间数值
        chars = "0123456789".ToCharArray() '将字符串转成数组
        '先首位排序
        For j = 0 To chars.Length - 1
            For i = 0 To chars.Length - 2 - j
                ' AndAlso binds tighter than OrElse, so the swap happens on a lower count, or on
                ' an equal count with the larger digit first. Cx is swapped together with chars,
                ' so each count stays with its digit.
                If Cx(i) < Cx(i + 1) OrElse Cx(i) = Cx(i + 1) AndAlso chars(i) > chars(i + 1) Then
                    x = chars(i)
                    chars(i) = chars(i + 1)
                    chars(i + 1) = x
                    y = Cx(i)
                    Cx(i) = Cx(i + 1)
                    Cx(i + 1) = y
                End If
            Next
        Next
        ' The Char array is converted to a String of ten characters.
        Return chars
    End Function
    ''' <summary>
    ''' Sorts the characters in ordinal order, which turns any arrangement into its group form, for
    ''' example "312" to "123".
    ''' </summary>
    Friend Function 组选化(s As String) As String
        Dim c() As Char = s.ToCharArray()
        Array.Sort(Of Char)(c)
        Return New String(c)
    End Function
    ''' <summary>
    ''' Passes s to 排列.q with an empty second argument and returns that array unchanged.
    ''' </summary>
    Friend Function 直选化(s As String) As String()
        '排列组合函数
        Return 排列.q(s, "")
    End Function
    ''' <summary>
    ''' Skips each string for which 返回有重复 returns True. In the rest, each digit becomes a
    ''' two-character token, with "0" becoming "10". For example, "120" becomes "01 02 10".
    ''' </summary>
    Friend Function 返回PK10格式(ss As String()) As String()
        Dim kk, mm As New List(Of String)
        For Each i As String In ss
            If 返回有重复(i) Then Continue For
            kk.Clear()
            For j = 0 To i.Length - 1
                If i(j) = "0" Then
                    kk.Add("10")
                Else
                    kk.Add("0" & i(j))
                End If
            Next
            mm.Add(Join(kk.ToArray(), " "))
        Next
        Return mm.ToArray
    End Function
    Friend Function 返回胆码(奖号 As String) As String
        Return 奖号
    End Function
    ''' <summary>
    ''' Gives the digit that sums with s to a multiple of 10: "3" gives "7", and "0" gives "0", not
    ''' "10". CInt throws on non-numeric input.
    ''' </summary>
    Friend Function 返回补码(s As String) As String
        Return ((10 - CInt(s)) Mod 10).ToString()
    End Function
    ''' <summary>
    ''' Adds 5 modulo 10: "7" gives "2", and "2" gives "7".
    ''' </summary>
    Friend Function 返回对码(s As String) As String
        Return ((CInt(s) + 5) Mod 10).ToString()
    End Function
    ''' <summary>
    ''' Subtracts from 9: "2" gives "7". Input above 9 gives a negative result.
    ''' </summary>
    Friend Function 返回和9码(s As String) As String
        Return ((9 - CInt(s))).ToString()
    End Function
    ''' <summary>
    ''' 将控件逐个存入特殊的格式保存在目的的文件中
    ''' </summary>
    Friend Sub 保存条件(kj As Control, path As String, 只是过滤 As Boolean)
        ' A new document with a GB2312 declaration and an empty "root" element. The recursive
        ' helper receives the whole document to fill from kj and 只是过滤, then Save writes it to
        ' path, replacing any existing file.
        Dim xd As XmlDocument = New XmlDocument()
        Dim node As XmlNode = xd.CreateXmlDeclaration("1.0", "GB2312", "")
        xd.AppendChild(node)
        Dim root As XmlElement = xd.CreateElement("root")
        xd.AppendChild(root)
        保存条件递归(xd, kj, 只是过滤)
        xd.Save(path)
    End Sub
#End Region

End Module
