Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button424 As System.Windows.Forms.Button
    Friend WithEvents Button423 As System.Windows.Forms.Button
    Friend WithEvents Button430 As System.Windows.Forms.Button
    Friend WithEvents Button429 As System.Windows.Forms.Button
    Friend WithEvents Button428 As System.Windows.Forms.Button
    Friend WithEvents Button427 As System.Windows.Forms.Button
    Friend WithEvents Button432 As System.Windows.Forms.Button
    Friend WithEvents Button433 As System.Windows.Forms.Button
    Friend WithEvents Button434 As System.Windows.Forms.Button
    Friend WithEvents Button431 As System.Windows.Forms.Button
    Friend WithEvents Button439 As System.Windows.Forms.Button
    Friend WithEvents Button440 As System.Windows.Forms.Button
    Friend WithEvents Button437 As System.Windows.Forms.Button
    Friend WithEvents Button438 As System.Windows.Forms.Button
    Friend WithEvents Button435 As System.Windows.Forms.Button
    Friend WithEvents Button436 As System.Windows.Forms.Button
    Friend WithEvents Button441 As System.Windows.Forms.Button
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents Button442 As System.Windows.Forms.Button
    Friend WithEvents Button404 As System.Windows.Forms.Button
    Friend WithEvents Button405 As System.Windows.Forms.Button
    Friend WithEvents Button406 As System.Windows.Forms.Button
    Friend WithEvents Button407 As System.Windows.Forms.Button
    Friend WithEvents Button408 As System.Windows.Forms.Button
    Friend WithEvents Button409 As System.Windows.Forms.Button
    Friend WithEvents Button410 As System.Windows.Forms.Button
    Friend WithEvents Button411 As System.Windows.Forms.Button
    Friend WithEvents Button412 As System.Windows.Forms.Button
    Friend WithEvents Button443 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Button444 As System.Windows.Forms.Button
    Friend WithEvents GroupBox136 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox135 As System.Windows.Forms.GroupBox
    Friend WithEvents QQ_dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents QQ_Button1 As System.Windows.Forms.Button
    Friend WithEvents QQ_Button2 As System.Windows.Forms.Button
    Friend WithEvents Label538 As System.Windows.Forms.Label
    Friend WithEvents QQ_Button3 As System.Windows.Forms.Button
End Class
