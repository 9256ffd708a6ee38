' Computes digit patterns of a draw number given as a string of digit characters, and lists,
' uploads and deletes files over FTP. The 条件计算 functions read each digit with Val. Most of them
' treat a 3-character string as three positions and any other length as its first two, and return
' either digit strings or single digits kept in range with Mod 10. The combined functions call the
' pair sum, difference and product functions, join their outputs in a fixed order, and can pass
' the result through 去重. Each FtpHelper method builds its own FtpWebRequest from a user name,
' password and URL, and Upload's retry limit reads counters kept outside the method.
Imports System.Data.OleDb
Imports System.Reflection
Imports System.Text
Imports System.Collections.Generic
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.IO
Imports System.Security.Cryptography
Imports System.Net.Sockets
Imports System.Net
Imports System.Management
Imports BRITEREL.条件

Partial Module Module1
    Partial Friend Class 条件计算
        ''' <summary>
        ''' Maps each digit of a string of any length to its remainder mod 3, then sorts the
        ''' remainders so digit order does not matter; "305" gives 0,0,2 and returns "002".
        ''' </summary>
        Public Shared Function 返回组选012路(ByVal 奖号 As String) As String
            Dim tmp As New List(Of String)
            For i As Integer = 0 To 奖号.Length - 1
                ' The Integer remainder is converted to a string when it is added, because the
                ' list holds strings.
                tmp.Add(Val(奖号(i)) Mod 3)
            Next
            tmp.Sort()
            Return Join(tmp.ToArray, "")
        End Function

        ''' <summary>
        ''' Gives one label per digit for a string of any length: 0–2 is 小, 7–9 is 大, and 3–6 is 中,
        ''' so "092" gives "小大小".
        ''' </summary>
        Public Shared Function 返回大中小(ByVal 奖号 As String) As String
            Dim sb As New StringBuilder
            Dim tmpTc As Integer
            For i As Integer = 0 To 奖号.Length - 1
                tmpTc = Val(奖号(i))
                If tmpTc < 3 Then
                    sb.Append("小")
                ElseIf tmpTc > 6 Then
                    sb.Append("大")
                Else
                    sb.Append("中")
                End If
            Next
            Return sb.ToString()
        End Function
        ''' <summary>
        ''' Max and Min compare characters, and for the digits 0–9 that order matches their values;
        ''' "382" has max '8' and min '2', and 10 Mod 10 returns 0. An empty string makes Max throw.
        ''' </summary>
        Public Shared Function 返回大小合(ByVal 奖号 As String) As Integer
            Dim tmps As Char() = 奖号.ToCharArray()
            Return (Val(tmps.Max()) + Val(tmps.Min())) Mod 10
        End Function
        ''' <summary>
        ''' Uses the same largest and smallest digit as 返回大小合, but multiplies them; "382" gives 16
        ''' Mod 10 = 6.
        ''' </summary>
        Public Shared Function 返回大小积(ByVal 奖号 As String) As Integer
            Dim tmps As Char() = 奖号.ToCharArray()
            Return (Val(tmps.Max()) * Val(tmps.Min())) Mod 10
        End Function
        ''' <summary>
        ''' Counts the distinct digits that belong to at least one pair of consecutive values; "546"
        ''' gives 3.
        ''' </summary>
        Public Shared Function 返回连号数(ByVal 奖号 As String) As Integer
            Return 返回连号(奖号).Count
        End Function
        ''' <summary>
        ''' Sorting the characters puts the digits in ascending order, so consecutive values end up
        ''' side by side. Each digit is added once, in the order it is found: "546" sorts to "456"
        ''' and yields [5,4,6]. Equal digits never form a pair, so "445" yields [5,4]. The list is
        ''' empty when no two digits are consecutive.
        ''' </summary>
        Public Shared Function 返回连号(ByVal 奖号 As String) As List(Of Integer)
            Dim tmps As New List(Of Integer)
            Dim tmp As Char() = 奖号.ToCharArray()
            Array.Sort(tmp)
            For i As Integer = 1 To tmp.Length - 1
                If Val(tmp(i)) = Val(tmp(i - 1)) + 1 Then
                    ' The Contains checks keep a digit from being added twice when it belongs to
                    ' two pairs, as 5 does in 4-5-6.
                    If Not tmps.Contains(Val(tmp(i))) Then tmps.Add(Val(tmp(i)))
                    If Not tmps.Contains(Val(tmp(i - 1))) Then tmps.Add(Val(tmp(i - 1)))
                End If
            Next
            Return tmps
        End Function
        ''' <summary>
        ''' Adds the consecutive digits found by 返回连号 and keeps the last digit; "546" gives 15 Mod
        ''' 10 = 5, and input with no consecutive digits gives 0.
        ''' </summary>
        Public Shared Function 返回连号合(ByVal 奖号 As String) As Integer
            Return 返回连号(奖号).Sum() Mod 10
        End Function
        ''' <summary>
        ''' Uses the position pairs (0,1), (0,2) and (1,2), so "379" gives 0, 2 and 6 and returns
        ''' "026". Any other length uses only the first two characters, and a string shorter than
        ''' two characters raises an index error.
        ''' </summary>
        Public Shared Function 返回两码合不去重(ByVal 奖号 As String) As String
            Dim tmp As Integer
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = (Val(奖号(1)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(2)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(1)) + Val(奖号(2))) Mod 10 : tmps.Add(tmp.ToString())
            Else
                tmp = (Val(奖号(1)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
            End If
            Return Join(tmps.ToArray, "")
        End Function

        ''' <summary>
        ''' For each position pair, writes the absolute difference d followed by (10 − d) Mod 10.
        ''' "379" gives 4,6 then 6,4 then 2,8, which is "464628". A difference of 0 writes "00".
        ''' </summary>
        Public Shared Function 返回两码差进位(ByVal 奖号 As String) As String
            Dim tmp As Integer
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                tmps.Add(tmp.ToString())
                tmps.Add(((10 - tmp) Mod 10).ToString())
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(2)))
                tmps.Add(tmp.ToString())
                tmps.Add(((10 - tmp) Mod 10).ToString())
                tmp = Math.Abs(Val(奖号(1)) - Val(奖号(2)))
                tmps.Add(tmp.ToString())
                tmps.Add(((10 - tmp) Mod 10).ToString())
            Else
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                tmps.Add(tmp.ToString())
                tmps.Add(((10 - tmp) Mod 10).ToString())
            End If
            Return Join(tmps.ToArray, "")
        End Function

        ''' <summary>
        ''' Uses the same pairs as 返回两码差进位 but writes only the absolute differences, so "379" gives
        ''' "462".
        ''' </summary>
        Public Shared Function 返回两码差不进位(ByVal 奖号 As String) As String
            Dim tmp As Integer
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                tmps.Add(tmp.ToString())
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(2)))
                tmps.Add(tmp.ToString())
                tmp = Math.Abs(Val(奖号(1)) - Val(奖号(2)))
                tmps.Add(tmp.ToString())
            Else
                tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                tmps.Add(tmp.ToString())
            End If
            Return Join(tmps.ToArray, "")
        End Function


        ''' <summary>
        ''' Multiplies the same position pairs and keeps the last digit of each product; "379" gives
        ''' 21, 27 and 63, which is "173".
        ''' </summary>
        Public Shared Function 返回两码积不去重(ByVal 奖号 As String) As String
            Dim tmp As Integer = 1
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = (Val(奖号(1)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(2)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(1)) * Val(奖号(2))) Mod 10 : tmps.Add(tmp.ToString())
            Else
                tmp = (Val(奖号(1)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
            End If
            Return Join(tmps.ToArray, "")
        End Function

        ''' <summary>
        ''' Writes the sum digits first and then the difference-and-complement digits; "379" gives
        ''' "026" + "464628". Copying character by character gives the same result as joining the
        ''' two strings.
        ''' </summary>
        Public Shared Function 返回两码合差进位(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合不去重(奖号)
            Dim tmp2 As String = 返回两码差进位(奖号)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            Return Join(tmps.ToArray, "")
        End Function
        Public Shared Function 返回两码合差不进位(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合不去重(奖号)
            Dim tmp2 As String = 返回两码差不进位(奖号)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            Return Join(tmps.ToArray, "")
        End Function

        ''' <summary>
        ''' Joins three blocks in a fixed order: sums, differences with complements, then plain
        ''' differences. A 3-digit input gives 3 + 6 + 3 = 12 characters, so "379" gives
        ''' "026464628462".
        ''' </summary>
        Public Shared Function 返回进位合差(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合不去重(奖号)
            Dim tmp2 As String = 返回两码差进位(奖号)
            Dim tmp3 As String = 返回两码差不进位(奖号)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            For i As Integer = 0 To tmp3.Length - 1
                tmps.Add(tmp3(i))
            Next
            Return Join(tmps.ToArray, "")
        End Function
        ''' <summary>
        ''' Builds the same 12-character string as 返回进位合差 and passes the whole string through 去重
        ''' once.
        ''' </summary>
        Public Shared Function 返回进位合差去重(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合不去重(奖号)
            Dim tmp2 As String = 返回两码差进位(奖号)
            Dim tmp3 As String = 返回两码差不进位(奖号)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            For i As Integer = 0 To tmp3.Length - 1
                tmps.Add(tmp3(i))
            Next
            Return 去重(Join(tmps.ToArray, ""))
        End Function

        ''' <summary>
        ''' Computes the same sums as 返回两码合不去重; when 去掉重复 is True, the joined string goes through
        ''' 去重.
        ''' </summary>
        Public Shared Function 返回两码合(ByVal 奖号 As String, ByVal 去掉重复 As Boolean) As String
            Dim tmp As Integer
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = (Val(奖号(1)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(2)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(1)) + Val(奖号(2))) Mod 10 : tmps.Add(tmp.ToString())
            Else
                tmp = (Val(奖号(1)) + Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
            End If
            If 去掉重复 Then
                Return 去重(Join(tmps.ToArray, ""))
            Else
                Return Join(tmps.ToArray, "")
            End If
        End Function
        ''' <summary>
        ''' With 进位 set, each difference is followed by its complement, as in 返回两码差进位; without it,
        ''' only the differences are written. 去掉重复 applies 去重 to the joined result.
        ''' </summary>
        Public Shared Function 返回两码差(ByVal 奖号 As String, ByVal 去掉重复 As Boolean, ByVal 进位 As Boolean) As String
            Dim tmp As Integer
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                If 进位 Then
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                    tmps.Add(tmp.ToString())
                    tmps.Add(((10 - tmp) Mod 10).ToString())
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(2)))
                    tmps.Add(tmp.ToString())
                    tmps.Add(((10 - tmp) Mod 10).ToString())
                    tmp = Math.Abs(Val(奖号(1)) - Val(奖号(2)))
                    tmps.Add(tmp.ToString())
                    tmps.Add(((10 - tmp) Mod 10).ToString())
                Else
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                    tmps.Add(tmp.ToString())
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(2)))
                    tmps.Add(tmp.ToString())
                    tmp = Math.Abs(Val(奖号(1)) - Val(奖号(2)))
                    tmps.Add(tmp.ToString())
                End If
            Else
                If 进位 Then
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                    tmps.Add(tmp.ToString())
                    tmps.Add(((10 - tmp) Mod 10).ToString())
                Else
                    tmp = Math.Abs(Val(奖号(0)) - Val(奖号(1)))
                    tmps.Add(tmp.ToString())
                End If
            End If
            If 去掉重复 Then
                Return 去重(Join(tmps.ToArray, ""))
            Else
                Return Join(tmps.ToArray, "")
            End If
        End Function
        ''' <summary>
        ''' Computes the same products as 返回两码积不去重, with 去重 applied to the joined string when 去掉重复
        ''' is True.
        ''' </summary>
        Public Shared Function 返回两码积(ByVal 奖号 As String, ByVal 去掉重复 As Boolean) As String
            Dim tmp As Integer = 1
            Dim tmps As New List(Of String)
            If 奖号.Length = 3 Then
                tmp = (Val(奖号(1)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(2)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
                tmp = (Val(奖号(1)) * Val(奖号(2))) Mod 10 : tmps.Add(tmp.ToString())
            Else
                tmp = (Val(奖号(1)) * Val(奖号(0))) Mod 10 : tmps.Add(tmp.ToString())
            End If
            If 去掉重复 Then
                Return 去重(Join(tmps.ToArray, ""))
            Else
                Return Join(tmps.ToArray, "")
            End If
        End Function

        ''' <summary>
        ''' When 去掉重复 is True, each part is already passed through 去重, and the joined string goes
        ''' through 去重 again because the sum part and the difference part can share digits.
        ''' </summary>
        Public Shared Function 返回两码合差(ByVal 奖号 As String, ByVal 去掉重复 As Boolean, ByVal 进位 As Boolean) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合(奖号, 去掉重复)
            Dim tmp2 As String = 返回两码差(奖号, 去掉重复, 进位)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            If 去掉重复 Then
                Return 去重(Join(tmps.ToArray, ""))
            Else
                Return Join(tmps.ToArray, "")
            End If
        End Function
        ''' <summary>
        ''' Never removes duplicates and never adds complements; "379" gives "026" + "462" + "173" =
        ''' "026462173".
        ''' </summary>
        Public Shared Function 返回合差积(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合(奖号, False)
            Dim tmp2 As String = 返回两码差(奖号, False, False)
            Dim tmp3 As String = 返回两码积(奖号, False)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            For i As Integer = 0 To tmp3.Length - 1
                tmps.Add(tmp3(i))
            Next
            Return Join(tmps.ToArray, "")
        End Function
        ''' <summary>
        ''' Passes each part through 去重 before joining and the whole string again afterwards. The
        ''' differences never include complements here.
        ''' </summary>
        Public Shared Function 返回合差积去重(ByVal 奖号 As String) As String
            Dim tmps As New List(Of String)
            Dim tmp1 As String = 返回两码合(奖号, True)
            Dim tmp2 As String = 返回两码差(奖号, True, False)
            Dim tmp3 As String = 返回两码积(奖号, True)
            For i As Integer = 0 To tmp1.Length - 1
                tmps.Add(tmp1(i))
            Next
            For i As Integer = 0 To tmp2.Length - 1
                tmps.Add(tmp2(i))
            Next
            For i As Integer = 0 To tmp3.Length - 1
                tmps.Add(tmp3(i))
            Next
            Return 去重(Join(tmps.ToArray, ""))
        End Function

    End Class

    Partial Public Class FtpHelper

        ''' <summary>
        ''' A shared, ready-made object for callers; the methods below keep no instance state.
        ''' </summary>
        Public Shared ReadOnly Instance As New FtpHelper()

        ''' <summary>
        ''' Lists the names under ftpPath with NLST in active mode and returns one array entry per
        ''' line. Any failure returns Nothing instead of raising.
        ''' </summary>
        Public Function GetFilePath(userId As String, pwd As String, ftpPath As String) As String()
            Dim ss As New StringBuilder()
            Dim reader As StreamReader
            Dim request As FtpWebRequest
            Dim response As WebResponse
            Dim line As String

            Try
                request = DirectCast(WebRequest.Create(New Uri(ftpPath)), FtpWebRequest)
                request.UseBinary = True
                request.Credentials = New NetworkCredential(userId, pwd)
                request.Method = "nlst"
                request.UsePassive = False
                response = request.GetResponse()
                reader = New StreamReader(response.GetResponseStream())
                line = reader.ReadLine()
                ' In VB, comparing a String with Nothing treats Nothing as "", so the loop stops
                ' at the end of the stream and also at an empty line.
                While line <> Nothing
                    ss.Append(line)
                    ss.Append(vbLf)
                    line = reader.ReadLine()
                End While
                ' Drops the final line feed so that Split does not produce an empty last entry.
                ' With an empty listing, LastIndexOf returns -1, Remove throws, and the Catch
                ' returns Nothing.
                ss.Remove(ss.ToString().LastIndexOf(ControlChars.Lf), 1)
                Dim fileName As String = ss.ToString()
                Dim infos As String() = fileName.Split(New [Char]() {ControlChars.Lf})
                Return infos
            Catch ex As Exception
                ' The exception is only kept in a local variable, so the caller sees just the
                ' Nothing result.
                Dim showException = ex
                Return Nothing
            Finally
                ' Finally also runs after either Return, and each object is closed only if it was
                ' set before a failure.
                If reader IsNot Nothing Then reader.Close()
                If response IsNot Nothing Then response.Close()
            End Try
        End Function

        ''' <summary>
        ''' Sends the file to ftpPath &amp; the file's name, so ftpPath must end with "/". Uses
        ''' passive mode and retries while the shared failure counter is below 3.
        ''' </summary>
        Public Sub Upload(userId As String, pwd As String, filename As String, ftpPath As String)
            Dim flag As Integer = 1
            ' Each pass creates a new request and reopens the file, because an FtpWebRequest
            ' cannot be sent a second time after it is aborted.
            Do While 1 = flag

                Dim fileInfo As New FileInfo(filename)
                Dim request As FtpWebRequest = DirectCast(WebRequest.Create(New Uri(ftpPath & fileInfo.Name)), FtpWebRequest)
                request.Credentials = New NetworkCredential(userId, pwd)
                request.UsePassive = True
                request.KeepAlive = True
                request.Method = "stor"
                request.UseBinary = True
                request.ContentLength = fileInfo.Length
                request.Proxy = Nothing

                Dim buffLength As Integer = 2048
                ' The array bound is 2048, and each Read fills at most buffLength bytes of it.
                Dim buff As Byte() = New [Byte](buffLength) {}
                Dim contentLen As Integer

                Dim fs As FileStream = fileInfo.OpenRead()
                Try
                    Dim stream As Stream = request.GetRequestStream()
                    contentLen = fs.Read(buff, 0, buffLength)
                    ' Read returns 0 only at the end of the file, so the loop stops once the whole
                    ' file has been sent.
                    Do While contentLen <> 0
                        stream.Write(buff, 0, contentLen)
                        contentLen = fs.Read(buff, 0, buffLength)
                    Loop
                    stream.Close()
                    fs.Close()

                    上传成功次数 += 1
                    ' A successful pass has already raised the success counter, so the first
                    ' success ends the retries.
                    Exit Do

                Catch ex As Exception
                    ' Closes the file so the next pass can reopen it, and aborts the request so
                    ' its connection is released.
                    fs.Close()
                    request.Abort()
                    上传失败次数 += 1
                    ' 上传失败次数 is never reset here, so failures from earlier calls also use up
                    ' retries. Once it reaches 3, the method returns without raising.
                    If 上传失败次数 < 3 Then
                        Continue Do
                    End If
                End Try

                ' Reached only after the failure limit is hit, so the caller gets no error.
                Exit Do
            Loop
        End Sub

        ''' <summary>
        ''' Deletes ftpPath &amp; fileName with DELE in active mode. The status text is read but not
        ''' returned, and the response is closed before leaving.
        ''' </summary>
        Public Sub Delete(userId As String, pwd As String, ftpPath As String, fileName As String)
            Try
                Dim listRequest As FtpWebRequest = DirectCast(System.Net.WebRequest.Create(New Uri(ftpPath & fileName)), FtpWebRequest)
                listRequest.Method = "Dele"
                listRequest.UseBinary = True
                listRequest.Credentials = New NetworkCredential(userId, pwd)
                listRequest.UsePassive = False
                Dim listResponse As FtpWebResponse = DirectCast(listRequest.GetResponse(), FtpWebResponse)
                Dim listStatus = listResponse.StatusDescription
                listResponse.Close()
            Catch ex As Exception
                ' Rethrows the failure to the caller, whereas GetFilePath returns Nothing on
                ' failure.
                Throw ex
            End Try
        End Sub

    End Class

End Module
