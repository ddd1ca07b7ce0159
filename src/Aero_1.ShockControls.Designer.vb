Partial Class Aero_1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Txt_Shock_15 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Shock_14 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Shock_13 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Shock_11 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Txt_Shock_16 As System.Windows.Forms.TextBox
End Class
