' Handles several tabs of the form: it converts a number list into the layout produced by 返回PK10格式
' and shows it, sorts the checked rows of a labelled grid into one grid per label, shades a range
' of cells in a trend grid, and imports extracted results into a grid. Button595 fills the label
' grids only from rows of dgv冷热排序 that carry the "√" mark set by its CellClick toggle. The 0-9
' loaders write TextBox176 first because 大底直选组选转换 reads its input from there. UnmanagedCode and
' NativeMethods declare native calls from urlmon.dll and winmm.dll.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "直选组选转换"
    ''' <summary>
    ''' Reads digits from TextBox176 (digit set "0123456789"), reshapes them with 返回PK10格式, then
    ''' shows the result space-joined in TextBox177 with its item count in the GroupBox167 caption.
    ''' </summary>
    Private Sub 大底直选组选转换()
        Dim qzqyJY As New Dictionary(Of String, Integer)
        Dim key As String '直选的KEY
        Dim a(), b(), resultArray() As String
        a = 返回数字数组(True, TextBox176.Text, "0123456789")
        ' The reshaped array can have a different length from the input, so the caption counts the
        ' converted items rather than the source list.
        a = 返回PK10格式(a)
        TextBox177.Text = Join(Linq.Enumerable.ToArray(a), " ")
        GroupBox167.Text = "直选" & a.Length
    End Sub

    Private Sub Button590_Click(sender As Object, e As EventArgs) Handles Button590.Click
        大底直选组选转换()
    End Sub

    ''' <summary>
    ''' Copies the digits of TextBox29 into TextBox176, shows that count as "组选", switches to the
    ''' conversion tab, then converts; the call must stay last because the conversion reads
    ''' TextBox176.
    ''' </summary>
    Private Sub Button585_Click(sender As Object, e As EventArgs) Handles Button585.Click
        Dim qzqyJY As New Dictionary(Of String, Integer)
        Dim key As String '直选的KEY
        Dim a(), b(), resultArray() As String
        a = 返回数字数组(True, TextBox29.Text, "0123456789")
        TextBox176.Text = Join(a)
        GroupBox166.Text = "组选" & a.Length
        TabControl2.SelectedTab = TabPage5
        TabControl20.SelectedIndex = 1
        大底直选组选转换()
    End Sub

    ''' <summary>
    ''' Same sequence as Button585_Click, with TextBox50 as the source.
    ''' </summary>
    Private Sub Button593_Click(sender As Object, e As EventArgs) Handles Button593.Click
        Dim qzqyJY As New Dictionary(Of String, Integer)
        Dim key As String '直选的KEY
        Dim a(), b(), resultArray() As String
        a = 返回数字数组(True, TextBox50.Text, "0123456789")
        TextBox176.Text = Join(a)
        GroupBox166.Text = "组选" & a.Length
        TabControl2.SelectedTab = TabPage5
        TabControl20.SelectedIndex = 1
        大底直选组选转换()
    End Sub

    ''' <summary>
    ''' Same sequence as Button585_Click, with TextBox142 as the source.
    ''' </summary>
    Private Sub Button594_Click(sender As Object, e As EventArgs) Handles Button594.Click
        Dim qzqyJY As New Dictionary(Of String, Integer)
        Dim key As String '直选的KEY
        Dim a(), b(), resultArray() As String
        a = 返回数字数组(True, TextBox142.Text, "0123456789")
        TextBox176.Text = Join(a)
        GroupBox166.Text = "组选" & a.Length
        TabControl2.SelectedTab = TabPage5
        TabControl20.SelectedIndex = 1
        大底直选组选转换()
    End Sub

    Private Sub RadioButton176_CheckedChanged(sender As Object, e As EventArgs) '直选组选
        Dim rbtn As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires for the button losing its check as well as the one gaining it, so
        ' only the newly checked one runs the conversion.
        If rbtn.Checked Then
            大底直选组选转换()
        End If
    End Sub
#End Region

#Region "走势"

    ''' <summary>
    ''' Shades the eighth row from the bottom: data columns from NumericUpDown374 to
    ''' NumericUpDown373 inclusive turn light blue and the rest are reset; column 0 is skipped.
    ''' </summary>
    Private Sub Button591_Click(sender As Object, e As EventArgs) Handles Button591.Click
        With dgv大底走势
            If .RowCount > 0 Then
                Try
                    Dim x1 As Integer = NumericUpDown374.Value
                    Dim y1 As Integer = NumericUpDown373.Value
                    For n As Integer = 1 To .ColumnCount - 1
                        ' With x1 = 3 and y1 = 5, columns 3, 4 and 5 are shaded; if x1 is greater
                        ' than y1, no column is shaded.
                        If n < x1 OrElse n > y1 Then
                            ' With fewer than 8 rows the row index is negative, and the empty
                            ' Catch ends the method without the message.
                            .Rows(.RowCount - 8).Cells(n).Style.BackColor = Color.Empty
                        Else
                            .Rows(.RowCount - 8).Cells(n).Style.BackColor = Color.LightBlue
                        End If
                    Next
                    MsgBox("取消完成！")
                Catch ex As Exception

                End Try
            End If
        End With
    End Sub
#End Region

#Region "冷热排序"

    ''' <summary>
    ''' Clears the twelve label grids first, so each click rebuilds them from the current marks
    ''' instead of adding duplicates.
    ''' </summary>
    Private Sub Button595_Click(sender As Object, e As EventArgs) Handles Button595.Click
        DataGridView19.Rows.Clear()
        DataGridView18.Rows.Clear()
        DataGridView17.Rows.Clear()
        DataGridView16.Rows.Clear()
        DataGridView21.Rows.Clear()
        DataGridView22.Rows.Clear()
        DataGridView20.Rows.Clear()
        DataGridView23.Rows.Clear()

        DataGridView24.Rows.Clear()
        DataGridView27.Rows.Clear()
        dgv多组两码合差进位.Rows.Clear()
        DataGridView26.Rows.Clear()

        Dim key, day, control, value As String
        Dim resultArr As List(Of String) = New List(Of String)
        Dim x As Integer = 0
        Dim ArrayValue() As Object
        With dgv冷热排序
            For i As Integer = 0 To .RowCount - 1
                ' CStr turns an empty cell into "", so rows without the "√" mark are skipped.
                If CStr(.Rows(i).Cells("CHBL").Value) = "" Then
                    Continue For
                End If
                day = .Rows(i).Cells("SXQ").Value.ToString
                ' Each routed row holds the RQLSH and CJDD text plus True for the third column.
                ArrayValue = {.Rows(i).Cells("RQLSH").Value.ToString, .Rows(i).Cells("CJDD").Value.ToString, True}

                ' Rows whose SXQ text matches none of these twelve labels are dropped.
                Select Case day
                    Case "极热"
                        DataGridView19.Rows.Add(ArrayValue)
                    Case "超热"
                        DataGridView18.Rows.Add(ArrayValue)
                    Case "特热"
                        DataGridView17.Rows.Add(ArrayValue)
                    Case "热码"
                        DataGridView16.Rows.Add(ArrayValue)
                    Case "温码"
                        DataGridView21.Rows.Add(ArrayValue)
                    Case "残温"
                        DataGridView22.Rows.Add(ArrayValue)
                    Case "弱冷"
                        DataGridView20.Rows.Add(ArrayValue)
                    Case "冷码"
                        DataGridView23.Rows.Add(ArrayValue)
                    Case "特冷"
                        DataGridView24.Rows.Add(ArrayValue)
                    Case "超冷"
                        DataGridView27.Rows.Add(ArrayValue)
                    Case "迭代"
                        dgv多组两码合差进位.Rows.Add(ArrayValue)
                    Case "连码"
                        DataGridView26.Rows.Add(ArrayValue)
                End Select
            Next
        End With
        MsgBox("排序完成！")
    End Sub

    Private Sub dgv冷热排序_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv冷热排序.CellClick
        ' Toggles the mark in the column whose header is "CHBL": "√" becomes empty and anything
        ' else becomes "√".
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso dgv冷热排序.Columns(e.ColumnIndex).HeaderText = "CHBL" Then
            If CStr(dgv冷热排序.Item(e.ColumnIndex, e.RowIndex).Value) = "√" Then
                dgv冷热排序.Item(e.ColumnIndex, e.RowIndex).Value = ""
                Exit Sub
            End If
            dgv冷热排序.Item(e.ColumnIndex, e.RowIndex).Value = "√"
        End If
    End Sub
#End Region

#Region "按钮"
    Private Sub Button586_Click(sender As Object, e As EventArgs) Handles Button586.Click
        TextBox176.Clear()
    End Sub

    Private Sub Button587_Click(sender As Object, e As EventArgs) Handles Button587.Click
        TextBox177.Clear()
    End Sub

    ''' <summary>
    ''' In free mode the import is refused once the grid holds 5 rows, both before the loop and
    ''' before each added row, so at most 5 rows can exist.
    ''' </summary>
    Private Sub Button596_Click(sender As Object, e As EventArgs) Handles Button596.Click
        If 免费版 Then
            If dgv大底走势导入.RowCount >= 5 Then
                MsgBox("免费版无法一次性导入超过5条数据！")
                Exit Sub
            End If
        End If

        With dgv大底走势导入
            ' With CheckBox241 checked the grid is emptied first, so the import replaces the rows
            ' instead of appending to them.
            If CheckBox241.Checked = True Then
                .Rows.Clear()
            End If
            Dim str() As String
            Dim strText As String = My.Computer.Clipboard.GetText
            str = 返回数字数组(True, strText, "0123456789")
            Dim resultArray(), key, y As String
            Dim day As Integer
            For n As Integer = 0 To dgv提取结果.RowCount() - 1
                ' Each import takes column 1 of every dgv提取结果 row and splits it on whitespace.
                strText = dgv提取结果.Item(1, n).Value.ToString
                str = strText.Split
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("免费版无法一次性导入超过5条数据！")
                        Exit Sub
                    End If
                End If
                粘贴大底数1 += 1
                ' Adds the running row number, a label from the 粘贴大底数1 counter, the rejoined
                ' numbers and their count; e.g. "01 02 03" gives a count of 3. The counter is not
                ' reset when rows are cleared, so labels keep rising across imports.
                .Rows.Add(.RowCount + 1, "第" & 粘贴大底数1, Join(str), str.Length)
            Next
        End With
        TabControl2.SelectedTab = TabPage40
    End Sub
#End Region

#Region "WebBrowser"
    ''' <summary>
    ''' Instead of letting the browser open a window, the status text is taken as the target link
    ''' and only absolute http or https links go to the system's default handler.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Dim target As Uri = Nothing
        If Uri.TryCreate(WebBrowser1.StatusText, UriKind.Absolute, target) AndAlso
            (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(target.AbsoluteUri)
        End If
        ' Runs whether or not the link was accepted, so the control never opens its own new
        ' window.
        e.Cancel = True
    End Sub
    Private Sub 个人中心ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 个人中心ToolStripMenuItem.Click

    End Sub

#End Region

Public Class UnmanagedCode
    Declare Function CoInternetSetFeatureEnabled Lib "urlmon.dll" (
    ByVal FeatureEntry As Integer,
    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.U4)> ByVal dwFlags As Integer,
    ByVal fEnable As Boolean) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Error)> Integer

    ''' <summary>
    ''' Calls the urlmon feature switch on feature 21 once per single-bit flag value from 1 to 128,
    ''' enabling it for each.
    ''' </summary>
    Public Shared Sub DisableSound()
        CoInternetSetFeatureEnabled(21, 1, True)
        CoInternetSetFeatureEnabled(21, 2, True)
        CoInternetSetFeatureEnabled(21, 4, True)
        CoInternetSetFeatureEnabled(21, 8, True)
        CoInternetSetFeatureEnabled(21, 16, True)
        CoInternetSetFeatureEnabled(21, 32, True)
        CoInternetSetFeatureEnabled(21, 64, True)
        CoInternetSetFeatureEnabled(21, 128, True)
    End Sub

    ''' <summary>
    ''' Mirror of DisableSound: the same eight calls with False.
    ''' </summary>
    Public Shared Sub enabledSound()
        CoInternetSetFeatureEnabled(21, 1, False)
        CoInternetSetFeatureEnabled(21, 2, False)
        CoInternetSetFeatureEnabled(21, 4, False)
        CoInternetSetFeatureEnabled(21, 8, False)
        CoInternetSetFeatureEnabled(21, 16, False)
        CoInternetSetFeatureEnabled(21, 32, False)
        CoInternetSetFeatureEnabled(21, 64, False)
        CoInternetSetFeatureEnabled(21, 128, False)
    End Sub
End Class

''' <summary>
''' Declares winmm's waveOutSetVolume under its own name; dwVolume is passed as an unsigned 32-bit
''' value.
''' </summary>
Public Class NativeMethods
    Public Declare Function WaveOutSetVolume Lib "winmm.dll" Alias "waveOutSetVolume" _
       (ByVal hwo As IntPtr, ByVal dwVolume As UInt32) As Int32
End Class
End Class
