' Paints a two-level grouped column header for a DataGridView from a CellPainting event. Every
' header cell whose column is named in colNameCollection gets a shared group band with headerText
' in its top half and the column's own header text in its bottom half. The band's bounds are
' rebuilt from the current cell on each call and stored in the module-level ctop, cleft, cwidth
' and cheight, so each member column redraws the whole band. The cell is then marked handled so
' the grid skips its own drawing.
Imports System.Management
Imports System.Math


Partial Module Module1
    Public Sub MergeHeader(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs, ByVal colNameCollection As List(Of String), ByVal headerText As String)
        '自定义 dataGridView 列分组标题        
        If e.RowIndex = -1 Then
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            ' Column index -1 is the top-left corner cell, which has no column to look up.
            If e.ColumnIndex < 0 Then Return
            Dim colname As String = dgv.Columns(e.ColumnIndex).Name
            ' isEnLarged makes the doubling happen once; without it every header paint would
            ' double the height again. The doubled cell's upper half holds the group title and its
            ' lower half holds the column text.
            If isEnLarged = False Then
                dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
                dgv.ColumnHeadersHeight = e.CellBounds.Height * 2
                isEnLarged = True
            End If
            If colNameCollection.Contains(colname) Then
                ' The span is measured again for each member, working back from this column's
                ' bounds to the left edge of the group, and stored in the module-level ctop,
                ' cleft, cwidth and cheight.
                ctop = e.CellBounds.Top
                cleft = e.CellBounds.Left
                cwidth = e.CellBounds.Width
                cheight = e.CellBounds.Height / 2
                For Each str As String In colNameCollection
                    If str.Equals(colname) Then
                    Else
                        cwidth += dgv.Columns(str).Width
                        ' Only columns listed before this one shift the left edge, so the list
                        ' order must match the on-screen order and the columns must be adjacent.
                        ' Example: for group A,B,C with widths 60,80,70, painting B at Left 100
                        ' gives cleft = 100-60 = 40 and cwidth = 80+60+70 = 210.
                        If colNameCollection.IndexOf(str) < colNameCollection.IndexOf(colname) Then cleft -= dgv.Columns(str).Width
                    End If
                Next

                Dim cr As New Rectangle(cleft, ctop, cwidth, cheight)

                Using cb = New SolidBrush(e.CellStyle.BackColor)
                    e.Graphics.FillRectangle(cb, cr)
                End Using

                Using p = New Pen(dgv.GridColor)
                    e.Graphics.DrawLine(p, cleft, ctop, cleft + cwidth, ctop)
                    Using p0 = New Pen(Color.WhiteSmoke)
                        e.Graphics.DrawLine(p0, cleft, ctop + 1, cleft + cwidth, ctop + 1)
                        e.Graphics.DrawLine(p0, cleft, ctop + 3, cleft, ctop + cheight - 2)
                    End Using

                    e.Graphics.DrawLine(p, cleft, ctop + cheight - 1, cleft + cwidth, ctop + cheight - 1)
                    e.Graphics.DrawLine(p, cleft + cwidth - 1, ctop, cleft + cwidth - 1, ctop + cheight)
                End Using

                ' Width is estimated as characters times point size rather than measured. For
                ' example, 4 characters at 9 pt give 36, so with cleft 40 and cwidth 210 the title
                ' starts at 40 + (210-36)\2 = 127.
                Dim fontlen As Integer = headerText.Length * e.CellStyle.Font.SizeInPoints
                Dim strwidth As Integer = (cwidth - fontlen) \ 2
                Dim ptX As Integer = strwidth + cleft
                Using fb = New SolidBrush(e.CellStyle.ForeColor)
                    e.Graphics.DrawString(headerText, e.CellStyle.Font, fb, New PointF(ptX, ctop + 3))
                End Using

                Dim h As Integer = e.CellBounds.Height / 2
                Using cb1 = New SolidBrush(e.CellStyle.BackColor)
                    e.Graphics.FillRectangle(cb1, New Rectangle(e.CellBounds.X, e.CellBounds.Y + h, e.CellBounds.Width - 1, e.CellBounds.Height / 2 - 1))
                End Using

                Using pp = New Pen(dgv.GridColor)
                    Using pp0 = New Pen(Color.WhiteSmoke)
                        e.Graphics.DrawLine(pp0, cleft, ctop + 3 + h, cleft, ctop + cheight - 2 + h)
                    End Using

                    e.Graphics.DrawLine(pp, cleft, ctop + cheight - 1 + h, cleft + cwidth, ctop + cheight - 1 + h)
                    e.Graphics.DrawLine(pp, e.CellBounds.X + e.CellBounds.Width - 1, e.CellBounds.Top + h, e.CellBounds.X + e.CellBounds.Width - 1, e.CellBounds.Top + e.CellBounds.Height + h)
                End Using

                Dim headerTextsWidth As SizeF
                ' The centring width is measured with a fixed 9-point 宋体 font, while the text is
                ' drawn in the cell style's font.
                Using mf = New Font("宋体", 9)
                    headerTextsWidth = e.Graphics.MeasureString(dgv.Columns(e.ColumnIndex).HeaderText, mf)
                End Using
                Dim textsWidth As Integer = headerTextsWidth.Width
                Dim w As Integer = e.CellBounds.Width
                Dim strX As Integer = (w - textsWidth) \ 2
                Using fb = New SolidBrush(e.CellStyle.ForeColor)
                    e.Graphics.DrawString(dgv.Columns(e.ColumnIndex).HeaderText, e.CellStyle.Font, fb, New PointF(e.CellBounds.X + strX, ctop + 5 + h))
                End Using
                ' Handled stops the grid's default header painting from drawing over the band.
                e.Handled = True
            End If
        End If
    End Sub
End Module
