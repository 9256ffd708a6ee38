''' <summary>
''' A pick-list form that edits the comma-separated list in the caller's TextBox tb, which must be
''' assigned before the form loads. On load it ticks each CheckBox in GroupBox1 whose caption
''' appears in tb. The buttons then tick all, none, the inverse, or a group chosen by number.
''' Button8 writes the ticked captions back into tb and closes. Closing by any route moves tb's
''' caret to the end, and the shared CheckedChanged handler restyles each box as its state changes.
''' </summary>
Public Class 快速输入和值
    Friend tb As TextBox
    Private Sub 快速输入和值_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs on every close, including Button7 and Button8, so tb is left with no selection
        ' and the caret after the last character.
        tb.SelectionStart = tb.Text.Length
        tb.SelectionLength = 0
    End Sub

    Private Sub 快速输入和值_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both "," and ";" split the text and empty pieces are dropped, so "01;;05," gives
        ' {"01","05"}. The match is exact text, so "1" does not tick a box captioned "01".
        Dim s() As String = tb.Text.Split(New String() {",", ";"}, StringSplitOptions.RemoveEmptyEntries)
        For Each i In GroupBox1.Controls
            ' This assignment, like the For Each As CheckBox loops below, requires every control
            ' in GroupBox1 to be a CheckBox; any other control would fail the cast.
            Dim c As CheckBox = i
            ' Every box is set here, so ticks not found in tb are cleared rather than left over
            ' from the designer.
            If s.Contains(c.Text) Then
                c.Checked = True
            Else
                c.Checked = False
            End If
        Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each c As CheckBox In GroupBox1.Controls
            c.Checked = True
        Next
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        For Each c As CheckBox In GroupBox1.Controls
            c.Checked = False
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each c As CheckBox In GroupBox1.Controls
            If c.Checked = True Then
                c.Checked = False
            Else
                c.Checked = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' Like the other group buttons, this only adds ticks and never clears any; here it ticks 14 to
    ''' 27.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each c As CheckBox In GroupBox1.Controls
            ' CInt parses signed captions, so "-10" becomes -10 and falls below this threshold.
            If CInt(c.Text) >= 14 Then
                c.Checked = True
            End If
        Next
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For Each c As CheckBox In GroupBox1.Controls
            ' Negative captions such as "-10" also pass this test, because CInt gives a value
            ' below 13.
            If CInt(c.Text) <= 13 Then
                c.Checked = True
            End If
        Next
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        For Each c As CheckBox In GroupBox1.Controls
            ' VB's Mod keeps the sign of the dividend, so -9 Mod 2 is -1. That is non-zero, so
            ' negative odd values are ticked too.
            If CInt(c.Text) Mod 2 <> 0 Then
                c.Checked = True
            End If
        Next
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        For Each c As CheckBox In GroupBox1.Controls
            If CInt(c.Text) Mod 2 = 0 Then
                c.Checked = True
            End If
        Next
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim str As New Generic.List(Of String)
        ' The designer added CheckBox28 first, so index 0 is "27". Walking backwards writes the
        ' values ascending, e.g. "00,01,...,27".
        For i As Integer = GroupBox1.Controls.Count - 1 To 0 Step -1
            Dim c As CheckBox = GroupBox1.Controls(i)
            ' Hidden boxes are skipped even when ticked, although Load ticks them regardless of
            ' visibility.
            If c.Visible And c.Checked Then
                str.Add(c.Text)
            End If
        Next
        ' Any ";" separators from the original text come back as ",". With nothing ticked, tb
        ' becomes empty.
        tb.Text = Join(str.ToArray, ",")
        Me.Close()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim k(9) As String
        k(0) = "-10"
        k(1) = "-9"
        k(2) = "-8"
        k(3) = "-6"
        k(4) = "-4"
        k(5) = "00"
        k(6) = "02"
        k(7) = "06"
        k(8) = "08"
        k(9) = "12"
        For Each c As CheckBox In GroupBox1.Controls
            ' Only boxes whose caption is one of these ten strings get ticked; the others keep
            ' their state.
            If k.Contains(c.Text) Then
                c.Checked = True
            End If
        Next
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim k(9) As String
        k(0) = "-10"
        k(1) = "-9"
        k(2) = "-8"
        k(3) = "-6"
        k(4) = "-4"
        k(5) = "00"
        k(6) = "02"
        k(7) = "06"
        k(8) = "08"
        k(9) = "12"
        For Each c As CheckBox In GroupBox1.Controls
            ' This is the complement of Button11's set, but it only adds ticks, so boxes in the
            ' set that are already ticked stay ticked.
            If Not k.Contains(c.Text) Then
                c.Checked = True
            End If
        Next
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Closing here leaves tb's text unchanged; only its caret is moved by FormClosed.
        Me.Close()
    End Sub
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
  CheckBox28.CheckedChanged, CheckBox27.CheckedChanged, CheckBox26.CheckedChanged, CheckBox25.CheckedChanged, CheckBox24.CheckedChanged, CheckBox23.CheckedChanged, _
  CheckBox22.CheckedChanged, CheckBox21.CheckedChanged, CheckBox20.CheckedChanged, CheckBox19.CheckedChanged, CheckBox18.CheckedChanged, CheckBox17.CheckedChanged, CheckBox16.CheckedChanged, _
  CheckBox15.CheckedChanged, CheckBox14.CheckedChanged, CheckBox13.CheckedChanged, CheckBox12.CheckedChanged, CheckBox11.CheckedChanged, CheckBox10.CheckedChanged, CheckBox9.CheckedChanged, _
  CheckBox8.CheckedChanged, CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged, CheckBox2.CheckedChanged, _
  CheckBox1.CheckedChanged
        Dim c = DirectCast(sender, CheckBox)
        ' A ticked box drops any image and shows green text. An unticked box gets a stretched
        ' image from 画字 with white text.
        If c.Checked Then
            c.BackgroundImage = Nothing
            c.ForeColor = Color.Green
        Else
            c.BackgroundImage = 画字(c, "关", Color.Pink)
            c.BackgroundImageLayout = ImageLayout.Stretch
            c.ForeColor = Color.White
        End If
    End Sub
End Class
