Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents TKTexO As System.Windows.Forms.RadioButton
    Friend WithEvents TKLabO As System.Windows.Forms.RadioButton
    Friend WithEvents TKButO As System.Windows.Forms.RadioButton
    Friend WithEvents TKFrameO As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox65 As System.Windows.Forms.GroupBox
    Friend WithEvents TKWTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKDelCmd As System.Windows.Forms.Button
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TKYTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKXTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKAddCmd As System.Windows.Forms.Button
    Friend WithEvents TKNameTXT As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TKHTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKShowCmd As System.Windows.Forms.Button
    Friend WithEvents TKScrollO As System.Windows.Forms.RadioButton
    Friend WithEvents TKCheckO As System.Windows.Forms.RadioButton
    Friend WithEvents TKOptionO As System.Windows.Forms.RadioButton
    Friend WithEvents TKImageO As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents TKGridXTXT As System.Windows.Forms.TextBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TKPadYTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKPadXTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKGridCMD As System.Windows.Forms.Button
    Friend WithEvents TKGridYTXT As System.Windows.Forms.TextBox
    Friend WithEvents TKGridLBL As System.Windows.Forms.Label
End Class
