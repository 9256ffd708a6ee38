Public Class 公式历史

    Private Sub 公式历史_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1.Button403_Click fills this form by row index, starting from the two columns 期号 and
        ' 奖号, so each back-test starts from an empty grid with only those two columns.
        dgv1.Rows.Clear()
        Do While dgv1.ColumnCount > 2
            dgv1.Columns.RemoveAt(2)
        Loop
    End Sub
End Class
