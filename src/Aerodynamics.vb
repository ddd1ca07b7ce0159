Imports System.Math

''' <summary>
''' Layered atmosphere model. Each call works within one layer, and the caller supplies that layer's
''' base temperature, pressure, lapse rate and base geopotential altitude.
''' </summary>
Public Class ClsAtmosphere_calc
    'Atmospheric Parameters
    Dim Atmos_Ro As Decimal = 6356577
    Dim Atmos_M As Decimal = 2.89644 * 10 ^ -2
    Dim Atmos_Rstar As Decimal = 8.31432
    Dim Atmos_PwrTerm As Decimal
    'Calculates the local geopotential altitude at a given point given the true altitude
    Function Geopotential_Altitude(ByVal Altitude As Decimal) As Decimal
        ' Altitude must use the same units as Atmos_Ro. Example: 10000 gives 6356577 × 10000 /
        ' 6366577 ≈ 9984.3.
        Geopotential_Altitude = (Atmos_Ro * Altitude) / (Atmos_Ro + Altitude)
    End Function

    Function Atmos_Temp(ByVal Temp_BI As Decimal, ByVal Lapse_BI As Decimal, ByVal Alt_Geo As Decimal, ByVal Alt_Geo_BI As Decimal) As Decimal
        'This function calculates the local temperature given :
        'the temperature at the base of the interval 'Temp_BI', the lapse rate for the current interval 'Lapse_BI', the local geopotential altitude 'Alt_Geo' , and the base altitude for the current interval 'Alt_Geo_BI'
        Atmos_Temp = Temp_BI + (Lapse_BI * (Alt_Geo - Alt_Geo_BI))
        Return Atmos_Temp
    End Function

    Function Atmos_Press(ByVal Press_BI As Decimal, ByVal Lapse_BI As Decimal, ByVal Alt_Geo As Decimal, ByVal Alt_Geo_BI As Decimal, ByVal Temp As Decimal, ByVal Temp_BI As Decimal) As Decimal
        'This function calculates the local pressure given:
        'the pressure at the base of the interval 'Press_BI',the temperature at the base of the interval 'Temp_BI', the lapse rate for the current interval 'Lapse_BI',the local geopotential altitude 'Alt_Geo' , and the base altitude for the current interval 'Alt_Geo_BI'
        If Lapse_BI = 0 Then
            ' An isothermal layer needs the exponential form because the power-law exponent
            ' divides by the lapse rate.
            Atmos_Press = Press_BI * Math.Exp((-1 * Constants(5) * Atmos_M * (Alt_Geo - Alt_Geo_BI)) / (Atmos_Rstar * Temp_BI))
        Else
            ' Temp must be the Atmos_Temp result for the same layer and must not be zero.
            ' Constants(5) must use units consistent with Atmos_M and Atmos_Rstar.
            Atmos_PwrTerm = (Constants(5) * Atmos_M) / (Atmos_Rstar * Lapse_BI)
            Atmos_Press = Press_BI * ((Temp_BI / Temp) ^ Atmos_PwrTerm)
        End If
        Return Atmos_Press
    End Function

    Function Atmos_Dens(ByRef Press As Decimal, ByRef Temp As Decimal) As Decimal
        'This function calculates the local air density given the local pressure and temperature.  The two inputs must be the approriate units for the air selected using the universal gas constant for that situation
        'For Air Gas_R = 1716 (ft*lbf)/(slug * degR)
        'For Nitrogen gas Gas_R = 1773 (ft*lbf)/(slug * degR)
        Atmos_Dens = Press / (Constants(0) * Temp)
        Return Atmos_Dens
    End Function

End Class
Public Class Cls_Shocks
    ''' <summary>
    ''' Keep the Add order: answers(2) is read back below, and callers read the results by index.
    ''' </summary>
    Public Function NormalShock(ByVal numbers() As Decimal) As List(Of Decimal)
        Dim answers As New List(Of Decimal)
        ' {Mach1, Gamma, Press1, MachT1, Press02, PressT1, Rho1, Temp1}
        answers.Add((((numbers(1) - 1) * numbers(0) ^ 2 + 2) / (2 * numbers(1) * numbers(0) ^ 2 - (numbers(1) - 1))) ^ 0.5) 'Mach2
        answers.Add(numbers(1)) 'Gamma
        Dim Press_Numerator As Decimal = ((numbers(1) + 1) * numbers(0) ^ 2)
        Dim Press_Denom As Decimal = (2 + (numbers(1) - 1) * numbers(0) ^ 2)
        Dim Temp_Numerator As Decimal = (numbers(1) + 1)
        Dim Temp_Denom As Decimal = ((2 * numbers(1) * numbers(0) ^ 2) - (numbers(1) - 1))
        ' The two powered ratios form the total-pressure ratio across the shock, about 0.721 at M
        ' = 2 and γ = 1.4. Gamma = 1 throws DivideByZeroException.
        answers.Add(numbers(2) * (Press_Numerator / Press_Denom) ^ (numbers(1) / (numbers(1) - 1)) * (Temp_Numerator / Temp_Denom) ^ (1 / (numbers(1) - 1))) 'Press2
        ' Press1 of zero throws DivideByZeroException.
        answers.Add(answers(2) / numbers(2) * numbers(3)) 'Press02T
        answers.Add(numbers(4)) 'PressT2
        ' The factor is (2γM² − (γ − 1)) / (γ + 1), which is 4.5 at M = 2 and γ = 1.4.
        answers.Add(numbers(5) * (1 / (numbers(1) + 1)) * ((2 * numbers(1) * (numbers(0) ^ 2)) - (numbers(1) - 1))) 'PressT1
        answers.Add(((numbers(6) * (((numbers(1) + 1) * numbers(0) ^ 2))) / ((numbers(1) - 1) * numbers(0) ^ 2 + 2))) 'PressT2
        Dim Temp_Factor1 As Decimal = (2 + (numbers(1) - 1) * numbers(0) ^ 2)
        Dim Temp_Factor2 As Decimal = ((2 * numbers(1) * numbers(0) ^ 2) - (numbers(1) - 1))
        Dim Temp_Factor3 As Decimal = ((numbers(1) + 1) ^ 2 * numbers(0) ^ 2)
        ' At M = 2 and γ = 1.4 the factor is 3.6 × 10.8 / 23.04 = 1.6875.
        answers.Add(numbers(7) * Temp_Factor1 * (Temp_Factor2 / Temp_Factor3)) 'Temp2

        Return answers
    End Function

End Class
Public Class Cls_ObliqueShock
    Dim delta_Rad As Decimal
    Dim Coef_b As Decimal 'Coefficients of cubic eq. chi = tan^2(beta)
    Dim Coef_c As Decimal
    Dim Coef_d As Decimal
    Dim Coef_Q As Decimal
    Dim Coef_R As Decimal
    Dim Coef_D2 As Decimal
    Dim Term1 As Decimal
    Dim Term2 As Decimal
    Dim CapDelta As Decimal
    Dim Phi As Decimal
    Dim Chi_W As Decimal
    Dim Chi_S As Decimal
    Dim Beta_W_Rad As Decimal
    Dim Beta_S_Rad As Decimal
    Dim Beta_W As Decimal
    Dim Beta_S As Decimal
    ''' <summary>
    ''' numbers(0) is the deflection in degrees, numbers(1) stands where the cubic takes the Mach
    ''' number, and numbers(2) where it takes gamma. Returns the weak angle and then the strong
    ''' angle, both in degrees.
    ''' </summary>
    Public Function CalcOblShAngl(ByVal numbers() As Decimal) As List(Of Decimal)


        Dim answers As New List(Of Decimal)
        delta_Rad = numbers(0) * PI / 180
        Coef_b = -1 * ((numbers(1) ^ 2 + 2) / numbers(1) ^ 2 + numbers(2) * Sin(delta_Rad) ^ 2)
        Term1 = ((2 * numbers(1) ^ 2) + 1) / numbers(1) ^ 4
        Term2 = ((numbers(2) + 1) ^ 2) / 4 + (numbers(2) - 1) / numbers(1) ^ 2
        Coef_c = Term1 + Term2 * Sin(delta_Rad) ^ 2
        Coef_d = -1 * (Cos(delta_Rad) ^ 2 / numbers(1) ^ 4)
        Coef_Q = ((3 * Coef_c) - Coef_b ^ 2) / 9
        Coef_R = ((9 * Coef_b * Coef_c - 27 * Coef_d) - 2 * Coef_b ^ 3) / 54

        ' Three real roots need Coef_D2 <= 0. Otherwise the square root used for Phi is NaN, and
        ' storing Phi throws OverflowException.
        Coef_D2 = Coef_Q ^ 3 + Coef_R ^ 2

        ' Atan only returns values between −π/2 and π/2, so π is added for negative R to place the
        ' angle in the correct half-plane.
        If Coef_R >= 0 Then
            CapDelta = 0
            GoTo skip
        End If

        If Coef_R < 0 Then
            CapDelta = PI
            GoTo skip
        End If
        MessageBox.Show("R is wrong")
        Exit Function
skip:
        Phi = (1 / 3) * (Atan(((-Coef_D2) ^ 0.5) / Coef_R) + CapDelta)

        ' These are two of the three trigonometric roots; the third is not used.
        Chi_W = -Coef_b / 3 - ((-Coef_Q) ^ 0.5) * (Cos(Phi) - 3 ^ 0.5 * Sin(Phi))
        Chi_S = -Coef_b / 3 + 2 * ((-Coef_Q) ^ 0.5) * Cos(Phi)

        ' tan β = sqrt(χ/(1 − χ)), so β is the angle whose sine squared is χ, and χ must lie in
        ' [0, 1).
        Beta_W_Rad = Atan(((Chi_W) / (1 - Chi_W)) ^ 0.5)
        answers.Add(Beta_W_Rad * (180 / PI))

        Beta_S_Rad = Atan(((Chi_S) / (1 - Chi_S)) ^ 0.5)
        answers.Add(Beta_S_Rad * (180 / PI))

        Return answers
    End Function

    Public Function CalcOblShAnglProp(ByVal numbers() As Decimal) As List(Of Decimal)
        'Index    DesignVariable      Formula
        ' 0       theta_Deg                  Given
        ' 1       beta_Deg             Known or Calculated 
        ' 2       M0                         Given
        ' 3       gamma                      Given
        ' 4       P0                         Given
        ' 5       M0n            M0n = M0*sin(beta)
        ' 6       Pcorr          if M0n >1 Press_Ratio = 1 + ((2*gamma)/(gamma + 1))* ((M0n)^2 - 1) 
        ' 7       M2n            M2n = ((2 + (gamma -1)(M0n)^2)/2gamma((M0n)^2) - (gamma-1))^0.5    ( 5 )
        ' 8       delta          delta = atan[(tan(beta)*(M0n)^2 - (M0n)^2 +2)/((M0n)^2*(gamma + 1) / 2)]   ( 2.25 )
        ' 9       M2             M2 =  M2n/sin(beta-delta)  
        '10       Press_Ratio    p2/p1 = 1 + ((2*gamma)/(gamma +1))*((M0n)^2 - 1)
        '11       Temp_Ratio     T2/T1 = ((1+((gamma - 1)/2)*(M0n)^2) / (1 + ((gamma -1)/2)*(M2n)^2))
        '12       StagPress_Ratio po2/po1  =  ((gamma + 1)*(M0n)^2 / 2 + ((gamma - 1)*(M0n)^2)) ^  (gamma / (gamma -1)) * ((gamma + 1)/(2*gamma*(M0n)^2 -(gamma -1))) ^  ( 1 / (gamma - 1))

        Dim answers As New List(Of Decimal) From {numbers(0), numbers(1)}
        Dim Theta As Decimal
        Dim Beta As Decimal
        Theta = numbers(0) * PI / 180
        Beta = numbers(1) * PI / 180
        Dim M0n As Decimal
        M0n = numbers(2) * Sin(Beta)
        Dim M2n As Decimal
        Dim M2n_Numerator As Decimal = ((numbers(3) - 1) * M0n ^ 2 + 2)
        ' M0n² must exceed (γ − 1)/(2γ). Otherwise the root on the next line is NaN and throws on
        ' conversion.
        Dim M2n_Denom As Decimal = ((2 * numbers(3) * M0n ^ 2) - (numbers(3) - 1))

        M2n = (M2n_Numerator / M2n_Denom) ^ 0.5
        ' Theta must be below Beta. Equal angles divide by zero, and the infinite result throws
        ' when stored.
        answers.Add(M2n / Sin(Beta - Theta))
        Dim Press_Numerator As Decimal
        Dim Press_Denom As Decimal
        Dim Temp_Numerator As Decimal
        Dim Temp_Denom As Decimal
        Dim M0n_Squared As Decimal = numbers(2) ^ 2 * Sin(Beta) ^ 2
        Press_Numerator = ((numbers(3) + 1) * M0n_Squared)
        Press_Denom = (2 + (numbers(3) - 1) * M0n_Squared)
        Temp_Numerator = (numbers(3) + 1)
        Temp_Denom = ((2 * numbers(3) * M0n_Squared) - (numbers(3) - 1))
        answers.Add(numbers(4) * (Press_Numerator / Press_Denom) ^ (numbers(3) / (numbers(3) - 1)) * (Temp_Numerator / Temp_Denom) ^ (1 / (numbers(3) - 1))) 'Stag Pressure Ratio

        Dim Static_Press As Decimal
        Static_Press = numbers(6)
        ' This has the same form as Atmos_Dens, with answers(3) in the pressure place, so the Add
        ' order above must stay.
        answers.Add(answers(3) / (Constants(0) * Static_Press))
        answers.Add(Static_Press)
        answers.Add(numbers(7) * (1 / (numbers(3) + 1)) * ((2 * numbers(3) * M0n_Squared) - (numbers(3) - 1))) 'Pressure Ratio
        ' Continuity across the shock gives ρ2/ρ1 = tan β / tan(β − θ).
        answers.Add(numbers(8) * (Tan(Beta) / Tan(Beta - Theta))) 'Density Ratio
        Dim Temp_Factor1 As Decimal = ((2 + (numbers(3) - 1) * M0n_Squared))
        Dim Temp_Factor2 As Decimal = ((2 * numbers(3) * M0n_Squared) - (numbers(3) - 1))
        Dim Temp_Factor3 As Decimal = ((numbers(3) + 1) ^ 2 * M0n_Squared)
        answers.Add(numbers(9) * Temp_Factor1 * (Temp_Factor2 / Temp_Factor3)) 'Temp Ratio
        Return answers
    End Function
End Class
