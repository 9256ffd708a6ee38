Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn47 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button532 As System.Windows.Forms.Button
    Friend WithEvents Button533 As System.Windows.Forms.Button
    Friend WithEvents Button534 As System.Windows.Forms.Button
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label644 As System.Windows.Forms.Label
    Friend WithEvents Label645 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown350 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown351 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown352 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label646 As System.Windows.Forms.Label
    Friend WithEvents Label647 As System.Windows.Forms.Label
    Friend WithEvents Label648 As System.Windows.Forms.Label
    Friend WithEvents Label649 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown353 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown354 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button557 As System.Windows.Forms.Button
    Friend WithEvents CheckBox225 As System.Windows.Forms.CheckBox
    Friend WithEvents Button468 As System.Windows.Forms.Button
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label650 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown355 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown356 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button558 As System.Windows.Forms.Button
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Button559 As System.Windows.Forms.Button
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents Label651 As System.Windows.Forms.Label
    Friend WithEvents Button560 As System.Windows.Forms.Button
    Friend WithEvents Button561 As System.Windows.Forms.Button
    Friend WithEvents Button562 As System.Windows.Forms.Button
    Friend WithEvents Button563 As System.Windows.Forms.Button
    Friend WithEvents 个人中心ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 充值ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 付费记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 复制邀请码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox224 As System.Windows.Forms.CheckBox
    Friend WithEvents 绑定手机号ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
