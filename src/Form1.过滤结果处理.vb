' Displays lottery-number filter results and collects number sets for the form's grids. 过滤结果处理
' fills the result boxes, the 去码 plan text and the optional grouped view, which uses 号码分类显示.
' Number sets come from text files (dialog or drag-and-drop), from the clipboard, or from an HTTP
' chart service in evaluate. The shared 免费版 flag caps several grids at five rows and replaces the
' plan text with a fixed notice. The event handlers share one pattern: a button's parent GroupBox
' decides which grid and combo box are used.
Imports System.io
Imports System.Drawing.Imaging
Imports System.Text
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.Text.RegularExpressions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents is needed so that OpenFileDialog2_FileOk can bind to this dialog with its Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents CheckBox67 As CheckBox
    Friend WithEvents RadioButton101 As RadioButton
    Friend WithEvents TextBox47 As TextBox
    ''' <summary>
    ''' Returns the strings in the response's "data" array. If the response has no such array, it
    ''' returns three empty strings instead of throwing.
    ''' </summary>
    Private Function evaluate(name As String, xing As Integer) As String()
        Dim getcode As New getandpost '建立访问对象
        ' Clears the shared cookies field before the request, so no cookie text from an earlier
        ' call is sent.
        cookies = ""
        Dim pram As String = "lottery_id=" & name & "&count=" & xing
        Dim v As String = getcode.GetTheMsg(New Uri("http://chart-api.example/api/chart20180217/get"), cookies, New Uri("http://chart-api.example/api/chart20180217/get?" & pram)) 'API
        v = Regex.Unescape(v)
        ' A second Unescape decodes escape sequences that the first pass only reduced by one
        ' level, which matters if the payload was escaped twice.
        v = Regex.Unescape(v)
        Dim s As String
        Dim c() As String
        Try
            ' Takes the text between `data": [` and the next "]"; a missing marker makes index 1
            ' out of range and ends in the Catch.
            s = Split(Split(v, "data"": [")(1), "]")(0)
            ' Splitting on quotes with empty entries removed keeps the separators. For example,
            ' `"12","34"` gives "12", ",", "34", and after the loop below that becomes "12", "",
            ' "34".
            c = s.Split(New String() {""""}, StringSplitOptions.RemoveEmptyEntries)
            For i = 0 To c.Length - 1
                c(i) = Replace(c(i), ",", "")
            Next
        Catch ex As Exception
            c = New String() {"", "", ""}
        End Try
        Return c
    End Function
    ''' <summary>
    ''' Writes lst and the array from the complement helper to TextBox50 and TextBox51. Their counts
    ''' go into the captions and TextBox47.
    ''' </summary>
    Private Sub 过滤结果处理(lst As List(Of String))
        Dim arr() As String
        ' In the non-101 mode, lst is first replaced by the output of 转组. All later counts,
        ' including the plan text, then use the converted list.
        If RadioButton101.Checked Then
            TextBox50.Text = Join(lst.ToArray, " ")
            GroupBox4.Text = "过滤结果" & lst.Count
            TextBox47.Text = lst.Count.ToString
            arr = 求直选补集(lst.ToArray)
            TextBox51.Text = Join(arr, " ")
            GroupBox3.Text = "过滤结果" & arr.Count
        Else
            lst = 转组(lst.ToArray)
            TextBox50.Text = Join(lst.ToArray, " ")
            GroupBox4.Text = "过滤结果" & lst.Count
            TextBox47.Text = lst.Count.ToString
            arr = 求组选补集(lst.ToArray)
            TextBox51.Text = Join(arr, " ")
            GroupBox3.Text = "过滤结果" & arr.Count
        End If
        ' The plan is built from TextBox50 and TextBox51 while they still hold space-joined
        ' numbers, before the optional grouping below changes their format.
        With TextBox46
            If 免费版 Then
                .Clear()
                .AppendText("码数超过5码，取最后5码进行过滤")
            Else
                .Clear()
                .AppendText("◆◆{去码方案}◆◆")
                .AppendText(ControlChars.NewLine & "当前单码 {" & lst.Count & "个码}")
                .AppendText(排序大底(TextBox50.Text, CheckBox58.Checked, CheckBox144.Checked))
                .AppendText(ControlChars.NewLine)
                .AppendText(ControlChars.NewLine & "去码单码")
                .AppendText(ControlChars.NewLine & "当前单码 {" & arr.Count & "个码}")
                .AppendText(排序大底(TextBox51.Text, CheckBox58.Checked, CheckBox144.Checked))
                .SelectionStart = 0
                .ScrollToCaret()
            End If
        End With
        ' Runs after the plan because 排序大底 reads the plain space-joined text. Afterwards both boxes
        ' hold three groups separated by ", ".
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(TextBox50.Text)
            TextBox51.Text = 号码分类显示(TextBox51.Text)
        End If
    End Sub
    ''' <summary>
    ''' Sorts space-separated numbers into 豹子, 组三 and 组六 groups. Numbers of any other type are
    ''' dropped. The output always has two ", " separators, even for empty groups, e.g. "a|b, , c".
    ''' </summary>
    Private Function 号码分类显示(s As String) As String
        ' Empty input returns "" rather than ", , ", so a box that has no numbers stays blank.
        If s = "" Then Return ""
        Dim arr() As String = s.Split(New String() {" "}, StringSplitOptions.RemoveEmptyEntries)
        Dim lst As New List(Of List(Of String))
        ' Bucket order is fixed: 0 is 豹子, 1 is 组三, 2 is 组六. This sets the order of the three
        ' output groups.
        For i = 0 To 2
            lst.Add(New List(Of String))
        Next
        For i = 0 To arr.Length - 1
            s = arr(i)
            Dim g As String = 返回组选类型(arr(i))
            If g = "豹子" Then
                lst(0).Add(s)
            ElseIf g = "组三" Then
                lst(1).Add(s)
            ElseIf g = "组六" Then
                lst(2).Add(s)
            End If
        Next
        Return Join(lst(0).ToArray, "|") & ", " & Join(lst(1).ToArray, "|") & ", " & Join(lst(2).ToArray, "|")
    End Function
    ''' <summary>
    ''' Reloads conditions from tj.wtx in the startup folder. It then unchecks CheckBox149 and
    ''' clears the filter record grid, so old records do not stay beside the new conditions.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        导入条件(Me, Application.StartupPath & "\tj.wtx", True)
        CheckBox149.Checked = False
        dgv过滤记录.Rows.Clear()
    End Sub
    Private Sub Button48_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Puts every digit that does not appear in TextBox55 into TextBox58, in ascending order. For
    ''' example, "135" gives "0246789", and an empty box gives all ten digits.
    ''' </summary>
    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged
        Dim s As String = TextBox55.Text
        Dim lst As New List(Of String)
        For i = 0 To 9
            If (Not s.Contains(i.ToString)) Then
                lst.Add(i.ToString)
            End If
        Next
        TextBox58.Text = Join(lst.ToArray, "")
    End Sub
    ''' <summary>
    ''' Sets every radio button labelled 单式 among the Panel children of the first three TabControl2
    ''' pages.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs)
        Dim tp As TabPage
        Dim radio As RadioButton
        For i = 0 To 2
            tp = TabControl2.TabPages(i)
            For Each p As Panel In tp.Controls
                For Each c As Control In p.Controls
                    If TypeOf (c) Is RadioButton Then
                        radio = c
                        If radio.Text = "单式" Then radio.Checked = True
                    End If
                Next
            Next

        Next


    End Sub
    ''' <summary>
    ''' Same idea as Button42_Click, but for 胆拖 radio buttons, using the panels that 找控件组 returns
    ''' for each page.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs)
        Dim tp As TabPage
        Dim radio As RadioButton
        Dim cs() As Control
        For i = 0 To 2
            tp = TabControl2.TabPages(i)
            cs = 找控件组(tp, "Panel")
            For Each c As Control In cs
                For Each a As Control In c.Controls
                    If TypeOf (a) Is RadioButton Then
                        radio = a
                        If radio.Text = "胆拖" Then radio.Checked = True
                    End If
                Next
            Next
        Next
    End Sub
    ''' <summary>
    ''' Adds one grid row per selected file, read with the system default encoding. The columns are
    ''' two blanks, a 1-based sequence number, the file name, the space-joined numbers and their
    ''' count.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        With dgv交集工具
            For i = 0 To OpenFileDialog2.FileNames.Length - 1
                Dim s As String = My.Computer.FileSystem.ReadAllText(OpenFileDialog2.FileNames(i), System.Text.Encoding.Default)
                Dim arr() As String = 返回数字数组(True, s)
                ' The limit is checked before each file is added. When the grid already has five
                ' rows, the remaining files are skipped.
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("免费版最多支持5组")
                        Exit Sub
                    End If
                End If
                ' With CheckBox226 checked, the row also gets four counts from 统计0123D, measured
                ' against TextBox41, plus the 大底单码排序 text.
                If CheckBox226.Checked Then
                    Dim glf() As Integer = 统计0123D(arr, TextBox41.Text)
                    .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog2.FileNames(i)), Join(arr, " "), arr.Length, glf(0), glf(1), glf(2), glf(3), 大底单码排序(arr))
                Else
                    .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(OpenFileDialog2.FileNames(i)), Join(arr, " "), arr.Length)
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' One handler serves ten buttons. Each button's parent GroupBox supplies the target grid and
    ''' its first ComboBox, so the layout must keep them in the same GroupBox.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button43.Click, Button62.Click, Button120.Click, Button100.Click, Button140.Click, Button136.Click, Button132.Click, Button128.Click, Button35.Click, Button124.Click
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim Dgv As DataGridView = 找控件(gb, "DataGridView")
        Dim cbo As ComboBox = 找控件组(gb, "ComboBox")(0)
        With Dgv
            Dim s As String = My.Computer.Clipboard.GetText
            ' Clipboard text is split into entries with the "|" option. Each entry becomes a row
            ' of the entry, the combo text and a checked flag.
            Dim arr() As String = 返回数字数组(False, s, "|")
            For i = 0 To arr.Length - 1
                If 免费版 Then
                    ' The five-row cap applies only to group boxes whose caption contains 和值;
                    ' other groups take any number of rows.
                    If gb.Text.Contains("和值") Then
                        If Dgv.RowCount >= 5 Then
                            MsgBox("免费版最多支持5组")
                            Exit Sub
                        End If
                    End If
                End If
                s = arr(i)
                .Rows.Add(s, cbo.Text, True)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Works like Button35_Click, but parses the clipboard with the 单码 option and caps only group
    ''' boxes whose caption contains 单码.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button149.Click, Button23.Click, Button18.Click, Button27.Click, Button158.Click, Button55.Click, Button31.Click, Button106.Click, Button102.Click, Button145.Click
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim Dgv As DataGridView = 找控件(gb, "DataGridView")
        Dim cbo As ComboBox = 找控件组(gb, "ComboBox")(0)
        With Dgv
            Dim s As String = My.Computer.Clipboard.GetText
            Dim arr() As String = 返回数字数组(False, s, "单码")
            For i = 0 To arr.Length - 1
                If 免费版 Then
                    If gb.Text.Contains("单码") Then
                        If Dgv.RowCount >= 5 Then
                            MsgBox("免费版最多支持5组")
                            Exit Sub
                        End If
                    End If
                End If
                .Rows.Add(arr(i), cbo.Text, True)
            Next
        End With
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button45_Click(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Builds the same rows as OpenFileDialog2_FileOk, but reads files as GB2312 and skips any file
    ''' whose extension is not exactly ".txt".
    ''' </summary>
    Private Sub dgv交集工具_DragDrop(sender As Object, e As DragEventArgs) Handles dgv交集工具.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim path() As String = e.Data.GetData(DataFormats.FileDrop) ' 文件拖拽到窗体效果
            With dgv交集工具
                For i = 0 To path.Length - 1
                    If My.Computer.FileSystem.GetFileInfo(path(i)).Extension <> ".txt" Then
                        MsgBox("此文件已损坏，不能打开！")
                        Continue For
                    End If
                    Dim s As String = My.Computer.FileSystem.ReadAllText(path(i), System.Text.Encoding.GetEncoding("GB2312"))
                    Dim arr() As String = 返回数字数组(True, s)
                    If 免费版 Then
                        If dgv交集工具.RowCount >= 5 Then
                            MsgBox("免费版最多支持5组")
                            Exit Sub
                        End If
                    End If
                    If CheckBox226.Checked Then
                        Dim glf() As Integer = 统计0123D(arr, TextBox41.Text)
                        .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(path(i)), Join(arr, " "), arr.Length, glf(0), glf(1), glf(2), glf(3), 大底单码排序(arr))
                    Else
                        .Rows.Add("", "", .RowCount + 1, My.Computer.FileSystem.GetName(path(i)), Join(arr, " "), arr.Length)
                    End If
                Next
            End With
        End If
    End Sub
    ''' <summary>
    ''' The copy effect is only set for file drops. Other data keeps the default effect of None, so
    ''' DragDrop never sees it.
    ''' </summary>
    Private Sub dgv交集工具_DragEnter(sender As Object, e As DragEventArgs) Handles dgv交集工具.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    ''' <summary>
    ''' Binds the 快速输入0到9 dialog to the clicked text box, then resets the visibility of its
    ''' GroupBox1 check boxes before showing the dialog modally.
    ''' </summary>
    Private Sub TextBox54_Click(sender As Object, e As EventArgs)
        Dim arr() As String = {"0123456789", "987654321", "02468", "13579"}
        快速输入0到9.tb = sender
        For Each c As CheckBox In 快速输入0到9.GroupBox1.Controls
            c.Visible = True
        Next
        For i = 0 To arr.Length - 1
            For Each d As Char In arr(i)
                ' The "+" binds tighter than "&", so digit "0" gives "CheckBox1" and "9" gives
                ' "CheckBox10". The first string covers every digit, so CheckBox1 to CheckBox10
                ' all end up hidden.
                CType(快速输入0到9.GroupBox1.Controls.Find("CheckBox" & Val(d) + 1, False)(0), CheckBox).Visible = False
            Next
        Next
        快速输入0到9.ShowDialog()
    End Sub
End Class
