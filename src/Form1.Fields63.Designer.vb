Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label119 As Label
    Friend WithEvents RadioButton8 As RadioButton
    Friend WithEvents RadioButton7 As RadioButton
    Friend WithEvents RadioButton83 As RadioButton
    Friend WithEvents RadioButton84 As RadioButton
    Friend WithEvents RadioButton91 As RadioButton
    Friend WithEvents RadioButton92 As RadioButton
    Friend WithEvents RadioButton95 As RadioButton
    Friend WithEvents RadioButton96 As RadioButton
    Friend WithEvents RadioButton97 As RadioButton
    Friend WithEvents RadioButton98 As RadioButton
    Friend WithEvents RadioButton99 As RadioButton
    Friend WithEvents RadioButton100 As RadioButton
    Friend WithEvents RadioButton105 As RadioButton
    Friend WithEvents RadioButton106 As RadioButton
    Friend WithEvents RadioButton107 As RadioButton
    Friend WithEvents RadioButton108 As RadioButton
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents Label123 As Label
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents Label124 As Label
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents Label125 As Label
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Label120 As Label
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents Label121 As Label
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents Label122 As Label
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label31 As Label
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents Label64 As Label
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents Label65 As Label
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents dgv多组定位两码差匹配 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
End Class
