''' <summary>
''' Gives temperature-dependent gas properties: Cp as a sixth-order polynomial in temperature, Cv
''' from the stored Cp, conductivity by one of three forms picked by Switches(4), and gamma as Cp
''' over Cv.
''' </summary>
Module mdl_Tempvariation



    Function Cp_funct_T(ByRef Temp_T As Decimal) As Decimal


        ' Constants(6) is the coefficient of T^6, running down to Constants(12) as the constant
        ' term.
        CpfT = Constants(6) * Temp_T ^ 6 + Constants(7) * Temp_T ^ 5 + Constants(8) * Temp_T ^ 4 + Constants(9) * Temp_T ^ 3 + Constants(10) * Temp_T ^ 2 + Constants(11) * Temp_T + Constants(12)

        Return CpfT


    End Function


    Function Cv_funct_T(ByRef Temp_T As Decimal) As Decimal


        ' Uses the CpfT left by the last Cp_funct_T call, not Temp_T, so Cp must be evaluated
        ' first; Gamma_funct_T keeps this order because the numerator is evaluated before the
        ' denominator.
        CvfT = CpfT - Constants(0)


        Return CvfT

    End Function


    Function K_funct_T(ByRef Temp_T As Decimal) As Decimal


        If Switches(4) = 0 Then


            'Eqn (3.3) from NASA SP-125

            kft = Constants(13) * (Temp_T / Constants(1)) ^ Constants(14)

        ElseIf Switches(4) = 1 Then

            'Eq. (3.4) from NASA SP-125

            kft = Constants(13) * (Temp_T / Constants(1)) ^ 1.5 * ((Constants(1) + Constants(15)) / (Temp_T + Constants(15)))

        ElseIf Switches(4) = 2 Then

            'Eqn (3.5) from NASA SP-125

            kft = CDec(Constants(16) * Temp_T ^ 3 + Constants(17) * Temp_T ^ 2 + Constants(18) * Temp_T + Constants(19)) * 1000

        ElseIf Switches(4) > 2 Then


            MessageBox.Show("Switch 8 must be set to either 0,1 or 2")


            Exit Function



        End If


        Return kft


    End Function

    Function Gamma_funct_T(ByRef Temp_T As Decimal) As Decimal


        'From Section 3.2.2 of "Fluid Mechanics and Thermodynamics of turbomachinery" by S L Dixon

        Gamma_fT = Cp_funct_T(Temp_T) / Cv_funct_T(Temp_T)

        Return Gamma_fT


    End Function


End Module
