' Condition tabs: the multi-group boxes and the quick-input pickers.
Public Class ConditionTabTests
    Inherits Form1Test

    <Fact>
    Public Sub 多组不定位匹配2_adds_rows_sets_their_range_and_deletes_them()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage10
            Application.DoEvents()
            Dim dgv = f.dgv多组不定位匹配2
            f.ComboBox28.SelectedIndex = 1
            f.TextBox25.Text = "123 456 789"
            f.Button119.PerformClick()
            Assert.Equal(3, dgv.RowCount)
            Assert.Equal({"123", "1", "True"}, dgv.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)).ToArray())
            Assert.Equal("", f.TextBox25.Text)

            dgv.ClearSelection()
            dgv.Rows(1).Selected = True
            f.ComboBox28.SelectedIndex = 3
            f.Button184.PerformClick()
            Assert.Equal("3", dgv.Rows(1).Cells(1).Value)
            Assert.Equal("1", dgv.Rows(0).Cells(1).Value)

            dgv.ClearSelection()
            dgv.Rows(0).Selected = True
            dgv.Rows(2).Selected = True
            f.Button118.PerformClick()
            Assert.Equal(1, dgv.RowCount)
            Assert.Equal("456", dgv.Rows(0).Cells(0).Value)
        End Using
    End Sub

    <Fact>
    Public Sub 多组不定位匹配3_first_button_pastes_the_clipboard_without_repeats()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage10
            f.ComboBox30.SelectedIndex = 2
            Clipboard.SetText("12 34 12")
            f.Button425.PerformClick()
            Assert.Equal({"12|2", "34|2"}, f.dgv多组不定位匹配3.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub 多组不定位_picker_returns_unordered_pairs_that_the_group_adds_as_one_row()
        Using f As New Form1
            f.Show()
            f.TabControl2.SelectedTab = f.TabPage9
            f.TextBox105.Text = "21"
            Dim count As Integer
            Using 等对话框(Of 快速输入不定位两码)(Sub(d)
                                             Dim boxes = d.GroupBox1.Controls.Cast(Of CheckBox)().ToList()
                                             count = boxes.Count
                                             boxes.First(Function(c) c.Text = "34").Checked = True
                                             d.Button8.PerformClick()
                                         End Sub)
                调用(f, "TextBox105_doubleClick", f.TextBox105, EventArgs.Empty)
            End Using
            Assert.Equal(55, count)
            Assert.Equal("12 34", f.TextBox105.Text)
            f.Button165.PerformClick()
            Assert.Equal("12|34", f.dgv多组不定位两码.Rows(0).Cells(0).Value)
            Assert.Equal("", f.TextBox105.Text)
        End Using
    End Sub

    <Fact>
    Public Sub 质数和_box_opens_the_sum_picker_without_the_missing_box()
        Using f As New Form1
            Dim hidden As String = Nothing
            Using 等对话框(Of 快速输入和值)(Sub(d)
                                           hidden = String.Join(",", d.GroupBox1.Controls.Cast(Of CheckBox)().Where(Function(c) Not c.Visible).Select(Function(c) c.Name).OrderBy(Function(n) n))
                                           For Each c As CheckBox In d.GroupBox1.Controls
                                               c.Checked = c.Text = "05" OrElse c.Text = "21"
                                           Next
                                           d.Button8.PerformClick()
                                       End Sub)
                调用(f, "TextBox19_doubleClick", f.TextBox19, EventArgs.Empty)
            End Using
            Assert.Equal("CheckBox23,CheckBox24,CheckBox25,CheckBox26,CheckBox27,CheckBox28", hidden)
            Assert.Equal("05,21", f.TextBox19.Text)
        End Using
    End Sub

    <Fact>
    Public Sub 定位两码_picker_offers_the_49_codes_and_ticks_those_in_the_box()
        Using d As New 快速输入定位两码
            d.tb = New TextBox With {.Text = "05 12"}
            d.Show()
            Dim boxes = d.GroupBox1.Controls.Cast(Of CheckBox)().ToList()
            Assert.Equal(49, boxes.Count)
            Assert.Equal({"05", "12"}, boxes.Where(Function(c) c.Checked).Select(Function(c) c.Text).OrderBy(Function(s) s).ToArray())
        End Using
    End Sub

    <Theory>
    <InlineData("奇", "13579")>
    <InlineData("偶", "02468")>
    Public Sub Digit_picker_odd_and_even_buttons_tick_their_digits(按钮 As String, 数字 As String)
        Using d As New 快速输入0到9
            d.tb = New TextBox
            d.Show()
            If 按钮 = "奇" Then d.Button11.PerformClick() Else d.Button10.PerformClick()
            Assert.Equal(数字, String.Concat(d.GroupBox1.Controls.Cast(Of CheckBox)().Where(Function(c) c.Checked).Select(Function(c) c.Text).OrderBy(Function(s) s)))
        End Using
    End Sub
End Class
