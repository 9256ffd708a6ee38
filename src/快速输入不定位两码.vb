Public Class 快速输入不定位两码
    Private WithEvents ck As CheckBox
    Private Sub 快速输入不定位两码_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        tb.SelectionStart = tb.Text.Length : tb.SelectionLength = 0
        GroupBox1.Controls.Clear()
    End Sub
    ''' <summary>
    ''' One box per unordered pair 00 to 99 (the smaller digit first). A pair typed either way
    ''' round in tb, e.g. "21", ticks the box "12".
    ''' </summary>
    Private Sub 快速输入不定位两码_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim items As List(Of String) = 返回所有两码().ToList
        摆控件(GroupBox1, 5, 20, 53, 25, items, GroupBox1) : Dim words() As String = tb.Text.Split({" ", "　"}, StringSplitOptions.RemoveEmptyEntries)
        For i As Integer = 0 To words.Length - 1
            Dim cs() As Char = words(i).ToCharArray : Array.Sort(cs) : words(i) = New String(cs)
        Next
        For Each ck As CheckBox In GroupBox1.Controls
            ck.Font = New Font("SimSun", 13, FontStyle.Bold) : ck.ForeColor = Color.Green
            AddHandler ck.CheckedChanged, AddressOf CheckBox_CheckedChanged
            If words.Contains(ck.Text) Then ck.Checked = True Else ck.Checked = False
        Next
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
