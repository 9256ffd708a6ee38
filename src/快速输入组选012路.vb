''' <summary>
''' Lets the user pick values for the TextBox passed in through tb, which must be set before the
''' form loads. On load, each box in GroupBox1 is checked only when its caption matches a piece of
''' tb's text. The buttons check all, clear all or invert the boxes. Confirming writes the captions
''' of visible checked boxes back to tb and closes; the other close button leaves tb untouched.
''' </summary>
Public Class 快速输入组选012路
    Friend tb As TextBox
    Private Sub 快速输入_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub 快速输入_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Commas and bars both separate values and empty pieces are dropped, so "0,,2|1" gives
        ' {"0","2","1"} and an empty tb unchecks every box.
        Dim w As String() = tb.Text.Split(New String() {",", "|"}, StringSplitOptions.RemoveEmptyEntries)
        Dim ctl As CheckBox
        ' Each control in GroupBox1 is cast to CheckBox, so the group must hold only check boxes.
        For Each ctl In GroupBox1.Controls
            If w.Contains(ctl.Text) Then
                ctl.Checked = True
            Else
                ctl.Checked = False
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ctl As CheckBox
        For Each ctl In GroupBox1.Controls
            ctl.Checked = True
        Next
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim ctl As CheckBox
        For Each ctl In GroupBox1.Controls
            ctl.Checked = False
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ctl As CheckBox
        For Each ctl In GroupBox1.Controls
            If ctl.Checked Then
                ctl.Checked = False
            Else
                ctl.Checked = True
            End If
        Next
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim ctl As CheckBox
        Dim li As New List(Of String)
        Dim i As Integer

        With GroupBox1
            For i = .Controls.Count - 1 To 0 Step -1
                ctl = .Controls(i)
                ' Hidden boxes are left out even when checked.
                If ctl.Visible And ctl.Checked Then
                    li.Add(ctl.Text)
                End If
            Next
        End With

        ' Sorting makes the output independent of control order: checked "2","0","1" become
        ' "0,1,2".
        li.Sort()

        tb.Text = Join(li.ToArray(), ",")
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox8.CheckedChanged, CheckBox5.CheckedChanged, CheckBox9.CheckedChanged, CheckBox4.CheckedChanged, CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox1.CheckedChanged
        ' This runs on every change, including those made by load and the buttons, so styling
        ' always follows the checked state.
        Dim cb As CheckBox = sender
        If cb.Checked Then
            cb.BackgroundImage = Nothing
            cb.ForeColor = Color.Green
        Else
            cb.BackgroundImage = 画字(cb, "", Color.Pink)
            cb.BackgroundImageLayout = ImageLayout.Stretch
            cb.ForeColor = Color.White
        End If
    End Sub
End Class
