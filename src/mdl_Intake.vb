' Finds free-stream Mach number or velocity through the sound speed sqrt(gamma·R·T), with
' Constants(0) as R, and then the ram stagnation pressure, temperature and density. Results land
' in the public FL_Mach, FL_Vel, FL_RAM_Po and FL_RAM_To. Func_RAM_Rho reads the last two, so both
' ram functions must run before it.
Imports System.Windows.Forms
Module mdl_Intake
    Private Alt_a, Alt_DynPress, Intake_VEL, FL_TOTPress, Fl_RAM_Rho As Decimal

#Region "Mach number"
    Public Function Func_Alt_FLMach(ByRef Gamma As Decimal, ByRef Alt_Temp_Final As Decimal, ByRef Fl_VEL As Decimal) As Decimal
        ' A zero temperature would give a zero sound speed, so the function returns Nothing
        ' instead, which for Decimal is 0, and it also sets the public FL_Mach to 0.
        If Alt_Temp_Final = 0 Then
            FL_Mach = Nothing
            Return FL_Mach
        End If
        Alt_a = ((Gamma * Constants(0) * Alt_Temp_Final)) ^ 0.5
        FL_Mach = Fl_VEL / Alt_a
        Return FL_Mach
    End Function
    Public Function Func_Alt_FLVel(ByRef Gamma As Decimal, ByRef Alt_Temp_Final As Decimal, ByRef Fl_Mach As Decimal) As Decimal
        Alt_a = ((Gamma * Constants(0) * Alt_Temp_Final)) ^ 0.5
        FL_Vel = Fl_Mach * Alt_a
        Return FL_Vel
    End Function
#End Region
#Region "Flight conditions with free steamtube"

    Public Function Func_Fl_RAM_Po(ByRef Gamma As Decimal, ByRef Alt_Press_Final As Decimal, ByRef Fl_Mach As Decimal) As Decimal
        ' When gamma is 1 or less, the function returns the static pressure unchanged and leaves
        ' FL_RAM_Po at its previous value.
        If Gamma <= 1 Then
            MessageBox.Show("Gamma must be larger than unity")
            Return Alt_Press_Final
        Else
            Dim A As Decimal = Gamma / (Gamma - 1)
            ' Example: gamma 1.4 and Mach 0.8 give a factor of 1.128 and an exponent of 3.5, so Po
            ' ≈ 1.524 × the static pressure. Func_Fl_RAM_To applies the same 1.128 to temperature.
            FL_RAM_Po = Alt_Press_Final * (1 + ((Gamma - 1) / 2) * (Fl_Mach ^ 2)) ^ (A)
            Return FL_RAM_Po
        End If
    End Function
    Public Function Func_Fl_RAM_To(ByRef Gamma As Decimal, ByRef Alt_Temp_Final As Decimal, ByRef FL_Mach As Decimal) As Decimal
        FL_RAM_To = Alt_Temp_Final * (1 + ((Gamma - 1) / 2) * (FL_Mach ^ 2))
        Return FL_RAM_To
    End Function
    Public Function Func_RAM_Rho(ByRef FL_Mach As Decimal) As Decimal
        ' Comparing a Decimal with Nothing tests for 0, which catches the case where the ram
        ' temperature was never set.
        If FL_RAM_To = Nothing Then
            Fl_RAM_Rho = Nothing
            Return (Fl_RAM_Rho)
        Else
            Fl_RAM_Rho = (FL_RAM_Po / (Constants(0) * FL_RAM_To))
            Return (Fl_RAM_Rho)
        End If
    End Function
#End Region
End Module
