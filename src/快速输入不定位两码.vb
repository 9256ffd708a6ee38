' Placeholder until issue 5 writes this form.
Public Class 快速输入不定位两码
    Inherits System.Windows.Forms.Form
    Friend tb As System.Windows.Forms.TextBox
End Class
