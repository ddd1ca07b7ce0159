Imports System.Math
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Being Public, these labels are reachable from outside this form, and WithEvents lets methods
    ''' handle their events with Handles clauses.
    ''' </summary>
    Public WithEvents Lbl_Prandtl As System.Windows.Forms.Label
    Public WithEvents Lbl_TempT As System.Windows.Forms.Label
    Public WithEvents Lbl_Enthalpy As System.Windows.Forms.Label
#End Region

End Class
