' Candidate number strings are pasted from the clipboard into dgv条件提取. 条件检测 tests each one with
' 公式检验 against the newest rows of dgv奖号 and lists the ones that qualify in dgv提取结果. From that
' grid, results can be copied back to the clipboard or appended to dgv交集工具 as numbered 大底 rows.
' Several handlers write a number text into TextBox146, and its TextChanged handler reruns 预测本期计划
' for the checked radio button in GroupBox133. 分组容错 tests each string from 混淆("0123456789", 3)
' against every row of dgv分组容错 and passes the per-row hit lists to 分组交集.
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button451_Click(sender As Object, e As EventArgs) Handles Button451.Click
        Try
            TextBox146.Text = TextBox139.Text
            ' The title counts the entries 返回数字数组 extracts from the new text in mode "对红球取不同"; if
            ' that throws, the tab switch below is skipped.
            GroupBox136.Text = "初中奖统计(" & 返回数字数组(False, TextBox146.Text, "对红球取不同").Length & "红)"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button452_Click(sender As Object, e As EventArgs) Handles Button452.Click
        For Each rdo As RadioButton In GroupBox133.Controls
            ' Each checked radio button in GroupBox133 triggers 上期计划兑奖 with its caption as the
            ' plan name.
            If rdo.Checked Then 上期计划兑奖(rdo.Text)
        Next

    End Sub


    ''' <summary>
    ''' CheckedChanged fires both for the button losing the check and the one gaining it, so one
    ''' click usually calls 重置计划 twice.
    ''' </summary>
    Private Sub RadioButton143_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton140.CheckedChanged, RadioButton141.CheckedChanged, RadioButton142.CheckedChanged, _
          RadioButton143.CheckedChanged, RadioButton144.CheckedChanged
        重置计划()
    End Sub

    Private Sub Button42_Click_1(sender As Object, e As EventArgs) Handles Button42.Click

        Try
            Dim mytxt = My.Computer.Clipboard.GetText
            ' The ComboBox74 text serves as the parsing mode here, and 条件检测 later reads it again
            ' as the test position.
            Dim sNums = 返回数字数组不排序(CheckBox239.Checked, mytxt, ComboBox74.Text)
            With dgv条件提取
                If CheckBox151.Checked Then .Rows.Clear()
                For i = 0 To sNums.Length - 1

                    ' The first column holds a running 1-based number, so when CheckBox151 is
                    ' unchecked the appended rows continue the numbering after the existing ones.
                    .Rows.Add(.RowCount + 1, sNums(i))
                Next
                ' With an empty grid there is no row to scroll to, so scrolling is skipped and the
                ' count label below is still updated.
                If .RowCount > 0 Then .FirstDisplayedScrollingRowIndex = .RowCount - 1
                GroupBox138.Text = "条-选(" & .RowCount & ")"
            End With
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button446_Click_1(sender As Object, e As EventArgs) Handles Button446.Click
        条件检测()
    End Sub


    Private Sub 条件检测()
'1、判断选择哪种类型的奖号
        Dim 选号 As Integer
        Dim Con As New List(Of String)
        Dim 序列 As New List(Of Integer)
        Dim bln直复 As Boolean
        Dim bln杀号 As Boolean
        Dim txt期号, txt奖号 As String
        Dim txt位置 As String
        Dim sNums As String()
        Dim aTx As Control()
        Dim ctrs_选号 As TextBox
        Dim TPage As TabPage
        Dim iy位置 As Integer
        Dim grp, gp选号 As GroupBox
        Dim chk直复, chk杀号 As CheckBox
        Dim bln需连续, bln需间隔 As Boolean
        Dim myLOK As Integer
        Dim myLNUM As Integer
        Dim mystr As String
        Select Case True
            ' The window length comes from the numeric box of the selected mode; RadioButton170,
            ' or no selection, uses NumericUpDown370.
            Case RadioButton145.Checked : 选号 = NumericUpDown301.Value
            Case RadioButton146.Checked : 选号 = NumericUpDown302.Value
            Case Else
                选号 = NumericUpDown370.Value
        End Select
        ' The five named formula modes pass the combo text straight through as the position. Any
        ' other item maps to TabControl1 page SelectedIndex + 1, so page 0 is never used, and that
        ' page's caption becomes the position.
        Select Case ComboBox74.Text
            Case "直选复式", "两码合", "两码差", "两码积", "中大底"
                txt位置 = ComboBox74.Text
            Case Else
                iy位置 = ComboBox74.SelectedIndex + 1
                TPage = TabControl1.TabPages.Item(iy位置)
                aTx = 找控件组(TPage, "CheckBox")
                txt位置 = TPage.Text
                If TPage Is TabPage14 Then
                    grp = 找控件组(TPage, "GroupBox")(4)
                Else
                    grp = 找控件组(TPage, "GroupBox")(3)
                    ' Only pages other than TabPage14 read bln直复, from the first CheckBox found on
                    ' the page; on TabPage14 and in the named modes it stays False.
                    bln直复 = CType(aTx(0), CheckBox).Checked
                End If
                ' bln需间隔 is read only for page-based positions; the named formula modes leave it
                ' False.
                bln需间隔 = CheckBox240.Checked
        End Select
        选号 = Math.Min(选号, dgv奖号.RowCount)
        Dim txt间隔 As String = ComboBox75.Text
        With dgv条件提取
            Con.Clear()
            dgv提取结果.Rows.Clear()
            Dim ix As Integer = 0
            For r = 0 To .RowCount - 1
                mystr = .Item(1, r).Value.ToString
                myLOK = 0 : myLNUM = 0 : ix = 0
                ' The window covers the newest 选号 rows. For example, with 120 rows and 选号 = 10, zz
                ' runs 110..119. Because 选号 was clamped to the row count, the start index is never
                ' negative.
                For zz = dgv奖号.RowCount - 选号 To dgv奖号.RowCount - 1
                    txt奖号 = dgv奖号.Rows(zz).Cells(1).Value.ToString
                    ' myLNUM counts consecutive passes and resets on a failure. myLOK counts
                    ' consecutive failures and resets on a pass. ix counts all passes.
                    If 公式检验(txt位置, txt奖号, mystr, txt间隔, bln直复, bln需间隔) = False Then
                        myLOK += 1 : myLNUM = 0
                    Else
                        myLNUM += 1 : myLOK = 0
                        ix += 1
                    End If
                Next

                ' With 选号 = 5 and results pass, pass, fail, pass, pass, the counters end at myLNUM
                ' = 2, myLOK = 0 and ix = 4. RadioButton145 needs all five to pass, and
                ' RadioButton146 needs all five to fail, so both reject. RadioButton170 computes
                ' 80% and keeps the candidate if 80 lies within NumericUpDown368..369. With a
                ' window of 0, both counters stay 0, so the first two modes keep every candidate.
                If (RadioButton145.Checked AndAlso myLNUM = 选号) OrElse
                    (RadioButton146.Checked AndAlso myLOK = 选号) OrElse
                    (RadioButton170.Checked AndAlso (ix * 100 / 选号 >= NumericUpDown368.Value AndAlso (ix * 100 / 选号) <= NumericUpDown369.Value)) Then
                    dgv提取结果.Rows.Add(dgv提取结果.RowCount + 1, mystr)
                End If
            Next
            GroupBox139.Text = "结果(" & dgv提取结果.RowCount & ")"
            Try
                ' With an empty result grid the index is -1, which throws and is ignored.
                dgv提取结果.FirstDisplayedScrollingRowIndex = dgv提取结果.RowCount - 1
            Catch ex As Exception
            End Try
        End With
    End Sub


    Private Sub 分组容错()
        Dim myls As New List(Of String)
        Dim myls2 As New List(Of String())
        Dim txt奖号 As String
        Dim txt位置 As String
        Dim bln直复 As Boolean
        Dim sNums As String()
        Dim aTx As Control()
        Dim ctrs_选号 As TextBox
        Dim TPage As TabPage
        Dim iy位置 As Integer
        Dim grp, gp选号 As GroupBox
        Dim chk直复, chk杀号 As CheckBox
        Dim bln需连续, bln需间隔 As Boolean
        Dim txt间隔 As String
        Dim t01 = CInt(NumericUpDown351.Value)
        Dim t02 = CInt(NumericUpDown353.Value)
        Dim t03 = CInt(NumericUpDown352.Value)
        Dim t04 = CInt(NumericUpDown354.Value)
        Dim t05 = CInt(NumericUpDown350.Value)
        Dim myChk As Boolean = CheckBox190.Checked
        ' RadioButton153 selects the ComboBox76/77 pair for position and gap; otherwise the
        ' ComboBox79/78 pair is used. bln直复 stays False here.
        If RadioButton153.Checked Then
            txt位置 = ComboBox76.Text
            txt间隔 = ComboBox77.Text
        Else
            txt位置 = ComboBox79.Text
            txt间隔 = ComboBox78.Text
        End If
        '--------------------生成过滤数组---------------------
        Dim myABC As String() = 混淆("0123456789", 3)

        With dgv分组容错
            For z = 0 To .RowCount - 1
                myls.Clear()
                For i = 0 To myABC.Length - 1
                    Dim s2 = myABC(i)
                    Dim txt期号 = .Item(1, z).Value.ToString
                    ' The argument order is the reverse of 条件检测: the generated string goes in the
                    ' draw slot and the grid row text goes in the candidate slot.
                    If 公式检验(txt位置, s2, txt期号, txt间隔, bln直复, myChk) Then myls.Add(s2)
                Next
                ' One array per grid row, possibly empty, is added in row order.
                myls2.Add(myls.ToArray)
            Next
            ' t04 is passed before t03, so the third and fourth arguments come from
            ' NumericUpDown354 and NumericUpDown352 respectively.
            myABC = 分组交集(myls2, t01, t02, t04, t03, t05)


            TextBox142.Text = Join(myABC.ToArray, " ")
            GroupBox141.Text = "结果(" & myABC.Count
            Try
                dgv提取结果.FirstDisplayedScrollingRowIndex = dgv提取结果.RowCount - 1
            Catch ex As Exception
            End Try

        End With
    End Sub
    
    Private Sub Button454_Click(sender As Object, e As EventArgs) Handles Button454.Click
        dgv条件提取.Rows.Clear()
        dgv提取结果.Rows.Clear()
        GroupBox138.Text = "条-选()"
        GroupBox139.Text = "结果()"

    End Sub

    Private Sub ComboBox74_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox74.SelectedIndexChanged
        Dim 位置集 As New List(Of String)
        Dim txt As String
        Select Case ComboBox74.Text
            Case "中大底"
            ' Only 中大底 disables ComboBox75; every other choice enables it and returns early.
            Case Else : ComboBox75.Enabled = True : Exit Sub
        End Select
        ComboBox75.Enabled = False
    End Sub


    Private Sub Button455_Click(sender As Object, e As EventArgs) Handles Button455.Click
        Dim sNum As Integer()
        With dgv交集工具
'1、清除上次结果
            If CheckBox152.Checked Then
                ' Clearing also resets 粘贴大底数, so the labels restart at 大底1. Without clearing, the
                ' counter keeps rising across clicks.
                dgv交集工具.Rows.Clear()
                粘贴大底数 = 0
            End If

            For i = 0 To dgv提取结果.RowCount - 1
                Dim s As String = dgv提取结果.Item(1, i).Value.ToString
                ' Split with no arguments breaks the result text on whitespace.
                Dim Array As String() = s.Split
                If 免费版 Then
                    ' The row check includes rows left from earlier clicks, and rows added before
                    ' the limit is reached stay in the grid.
                    If .RowCount >= 5 Then
                        MsgBox("此功能免费版只能粘贴4组,如需加组请开通高级版!")
                        Exit Sub
                    End If
                End If
                粘贴大底数 += 1
                ' With CheckBox226 checked, the row also carries four counts from 统计0123D measured
                ' against TextBox41 and the text from 大底单码排序.
                If CheckBox226.Checked Then
                    sNum = 统计0123D(Array, TextBox41.Text)
                    ' The first two columns are left blank, and the third column gets the running
                    ' row number.
                    .Rows.Add("", "", .RowCount + 1, "大底" & 粘贴大底数, Join(Array, " "), Array.Length, sNum(0), sNum(1), sNum(2), sNum(3), 大底单码排序(Array))
                Else
                    .Rows.Add("", "", .RowCount + 1, "大底" & 粘贴大底数, Join(Array, " "), Array.Length)
                End If
            Next
            TabControl2.SelectedTab = TabPage3
        End With
    End Sub
    Private Sub Button456_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button457_Click(sender As Object, e As EventArgs) Handles Button457.Click
        Try
            TextBox146.Text = TextBox29.Text
            GroupBox136.Text = "初中奖统计(" & 返回数字数组(False, TextBox146.Text, "对红球取不同").Length & "红)"
            TabControl2.SelectedTab = TabPage32
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button453_Click(sender As Object, e As EventArgs) Handles Button453.Click
        Dim txts As New List(Of String)
        With dgv提取结果
            ' EndEdit commits a pending cell edit so the values read below are current.
            .EndEdit()
            For i = 0 To .RowCount - 1
                txts.Add(.Rows(i).Cells(1).Value.ToString)
            Next
        End With

        Try
            ' Rows are joined with CR LF. Clipboard.SetText throws on an empty string, so an empty
            ' grid leaves the clipboard unchanged.
            My.Computer.Clipboard.SetText(Join(txts.ToArray, Chr(13) & Chr(10)))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button456_Click_1(sender As Object, e As EventArgs) Handles Button456.Click
        Dim txts As New List(Of String)
        With dgv提取结果
            .EndEdit()
            For i = 0 To .RowCount - 1
                ' Only highlighted rows are copied, in grid order rather than selection order.
                If .Rows(i).Selected Then txts.Add(.Rows(i).Cells(1).Value.ToString)
            Next
        End With

        Try
            My.Computer.Clipboard.SetText(Join(txts.ToArray, Chr(13) & Chr(10)))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This fires for every edit, including text set by the transfer buttons and by the ticked-row
    ''' merge below.
    ''' </summary>
    Private Sub TextBox146_TextChanged(sender As Object, e As EventArgs) Handles TextBox146.TextChanged
        For Each rdo As RadioButton In GroupBox133.Controls
            If rdo.Checked Then 预测本期计划(rdo.Text)
        Next
    End Sub

    Private Sub Button458_Click(sender As Object, e As EventArgs) Handles Button458.Click
        Dim sSD As New Text.StringBuilder
        sSD.AppendLine(TextBox141.Text)
        If TextBox141.Text = "" Then Exit Sub
        ' The footer reads columns 0 and 1 of the newest dgv奖号 row, so at least one row must
        ' exist.
        sSD.AppendLine("杀" & dgv奖号.Item(0, dgv奖号.RowCount - 1).Value.ToString & "期" & dgv奖号.Item(1, dgv奖号.RowCount - 1).Value.ToString & "(上期:两码胆一码组)")
        My.Computer.Clipboard.SetText(sSD.ToString)
    End Sub

    Private Sub Button444_Click(sender As Object, e As EventArgs) Handles Button444.Click
        SaveFileDialog2.Tag = TextBox141
        SaveFileDialog2.ShowDialog()
    End Sub

    Private Sub Button445_Click(sender As Object, e As EventArgs) Handles Button445.Click
        Try
            My.Computer.Clipboard.SetText(TextBox141.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub QQ_Button1_Click(sender As Object, e As EventArgs) Handles QQ_Button1.Click
        If TextBox146.Text = "" Then Exit Sub
        ' New rows start unticked, holding the current TextBox146 text.
        QQ_dgv1.Rows.Add(False, TextBox146.Text)
    End Sub

    Private Sub QQ_Button2_Click(sender As Object, e As EventArgs) Handles QQ_Button2.Click
        ' The selection is copied to a list first, because removing rows changes the live
        ' SelectedRows collection during the loop.
        For Each r As DataGridViewRow In QQ_dgv1.SelectedRows.Cast(Of DataGridViewRow).ToList
            QQ_dgv1.Rows.Remove(r)
        Next
    End Sub

    Private Sub QQ_Button3_Click(sender As Object, e As EventArgs) Handles QQ_Button3.Click
        For Each r As DataGridViewRow In QQ_dgv1.Rows
            r.Cells(0).Value = True
        Next
    End Sub

    Private Sub QQ_Button4_Click(sender As Object, e As EventArgs) Handles QQ_Button4.Click
        Dim lst As New List(Of String)
        With QQ_dgv1
            .EndEdit()
            For i = 0 To .RowCount - 1
                ' Only ticked rows are gathered; an unticked or empty check cell converts to
                ' False.
                If CBool(.Item(0, i).Value) Then lst.Add(.Item(1, i).Value.ToString)
            Next
        End With
        If lst.Count = 0 Then Exit Sub
        ' Several ticked rows are taken together, each number once.
        TextBox146.Text = Join(返回数字数组(True, Join(lst.ToArray, " "), " "), " ")
        ' The label counts the numbers in the merged text.
        GroupBox136.Text = "当前号码[" & 返回数字数组(False, TextBox146.Text, " ").Length & "]个："
    End Sub
End Class
