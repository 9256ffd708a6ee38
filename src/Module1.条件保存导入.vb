' Saves and restores the values of a window's input controls through an XML document, and also
' holds helpers that test a drawn number string against filter conditions. 保存条件递归 and 导入条件递归 walk
' the control tree in the same way and build the same element name: the form name, then a
' looked-up separator, then the control name. That is why a value written by one is found by the
' other. Both recurse into any control that has children and act only on leaves, and with 只是过滤 set
' both skip the same Form1 tab pages and everything under them. Most 中… functions count matches
' and accept when the count's text appears inside 范围.
Imports System.IO
Imports System.Math
Imports System.Drawing.Color
Partial Module Module1
    ''' <summary>
    ''' Appends one element per saved leaf control to the document root. The caller supplies the
    ''' document with a root element already in place and later writes it out.
    ''' </summary>
    Private Sub 保存条件递归(ByVal xmlf As System.Xml.XmlDocument, ByVal x As Control, ByVal 只是过滤 As Boolean)
        Dim rowb, index As Integer
        Dim item, 内容集合 As New List(Of String)
        Dim 内容 = ""
        Dim xex As Xml.XmlElement
        Dim 根 = xmlf.DocumentElement
        For Each y As Control In x.Controls
            If 只是过滤 Then
                ' Skipping these pages skips their whole subtree, because the recursion below is
                ' never reached for them.
                If y Is Form1.TabPage1 OrElse y Is Form1.TabPage3 OrElse y Is Form1.TabPage32 OrElse y Is Form1.TabPage33 OrElse y Is Form1.TabPage34 OrElse y Is Form1.TabPage38 OrElse y Is Form1.TabPage39 OrElse y Is Form1.TabPage40 Then Continue For
            End If
            ' Only leaf controls carry values here. Containers such as panels and tab pages fall
            ' to the Else branch and are walked recursively.
            If y.Controls.Count = 0 Then
                If y.GetType.Name.Contains(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105918)) = True Then
                    ' The leaf reached here is an inner child of a NumericUpDown. Its parent's
                    ' Value is saved under the parent's name, so the spinner is stored once by its
                    ' own name.
                    If y.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105934) Then
                        xex = xmlf.CreateElement(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Parent.Name)
                        xex.InnerText = CStr(CType(y.Parent, NumericUpDown).Value)
                        根.AppendChild(xex)
                    End If
                ElseIf y.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105958) Then
                    ' A grid is found through its leaf child, and the grid is read through
                    ' y.Parent.
                    If y.Parent.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102062) Then
                        Dim dgv As DataGridView = y.Parent
                        If dgv.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51672) Then Continue For
                        ' An unnamed grid would yield an element name that matches no particular
                        ' grid, so it is not saved.
                        If dgv.Name = "" Then Continue For
                        内容集合.Clear()
                        xex = xmlf.CreateElement(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & dgv.Name)
                        For rowb = 0 To dgv.RowCount - 1
                            ' The same item list is reused for every row, so it must be cleared
                            ' first. Otherwise the cells of earlier rows would leak into later
                            ' ones.
                            item.Clear()
                            For index = 0 To dgv.ColumnCount - 1
                                item.Add(dgv.Rows(rowb).Cells(index).Value)
                            Next
                            内容集合.Add(Join(item.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105982)))
                        Next
                        ' Cells are joined with one separator and rows with another. For example,
                        ' rows (1,2) and (3,4) become "1", cell separator, "2", row separator,
                        ' "3", cell separator, "4". 导入条件递归 splits the text in that same order.
                        xex.InnerText = Join(内容集合.ToArray, vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105990))
                        TryCast(xmlf, Xml.XmlDocument).DocumentElement.AppendChild(xex)
                        dgv = Nothing
                    End If
                ElseIf TypeOf y Is TextBox Or TypeOf y Is RichTextBox Or TypeOf y Is ComboBox Then
                    xex = xmlf.CreateElement(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name)
                    xex.InnerText = y.Text
                    根.AppendChild(xex)
                ElseIf TypeOf y Is CheckBox Then
                    xex = xmlf.CreateElement(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name)
                    ' Stored as the text of a Boolean. On import it is converted back by implicit
                    ' conversion from that text.
                    xex.InnerText = CStr(CType(y, CheckBox).Checked)
                    根.AppendChild(xex)
                ElseIf TypeOf y Is RadioButton Then
                    xex = xmlf.CreateElement(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name)
                    xex.InnerText = CStr(CType(y, RadioButton).Checked)
                    根.AppendChild(xex)
                End If
            Else
                保存条件递归(xmlf, y, 只是过滤)
            End If
        Next
        根 = Nothing
    End Sub
    ''' <summary>
    ''' Restores controls under kj from the XML file at path. If the file is missing or cannot be
    ''' parsed, the exception is swallowed and no control changes.
    ''' </summary>
    Friend Sub 导入条件(ByVal kj As Control, ByVal path As String, ByVal 只是过滤 As Boolean)
        Try
            Dim xmlf As New Xml.XmlDocument
            ' With no resolver, loading does not fetch DTDs or other external resources that the
            ' file refers to.
            xmlf.XmlResolver = Nothing
            xmlf.Load(path)
            导入条件递归(xmlf, kj, 只是过滤)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub 导入条件递归(ByVal xmlf As System.Xml.XmlDocument, ByVal x As Control, ByVal 只是过滤 As Boolean)
        Dim 根 = xmlf.DocumentElement
        For Each y As Control In x.Controls
            If 只是过滤 Then
                If y Is Form1.TabPage1 OrElse y Is Form1.TabPage3 OrElse y Is Form1.TabPage32 OrElse y Is Form1.TabPage33 OrElse y Is Form1.TabPage34 OrElse y Is Form1.TabPage38 OrElse y Is Form1.TabPage39 OrElse y Is Form1.TabPage40 Then Continue For
            End If
            ' The per-control Try means a control with no matching element, whose node is Nothing
            ' and whose InnerText throws, keeps its current value. The walk then moves on to the
            ' next sibling.
            Try
                If y.Controls.Count = 0 Then
                    If y.GetType.Name.Contains(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105918)) = True Then
                        If y.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105934) Then
                            ' CInt rounds a fractional saved Value to a whole number before it is
                            ' assigned to the spinner.
                            CType(y.Parent, NumericUpDown).Value = CInt(根.SelectSingleNode(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Parent.Name).InnerText)
                        End If
                    ElseIf y.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105958) Then
                        If y.Parent.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102062) Then
                            Dim dgv As DataGridView = y.Parent
                            If dgv.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(51672) Then Continue For
                            If dgv.Name = "" Then Continue For
                            ' Rows are cleared before the element is looked up. A grid with no
                            ' saved element therefore ends up empty rather than unchanged.
                            dgv.Rows.Clear()
                            Dim 记录 = xmlf.DocumentElement.SelectSingleNode(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & dgv.Name).InnerText
                            Dim 记录集合 = 记录.Split({vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105990)}, StringSplitOptions.None)
                            ' An empty saved grid splits into one empty string. Without this check
                            ' it would add a single blank row.
                            If 记录集合.Length = 1 AndAlso 记录集合(0) = "" Then Continue For
                            For ii As Integer = 0 To 记录集合.Length - 1
                                Dim 记录集合2 = 记录集合(ii).Split({vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105982)}, StringSplitOptions.None)
                                dgv.Rows.Add()
                                For iii As Integer = 0 To dgv.ColumnCount - 1
                                    ' If a saved row has fewer fields than the grid has columns,
                                    ' indexing throws. The catch then abandons that row and every
                                    ' later row of this grid.
                                    dgv.Rows(dgv.RowCount - 1).Cells(iii).Value = 记录集合2(iii)
                                Next
                            Next
                            dgv = Nothing
                        End If
                    ElseIf TypeOf y Is TextBox Or TypeOf y Is RichTextBox Or TypeOf y Is ComboBox Then
                        y.Text = 根.SelectSingleNode(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name).InnerText
                    ElseIf TypeOf y Is CheckBox Then
                        CType(y, CheckBox).Checked = 根.SelectSingleNode(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name).InnerText
                    ElseIf TypeOf y Is RadioButton Then
                        CType(y, RadioButton).Checked = 根.SelectSingleNode(y.FindForm.Name & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101284) & y.Name).InnerText
                    End If
                Else
                    ' A container is skipped only when both conditions hold: the loaded file's
                    ' name, taken as the last "/" segment of BaseURI, equals one looked-up string,
                    ' and the container's Text equals another.
                    If xmlf.BaseURI.Split("/"c).Last = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105998) And y.Text = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(45590) Then
                        Continue For
                    End If
                    导入条件递归(xmlf, y, 只是过滤)
                End If
            Catch ex As Exception

            End Try

        Next
        根 = Nothing
    End Sub
    Friend Sub 找dgv(ByVal kj As Control)
        找dgv递归(kj)
    End Sub
    ''' <summary>
    ''' Walks the tree like the save and load routines, without the tab-page filter. Every grid
    ''' found through a leaf child of the matching type gets header visual styles turned on and a
    ''' white selection background.
    ''' </summary>
    Private Sub 找dgv递归(ByVal x As Control)
        For Each y As Control In x.Controls
            Try
                If y.Controls.Count = 0 Then
                    If y.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(105958) Then
                        If y.Parent.GetType.Name = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102062) Then
                            Dim dgv As DataGridView = y.Parent
                            dgv.EnableHeadersVisualStyles = True
                            dgv.RowsDefaultCellStyle.SelectionBackColor = White
                            dgv = Nothing
                        End If
                    End If
                Else
                    找dgv递归(y)
                End If
            Catch ex As Exception

            End Try

        Next
    End Sub
    ''' <summary>
    ''' Returns a new bitmap the size of c with a 3-pixel line from the top-left corner to the
    ''' bottom-right corner, in mycolor. The caller owns the bitmap and must dispose it.
    ''' </summary>
    Friend Function 画字(ByVal c As Control, ByVal 字 As String, ByVal mycolor As Color) As Bitmap
        Dim ff As New Font(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(974), 30, FontStyle.Bold)
        Dim pp2 As New Pen(mycolor, 3)
        Dim ImgBitmap As Bitmap
        ImgBitmap = New Bitmap(c.Width, c.Height)
        Dim g As Graphics = Graphics.FromImage(ImgBitmap)
        g.DrawLine(pp2, 0, 0, ImgBitmap.Width, ImgBitmap.Height)
        g.Dispose()
        pp2.Dispose()
        ff.Dispose()
        Return ImgBitmap
    End Function
    ''' <summary>
    ''' Expands range text into a run of integers joined with no separator. The separator tested
    ''' here is the same one 集合范围化 puts between the two ends of a range. For example, "3",
    ''' separator, "6" gives "3456". A start greater than the end gives an empty string, and text
    ''' without the separator goes to 返回数字.
    ''' </summary>
    Friend Function 范围集合化(ByVal 范围 As String) As String
        Dim imn As New List(Of String)
        Dim ii, joe As Integer
        Dim c As String()
        If 范围.Contains(vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)) Then
            c = 范围.Split({vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642)}, StringSplitOptions.RemoveEmptyEntries)
            ii = CInt(c(0))
            joe = CInt(c(1))
            For ck As Integer = ii To joe
                imn.Add(ck.ToString)
            Next
            Return Strings.Join(imn.ToArray, "")
        Else
            Return 返回数字(范围)
        End If
    End Function
    ''' <summary>
    ''' Compresses a list of integer strings into range text, which reverses 范围集合化. Each maximal run
    ''' of consecutive values becomes first, separator, last, and a lone value stays as it is. Every
    ''' piece gets a leading separator from a second looked-up string.
    ''' </summary>
    Friend Function 集合范围化(ByVal x As String()) As String
        Dim result, 范围 As String
        If x.Length = 0 Then Return vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(106018)
        result = ""
        范围 = ""
        Dim a, b As Integer
        Dim f As New ArrayList
        ' A single value is returned without any separator, so the leading-character removal at
        ' the end is never applied to it.
        If x.Length = 1 Then
            result = x(0)
            Return result
        End If
        f.Add(x(0))
        For ii As Integer = 1 To x.Length - 1
            a = CInt(x(ii))
            b = CInt(x(ii - 1))
            ' A break in the run closes the group held in f and starts a new group with the
            ' current value.
            If Not a = b + 1 Then
                If f.Count = 1 Then
                    result = result & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872) & f(0).ToString
                Else
                    范围 = result & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872) & f(0).ToString & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642) & f(f.Count - 1).ToString
                    result = 范围
                End If
                f.Clear()
                f.Add(x(ii))
            Else
                f.Add(x(ii))
            End If

            ' The last value never meets a break, so its group is closed here. For example, with
            ' {1,2,3,5}, "1"–"3" is emitted at the break before 5, and "5" is emitted here.
            If ii = x.Length - 1 Then
                If f.Count = 1 Then
                    result = result & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872) & f(0).ToString
                Else
                    范围 = result & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(101872) & f(0).ToString & vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(4642) & f(f.Count - 1).ToString
                    result = 范围
                End If
            End If
        Next
        ' Drops the first character, which belongs to the leading separator added to the first
        ' piece.
        result = result.Remove(0, 1)
        Return result
    End Function
    ''' <summary>
    ''' True only when 奖号 equals one of the 大底 entries exactly, as whole strings.
    ''' </summary>
    Friend Function 中大底(ByVal 奖号 As String, ByVal 大底 As String()) As Boolean
        For ii As Integer = 0 To 大底.Length - 1
            If 奖号 = 大底(ii) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' 返回中胆个数 supplies the count. The test is a substring check, so with 范围 "02" a count of 0 or 2
    ''' passes and 1 fails.
    ''' </summary>
    Friend Function 中胆(ByVal 奖号 As String, ByVal 胆码 As String, ByVal 范围 As String) As Boolean
        Dim n As Integer = 返回中胆个数(奖号, 胆码)
        If 范围.Contains(n.ToString) Then Return True
        Return False
    End Function
    Friend Function 中分解式(ByVal 奖号 As String, ByVal 分解式 As String(), ByVal 杀组三 As Boolean) As Boolean
        Dim ay, ii, jj, p As Integer
        ' ay doubles as a flag. When 杀组三 is False and the group type differs from the looked-up
        ' value, ay is 1 and the function returns True at once. Otherwise counting starts from 0.
        If 杀组三 OrElse 返回组选类型(奖号) = vJiGl01UUJfXfNWas3.DyyVDbaRvM1YfIq9il.KX0HrYNeb(102054) Then
            ay = 0
        Else
            ay = 1
        End If
        If ay Then Return True
        ' Counts the groups in 分解式 that share at least one character with 奖号. The number passes
        ' only if exactly two groups do.
        For ii = 0 To 分解式.Length - 1
            p = 0
            For jj = 0 To 奖号.Length - 1
                If 分解式(ii).Contains(奖号(jj)) Then p += 1
            Next
            If p > 0 Then ay += 1
        Next
        If ay = 2 Then Return True
        Return False

    End Function

    ''' <summary>
    ''' Same as the three-argument form without the early accept. For example, 奖号 "135" with groups
    ''' {"13","57","9"} touches two groups and returns True.
    ''' </summary>
    Friend Function 中分解式(ByVal 奖号 As String, ByVal 分解式 As String()) As Boolean
        Dim ay, ii, jj, p As Integer
        For ii = 0 To 分解式.Length - 1
            p = 0
            For jj = 0 To 奖号.Length - 1
                If 分解式(ii).Contains(奖号(jj)) Then p += 1
            Next
            If p > 0 Then ay += 1
        Next
        If ay = 2 Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Counts the segments that contain none of 奖号's characters. For example, "123" against
    ''' {"012","345","6789"} leaves one empty segment, so the test passes if 范围 contains "1".
    ''' </summary>
    Friend Function 中段组(ByVal 奖号 As String, ByVal 段组内容 As String(), ByVal 范围 As String) As Boolean
        Dim ii, jj, n, 空段数 As Integer
        For ii = 0 To 段组内容.Length - 1
            n = 0
            For jj = 0 To 奖号.Length - 1
                If 段组内容(ii).Contains(奖号(jj)) Then
                    n += 1
                End If
            Next
            If n = 0 Then
                空段数 += 1
            End If
        Next
        If Not 范围.Contains(空段数.ToString) Then Return False
        Return True
    End Function
    Friend Function 中不定位复式匹配(ByVal 奖号 As String, ByVal 复式匹配 As String, ByVal 范围 As String, ByVal 计重 As Boolean) As Boolean
        Dim n, ii, jj As Integer
        ' With 计重, repeated digits in 奖号 count each time. Without it, each character of 复式匹配
        ' counts at most once. For example, 奖号 "112" and 复式匹配 "1" give 2 and 1 respectively.
        If 计重 Then
            For ii = 0 To 奖号.Length - 1
                If 复式匹配.Contains(奖号(ii)) Then n += 1
            Next
        Else
            For jj = 0 To 复式匹配.Length - 1
                If 奖号.Contains(复式匹配(jj)) Then n += 1
            Next
        End If
        If 范围.Contains(n.ToString) Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Position ii of 奖号 is checked only against 复式匹配(ii). 复式匹配 needs at least as many entries as
    ''' 奖号 has characters, or indexing throws.
    ''' </summary>
    Friend Function 中定位复式匹配(ByVal 奖号 As String, ByVal 复式匹配 As String(), ByVal 范围 As String) As Boolean
        Dim ii, n As Integer
        For ii = 0 To 奖号.Length - 1
            If 复式匹配(ii).Contains(奖号(ii)) Then
                n += 1
            End If
        Next
        If 范围.Contains(n.ToString) Then Return True
        Return False
    End Function
    Friend Function 中定位复式匹配1(ByVal 奖号 As String(), ByVal 复式匹配 As String(), ByVal 范围 As String) As Boolean
        Dim ii, jj, n As Integer
        For ii = 0 To 奖号.Length - 1
            For jj = 0 To 奖号(ii).Length - 1
                If 复式匹配(ii).Contains(奖号(ii)(jj)) Then
                    n += 1
                    ' Exit For makes each position count at most once, even when several
                    ' characters of 奖号(ii) appear in 复式匹配(ii).
                    Exit For
                End If
            Next
        Next
        If 范围.Contains(n.ToString) Then Return True
        Return False
    End Function

End Module
