''' <summary>
''' Lets the user pick digits by ticking the check boxes in GroupBox1, then writes the chosen digits
''' back into the caller's text box `tb`. On load the boxes are seeded from the digits already in
''' `tb`. Helper buttons select all, clear all, invert the selection, or add high, low, odd or even
''' digits. Every change to a box runs the shared handler below, which restyles that box. Confirming
''' writes the sorted digits into `tb`, and both confirm and cancel close the form, which moves the
''' caret in `tb` to the end.
''' </summary>
Public Class 快速输入0到9
    Friend tb As TextBox

    Private Sub 快速输入_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs on every close, including cancel, so the caret always ends up after the last
        ' character with nothing selected.
        tb.SelectionStart = tb.Text.Length
        tb.SelectionLength = 0
    End Sub

    Private Sub 快速输入_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With GroupBox1
            ' `tb` must be assigned before the form loads. Every control in GroupBox1 must be a
            ' CheckBox, or the loop's cast fails. For example, text "105" ticks the boxes 0, 1 and
            ' 5.
            For Each ch As CheckBox In .Controls
                '2011-10-200:05:52修改
                If tb.Text.Contains(ch.Text) Then
                    ' CheckedChanged only fires when the value actually changes, so a box that is
                    ' already in the right state keeps its current look.
                    ch.Checked = True
                Else
                    ch.Checked = False
                End If
            Next
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ch.Checked = True
            Next
        End With
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ch.Checked = False
            Next
        End With
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ' Flips each box, so ticked boxes become unticked and the rest become ticked.
                If ch.Checked = True Then
                    ch.Checked = False
                Else
                    ch.Checked = True
                End If
            Next
        End With
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ' These range and parity buttons only add ticks and never clear existing ones.
                ' `CInt` needs each box's text to be numeric.
                If CInt(ch.Text) >= 5 Then
                    ch.Checked = True
                End If
            Next
        End With
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                If CInt(ch.Text) <= 4 Then
                    ch.Checked = True
                End If
            Next
        End With
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ' For digits 0 to 9 this ticks 1, 3, 5, 7 and 9, the same set the string lookup in
                ' Button11 produces.
                If CInt(ch.Text) Mod 2 = 1 Then
                    ch.Checked = True
                End If
            Next
        End With
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        With GroupBox1
            For Each ch As CheckBox In .Controls
                If CInt(ch.Text) Mod 2 = 0 Then
                    ch.Checked = True
                End If
            Next
        End With
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim lst As New List(Of String)
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ' Hidden boxes are left out even when they are ticked.
                If ch.Visible And ch.Checked Then lst.Add(ch.Text)
            Next
        End With
        ' For single digits, the string sort matches numeric order. For example, ticked 7, 2 and 9
        ' give "279".
        lst.Sort()
        tb.Text = Join(lst.ToArray, "")
        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged, CheckBox9.CheckedChanged, CheckBox8.CheckedChanged, CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, CheckBox1.CheckedChanged
        ' One handler serves all ten boxes, so `sender` identifies which box changed.
        Dim cb As CheckBox = DirectCast(sender, CheckBox)
        If cb.Checked Then
            cb.BackgroundImage = Nothing
            cb.ForeColor = Color.Green
        Else
            ' An unticked box gets a pink "X" image stretched over it and white text. A ticked box
            ' drops the image and shows green text.
            cb.BackgroundImage = 画字(cb, "X", Color.Pink)
            cb.BackgroundImageLayout = ImageLayout.Stretch
            cb.ForeColor = Color.White
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim strEvenNumber As String = "02468"
        With GroupBox1
            For Each ch As CheckBox In .Controls
                ' A digit missing from "02468" is odd, so this ticks 1, 3, 5, 7 and 9.
                If Not strEvenNumber.Contains(ch.Text) Then ch.Checked = True
            Next
        End With
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim strEvenNumber As String = "02468"
        With GroupBox1
            For Each ch As CheckBox In .Controls
                If strEvenNumber.Contains(ch.Text) Then ch.Checked = True
            Next
        End With
    End Sub
End Class
