' Downloads one file from an FTP server into a local folder by copying the response stream into a
' new local file in fixed-size chunks. The remote address is ftpPath followed directly by
' fileName, and the local file is filePath, a backslash, then fileName. With Option Strict Off,
' the untyped WebRequest.Create result can be assigned to an FtpWebRequest without a cast.
Option Strict Off
Imports System.IO
Imports System.Net
Partial Module Module1
    Partial Public Class FtpHelper '实例化ftp帮助组件
        Public Sub Download(ByVal userId As String, ByVal pwd As String, ByVal ftpPath As String, ByVal filePath As String, ByVal fileName As String)
            Try
                ' FileMode.Create truncates or creates the local file before any request is sent.
                Using fs As New FileStream(filePath & "\" & fileName, FileMode.Create)
                    Dim reqFtp As FtpWebRequest
                    reqFtp = WebRequest.Create(New Uri(ftpPath & fileName))
                    reqFtp.Method = WebRequestMethods.Ftp.DownloadFile
                    reqFtp.UseBinary = True
                    reqFtp.Credentials = New NetworkCredential(userId, pwd)
                    ' Active mode is used, so the server opens the data connection back to this
                    ' machine.
                    reqFtp.UsePassive = False
                    Using ftpResp As FtpWebResponse = reqFtp.GetResponse
                        Using ftpStream As Stream = ftpResp.GetResponseStream
                            Dim fileSize As Long = ftpResp.ContentLength
                            Dim bufferSize As Integer = 2048
                            ' A VB array bound is the upper index, so this holds 2049 bytes, but
                            ' only 2048 are ever requested per read.
                            Dim buffer(bufferSize) As Byte
                            Dim readCount As Integer
                            readCount = ftpStream.Read(buffer, 0, bufferSize)
                            ' Read returns 0 only at end of stream; shorter chunks are written
                            ' using their actual count.
                            Do While readCount > 0
                                fs.Write(buffer, 0, readCount)
                                readCount = ftpStream.Read(buffer, 0, bufferSize)
                            Loop
                            ftpStream.Close()
                            fs.Close()
                            ftpResp.Close()
                        End Using
                    End Using
                End Using
            Catch ex As Exception
                Throw ex
            End Try
        End Sub


    End Class
End Module
