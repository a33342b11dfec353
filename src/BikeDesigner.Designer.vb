Partial Class BikeDesigner
    Inherits System.Windows.Forms.Form

    Friend WithEvents txbGesueb3 As System.Windows.Forms.TextBox
    Friend WithEvents txbGesueb6 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ckbNenndrehzahl As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents ckbMaxDrehzahl As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents HelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents btnClose As Lybra.Forms.Controls.HoverGradientButton
    Friend WithEvents pnlLogo As System.Windows.Forms.Panel

End Class
