' Collects machine identity strings through WMI queries and performs HTTP GET and POST requests
' that share a module-wide cookie string and user agent. GetTheMsg and PostTheMsg copy their
' arguments into shared fields, start a background thread that builds the request and calls
' BeginGetResponse, then pump the UI message loop until the shared html field becomes non-empty or
' a time limit passes. The completion callbacks write html only while their request is still the
' one recorded in 当前请求 under 锁, so a late response from a finished or replaced call is discarded.
' The mcd class concatenates disk and processor identifiers read from WMI.
Imports System.Net
Imports System.Text

Module Module3
    ''' <summary>
    ''' Both request builders load cookies into every request's container, and a successful GET
    ''' replaces it with that request's cookie header; useragent is sent as the User-Agent of every
    ''' request, so both should be set before any call.
    ''' </summary>
    Friend cookies, useragent As String
    ''' <summary>
    ''' Decodes response bodies in both callbacks; POST bodies are encoded as UTF-8 whatever this
    ''' holds.
    ''' </summary>
    Friend 编码 As Encoding = Encoding.UTF8

    ''' <summary>
    ''' Keeps the string form of one property from each WMI instance whose flag property converts to
    ''' True, skips duplicates and joins them with "; ", so two distinct values "A" and "B" give "A;
    ''' B"; any exception, including an unconvertible flag, returns "".
    ''' </summary>
    Friend Function GetMac() As String
        Dim macList As New List(Of String)
        Try
            Dim mc As New Management.ManagementClass("")
            Dim moc As Management.ManagementObjectCollection = mc.GetInstances()
            For Each mo As Management.ManagementObject In moc
                If CBool(mo("")) Then
                    If Not macList.Contains(mo("").ToString) Then macList.Add(mo("").ToString)
                End If
            Next
            moc = Nothing
            mc = Nothing
            Return Join(macList.ToArray(), "; ")
        Catch ex As Exception
            macList.Clear()
            Return ""
        End Try
    End Function

    Public Class getandpost
        ''' <summary>
        ''' Shared fields let the parameterless thread procedure read the call's arguments, so every
        ''' instance sees the same values and overlapping calls overwrite one another.
        ''' </summary>
        Class get参数
            Friend Shared RefPageUri As Uri '设置 referer
            Friend Shared Cookies As String '写入cookie,传引用值到方法
            Friend Shared GetPageUri As Uri 'get的地址
        End Class
        Class post参数
            Friend Shared RefPageUri As Uri
            Friend Shared Cookies As String
            Friend Shared PostPageUri As Uri 'post的地址
            Friend Shared PostMsg As String 'post的内容
            Friend Shared Proxy As String '代理
        End Class

        '使用gst需要设置公用cookie和UA
        '公共cookie和UA处理，放到主函数，避免和其他模块重复
        Dim html As String
        ''' <summary>
        ''' Guards 当前线程 and 当前请求, which tell a worker whether it is still wanted and a callback
        ''' whether its result is still wanted.
        ''' </summary>
        Dim 锁 As New Object
        Dim 当前线程 As Threading.Thread
        Dim 当前请求 As HttpWebRequest
        ''' <summary>
        ''' Returns the response body, or "" after 20 seconds; the request loads the module-level
        ''' cookies field rather than get参数.Cookies, and Cookies is not written back.
        ''' </summary>
        Friend Function GetTheMsg(ByVal RefPageUri As Uri, ByRef Cookies As String, ByVal GetPageUri As Uri) As String
            get参数.RefPageUri = RefPageUri
            get参数.Cookies = Cookies
            get参数.GetPageUri = GetPageUri
            GC.Collect()
            ' The wait loop treats "" as not finished, so an empty response body looks the same as
            ' no response and the caller waits the full 20 seconds.
            html = ""
            Dim get数据线程 As New Threading.Thread(AddressOf getthemessage)
            SyncLock 锁
                当前线程 = get数据线程
            End SyncLock
            Dim 已用时 As New Stopwatch
            get数据线程.IsBackground = True
            get数据线程.Start()  '开始
            已用时.Restart()
            ' Polls with DoEvents so the UI keeps processing messages while the callback runs
            ' elsewhere.
            Do While (html = "") And 已用时.ElapsedMilliseconds < 20000
                Application.DoEvents()
            Loop
            已用时.Stop()
            ' Clearing both fields before returning makes any later callback see 当前请求 as Nothing
            ' and drop its result.
            SyncLock 锁
                当前线程 = Nothing
                当前请求 = Nothing
            End SyncLock
            ' The worker only starts BeginGetResponse and returns. The callback runs on another
            ' thread, so a response arriving after the wait is ignored.
            get数据线程.Abort()
            Return html
        End Function
        Private Sub getthemessage() '发送请求
            Dim logmsg As String = ""
            Dim newget参数 As HttpWebRequest = HttpWebRequest.Create(get参数.GetPageUri)
            Try
                logmsg &= "-------------------------------------" & vbCrLf & " 发起get" & get参数.GetPageUri.AbsoluteUri & vbCrLf
                newget参数.Method = WebRequestMethods.Http.Get '请求类型
                newget参数.Timeout = 20000 '超时时间，毫秒
                newget参数.ReadWriteTimeout = newget参数.Timeout
                newget参数.Referer = get参数.RefPageUri.AbsoluteUri '指定来自页
                newget参数.UserAgent = useragent '网页请求程式的资料。在一个Web伺服器所得到的资料
                newget参数.KeepAlive = True '该属性指示Internet资源请求是与持久性Internet连接一起发出的。
                ' Nothing means no proxy at all, not the system default proxy.
                newget参数.Proxy = Nothing
                newget参数.CookieContainer = New CookieContainer
                ' SetCookies parses cookies as a comma-separated header for the GET address; a
                ' malformed value throws, the request is aborted and html stays "", so the caller
                ' waits out its limit.
                newget参数.CookieContainer.SetCookies(get参数.GetPageUri, cookies) '在这里导入get_cookies #####
                SyncLock 锁
                    ' If the caller has already timed out or a newer call replaced 当前线程, the
                    ' worker leaves without sending anything.
                    If 当前线程 IsNot Threading.Thread.CurrentThread Then Exit Sub
                    当前请求 = newget参数
                End SyncLock
                ' BeginGetResponse returns at once; this thread then ends and Compleateget runs
                ' later on another thread.
                newget参数.BeginGetResponse(New AsyncCallback(AddressOf Compleateget), newget参数) '开始异步获取返回值
            Catch ex As Exception
                logmsg &= "访问" & get参数.GetPageUri.AbsoluteUri & "发生错误：" & ex.Message & vbCrLf
                newget参数.Abort()
            End Try
        End Sub

        ''' <summary>
        ''' Same flow as GetTheMsg, but the caller waits only 10 seconds while the request timeout
        ''' is 20, so a response arriving between the two is discarded.
        ''' </summary>
        Friend Function PostTheMsg(ByVal RefPageUri As Uri, ByRef Cookies As String, ByVal PostPageUri As Uri, ByVal PostMsg As String, ByVal Proxy As String) As String
            post参数.RefPageUri = RefPageUri
            post参数.Cookies = Cookies
            post参数.PostPageUri = PostPageUri
            post参数.PostMsg = PostMsg
            post参数.Proxy = Proxy
            GC.Collect()
            html = ""
            ' ThreadStart takes no arguments, so AddressOf resolves to the parameterless
            ' PostTheMsg overload.
            Dim post数据线程 As New Threading.Thread(AddressOf PostTheMsg)
            SyncLock 锁
                当前线程 = post数据线程
            End SyncLock
            Dim 已用时 As New Stopwatch
            post数据线程.IsBackground = True
            post数据线程.Start()  '开始
            已用时.Restart()
            Do While (html = "") And 已用时.ElapsedMilliseconds < 10000
                Application.DoEvents()
            Loop
            已用时.Stop()
            SyncLock 锁
                当前线程 = Nothing
                当前请求 = Nothing
            End SyncLock
            post数据线程.Abort()
            Return html
        End Function
        Private Sub PostTheMsg()
            Dim newpost参数 As HttpWebRequest = HttpWebRequest.Create(post参数.PostPageUri)
            Try
                newpost参数 = HttpWebRequest.Create(post参数.PostPageUri)
                newpost参数.Method = WebRequestMethods.Http.Post '请求类型
                newpost参数.Accept = "*/*"
                newpost参数.Headers("x-flash-version") = "12,0,0,77"
                newpost参数.Timeout = 20000 '超时时间，毫秒
                newpost参数.ReadWriteTimeout = newpost参数.Timeout
                newpost参数.Referer = post参数.RefPageUri.AbsoluteUri
                newpost参数.ContentType = "application/x-www-form-urlencoded"
                newpost参数.UserAgent = useragent
                newpost参数.KeepAlive = True '该属性指示Internet资源请求是与持久性Internet连接一起发出的。
                newpost参数.CookieContainer = New CookieContainer
                newpost参数.CookieContainer.SetCookies(post参数.PostPageUri, cookies) '在这里导入cookies #####
                ' A proxy is set only for a non-empty string; otherwise the request keeps its
                ' default proxy setting, unlike the GET path.
                If post参数.Proxy IsNot Nothing AndAlso post参数.Proxy <> "" Then newpost参数.Proxy = New WebProxy(post参数.Proxy)
                ' ContentLength must be the byte count, not the character count: "a=中" has 3
                ' characters but 5 UTF-8 bytes.
                Dim rq As Byte() = Encoding.UTF8.GetBytes(post参数.PostMsg) '转换post内容为byte
                newpost参数.ContentLength = rq.Length '指定post内容长度
                ' Writing the body happens before the ownership check below, so a POST whose
                ' caller has already given up still sends its body; only BeginGetResponse is
                ' skipped.
                Dim newStream As IO.Stream = newpost参数.GetRequestStream() '获得请求流
                newStream.Write(rq, 0, rq.Length)   ' 写post内容到输入流
                newStream.Close() '关闭流
                SyncLock 锁
                    If 当前线程 IsNot Threading.Thread.CurrentThread Then Exit Sub
                    当前请求 = newpost参数
                End SyncLock
                newpost参数.BeginGetResponse(New AsyncCallback(AddressOf Compleatepost), newpost参数) '开始异步获取返回值
            Catch ex As Exception
                newpost参数.Abort()
            End Try
        End Sub

        ''' <summary>
        ''' EndGetResponse throws for timeouts and non-success status codes, so those cases leave
        ''' html as "" and the caller runs to its time limit.
        ''' </summary>
        Private Sub Compleateget(ByVal asyncResult As IAsyncResult)
            Dim gethttpWebRequest As HttpWebRequest = TryCast(asyncResult.AsyncState, HttpWebRequest)
            Dim gethttpWebResponse As HttpWebResponse
            Try
                gethttpWebResponse = TryCast(gethttpWebRequest.EndGetResponse(asyncResult), HttpWebResponse)
            Catch ex As Exception
                If gethttpWebRequest Is 当前请求 Then html = ""
                gethttpWebRequest.Abort()
                Exit Sub
            End Try
            Dim reader As New IO.StreamReader(gethttpWebResponse.GetResponseStream, 编码)
            Dim responseBuilder As New StringBuilder
            Try
                If asyncResult Is Nothing Then
                    Exit Sub
                Else
                    ' The body is read fully before taking 锁, so the lock is never held during
                    ' network reads.
                    Dim 内容 As String = reader.ReadToEnd '获取html
                    SyncLock 锁
                        ' Only the request the caller is still waiting for may publish its result;
                        ' a stale request is simply closed.
                        If gethttpWebRequest Is 当前请求 Then
                            html = 内容
                            ' The container holds the cookies loaded before sending plus any the
                            ' response set, and GetCookieHeader returns them as "a=1; b=2" for the
                            ' GET address.
                            cookies = gethttpWebRequest.CookieContainer.GetCookieHeader(get参数.GetPageUri) 'get 此地址的cookie
                            cookies = cookies.Replace("; ", "; ") '获取cookies
                        End If
                    End SyncLock
                    ' Aborting after the body is read releases the connection even though
                    ' KeepAlive was requested.
                    gethttpWebRequest.Abort()
                    gethttpWebResponse.Close()
                    reader.Close()
                End If
            Catch ex As Exception
                gethttpWebRequest.Abort()
                gethttpWebResponse.Close()
                reader.Close()
            End Try
        End Sub
        ''' <summary>
        ''' Mirrors Compleateget but leaves cookies unchanged after a POST.
        ''' </summary>
        Private Sub Compleatepost(ByVal asyncResult As IAsyncResult)
            Dim posthttpWebRequest As HttpWebRequest = TryCast(asyncResult.AsyncState, HttpWebRequest)
            Dim posthttpWebResponse As HttpWebResponse
            Try
                posthttpWebResponse = TryCast(posthttpWebRequest.EndGetResponse(asyncResult), HttpWebResponse)
            Catch ex As Exception
                If posthttpWebRequest Is 当前请求 Then html = ""
                posthttpWebRequest.Abort()
                Exit Sub
            End Try
            Dim reader As New IO.StreamReader(posthttpWebResponse.GetResponseStream, 编码)
            Dim responseBuilder As New StringBuilder
            Try
                If asyncResult Is Nothing Then
                    Exit Sub
                Else
                    Dim 内容 As String = reader.ReadToEnd '获取html
                    SyncLock 锁
                        If posthttpWebRequest Is 当前请求 Then html = 内容
                    End SyncLock
                    posthttpWebRequest.Abort()
                    posthttpWebResponse.Close()
                    reader.Close()
                End If
            Catch ex As Exception
                posthttpWebRequest.Abort()
                posthttpWebResponse.Close()
                reader.Close()
            End Try
        End Sub
    End Class

    Friend Class mcd
        ''' <summary>
        ''' Returns the Model of the first disk drive WMI lists with spaces removed, or "" when none
        ''' exists or the read fails.
        ''' </summary>
        Private Function GetDiskModel() As String
            Try
                Dim drivemode As String = ""
                Dim disk As Management.ManagementClass = _
                    New Management.ManagementClass("win32_DiskDrive")
                For Each o As Management.ManagementObject In disk.GetInstances
                    drivemode = o.Properties("Model").Value.ToString
                    drivemode = drivemode.Replace(" ", "")
                    Exit For
                Next
                Return drivemode
            Catch
                Return ""
            End Try
        End Function
        ''' <summary>
        ''' Takes SerialNumber from the first Win32_PhysicalMedia entry; a missing value throws on
        ''' ToString and yields "".
        ''' </summary>
        Private Function GetDiskID() As String
            Try
                Dim search As New Management.ManagementObjectSearcher("Select * From Win32_PhysicalMedia")
                Dim DiskID As String = ""
                For Each disk As Management.ManagementObject In search.Get()
                    DiskID = disk.Properties("SerialNumber").Value.ToString '在代码中，我们使用Properties(“").Value将获得其它的相关信息。
                    DiskID = DiskID.Replace(" ", "")
                    Exit For
                Next
                Return DiskID
            Catch
                Return ""
            End Try
        End Function
        ''' <summary>
        ''' Returns ProcessorId of the first processor instance, or "" on any failure.
        ''' </summary>
        Private Function GetCpuID() As String
            Try
                Dim CpuId As String = ""
                Dim mc As System.Management.ManagementClass = _
                  New System.Management.ManagementClass("Win32_Processor")
                For Each o As Management.ManagementObject In mc.GetInstances
                    CpuId = o.Properties("ProcessorId").Value.ToString
                    Exit For
                Next
                Return CpuId
            Catch
                Return ""
            End Try
        End Function
        Private Function GetDiskSpace() As String
            Dim SearchSpace As New Management.ManagementObjectSearcher _
                ("Select * From Win32_PhysicalMedia")
            Dim QuerySpace As Management.ManagementObject
            Dim Space As ULong
            For Each QuerySpace In SearchSpace.Get
                Space = CULng(QuerySpace.Item("Size"))
                Exit For
            Next
            Return Space.ToString
        End Function

        ''' <summary>
        ''' Concatenates the three values with no separator, so "ABC", "123" and "XYZ" give
        ''' "ABC123XYZ" and an empty part simply disappears; End in the handler terminates the whole
        ''' application.
        ''' </summary>
        Friend Function gtmcd() As String
            Try
                Dim test As String = ""
                test += GetDiskModel() + GetDiskID() + GetCpuID()
                Return test
            Catch ex As Exception
                End
            End Try
        End Function
    End Class
End Module
