Public Class 公式历史

    Private Sub 公式历史_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Form1.Button403_Click fills the default instance by row index, starting from the two
        ' columns 期号 and 奖号, so each back-test gets a fresh form.
        Me.Dispose()
    End Sub
End Class
