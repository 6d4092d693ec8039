Partial Class FArchi
    Inherits System.Windows.Forms.Form

    Friend WithEvents BCommis As System.Windows.Forms.Button
    Friend WithEvents BBanque As System.Windows.Forms.Button
    Friend WithEvents BJournal As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents BIB As System.Windows.Forms.Button
    Friend WithEvents RBVent As System.Windows.Forms.RadioButton
    Friend WithEvents RBAch As System.Windows.Forms.RadioButton
    Friend WithEvents TBonV As System.Windows.Forms.TextBox
    Friend WithEvents TBonA As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TBonV1 As System.Windows.Forms.TextBox
    Friend WithEvents TBonA1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Tcc As System.Windows.Forms.TextBox
    Friend WithEvents TMT As System.Windows.Forms.TextBox
    Friend WithEvents TMOIS As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button

End Class
