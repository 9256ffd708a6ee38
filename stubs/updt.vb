' Stand-in for the maker's separate library "updt" (not available here): the game's name,
' the following period numbers, and a plain HTTP GET of a page.
Namespace Global.updt
    Public Class Class1

        ' The game's name comes from the appSettings key 彩票名称; a 3-digit game when unset.
        Public ReadOnly Property 彩票名称 As String
            Get
                Dim s As String = System.Configuration.ConfigurationManager.AppSettings("彩票名称")
                If String.IsNullOrEmpty(s) Then s = "福彩3D"
                Return s
            End Get
        End Property

        ' The period after 期号: its trailing number plus one, at the same width.
        Public Function 求下期期号(ByVal 期号 As String) As String
            Return 求下N期号(期号, 1)
        End Function

        ' The period n after 期号.
        Public Function 求下N期号(ByVal 期号 As String, ByVal n As Integer) As String
            Dim i As Integer = 期号.Length
            Do While i > 0 AndAlso Char.IsDigit(期号(i - 1))
                i -= 1
            Loop
            If i = 期号.Length Then Return 期号
            Dim 数字 As String = 期号.Substring(i)
            Dim 下期 As String = (Decimal.Parse(数字) + n).ToString()
            Return 期号.Substring(0, i) & 下期.PadLeft(数字.Length, "0"c)
        End Function

        Public Class 返回网页源码
            ' Fetches url with an HTTP GET and decodes the body with encoding.
            Public Function 返回网页源码(ByVal url As String, ByVal encoding As System.Text.Encoding) As String
                Using wc As New System.Net.WebClient()
                    wc.Encoding = encoding
                    Return wc.DownloadString(url)
                End Using
            End Function
        End Class
    End Class
End Namespace
