Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox236 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox163 As System.Windows.Forms.GroupBox
    Friend WithEvents Button576 As System.Windows.Forms.Button
    Friend WithEvents Button577 As System.Windows.Forms.Button
    Friend WithEvents Label662 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown369 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label668 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown368 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label667 As System.Windows.Forms.Label
    Friend WithEvents RadioButton170 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown370 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label669 As System.Windows.Forms.Label
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox164 As System.Windows.Forms.GroupBox
    Friend WithEvents dgv大底走势导入 As System.Windows.Forms.DataGridView
    Friend WithEvents Button578 As System.Windows.Forms.Button
    Friend WithEvents Button579 As System.Windows.Forms.Button
    Friend WithEvents Button580 As System.Windows.Forms.Button
    Friend WithEvents GroupBox165 As System.Windows.Forms.GroupBox
    Friend WithEvents dgv大底走势 As System.Windows.Forms.DataGridView
    Friend WithEvents NumericUpDown大底走势统计期数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label670 As System.Windows.Forms.Label
    Friend WithEvents Button582 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RadioButton172 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton171 As System.Windows.Forms.RadioButton
    Friend WithEvents Label673 As System.Windows.Forms.Label
    Friend WithEvents ComboBox103 As System.Windows.Forms.ComboBox
    Friend WithEvents Button581 As System.Windows.Forms.Button
    Friend WithEvents Button583 As System.Windows.Forms.Button
    Friend WithEvents RadioButton173 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents Label671 As System.Windows.Forms.Label
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents Button584 As System.Windows.Forms.Button
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents Button588 As System.Windows.Forms.Button
End Class
