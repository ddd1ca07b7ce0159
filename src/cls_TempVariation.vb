Public Class cls_TempVariation
    'Function to calculate Cp for given temperature
    Function Cp_funct_T(ByRef Temp_T As Decimal) As Decimal
        ' This is a sixth-order polynomial: Constants(6) is the T⁶ coefficient, down to
        ' Constants(12) as the constant term.
        Cp_funct_T = Constants(6) * Temp_T ^ 6 + Constants(7) * Temp_T ^ 5 + Constants(8) * Temp_T ^ 4 + Constants(9) * Temp_T ^ 3 + Constants(10) * Temp_T ^ 2 + Constants(11) * Temp_T + Constants(12)
        CpfT = Cp_funct_T
        Return CpfT
    End Function
    'Function to calculate Cv for the given temperature
    Function Cv_funct_T(ByRef Temp_T As Decimal) As Decimal
        ' This reads CpfT from the latest Cp_funct_T call, not Temp_T, so Cp_funct_T must run
        ' first for the same temperature.
        Cv_funct_T = CpfT - Constants(0)
        CvfT = Cv_funct_T
        Return CvfT
    End Function

    'Function to calculate Kappa for a user selected gas and temperature
    Function K_funct_T(ByRef Temp_T As Decimal) As Decimal
        If Switches(4) = 0 Then
            kft = Constants(13) * ((Temp_T / Constants(1)) ^ Constants(14))
        ElseIf Switches(4) = 1 Then
            '( (377)*(Temp_T/298.15)^1.5*((298.15+216)/(Temp_T + 216)))
            kft = Constants(13) * ((Temp_T / Constants(1)) ^ 1.5) * ((Constants(1) + Constants(15)) / (Temp_T + Constants(15)))
        ElseIf Switches(4) = 2 Then
            kft = CDec((Constants(16) * Temp_T ^ 3) + (Constants(17) * Temp_T ^ 2) + (Constants(18) * Temp_T) + Constants(19)) * 1000
        ElseIf Switches(4) > 2 Then
            MessageBox.Show("Switch 8 must be set to either 0,1 or 2")
            Exit Function
        End If
        K_funct_T = kft
    End Function

    'Function to calculate Gamma for a user selected gas and temperature
    Function Gamma_funct_T(ByRef Temp_T As Decimal) As Decimal
        ' Operands are evaluated left to right, so Cp_funct_T sets CpfT before Cv_funct_T reads
        ' it.
        Gamma_fT = (Cp_funct_T(Temp_T) / Cv_funct_T(Temp_T))
        Debug.WriteLine(" Gamma function T called: TempT = " & Temp_T)
        Debug.WriteLine("Calculated Gamma = " & Gamma_fT)
        Return Gamma_fT
    End Function

End Class
