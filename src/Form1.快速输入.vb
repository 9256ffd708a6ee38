Option Strict On
Imports System.Net.Mail
Imports System.Threading
Imports System.Threading.Thread
Imports System.Text
Imports System.Math
Imports System.Management
Imports System.Security.Cryptography
Imports 合买分享

Imports updt
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents dgv多组分解式 As System.Windows.Forms.DataGridView
    Friend 免费版 As Boolean = True
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dgv过滤记录 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private Sub gb()
        Dim sw As New Stopwatch
        sw.Restart()
        Do Until sw.ElapsedMilliseconds >= 10000
            Application.DoEvents()
        Loop
        Environment.Exit(0)
    End Sub
    Private Sub x()
        Dim s As String
        Dim tt As New Thread(New ThreadStart(AddressOf gb))
        Dim f As New updt.Class1.返回网页源码
        Try
            Dim v As String = FileVersionInfo.GetVersionInfo(Application.StartupPath & "\BRITEREL.exe").FileVersion
            With My.Computer.FileSystem
                If .FileExists(Application.StartupPath & "\BRITEREL.exe") Then
                    Try
                        If .FileExists(Application.StartupPath & "\BRITEREL_updt.exe") Then .DeleteFile(Application.StartupPath & "\BRITEREL_updt.exe") '如果存在的话删除原文件
                        Do While .FileExists(Application.StartupPath & "\BRITEREL_updt.exe")
                            Application.DoEvents()
                        Loop
                        .RenameFile(Application.StartupPath & "\BRITEREL.exe", "BRITEREL_old.exe")
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        MsgBox("删除或重命名文件失败，检查程序目录下是否有""BRITEREL.exe""或""BRITEREL_updt.exe""，并手动删除。")
                    End Try
                End If
            End With
            Try
                s = f.返回网页源码("http://update.example/版本.txt", Encoding.UTF8)
                If IsNumeric(s) AndAlso Version.Parse(If(s.Contains("."), s.Trim(), s.Trim() & ".0")) > Version.Parse(v) Then
                    If Version.Parse(v) < New Version(1, 7) Then
                        Process.Start("http://www.lotterytool.example/")
                        tt.Start()
                        MsgBox("升级新版本程序！旧版本无法在线直接升级，需要明白下载新的程序，覆盖原所有文件，可以保留下WT彩软RADOM文件。新版本页面已打开，程序将自动退出！")
                    Else
                        Process.Start(Application.StartupPath & "\BRITEREL_updt.exe")

                        Environment.Exit(0)
                    End If
                End If
            Catch ex As Exception
                Beep()
            End Try
        Catch ex As Exception
            Beep()
        End Try
    End Sub
    Private Sub TextBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        End If
    End Sub
    Private Sub 访问官网ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 访问官网ToolStripMenuItem.Click
        Process.Start("http://www.lotterytool.example/")
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged, CheckBox14.CheckedChanged, CheckBox12.CheckedChanged, CheckBox31.CheckedChanged, CheckBox32.CheckedChanged, CheckBox33.CheckedChanged, CheckBox25.CheckedChanged, CheckBox26.CheckedChanged, CheckBox27.CheckedChanged, CheckBox13.CheckedChanged, CheckBox46.CheckedChanged, CheckBox21.CheckedChanged, CheckBox20.CheckedChanged, CheckBox19.CheckedChanged, CheckBox18.CheckedChanged, CheckBox17.CheckedChanged, CheckBox16.CheckedChanged, CheckBox23.CheckedChanged, CheckBox24.CheckedChanged
        With CType(sender, CheckBox)
            If .Checked Then
                .BackgroundImage = Nothing
                .ForeColor = Color.Black
            Else
                .BackgroundImage = 画字(CType(sender, CheckBox), "禁", Color.Red)
                .BackgroundImageLayout = ImageLayout.Stretch
                .ForeColor = Color.Red
            End If
        End With
    End Sub
    Private Sub TextBox33_Click(sender As System.Object, e As System.EventArgs)
        With 快速输入0到9
            .tb = CType(sender, TextBox)
            For n = 5 To 10
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox45_Click(sender As System.Object, e As System.EventArgs)
        With 快速输入0到9
            .tb = CType(sender, TextBox)
            CType(.GroupBox1.Controls.Find("CheckBox2", False)(0), CheckBox).Visible = False
            For n = 5 To 10
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox3_doubleClick(sender As Object, e As EventArgs) Handles TextBox3.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            .ShowDialog()
        End With
    End Sub

    Private Sub TextBox14_doubleClick(sender As Object, e As EventArgs) Handles TextBox14.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            For n = 2 To 5
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox13_doubleClick(sender As Object, e As EventArgs) Handles TextBox13.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            For n = 14 To 28
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox12_doubleClick(sender As Object, e As EventArgs) Handles TextBox12.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox20_doubleClick(sender As Object, e As EventArgs) Handles TextBox20.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            For n = 2 To 28 Step 2
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox19_doubleClick(sender As Object, e As EventArgs) Handles TextBox19.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            CType(.GroupBox1.Controls.Find("CheckBox25", False)(0), CheckBox).Visible = False
            For n = 23 To 28
                CType(.GroupBox1.Controls.Find("CheckBox" & n, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox18_doubleClick(sender As Object, e As EventArgs) Handles TextBox18.DoubleClick
        With 快速输入和值
            .tb = CType(sender, TextBox)
            For Each tc As CheckBox In .GroupBox1.Controls
                tc.Visible = True
            Next
            Dim tc2() As String = New String() {"13", "15", "19", "21", "25", "27"}
            For n1 As Integer = 0 To tc2.Length - 1
                CType(.GroupBox1.Controls.Find("CheckBox" & CInt(tc2(n1)) + 1, False)(0), CheckBox).Visible = False
            Next
            .ShowDialog()
        End With
    End Sub
    Private Sub TextBox24_Click(sender As System.Object, e As System.EventArgs) Handles TextBox24.DoubleClick
        With 快速输入组选012路
            .tb = CType(sender, TextBox)
            .ShowDialog()
        End With
    End Sub
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        With dgv多组分解式
            If 返回数字(TextBox55.Text).Length > 0 And 返回数字(TextBox58.Text).Length > 0 Then
                If 免费版 Then
                    If .RowCount >= 5 Then
                        MsgBox("个人网络版只支持5组多式，高级版用户支持全动态的组数的多式。详情咨询123456789。")
                        Exit Sub
                    End If
                End If
                .Rows.Add(返回数字(TextBox55.Text) & "↓" & 返回数字(TextBox58.Text), True)
                TextBox55.Clear()
                TextBox58.Clear()
            End If
        End With
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        导入条件(Me, OpenFileDialog1.FileName, False)
        dgv过滤记录.Rows.Clear()
    End Sub
    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs)
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        保存条件(Me, SaveFileDialog1.FileName, False)
    End Sub
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        Dim dd As New List(Of String)
        Dim dd1 As New List(Of String)

        dd = New List(Of String)(直选全集)
        过滤(dd, False)

        TabControl2.SelectedTab = TabPage11
    End Sub
End Class
