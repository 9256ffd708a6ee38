' Placeholder until issue 7 writes this form.
Public Class 公式历史
    Inherits System.Windows.Forms.Form
    Friend WithEvents dgv1 As New System.Windows.Forms.DataGridView
End Class
