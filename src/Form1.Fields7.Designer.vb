Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods attach through Handles clauses. Assigning another control to one of
    ''' these fields moves those handlers from the old control to the new one. Renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Button509 As System.Windows.Forms.Button
    Friend WithEvents CheckBox207 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox208 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox89 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents Label600 As System.Windows.Forms.Label
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown332 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown333 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Button510 As System.Windows.Forms.Button
    Friend WithEvents DataGridView21 As System.Windows.Forms.DataGridView
    Friend WithEvents Button511 As System.Windows.Forms.Button
    Friend WithEvents Button512 As System.Windows.Forms.Button
    Friend WithEvents Button513 As System.Windows.Forms.Button
    ''' <summary>
    ''' A field only names a control. Where the control shows in the window depends on which
    ''' parent's Controls collection it is added to, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents TabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox155 As System.Windows.Forms.GroupBox
    Friend WithEvents Button543 As System.Windows.Forms.Button
    Friend WithEvents Button544 As System.Windows.Forms.Button
    Friend WithEvents Button545 As System.Windows.Forms.Button
    Friend WithEvents CheckBox220 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox221 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox96 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents Label632 As System.Windows.Forms.Label
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents Label633 As System.Windows.Forms.Label
    Friend WithEvents Label634 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown346 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown347 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label635 As System.Windows.Forms.Label
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents Label636 As System.Windows.Forms.Label
    Friend WithEvents Label637 As System.Windows.Forms.Label
    Friend WithEvents Button546 As System.Windows.Forms.Button
    Friend WithEvents DataGridView26 As System.Windows.Forms.DataGridView
    Friend WithEvents Button547 As System.Windows.Forms.Button
    Friend WithEvents Button548 As System.Windows.Forms.Button
    Friend WithEvents Button549 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each field stays Nothing until a control is assigned to it, so touching a member before then
    ''' throws NullReferenceException.
    ''' </summary>
    Friend WithEvents GroupBox156 As System.Windows.Forms.GroupBox
    Friend WithEvents Button550 As System.Windows.Forms.Button
    Friend WithEvents Button551 As System.Windows.Forms.Button
    Friend WithEvents Button552 As System.Windows.Forms.Button
    Friend WithEvents CheckBox222 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox223 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox97 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents Label638 As System.Windows.Forms.Label
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents Label639 As System.Windows.Forms.Label

End Class
