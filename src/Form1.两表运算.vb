' Lets the user load two lists of numbers (TextBox42 and TextBox44), transform them, combine them
' and lay out the result in TextBox45. Text comes from the clipboard or a file and is normalized
' through 返回数字数组. Each list box has a companion box (TextBox119, TextBox120, TextBox121) that
' shows 行数 followed by its item count. Button99 combines the two inputs according to ComboBox2's
' text, and 返回每行几注 then reflows the result using NumericUpDown12 as items per line. The open and
' save dialogs are shared, so every handler that shows one first stores its target boxes in the
' dialog's Tag, which the FileOk handler reads back.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The same dialog instance is reused, so .tb is assigned on every open to point at the box
    ''' that was double-clicked.
    ''' </summary>
    Private Sub TextBox105_doubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.DoubleClick
        With 快速输入不定位两码
            .tb = sender
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' One handler serves four text boxes; sender tells the dialog which one raised the event.
    ''' </summary>
    Private Sub TextBox38_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox97.DoubleClick, TextBox98.DoubleClick, TextBox99.DoubleClick, TextBox38.DoubleClick
        With 快速输入定位两码
            .tb = sender
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Toggles a cell in the first two columns between 这人身上兵比我多 and Nothing. RowIndex &gt;= 0
    ''' excludes the header row, which reports -1.
    ''' </summary>
    Private Sub dgv交集工具_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv交集工具.CellClick
        If (e.ColumnIndex = 0 OrElse e.ColumnIndex = 1) AndAlso e.RowIndex >= 0 Then
            If CStr(dgv交集工具(e.ColumnIndex, e.RowIndex).Value) = 这人身上兵比我多 Then
                dgv交集工具(e.ColumnIndex, e.RowIndex).Value = Nothing
            Else
                dgv交集工具(e.ColumnIndex, e.RowIndex).Value = 这人身上兵比我多
            End If
        End If
    End Sub
    Private Sub Button39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button39.Click
        Try
            ' The clipboard text is normalized by 返回数字数组 and rejoined with 我没有钱. The count is then
            ' taken by splitting on the full separator set with RemoveEmptyEntries, so runs of
            ' separators do not add to it. Any exception is swallowed, so an unreadable clipboard
            ' leaves no message.
            TextBox42.Text = Join(返回数字数组(True, My.Computer.Clipboard.GetText, 我身上有些钱), 我没有钱)
            TextBox119.Text = 行数 & TextBox42.Text.Split({我没有钱, vbTab, vbCrLf, 我偏说还有, 分隔符4, 分隔符5, 分隔符6}, StringSplitOptions.RemoveEmptyEntries).Length
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        Try
            TextBox44.Text = Join(返回数字数组(True, My.Computer.Clipboard.GetText, 我身上有些钱), 我没有钱)
            TextBox120.Text = 行数 & TextBox44.Text.Split({我没有钱, vbTab, vbCrLf, 我偏说还有, 分隔符4, 分隔符5, 分隔符6}, StringSplitOptions.RemoveEmptyEntries).Length
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button40_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Tag carries {list box, count box} so that OpenFileDialog3_FileOk knows where to write.
        ' Button90 sets the same pair for the second list.
        OpenFileDialog3.Tag = {TextBox42, TextBox119}
        OpenFileDialog3.ShowDialog()
    End Sub
    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        OpenFileDialog3.Tag = {TextBox44, TextBox120}
        OpenFileDialog3.ShowDialog()
    End Sub
    Private Sub Button86_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button86.Click
        TextBox42.Clear()
        TextBox119.Text = 行数0
    End Sub
    Private Sub Button87_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button87.Click
        TextBox44.Clear()
        TextBox120.Text = 行数0
    End Sub

    Private Sub TextBox42_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.DoubleClick
        Try
            My.Computer.Clipboard.SetText(TextBox42.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TextBox44_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.DoubleClick
        Try
            My.Computer.Clipboard.SetText(TextBox44.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Requires Tag to be the two-element TextBox array set by Button40 or Button90. The file text
    ''' is placed as-is, without 返回数字数组, and the count in Tag(1) comes from splitting on the same
    ''' separator set as the clipboard handlers.
    ''' </summary>
    Private Sub OpenFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        Dim s() As String
        With DirectCast(DirectCast(OpenFileDialog3.Tag, Object())(0), TextBox)
            .Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog3.FileName)
            s = .Text.Split({我没有钱, vbTab, vbCrLf, 我偏说还有, 分隔符4, 分隔符5, 分隔符6}, StringSplitOptions.RemoveEmptyEntries)
        End With
        With DirectCast(DirectCast(OpenFileDialog3.Tag, Object())(1), TextBox)
            .Text = 行数 & s.Length
        End With
    End Sub
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ' Unlike the other transforms, 转直 is fed input parsed with 我身上有些零钱 rather than 我身上有些钱. The
        ' count shown is that of the converted array, not of the input.
        Dim s() As String = 返回数字数组(True, TextBox42.Text, 我身上有些零钱)
        s = 转直(s).ToArray
        TextBox42.Text = Join(s, 我没有钱)
        TextBox119.Text = 行数 & s.Length
    End Sub
    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        Dim s() As String = 返回数字数组(True, TextBox42.Text, 我身上有些钱)
        s = 转组(s).ToArray
        TextBox42.Text = Join(s, 我没有钱)
        TextBox119.Text = 行数 & s.Length
    End Sub

    Private Sub Button89_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button89.Click
        Dim s() As String = 返回数字数组(True, TextBox44.Text, 我身上有些零钱)
        s = 转直(s).ToArray
        TextBox44.Text = Join(s, 我没有钱)
        TextBox120.Text = 行数 & s.Length
    End Sub
    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        Dim s() As String = 返回数字数组(True, TextBox44.Text, 我身上有些钱)
        s = 转组(s).ToArray
        TextBox44.Text = Join(s, 我没有钱)
        TextBox120.Text = 行数 & s.Length
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        TextBox45.Clear()
        TextBox121.Text = 行数0
    End Sub
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        Try
            My.Computer.Clipboard.SetText(TextBox45.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        ' Overwrites the file (append False) with the text of the box stored in Tag, using
        ' Encoding.Default, the system's default code page.
        My.Computer.FileSystem.WriteAllText(SaveFileDialog2.FileName, DirectCast(SaveFileDialog2.Tag, TextBox).Text, False, Encoding.Default)
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        SaveFileDialog2.Tag = TextBox45
        SaveFileDialog2.ShowDialog()
    End Sub
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        Dim s() As String = 返回数字数组(True, TextBox45.Text, 我身上有些零钱)
        s = 转直(s).ToArray
        TextBox45.Text = Join(s, 我没有钱)
        TextBox121.Text = 行数 & s.Length
        ' The count is written before the reflow. 返回每行几注 only changes line layout, so the count
        ' stays correct.
        TextBox45.Text = 返回每行几注(TextBox45.Text, NumericUpDown12.Value)
    End Sub
    Private Sub TextBox45_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.DoubleClick
        Try
            My.Computer.Clipboard.SetText(TextBox45.Text)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        Dim s() As String = 返回数字数组(True, TextBox45.Text, 我身上有些钱)
        s = 求直选补集(s).ToArray
        TextBox45.Text = Join(s, 我没有钱)
        TextBox121.Text = 行数 & s.Length
        TextBox45.Text = 返回每行几注(TextBox45.Text, NumericUpDown12.Value)
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        Dim s() As String = 返回数字数组(True, TextBox45.Text, 我身上有些钱)
        s = 转组(s).ToArray
        TextBox45.Text = Join(s, 我没有钱)
        TextBox121.Text = 行数 & s.Length
        TextBox45.Text = 返回每行几注(TextBox45.Text, NumericUpDown12.Value)
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        ' Reuses the three clear handlers, so all three boxes and their counts are reset in one
        ' step.
        Button86.PerformClick()
        Button87.PerformClick()
        Button98.PerformClick()
    End Sub

    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        Dim mlist As New List(Of String())
        Dim 数字集合1M() As String
        Dim jlist As New List(Of String)
        mlist.Add(返回数字数组(True, TextBox42.Text, 我身上有些钱))
        mlist.Add(返回数字数组(True, TextBox44.Text, 我身上有些钱))
        ' If ComboBox2.Text matches none of the five constants, TextBox45 keeps its old text, but
        ' it is still reflowed at the end. In the 去交集 cases, both parsed lists go to 求交集 together
        ' with two integer arguments that differ per case.
        Select Case ComboBox2.Text
            Case 去交集1
                数字集合1M = 求交集(mlist, 0, 0)
                TextBox45.Text = Join(数字集合1M, 我没有钱)
                TextBox121.Text = 行数 & 数字集合1M.Length
            Case 去交集2
                数字集合1M = 求交集(mlist, 0, 1)
                TextBox45.Text = Join(数字集合1M, 我没有钱)
                TextBox121.Text = 行数 & 数字集合1M.Length
            Case 去交集3
                数字集合1M = 求交集(mlist, 1, 1)
                TextBox45.Text = Join(数字集合1M, 我没有钱)
                TextBox121.Text = 行数 & 数字集合1M.Length
            ' Keeps the items of the first list that are absent from the second, in first-list
            ' order, and keeps duplicates. For example, 组1 = {a, b, c, a} and 组2 = {b} give {a, c,
            ' a}, count 3. The 取交集2 case mirrors this with the roles swapped.
            Case 取交集1
                Dim 组1() As String = 返回数字数组(True, TextBox42.Text, 我身上有些钱)
                Dim 组2() As String = 返回数字数组(True, TextBox44.Text, 我身上有些钱)
                For i = 0 To 组1.Length - 1
                    If 组2.Contains(组1(i)) = False Then jlist.Add(组1(i))
                Next
                TextBox45.Text = Join(jlist.ToArray, 我没有钱)
                TextBox121.Text = 行数 & jlist.Count
            Case 取交集2
                Dim 组1() As String = 返回数字数组(True, TextBox42.Text, 我身上有些钱)
                Dim 组2() As String = 返回数字数组(True, TextBox44.Text, 我身上有些钱)
                For i = 0 To 组2.Length - 1
                    If 组1.Contains(组2(i)) = False Then jlist.Add(组2(i))
                Next
                TextBox45.Text = Join(jlist.ToArray, 我没有钱)
                TextBox121.Text = 行数 & jlist.Count
        End Select
        ' Runs after every case, so all results share the per-line layout chosen in
        ' NumericUpDown12.
        TextBox45.Text = 返回每行几注(TextBox45.Text, NumericUpDown12.Value)
    End Sub

    ''' <summary>
    ''' Re-parses s with 返回数字数组, then appends items, putting a line break after every 每行注数 items and
    ''' 我没有钱 between the others. For example, five items at two per line produce three lines, and
    ''' the last line ends with a trailing 我没有钱 because it is not full.
    ''' </summary>
    Private Function 返回每行几注(ByVal s As String, ByVal 每行注数 As Integer) As String
        Dim n As Integer
        Dim sb As StringBuilder
        Dim ws() As String = 返回数字数组(True, s, 我身上有些钱)
        sb = New StringBuilder
        For i As Integer = 0 To ws.Length - 1
            sb.Append(ws(i))
            n += 1
            ' When 每行注数 is 0 or negative, n >= 每行注数 holds after every increment, so each item gets
            ' its own line.
            If n >= 每行注数 Then
                sb.AppendLine()
                n = 0
            Else
                sb.Append(我没有钱)
            End If
        Next
        Return sb.ToString
    End Function
    Private Sub Button153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button153.Click
        Try
            ' Copies the clipboard text into TextBox30 unparsed, and silently ignores any
            ' clipboard failure.
            TextBox30.Text = My.Computer.Clipboard.GetText
        Catch ex As Exception
        End Try
    End Sub

End Class
