' Runs a grouped error-tolerance tool, account menu actions and an announcement ticker on the main
' form. Numbers pasted into dgv分组容错 are checked row by row with 公式检验, either against every
' generated three-digit code or against one typed code. The per-row results are intersected by
' 求连续错误交集 into TextBox142. From there the list can be copied, sent to another tab, or added as
' rows in dgv交集工具, which can then be exported to text files. RadioButton153 picks which pair of
' combo boxes supplies the formula key and parameter. Timer3 polls the server time and
' announcement, and Timer4 scrolls the announcement.
Imports updt.Class1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the last value returned by 返回服务器时间, either a parsed server time or the failure
    ''' sentinel.
    ''' </summary>
    Dim dt As Date
    Dim 公告 As String
    ''' <summary>
    ''' 断网次数 counts consecutive failed time fetches. 滚动位置 counts how many characters have been
    ''' trimmed from the scrolling label.
    ''' </summary>
    Dim 断网次数, 滚动位置 As Integer

    ''' <summary>
    ''' Appends each number parsed from the clipboard as a new row: a 1-based sequence number in
    ''' column 0 and the number in column 1. Any exception, such as unreadable clipboard text, is
    ''' swallowed silently.
    ''' </summary>
    Private Sub Button467_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button467.Click
        Try
            Dim s = My.Computer.Clipboard.GetText
            Dim a号码() As String
            If RadioButton153.Checked = True Then
                a号码 = 返回数字数组不排序(CheckBox238.Checked, s, ComboBox76.Text)
            Else
                a号码 = 返回数字数组不排序(CheckBox238.Checked, s, ComboBox79.Text)
            End If

            With dgv分组容错
                For i = 0 To a号码.Length - 1
                    .Rows.Add(.RowCount + 1, a号码(i))
                Next
                ' The guard is needed because setting this property to -1 on an empty grid is out
                ' of range.
                If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                GroupBox140.Text = "分组数据 共计" & .RowCount
            End With
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Adds the whole TextBox142 list as one row of dgv交集工具, labelled "数据N" from the counter 粘贴大底数.
    ''' When CheckBox225 is checked, the grid and the counter are reset first. In the free edition
    ''' the grid holds at most 5 rows. The cap is checked before the counter increments, so a
    ''' rejected add leaves the counter unchanged.
    ''' </summary>
    Private Sub Button469_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button469.Click
        With dgv交集工具
            If CheckBox225.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim s = TextBox142.Text
            Dim a号码() As String = 返回数字数组(True, s, "以逗号隔开的数字组")
            If 免费版 Then
                If .RowCount >= 5 Then
                    MsgBox("单次最多过滤5组数据! 如需操作更多需要以上升级，感谢支持")
                    Return
                End If
            End If
            粘贴大底数 += 1

            ' With CheckBox226 checked, the row also gets the four counts from 统计0123D and the
            ' 大底单码排序 string. Otherwise only the first six columns are filled.
            If CheckBox226.Checked Then
                Dim a统计() As Integer = 统计0123D(a号码, TextBox41.Text)
                .Rows.Add("", "", .RowCount + 1, "数据" & 粘贴大底数, Join(a号码, " "), a号码.Length, a统计(0), a统计(1), a统计(2), a统计(3), 大底单码排序(a号码))
            Else
                .Rows.Add("", "", .RowCount + 1, "数据" & 粘贴大底数, Join(a号码, " "), a号码.Length)
            End If

            TabControl2.SelectedTab = TabPage3
        End With
    End Sub

    Private Sub Button557_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button557.Click
        分组容错()
    End Sub

    Private Sub Button468_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button468.Click
        With dgv分组容错
            .Rows.Clear()
        End With
    End Sub

    ''' <summary>
    ''' For each grid row, every code from 混淆("0123456789", 3) is tested against that row's number,
    ''' and the passing codes become one array. The arrays are stored in grid row order, which
    ''' matters because 求连续错误交集 works on consecutive rows using the start and call values from the
    ''' two numeric controls.
    ''' </summary>
    Private Sub Button558_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button558.Click
        Dim 起始 As Integer = NumericUpDown355.Value
        Dim 呼叫 As Integer = NumericUpDown356.Value
        Dim new_list_alla As New List(Of String)
        Dim lst_lstbp As New List(Of String())
        Dim tmp As String
        Dim str_key, ba As String
        Dim a小码() As String
        Dim 全选 As Boolean = CheckBox190.Checked
        If RadioButton153.Checked Then
            str_key = ComboBox76.Text
            ba = ComboBox77.Text
        Else
            str_key = ComboBox79.Text
            ba = ComboBox78.Text
        End If
        a小码 = 混淆("0123456789", 3)
        For i = 0 To dgv分组容错.RowCount - 1
            new_list_alla.Clear()
            For j = 0 To a小码.Length - 1
                tmp = a小码(j)
                Dim b = dgv分组容错.Item(1, i).Value.ToString
                If 公式检验(str_key, tmp, b, ba, False, 全选) = True Then
                    new_list_alla.Add(tmp)
                End If
            Next
            lst_lstbp.Add(new_list_alla.ToArray)
        Next
        a小码 = 求连续错误交集(lst_lstbp, 起始, 呼叫)

        TextBox142.Text = Join(a小码, ",")
        GroupBox141.Text = "错误交集 共计" & a小码.Count
    End Sub

    Private Sub Button559_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button559.Click
        Try
            My.Computer.Clipboard.SetText(TextBox142.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Tests the single code in TextBox172 against every row. Passing rows get their default color
    ''' back and failing rows turn red. a counts passes, a_yes counts failures, a_no is the current
    ''' run of consecutive failures and max is the longest run. Example: pass, fail, fail, pass,
    ''' fail gives a=2, a_yes=3, max=2.
    ''' </summary>
    Private Sub Button560_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button560.Click
        Dim s = TextBox172.Text
        Dim new_list_alla As New List(Of String)
        Dim lst_lstbp As New List(Of String())
        Dim tmp As String
        Dim 除数, ba As String
        Dim a = 0
        Dim a_no = 0
        Dim a_yes = 0
        Dim max = 0
        Dim 全选 As Boolean = CheckBox190.Checked
        If RadioButton153.Checked Then
            除数 = ComboBox76.Text
            ba = ComboBox77.Text
        Else
            除数 = ComboBox79.Text
            ba = ComboBox78.Text
        End If
        For i = 0 To dgv分组容错.RowCount - 1
            tmp = s
            Dim b = dgv分组容错.Item(1, i).Value.ToString
            If 公式检验(除数, tmp, b, ba, False, 全选) = True Then
                a += 1
                a_no = 0
                Me.dgv分组容错.Rows(i).DefaultCellStyle.BackColor = Color.Empty
            Else
                a_yes += 1
                a_no += 1
                If max < a_no Then max = a_no
                Me.dgv分组容错.Rows(i).DefaultCellStyle.BackColor = Color.Red
            End If
        Next
        Label563.Text = "共计" & a & "组 错误" & a_yes & "组  最高错误连组数" & max & "组"
    End Sub

    ''' <summary>
    ''' Copies the result list to TextBox146, shows the count of items parsed from it, then switches
    ''' to TabPage32.
    ''' </summary>
    Private Sub Button561_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button561.Click
        Try
            TextBox146.Text = TextBox142.Text
            GroupBox136.Text = "生成胆码 共" & 返回数字数组(False, TextBox146.Text, "0123456789").Length & "码"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Collects column 4 numbers and column 2 sequence numbers from rows whose column 0 is
    ''' non-empty. Each list is written as "&lt;sequence&gt;.txt" in the chosen folder using the
    ''' system default encoding, overwriting any existing file. Cancelling the folder dialog exits
    ''' before anything is written.
    ''' </summary>
    Private Sub Button562_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button562.Click
        Dim lst_str交集 As New List(Of String)
        Dim lst_str名称 As New List(Of String)
        Dim c_str交集 As String
        Dim c数组() As String
        For i = 0 To dgv交集工具.Rows.Count - 1
            If CStr(dgv交集工具.Item(0, i).Value) <> "" Then
                lst_str交集.Add(dgv交集工具.Item(4, i).Value.ToString)
                lst_str名称.Add(dgv交集工具.Item(2, i).Value.ToString)
            End If
        Next
        Dim sfd As New FolderBrowserDialog : If sfd.ShowDialog = DialogResult.Cancel Then Exit Sub
        For i = 0 To lst_str交集.Count - 1
            c_str交集 = lst_str交集(i)
            c数组 = 返回数字数组(True, c_str交集, "以逗号隔开的数字组")
            My.Computer.FileSystem.WriteAllText(sfd.SelectedPath & "\" & lst_str名称(i) & ".txt", Join(c数组, ","), False, System.Text.Encoding.Default)
        Next
    End Sub

    ''' <summary>
    ''' Works like the single-list add, but adds one row per array in lst每组交集. If the free-edition
    ''' cap is hit, it returns mid-loop: rows added so far stay, and the tab is not switched.
    ''' </summary>
    Private Sub Button563_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button563.Click
        If lst每组交集.Count = 0 Then MsgBox("没有数据") : Exit Sub
        With dgv交集工具
            If CheckBox225.Checked Then
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If
            Dim s() As String, a统计() As Integer
            For i = 0 To lst每组交集.Count - 1
                s = lst每组交集(i)
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("单次最多过滤5组数据! 如需操作更多需要以上升级，感谢支持")
                        Return
                    End If
                End If
                粘贴大底数 += 1
                If CheckBox226.Checked Then
                    a统计 = 统计0123D(s, TextBox41.Text)
                    .Rows.Add("", "", .RowCount + 1, "数据" & 粘贴大底数, Join(s, " "), s.Length, a统计(0), a统计(1), a统计(2), a统计(3), 大底单码排序(s))
                Else
                    .Rows.Add("", "", .RowCount + 1, "数据" & 粘贴大底数, Join(s, " "), s.Length)
                End If

            Next

            TabControl2.SelectedTab = TabPage3
        End With

    End Sub


    ''' <summary>
    ''' Needs both stored credentials to be non-empty. It refreshes the user info, and opens
    ''' recharge only if that refresh returns True.
    ''' </summary>
    Private Sub 充值ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 充值ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox("尚未登录或绑定")
        ElseIf 用户登录.获取用户信息(用户登录.成功用户名, 用户登录.成功密码, False) = True Then
            用户登录.充值()
        End If
    End Sub

    ''' <summary>
    ''' Same login gate and refresh as recharge, then opens the income and expense records.
    ''' </summary>
    Private Sub 付费记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 付费记录ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox("尚未登录或绑定")
        ElseIf 用户登录.获取用户信息(用户登录.成功用户名, 用户登录.成功密码, False) = True Then
            用户登录.查看收支记录()
        End If
    End Sub

    ''' <summary>
    ''' An exception from clipboard access is ignored, so no confirmation message is shown in that
    ''' case.
    ''' </summary>
    Private Sub 复制邀请码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制邀请码ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox("尚未登录或绑定")
            Exit Sub
        End If
        Try
            My.Computer.Clipboard.SetText(用户登录.成功邀请码)
            MsgBox("已复制邀请码：" & 用户登录.成功邀请码 & " 到剪贴板")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expects the response body to be a count of seconds and adds it to the 1970-01-01 epoch, with
    ''' no time zone conversion. CInt limits the value to the Int32 range. Any failure, whether
    ''' network, non-numeric text or overflow, yields the fixed sentinel date that Timer3_Tick tests
    ''' for.
    ''' </summary>
    Private Function 返回服务器时间() As Date
        Dim http As New updt.Class1.返回网页源码
        Dim r As String
        Try
            r = http.返回网页源码("https://vimg.baidu.com/vemoji/v1/emoji?ort=1&page=0&limit=130", System.Text.Encoding.UTF8)
            dt = DateTime.Parse("1970-1-1 0:0:00").AddSeconds(CInt(r))
        Catch ex As Exception
            dt = DateTime.Parse("1949/10/1 0:0:0")
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Stops itself while the blocking network calls run, so ticks cannot overlap, and restarts
    ''' with a 20-second interval at the end. The failure count is not reset after the alert, so
    ''' each later failing tick starts gb again. The modal MsgBox also delays the restart until it
    ''' is dismissed.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        WebBrowser1.Refresh()
        用户登录.获取公告()
        Dim 当前时间 = 返回服务器时间()
        If 当前时间.Date = DateTime.Parse("1949/10/1 0:0:0") Then
            断网次数 += 1
        Else
            断网次数 = 0
        End If
        If 断网次数 >= 3 Then
            Dim th As New Threading.Thread(AddressOf gb)
            th.Start()
            MsgBox("此客户端网络连续三次不通，请检查开始客户端!!")
        End If

        ' Pauses the ticker while the announcement is swapped. The label is reset only when the
        ' text actually changed, so an unchanged announcement keeps scrolling from its current
        ' position.
        Timer4.Stop()
        If 公告 <> 用户登录.公告 Then
            公告 = 用户登录.公告
            Label652.Text = 用户登录.公告
        End If
        Timer4.Start()
        Timer3.Interval = 20000
        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Slides the label 10 px left per tick until Left drops below 23, then removes the first
    ''' character each tick. After 公告.Length removals, it resets to Left 980 with the full text.
    ''' Example: from 980, it takes 96 ticks to reach 20. An empty announcement leaves the label
    ''' untouched while the timer keeps running.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If 公告 Is Nothing OrElse 公告 = "" Then
        Else
            Timer4.Stop()
            Dim newstr = Label652.Text
            If Label652.Left >= 23 Then
                Label652.Left -= 10
            Else
                滚动位置 += 1
                Label652.Text = newstr.Substring(1, newstr.Length - 1)
                If 滚动位置 >= 公告.Length Then
                    滚动位置 = 0
                    Label652.Left = 980
                    Label652.Text = 公告
                End If
            End If

            Timer4.Start()
        End If
    End Sub

    ''' <summary>
    ''' Opens the login form showing only the tab at index 3 of tps. Every other page is detached
    ''' from TabControl1 by clearing its Parent.
    ''' </summary>
    Private Sub 绑定手机号ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 绑定手机号ToolStripMenuItem.Click
        If 用户登录.成功用户名 = "" OrElse 用户登录.成功密码 = "" Then
            MsgBox("尚未登录或绑定")
        Else
            With 用户登录
                .Text = ""
                .Show()
                For i = 0 To .tps.Length - 1
                    If i = 3 Then
                        .tps(i).Parent = .TabControl1
                    Else
                        .tps(i).Parent = Nothing
                    End If

                Next

            End With
        End If
    End Sub

    ''' <summary>
    ''' Runs the single-code check automatically once the text is exactly three characters and
    ''' IsNumeric accepts it.
    ''' </summary>
    Private Sub TextBox172_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox172.TextChanged
        Dim s = TextBox172.Text
        If s.Length = 3 And IsNumeric(s) = True Then
            Button560.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' For these fixed options ComboBox100 is disabled; any other choice enables it.
    ''' </summary>
    Private Sub ComboBox101_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox101.SelectedIndexChanged
        Dim str As String
        str = ComboBox101.Text
        Select Case str
            Case "大", "中", "小", "合", "单", "双", "十杀一", "4杀1"
                ComboBox100.Enabled = False
            Case Else
                ComboBox100.Enabled = True
        End Select
    End Sub
End Class
