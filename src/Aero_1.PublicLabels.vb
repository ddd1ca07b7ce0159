Imports System.Math
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Public, unlike the Friend fields around it, so code outside this assembly can reach this
    ''' label. Narrowing it to Friend limits access to this project. The same applies to Lbl_TempT
    ''' and Lbl_Enthalpy.
    ''' </summary>
    Public WithEvents Lbl_Prandtl As System.Windows.Forms.Label
    Public WithEvents Lbl_TempT As System.Windows.Forms.Label
    Public WithEvents Lbl_Enthalpy As System.Windows.Forms.Label
#End Region

End Class
