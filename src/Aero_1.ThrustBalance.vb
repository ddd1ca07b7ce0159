#Region "Imports"

Option Explicit On
Imports System.Windows.Forms


#End Region

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

#Region "Thrust Balance"
#End Region

End Class
