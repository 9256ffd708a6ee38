''' <summary>
''' A dialog for picking two-digit codes with check boxes and writing the picked codes back into tb.
''' On load it places one bold box per code from 两码表 into GroupBox1. It then ticks each box whose
''' text matches a word of tb after 规范. Unticked boxes get a pink image from 画字 and white text. The
''' buttons tick all boxes, clear all or invert them; confirm sorts the visible ticked codes into
''' tb, and closing disposes each box with its font.
''' </summary>
Public Class 快速输入定位两码
    Private WithEvents ck As CheckBox
    Private Sub 快速输入两码_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Puts the caret at the end of tb with nothing selected.
        tb.SelectionStart = tb.Text.Length: tb.SelectionLength = 0
        ' Runs backwards because disposing a box removes it from Controls and shifts later
        ' indices; the font is read first since each box owns its own Font.
        For i As Integer = GroupBox1.Controls.Count - 1 To 0 Step -1
            Dim f As Font = GroupBox1.Controls(i).Font : GroupBox1.Controls(i).Dispose() : f.Dispose()
        Next
        GroupBox1.Controls.Clear()
    End Sub
    Private Sub 快速输入两码_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim items As New List(Of String)
        Dim ss() As String = 两码表()
        items = ss.ToList
        摆控件(GroupBox1, 5, 20, 53, 25, items, GroupBox1) : Dim words() As String = tb.Text.Split({" ", "　"}, StringSplitOptions.RemoveEmptyEntries).Select(Function(w) 规范(w)).ToArray
        For Each ck As CheckBox In GroupBox1.Controls
            AddHandler ck.CheckedChanged, AddressOf CheckBox_CheckedChanged
            ' The boxes start ticked, so setting True raises no event, while setting False fires
            ' the handler and paints the pink unticked look.
            If words.Contains(ck.Text) Then ck.Checked = True Else ck.Checked = False
        Next
    End Sub
    ''' <summary>
    ''' The codes offered, one box each, and how a code typed in tb reads on its box; 快速输入不定位两码
    ''' overrides both.
    ''' </summary>
    Protected Overridable Function 两码表() As String()
        Return "00,01,02,03,04,05,06,07,08,09,10,11,12,13,14,15,16,17,18,19,20,21,22,23,24,25,26,27,28,29,30,31,32,33,34,35,36,37,38,39,40,41,42,43,44,45,46,47,48".Split(","c)
    End Function
    Protected Overridable Function 规范(ByVal 码 As String) As String
        ' Here this returns the word unchanged, so a word in tb ticks a box only on an exact
        ' match: "5" does not tick "05".
        Return 码
    End Function
    Private Sub 摆控件(ByVal 容器 As GroupBox, ByVal 左边距 As Integer, ByVal 上边距 As Integer, ByVal 宽度 As Integer, ByVal 高度 As Integer, ByVal 文本内容 As List(Of String), ByVal c As Control)
        Dim 取值 As Integer
        With 容器
            Dim 左边距2 As Integer = 左边距
            Dim ck As CheckBox
            For index As Integer = 0 To 文本内容.Count - 1
                ck = New CheckBox
                ck.Name = 容器.Name & "检查盒" & 取值 : 取值 += 1 : ck.Checked = True
                ck.Text = 文本内容(index) : ck.Width = 宽度 : ck.Height = 高度 : ck.Left = 左边距 : ck.Top = 上边距
                ck.Font = New Font("SimSun", 13, FontStyle.Bold) : ck.ForeColor = Color.Green
                .Controls.Add(ck)
                ' Load passes the container itself, so the row limit is GroupBox1's width; any
                ' other control limits the row at its Left.
                If c Is 容器 Then
                    ' Moves right only while a second box would still fit; at 300 wide, lefts run
                    ' 5, 58, 111, 164, 217, then 217+106 wraps.
                    If 左边距 + 2 * ck.Width < .Width Then
                        左边距 = 左边距 + ck.Width
                    Else '第一行满了,便第二行
                        左边距 = 左边距2
                        上边距 = 上边距 + ck.Height
                    End If
                Else
                    If 左边距 + 2 * ck.Width < c.Left Then
                        左边距 = 左边距 + ck.Width
                    Else '第一行满了,便第二行
                        左边距 = 左边距2
                        上边距 = 上边距 + ck.Height
                    End If
                End If
            Next
        End With
    End Sub
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click '全选
        With GroupBox1 : For Each ck As CheckBox In .Controls : ck.Checked = True : Next : End With
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click '全清
        With GroupBox1 : For Each ck As CheckBox In .Controls : ck.Checked = False : Next : End With
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click '取反
        With GroupBox1 : For Each ck As CheckBox In .Controls
                If ck.Checked Then ck.Checked = False Else ck.Checked = True
            Next : End With
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click '确定
        Dim s As New List(Of String) : With GroupBox1
            For i As Integer = .Controls.Count - 1 To 0 Step -1
                ' Hidden boxes are skipped even if ticked; the sort afterwards makes the reverse
                ' walk order irrelevant.
                With CType(.Controls(i), CheckBox) : If .Visible And .Checked Then s.Add(.Text)
                End With
            Next : End With : s.Sort() : tb.Text = Join(s.ToArray, " ") : Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click '取消
        Me.Close()
    End Sub
    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ck.CheckedChanged
        Dim b As CheckBox : b = CType(sender, CheckBox)
        If b.Checked Then
            b.BackgroundImage = Nothing : b.ForeColor = Color.Green
        Else
            b.BackgroundImage = 画字(b, "", Color.Pink) : b.BackgroundImageLayout = ImageLayout.Stretch : b.ForeColor = Color.White
        End If
    End Sub
End Class
