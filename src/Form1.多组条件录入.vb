' Handles the condition-entry controls of Form1. Double-clicking a number text box opens the
' shared 快速输入0到9 or 快速输入和值 dialog for that box, first setting which of the dialog's check boxes
' are visible. Add buttons read the text boxes and first combo box of their own GroupBox and
' append rows of {value, combo text, True} to that group's DataGridView. Delete and clear buttons
' act on the DataGridView found in the same parent. When 免费版 is set, rows are capped for some
' groups. The dgv交集工具 grid holds sets pasted from the clipboard and numbered by the form-level
' counter 粘贴大底数. Columns 6–9 of that grid are recomputed whenever TextBox41 changes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TextBox31_Click(sender As System.Object, e As System.EventArgs)


        ' 快速输入0到9 here is the form's default instance, so every handler shares one dialog; any
        ' check box hidden by one handler stays hidden until another handler makes it visible
        ' again.
        Dim tb1 As 快速输入0到9 = 快速输入0到9
        Dim s() As String = {"CheckBox1", "CheckBox2", "CheckBox3", "CheckBox4", "CheckBox5"}
        ' The dialog receives the text box that was clicked through its tb member.
        tb1.tb = sender
        ' Each child of GroupBox1 is cast to CheckBox, so any other kind of control in that group
        ' box makes this loop throw an InvalidCastException.
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next
        For i = 0 To s.Length - 1
            ' Find searches only the direct children (False). If a name is missing, the (0) index
            ' throws rather than returning Nothing.
            CType(tb1.GroupBox1.Controls.Find(s(i), False)(0), CheckBox).Visible = False
        Next
        tb1.ShowDialog()

        ' Clears only the local variable; the default instance is neither closed nor disposed
        ' here.
        tb1 = Nothing
    End Sub

    Private Sub Button55_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub 更新数据ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 更新数据ToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = Application.StartupPath & "\配置保存"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub 保存配置文件ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 保存配置文件ToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = Application.StartupPath & "\配置保存"
        ' The default file name is twelve digits: two each for year, month, day, hour (24-hour),
        ' minute and second.
        SaveFileDialog1.FileName = Format(Now, "yyMMddHHmmss")
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub TextBox27_doubleClick(sender As System.Object, e As System.EventArgs) Handles TextBox2.DoubleClick, TextBox5.DoubleClick, TextBox4.DoubleClick, TextBox36.DoubleClick, TextBox8.DoubleClick, TextBox7.DoubleClick, TextBox6.DoubleClick, TextBox35.DoubleClick, TextBox34.DoubleClick, TextBox33.DoubleClick, TextBox10.DoubleClick, TextBox11.DoubleClick, TextBox1.DoubleClick, TextBox48.DoubleClick, TextBox112.DoubleClick, TextBox109.DoubleClick, TextBox110.DoubleClick, TextBox111.DoubleClick, TextBox108.DoubleClick, TextBox107.DoubleClick, TextBox63.DoubleClick, TextBox64.DoubleClick
        Dim tb1 As 快速输入0到9 = 快速输入0到9
        tb1.tb = sender
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next
        tb1.ShowDialog()

        tb1 = Nothing
    End Sub

    Private Sub TextBox53_doubleClick(sender As System.Object, e As System.EventArgs)
        Dim tb1 As 快速输入和值 = 快速输入和值
        tb1.tb = sender
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next
        ' Hides CheckBox20 through CheckBox28, which is nine boxes, after the loop above has made
        ' every box visible.
        For i = 20 To 28
            CType(tb1.GroupBox1.Controls.Find("CheckBox" & i, False)(0), CheckBox).Visible = False
        Next
        tb1.ShowDialog()

        tb1 = Nothing
    End Sub

    Private Sub TextBox17_doubleClick(sender As System.Object, e As System.EventArgs) Handles TextBox15.DoubleClick, TextBox16.DoubleClick, TextBox17.DoubleClick
        Dim tb1 As 快速输入0到9 = 快速输入0到9
        tb1.tb = sender
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next

        tb1.ShowDialog()

        tb1 = Nothing

    End Sub

    Private Sub TextBox23_doubleClick(sender As System.Object, e As System.EventArgs) Handles TextBox21.DoubleClick, TextBox22.DoubleClick, TextBox23.DoubleClick
        Dim tb1 As 快速输入0到9 = 快速输入0到9
        tb1.tb = sender
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next
        tb1.ShowDialog()

        tb1 = Nothing
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        ' The button must sit directly inside a GroupBox, or this cast throws.
        Dim gb As GroupBox = CType(CType(sender, Button).Parent, GroupBox)
        For Each Control As Control In gb.Controls
            ' The exact type name is compared, so controls of classes derived from CheckBox are
            ' skipped.
            If Control.GetType().Name = "CheckBox" Then
                Dim c As CheckBox = Control
                ' The box captioned 和尾 is left unchanged both by select-all here and by the invert
                ' below.
                If c.Text <> "和尾" Then
                    c.Checked = True
                End If
            End If

        Next
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim gb As GroupBox = CType(CType(sender, Button).Parent, GroupBox)
        For Each Control As Control In gb.Controls
            If Control.GetType().Name = "CheckBox" Then
                Dim c As CheckBox = Control
                If c.Text <> "和尾" Then
                    If c.Checked Then
                        c.Checked = False
                    Else
                        c.Checked = True
                    End If
                End If
            End If

        Next
    End Sub
    Private Sub Button38_Click(sender As System.Object, e As System.EventArgs) Handles Button38.Click, Button127.Click, Button123.Click, Button119.Click, Button143.Click, Button139.Click, Button135.Click, Button131.Click, Button61.Click, Button65.Click
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim dgv As DataGridView

        ' The GroupBox is expected to hold one input TextBox, at least one ComboBox and one
        ' DataGridView.
        Dim tb As TextBox = 找控件(gb, "TextBox")
        Dim cbb As ComboBox = 找控件组(gb, "ComboBox")(0)
        Dim 数组() As String
        dgv = 找控件(gb, "DataGridView")
        数组 = 返回数字数组(True, tb.Text)
        ' The free-edition limit applies only to groups whose caption contains 和肩. It checks the
        ' row count before adding, so a click that starts with fewer than 5 rows adds every parsed
        ' value.
        If 免费版 Then
            If gb.Text.Contains("和肩") Then
                If dgv.RowCount >= 5 Then
                    MsgBox("免费版不能再添加！", MsgBoxStyle.OkOnly, Nothing)
                    ' On this early return the text box keeps its contents.
                    Return
                End If
            End If
        End If
        For i = 0 To 数组.Length - 1
            ' Each parsed value becomes its own row, paired with the combo text and a True flag.
            dgv.Rows.Add({数组(i), cbb.Text, True})
        Next

        tb.Clear()
    End Sub

    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs) Handles Button37.Click, Button16.Click, Button33.Click, Button108.Click, Button104.Click, Button126.Click, Button122.Click, Button118.Click, Button142.Click, Button138.Click, Button134.Click, Button130.Click, Button147.Click, Button117.Click, Button160.Click, Button29.Click, Button20.Click, Button164.Click, Button25.Click, Button60.Click, Button64.Click, Button151.Click
        ' If the parent holds no DataGridView, the loops run on this fresh empty grid and nothing
        ' is removed.
        Dim dgv As New DataGridView
        For Each Control As Control In CType(sender, Button).Parent.Controls
            If Control.GetType().Name = "DataGridView" Then
                dgv = Control
                Exit For
            End If
        Next

        With dgv

            ' Takes the selected rows first: under Mono, SelectedRows does not follow a removal.
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList

                .Rows.Remove(r)

            Next
        End With
    End Sub

    Private Sub Button36_Click(sender As System.Object, e As System.EventArgs) Handles Button36.Click, Button15.Click, Button32.Click, Button107.Click, Button103.Click, Button125.Click, Button121.Click, Button101.Click, Button141.Click, Button137.Click, Button133.Click, Button129.Click, Button146.Click, Button116.Click, Button159.Click, Button28.Click, Button19.Click, Button163.Click, Button24.Click, Button59.Click, Button63.Click, Button150.Click, Button432.Click, Button433.Click


        ' Closing the box with Esc also returns Cancel, so only OK clears the grid.
        If Not MsgBox("是否清空所有数据？", MsgBoxStyle.OkCancel, Nothing) = MsgBoxResult.Cancel Then
            Dim dgv As New DataGridView
            For Each Control As Control In CType(sender, Button).Parent.Controls
                If Control.GetType().Name = "DataGridView" Then
                    dgv = Control
                    Exit For
                End If
            Next

            With dgv
                .Rows.Clear()
            End With

        End If
    End Sub

    Private Sub Button144_Click(sender As System.Object, e As System.EventArgs) Handles Button109.Click, Button105.Click, Button148.Click, Button144.Click, Button152.Click
        Dim cbb As ComboBox
        Dim tt As New List(Of String)
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim con() As Control = 找控件组(gb, "TextBox")
        Dim t(con.Length - 1) As TextBox
        For i = 0 To t.Length - 1
            t(i) = con(i)
            ' A text box whose 返回数字 result is empty contributes the placeholder X, so the
            ' positions of the boxes stay aligned in the joined value.
            Dim A As String = 返回数字(t(i).Text)
            If A <> "" Then
                tt.Add(A)
            Else
                tt.Add("X")
            End If

        Next

        cbb = 找控件组(gb, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        With dgv
            If 免费版 Then
                ' The free-edition cap of 5 rows applies only to groups whose caption contains 乘数.
                If gb.Text.Contains("乘数") Then
                    If dgv.RowCount >= 5 Then
                        MsgBox("免费版不能再添加！", MsgBoxStyle.OkOnly, Nothing)
                        Return
                    End If
                End If
            End If
            ' The values from all text boxes are joined with single spaces into one row value.
            .Rows.Add({Join(tt.ToArray, " "), cbb.Text, True})


        End With
        ' Exactly three text boxes are cleared, so the group needs at least three, or this throws
        ' an IndexOutOfRangeException.
        t(0).Clear()
        t(1).Clear()
        t(2).Clear()
    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub Button76_Click(sender As System.Object, e As System.EventArgs) Handles Button76.Click
        If 免费版 Then
            If dgv交集工具.RowCount >= 5 Then
                MsgBox("免费版不能再添加！", MsgBoxStyle.OkOnly, Nothing)
                Return
            End If
        End If
        With dgv交集工具
            ' The clipboard text is parsed into numbers; the row layout below puts the joined set
            ' in cell 4 and its count in cell 5.
            Dim sx() As String = 返回数字数组(True, My.Computer.Clipboard.GetText)
            Dim all() As Integer
            粘贴大底数 += 1
            ' With CheckBox226 checked, cells 6–9 receive the four 统计0123D results and cell 10
            ' receives 大底单码排序; otherwise they stay empty until TextBox41 changes.
            If CheckBox226.Checked Then
                all = 统计0123D(sx, TextBox41.Text)
                ' Cell 2 is a 1-based position fixed when the row is added, and deletions do not
                ' renumber it. For example, with 2 rows present the new row gets 3.
                .Rows.Add(New Object() {"", "", .RowCount + 1, "组" & 粘贴大底数, Join(sx, " "), sx.Length, all(0), all(1), all(2), all(3), 大底单码排序(sx)})
            Else
                ' 粘贴大底数 is incremented before use, so the first paste is 组1. Deleting rows does
                ' not lower the counter; only Button81 resets it.
                .Rows.Add(New Object() {"", "", .RowCount + 1, "组" & 粘贴大底数, Join(sx, " "), sx.Length})
            End If
        End With
    End Sub

    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs) Handles Button77.Click
        With dgv交集工具
            For Each r As DataGridViewRow In .SelectedRows.Cast(Of DataGridViewRow).ToList

                .Rows.Remove(r)

            Next
        End With
    End Sub

    Private Sub Button81_Click(sender As System.Object, e As System.EventArgs) Handles Button81.Click
        dgv交集工具.Rows.Clear()
        粘贴大底数 = 0
    End Sub

    Private Sub Button80_Click(sender As System.Object, e As System.EventArgs) Handles Button80.Click

        Try
            ' Clipboard.SetText throws on empty text or when the clipboard is busy, and any such
            ' failure is ignored here.
            My.Computer.Clipboard.SetText(TextBox29.Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button79_Click(sender As System.Object, e As System.EventArgs) Handles Button79.Click
        ' Tag records TextBox29 as the text box the save dialog is for.
        SaveFileDialog2.Tag = TextBox29
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub Button78_Click(sender As System.Object, e As System.EventArgs) Handles Button78.Click
        With dgv交集工具
            For i = 0 To .RowCount - 1
                ' Marks cell 0 of every row; Button83 marks only the selected rows.
                .Rows(i).Cells(0).Value = 这人身上兵比我多
            Next
        End With
    End Sub

    Private Sub Button83_Click(sender As System.Object, e As System.EventArgs) Handles Button83.Click
        With dgv交集工具
            For i = 0 To .SelectedRows.Count - 1
                .SelectedRows(i).Cells(0).Value = 这人身上兵比我多
            Next
        End With
    End Sub

    Private Sub Button82_Click(sender As System.Object, e As System.EventArgs) Handles Button82.Click
        With dgv交集工具
            For i = 0 To .RowCount - 1
                .Rows(i).Cells(0).Value = Nothing
                .Rows(i).Cells(1).Value = Nothing
            Next
        End With
    End Sub

    Private Sub Button441_Click(sender As System.Object, e As System.EventArgs) Handles Button441.Click
        With dgv交集工具
            For i = 0 To .RowCount - 1
                ' CStr of an empty cell (Nothing) gives "", so blank cells get marked and marked
                ' cells get cleared, toggling each row.
                If CStr(.Rows(i).Cells(0).Value) = "" Then
                    .Rows(i).Cells(0).Value = 这人身上兵比我多
                Else
                    .Rows(i).Cells(0).Value = Nothing
                End If
            Next
        End With
    End Sub

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        大底参数统计.ShowDialog()
    End Sub

    Private Sub TextBox41_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox41.TextChanged
        Dim all() As Integer
        With dgv交集工具
            For i = 0 To .RowCount - 1
                ' Every row must have a value in cell 4, or ToString throws a
                ' NullReferenceException. The set is re-split on single spaces, the form Button76
                ' joined it with.
                all = 统计0123D(.Rows(i).Cells(4).Value.ToString.Split(" "c), TextBox41.Text)
                For j = 0 To 3
                    ' The four results go to cells 6 to 9 in order.
                    .Rows(i).Cells(6 + j).Value = all(j)
                Next
            Next
        End With
    End Sub

    Private Sub Button51_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button51.Click, Button52.Click, Button53.Click, Button54.Click
        Dim bt As Button = sender
        ' The button's grandparent must be a TabPage. Its caption plus 旧版 names the file under
        ' 配置保存 to import.
        Dim tp As TabPage = bt.Parent.Parent

        导入条件(tp, Application.StartupPath + "\配置保存\" + tp.Text + "旧版", True)
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click, Button161.Click, Button157.Click, Button21.Click, Button57.Click

        Dim cbb As ComboBox
        Dim tt As New List(Of String)
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim con() As Control = 找控件组(gb, "TextBox")
        Dim t(con.Length - 1) As TextBox
        For i = 0 To t.Length - 1
            t(i) = con(i)
            Dim A As String = 返回数字(t(i).Text)
            If A <> "" Then
                tt.Add(A)
            Else
                tt.Add("X")
            End If

        Next

        cbb = 找控件组(gb, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        With dgv
            If 免费版 Then
                If gb.Text.Contains("连码") Then
                    If dgv.RowCount >= 5 Then
                        MsgBox("免费版不能再添加！", MsgBoxStyle.OkOnly, Nothing)
                        Return
                    End If
                End If
            End If
            .Rows.Add({Join(tt.ToArray, " "), cbb.Text, True})


        End With
        t(0).Clear()
        t(1).Clear()
        t(2).Clear()
    End Sub

    Private Sub Button165_Click(sender As System.Object, e As System.EventArgs) Handles Button165.Click
        Dim bt As Button = sender
        Dim gb As GroupBox = bt.Parent
        Dim tb As TextBox = 找控件(gb, "TextBox")
        Dim cbb As ComboBox = 找控件组(gb, "ComboBox")(0)
        Dim dgv As DataGridView = 找控件(gb, "DataGridView")
        With dgv
            If 免费版 Then
                ' This group's free-edition cap is 2 rows, and it applies whatever the group
                ' caption is.
                If dgv.RowCount >= 2 Then
                    MsgBox("免费版不能再添加！", MsgBoxStyle.OkOnly, Nothing)
                    Return
                End If
            End If
            ' The parsed values are joined with | into a single row value rather than added as
            ' separate rows.
            .Rows.Add({Join(返回数字数组(True, tb.Text, " |无"), "|"), cbb.Text, True})


        End With
        tb.Clear()
    End Sub

    Private Sub TextBox62_doubleClick(sender As System.Object, e As System.EventArgs) Handles TextBox55.DoubleClick, TextBox28.DoubleClick, TextBox60.DoubleClick, TextBox56.DoubleClick, TextBox59.DoubleClick, TextBox79.DoubleClick, TextBox80.DoubleClick, TextBox81.DoubleClick, TextBox78.DoubleClick, TextBox52.DoubleClick, TextBox49.DoubleClick, TextBox89.DoubleClick, TextBox88.DoubleClick, TextBox25.DoubleClick, TextBox93.DoubleClick, TextBox92.DoubleClick, TextBox91.DoubleClick, TextBox90.DoubleClick, TextBox54.DoubleClick, TextBox61.DoubleClick, TextBox62.DoubleClick, TextBox58.DoubleClick, TextBox43.DoubleClick, TextBox122.DoubleClick, TextBox115.DoubleClick, TextBox116.DoubleClick, TextBox117.DoubleClick, TextBox118.DoubleClick, TextBox113.DoubleClick, TextBox114.DoubleClick, TextBox106.DoubleClick, TextBox70.DoubleClick, TextBox71.DoubleClick, TextBox72.DoubleClick, TextBox67.DoubleClick, TextBox68.DoubleClick, TextBox69.DoubleClick, TextBox57.DoubleClick, TextBox65.DoubleClick, TextBox66.DoubleClick, TextBox73.DoubleClick, TextBox74.DoubleClick, TextBox87.DoubleClick, TextBox77.DoubleClick, TextBox82.DoubleClick, TextBox83.DoubleClick, TextBox95.DoubleClick, TextBox96.DoubleClick, TextBox84.DoubleClick, TextBox85.DoubleClick, TextBox86.DoubleClick
        ' Same flow as the other double-click handlers: reuse the shared dialog, make every check
        ' box visible, bind it to the clicked box and show it modally.
        Dim tb1 As 快速输入0到9 = 快速输入0到9
        tb1.tb = sender
        For Each Control As CheckBox In tb1.GroupBox1.Controls
            Control.Visible = True
        Next
        tb1.ShowDialog()

        tb1 = Nothing
    End Sub
End Class
