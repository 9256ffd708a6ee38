' Event handlers for the number tool pages: filter rows pasted from the clipboard, the 可选号码 page
' that rebuilds the current and unselected number sets, the 粘贴杀 page that removes or keeps pasted
' numbers, and the filter-record grids. Many handlers are shared by several buttons. Each one
' finds its own DataGridView and ComboBox through the sender's parent GroupBox, so one body serves
' every group. Text is parsed with 返回数字数组 and joined with spaces. When 免费版 is set, row counts are
' capped or whole features are skipped.
Imports BRITEREL.Module1
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button22 As System.Windows.Forms.Button

    '----------标记---------- 
#Region "过滤选号"
    ''' <summary>
    ''' The first parsed element decides the layout. If it holds a space, each element becomes its
    ''' own row. Otherwise every element is joined into one row. Each row is filled as (numbers, the
    ''' group's first ComboBox text, True).
    ''' </summary>
    Private Sub Button162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button162.Click
        Dim btn = CType(sender, Button)
        Dim gb = CType(btn.Parent, GroupBox)
        Dim dgv = CType(找控件(gb, "DataGridView"), DataGridView)
        Dim cb = CType(找控件组(gb, "ComboBox")(0), ComboBox)

        With dgv
            Dim clipText = My.Computer.Clipboard.GetText()
            Dim clipText_Array = 返回数字数组(False, clipText, "0|1|2|3|4|5|6|7|8|9")
            '自动分割至每行
            If clipText_Array(0).Contains(" ") Then
                For i = 0 To clipText_Array.Length - 1
                    If 免费版 Then
                        ' The free limit is checked before every add, so rows added before the
                        ' grid reaches two stay in place.
                        If dgv.RowCount >= 2 Then
                            MsgBox(free)
                            Exit Sub
                        End If
                    End If
                    .Rows.Add(clipText_Array(i), cb.Text, True)
                Next
            Else
                If 免费版 Then
                    If dgv.RowCount >= 2 Then
                        MsgBox(free)
                        Exit Sub
                    End If
                End If
                .Rows.Add(Join(clipText_Array, " "), cb.Text, True)
            End If
        End With
    End Sub
#End Region
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Dim lst As New List(Of String)
        Dim str = TextBox94.Text
        ' The input must be exactly three characters and numeric. For example "123" passes, while
        ' "12" or "12a" shows the message. The accepted value goes to 过滤 as a one-item list.
        If str.Length <> 3 Or Not IsNumeric(str) Then
            MsgBox("只能添加三个字符,例如XYZ", , ) : Exit Sub
        End If
        lst.Add(str)
        过滤(lst, True)
    End Sub

#Region "可选号码"
    Private Sub Button110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button110.Click
        ' Clipboard.SetText throws on empty text or when the clipboard is busy. The failure is
        ' swallowed here, so the clipboard just stays unchanged.
        Try
            My.Computer.Clipboard.SetText(TextBox50.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button111.Click
        ' The target text box is put in Tag before the dialog opens, so it travels with the
        ' dialog.
        SaveFileDialog2.Tag = TextBox50
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub Button113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button113.Click
        ' The parsed current numbers are converted by 转组 first. The complement below is then taken
        ' from the converted set, not the raw text, so the two counts describe the same form.
        Dim Array = 返回数字数组(True, TextBox50.Text, "0|1|2|3|4|5|6|7|8|9")
        Array = 转组(Array).ToArray
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(Join(Array, " "))
        Else
            TextBox50.Text = Join(Array, " ")
        End If
        GroupBox4.Text = "当前号码:" & Array.Length

        ' Array is reused here, so from this point it holds the unselected numbers rather than the
        ' current ones.
        Array = 求组选补集(Array)
        If CheckBox67.Checked Then
            TextBox51.Text = 号码分类显示(Join(Array, " "))
        Else
            TextBox51.Text = Join(Array, " ")
        End If
        GroupBox3.Text = "未选号码:" & Array.Count
    End Sub

    Private Sub Button112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        ' This is the same flow as Button113, but it converts with 转直 and takes the complement
        ' with 求直选补集.
        Dim Array = 返回数字数组(True, TextBox50.Text, "0|1|2|3|4|5|6|7|8|9")
        Array = 转直(Array).ToArray
        If CheckBox67.Checked Then
            TextBox50.Text = 号码分类显示(Join(Array, " "))
        Else
            TextBox50.Text = Join(Array, " ")
        End If
        GroupBox4.Text = "当前号码:" & Array.Length

        Array = 求直选补集(Array)
        If CheckBox67.Checked Then
            TextBox51.Text = 号码分类显示(Join(Array, " "))
        Else
            TextBox51.Text = Join(Array, " ")
        End If
        GroupBox3.Text = "未选号码:" & Array.Count
    End Sub

    Private Sub Button115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button115.Click
        Try
            My.Computer.Clipboard.SetText(TextBox51.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button114.Click
        TextBox50.Clear()
        TextBox51.Clear()
        GroupBox4.Text = "当前号码:"
        GroupBox3.Text = "未选号码:"
    End Sub

    ''' <summary>
    ''' This handler is shared by both sort checkboxes, and either toggle rebuilds TextBox46 from
    ''' TextBox50 and TextBox51. In the free edition nothing is rebuilt. Each header shows the count
    ''' parsed from that box, followed by the 排序大底 output using both checkbox states.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged, CheckBox144.CheckedChanged
        If 免费版 Then
            Exit Sub
        End If
        With TextBox46
            .Clear()
            .AppendText(" -------初始号码")
            .AppendText("[" & 返回数字数组(True, TextBox50.Text, "0|1|2|3|4|5|6|7|8|9").Length & "个]--------")
            .AppendText(排序大底(TextBox50.Text, CheckBox58.Checked, CheckBox144.Checked))
            .AppendText(vbCrLf & vbCrLf)
            .AppendText(" -------剩余号码")
            .AppendText("[" & 返回数字数组(True, TextBox51.Text, "0|1|2|3|4|5|6|7|8|9").Length & "个]--------")
            .AppendText(排序大底(TextBox51.Text, CheckBox58.Checked, CheckBox144.Checked))
            .SelectionStart = 0  '滚动条跳转到开始处
            .ScrollToCaret()
        End With
    End Sub

#End Region
#Region "粘贴杀"

    ''' <summary>
    ''' Toggling either option re-runs the kill, so the result always matches the current settings.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged, CheckBox145.CheckedChanged
        Button155.PerformClick()
    End Sub

    Private Sub Button155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button155.Click
        Dim 当前() As String = 返回数字数组(True, TextBox50.Text, "0|1|2|3|4|5|6|7|8|9")
        Dim 杀() As String = 返回数字数组(True, TextBox30.Text, "0|1|2|3|4|5|6|7|8|9")
        Dim lst As New List(Of String)
        ' CheckBox43 kills by 组选 form, CheckBox145 keeps the pasted numbers instead of killing them.
        If CheckBox43.Checked Then
            ' The kill list is converted to 组选 form in place, so the comparison below is
            ' form-to-form.
            For i = 0 To 杀.Length - 1
                杀(i) = 组选化(杀(i))
            Next
        End If
        For i = 0 To 当前.Length - 1
            Dim s As String = 当前(i)
            If CheckBox43.Checked Then s = 组选化(s)
            ' A number is kept when its membership in the kill list equals CheckBox145. For
            ' example, with current 123 456 and kill 123, unchecked gives 456 and checked gives
            ' 123. The original current entry is output, not its 组选 form.
            If 杀.Contains(s) = CheckBox145.Checked Then lst.Add(当前(i))
        Next
        TextBox31.Text = Join(lst.ToArray, " ")
        GroupBox47.Text = "当前号码杀号后:" & lst.Count
    End Sub

    Private Sub Button154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button154.Click
        TextBox30.Clear()
        TextBox31.Clear()
        GroupBox47.Text = "当前号码杀号后"
    End Sub

    Private Sub Button156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button156.Click
        Try
            My.Computer.Clipboard.SetText(TextBox31.Text)
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "过滤记录"

    ''' <summary>
    ''' Clearing on every selection change means this grid never shows a selected row.
    ''' </summary>
    Private Sub dgv过滤记录_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv过滤记录.SelectionChanged
        dgv过滤记录.ClearSelection()
    End Sub
    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click, Button436.Click
        Dim btn = CType(sender, Button)
        Dim gb = CType(btn.Parent, GroupBox)
        Dim dgv = CType(找控件(gb, "DataGridView"), DataGridView)

        With dgv
            Dim clipText = My.Computer.Clipboard.GetText()
            Dim clipText_Array = 返回数字数组(False, clipText, "0|1|2|3|4|5|6|7|8|9")
            '自动分割至每行
            For i = 0 To clipText_Array.Length - 1
                If 免费版 Then
                    ' In the free edition, adding stops once five rows exist, and earlier rows
                    ' from this paste remain.
                    If .RowCount < 5 Then

                    Else
                        MsgBox(free_2)
                        Exit Sub
                    End If
                End If
                .Rows.Add(clipText_Array(i), True)
            Next
        End With
    End Sub

    ''' <summary>
    ''' This copies column 0 of every selected row, one per line. Rows are taken in SelectedRows
    ''' order, which may differ from display order.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click, Button68.Click, Button67.Click, Button73.Click, Button72.Click, Button71.Click, Button70.Click, Button168.Click, Button167.Click, Button166.Click, Button74.Click, Button170.Click, Button172.Click, Button171.Click, Button169.Click, Button178.Click, Button177.Click, Button175.Click, Button176.Click, Button173.Click, Button174.Click, Button69.Click
        Dim str = New StringBuilder, lst = New List(Of String)
        Dim btn = CType(sender, Button)
        Dim gb = CType(btn.Parent, GroupBox), dgv = CType(找控件(gb, "DataGridView"), DataGridView)
        With dgv
            For i = 0 To .SelectedRows.Count - 1
                str.AppendLine(.SelectedRows(i).Cells(0).Value)
            Next
            ' The clipboard is only set when something was selected, because SetText rejects empty
            ' text.
            If str.Length > 0 Then My.Computer.Clipboard.SetText(str.ToString)
        End With
    End Sub

    ''' <summary>
    ''' This writes the group's first ComboBox text into column 1 of each selected row, leaving the
    ''' row's numbers untouched.
    ''' </summary>
    Private Sub Button179_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button179.Click, Button182.Click, Button181.Click, Button180.Click, Button186.Click, Button185.Click, Button184.Click, Button183.Click, Button189.Click, Button190.Click, Button188.Click, Button187.Click, Button192.Click, Button194.Click, Button193.Click, Button191.Click, Button199.Click, Button200.Click, Button198.Click, Button197.Click, Button195.Click
        Dim lst = New List(Of String)
        Dim btn = CType(sender, Button)
        Dim gb = CType(btn.Parent, GroupBox), cb = CType(找控件组(gb, "ComboBox")(0), ComboBox), dgv = CType(找控件(gb, "DataGridView"), DataGridView)
        With dgv
            For i = 0 To .SelectedRows.Count - 1
                .SelectedRows(i).Cells(1).Value = cb.Text
            Next
        End With
    End Sub
#End Region

End Class
