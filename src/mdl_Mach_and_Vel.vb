Module mdl_Mach_and_Vel
    ''' <summary>
    ''' Recomputes ram stagnation conditions, capture area, mass flows and speed conversions from
    ''' the form fields and module state. It stops early on an empty pressure or density box, a zero
    ''' gamma, or a Mach number above Limits(2).
    ''' </summary>
    Public Sub MachandFLVelcommon()
        Debug.WriteLine("MachandFLVelcommon triggered")

        If String.IsNullOrEmpty(Aero_1.Txt_IMF.Text) Then
            ' An empty mass flow counts as zero, which gives a zero capture area.
            IMF = 0.0
        Else
            ' The box must hold a number, because CDec throws on any other text.
            IMF = CDec(Aero_1.Txt_IMF.Text)
        End If

        ' Assign Flight Level - Ambient Pressure values
        If String.IsNullOrEmpty(Aero_1.txt_Alt_Press.Text) Then
            MessageBox.Show("Pressure at altitude must be a number")
            Exit Sub
        Else
            ' Safe to convert
            Alt_Press = CDec(Aero_1.txt_Alt_Press.Text)
        End If

        ' Check if the aircraft is static and velocity is zero
        If FL_Vel = 0 AndAlso FL_Mach = 0 Then
            ' Set stagnation pressure and temperature to ambient values
            FL_RAM_Po = Alt_Press_Final
            FL_RAM_To = Alt_Temp_Final
            FL_RAM_DensO = Alt_Dens
            ' A static aircraft takes ambient values, so the capture-area division by FL_Vel never
            ' runs with zero velocity.
            CAP_Area = 0
        Else
            ' Check if the user has entered an altitude
            If String.IsNullOrEmpty(Aero_1.Txt_Altitude.Text) Then
                MessageBox.Show("Altitude has not been specified, setting to zero")
                ' CAP_Area is not recomputed on this path and keeps its earlier value.
                Aero_1.Txt_Altitude.Text = 0
            Else
                ' Calculate the capture area
                CAP_Area = IMF / (Alt_Dens * FL_Vel)
            End If
        End If

        ' Check if Alt_Density - Ambient Density is empty then output warning
        If String.IsNullOrEmpty(Aero_1.txt_Alt_Dens.Text) Then
            MessageBox.Show("Density at altitude must be a number")
            Aero_1.Txt_Flight_VEL.Text = 0
            Exit Sub
        End If

        ' Check that the mach number does not exceed the limit on the Aerodynamics page
        If FL_Mach > Limits(2) Then
            MessageBox.Show("Mach number must be lower than " & CStr(Limits(2)))
            ' The box is reset to the limit, and none of the outputs are refreshed on this exit.
            Aero_1.Txt_Flight_Mach.Text = Limits(2).ToString(Mach_DP)
            Exit Sub
        End If

        ' Calculate the Equivalent Airspeed
        FL_EAS = SL_SoundSpeed * FL_Mach * (Alt_Press_Final / SL_Press) ^ 0.5
        ' Set the total temperature
        Temp_T = Alt_Temp_Final
        ' The total temperature is the ambient temperature, and gamma is evaluated at it.
        Aero_1.txt_TempT.Text = Temp_T

        ' Set the ratio of specific heats at a given altitude
        Alt_Gamma = Gamma_funct_T(Temp_T)

        ' Instead of an assertion, we check for zero explicitly
        If Alt_Gamma = 0 Then
            MessageBox.Show("Ratio of specific heats is zero!")
            Exit Sub
        Else
            ' Set the stagnation pressure at a given altitude
            FL_RAM_Po = Func_Fl_RAM_Po(Alt_Gamma, Alt_Press_Final, FL_Mach)
            ' Set the stagnation temperature at a given altitude
            FL_RAM_To = Func_Fl_RAM_To(Alt_Gamma, Alt_Temp_Final, FL_Mach)
            ' Set the stagnation density at a given altitude
            FL_RAM_DensO = Func_RAM_Rho(FL_Mach)

            ' Assign nozzle mass flow rate
            Debug.WriteLine("Test whether the IMF text box is empty")
            If Not String.IsNullOrEmpty(Aero_1.Txt_IMF.Text) Then
                '*** Assuming IMF Txt box is not empty...
                ' Core Mass Flow - Extracted from the total mass flow based on the bypass ratio
                ' Bypass Mass Flow - Extracted from the total mass flow based on the bypass ratio (i.e.
                ' bypass hot or cold stream)
                IMF = CDec(Aero_1.Txt_IMF.Text)
                Byp_Ratio = If(String.IsNullOrEmpty(Aero_1.Txt_Bypass_Ratio.Text), 0, CDec(Aero_1.Txt_Bypass_Ratio.Text))

                ' The first checked radio button decides how the nozzle mass flow is obtained.
                Select Case True
                    Case Aero_1.Radio_EngCore.Checked = True
                        ' Nozzle mass flow based on the engine core mass flow rate
                        Nozz_Mdot = IMF / (Byp_Ratio + 1)

                        Aero_1.Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                    Case Aero_1.Radio_NozzleMDot.Checked = True
                        ' Set the nozzle exit mass flow rate
                        Nozz_Mdot = IIf(Decimal.TryParse(Aero_1.Txt_Nozz_mdot.Text, Nothing) = True, Aero_1.Txt_Nozz_mdot.Text, "0")

                    Case Aero_1.Radio_NozzleDia.Checked = True
                        If String.IsNullOrEmpty(Aero_1.Txt_Nozz_mdot.Text) Then

                            Aero_1.Txt_Nozz_mdot.Text = 0
                        Else
                            Nozz_Mdot = Aero_1.Txt_Nozz_mdot.Text
                        End If
                    Case Aero_1.Radio_NozzleArea.Checked = True
                        If String.IsNullOrEmpty(Aero_1.Txt_Nozz_mdot.Text) Then

                            Aero_1.Txt_Nozz_mdot.Text = 0
                        Else
                            Nozz_Mdot = Aero_1.Txt_Nozz_mdot.Text
                        End If
                    Case Else
                End Select

                ' Calculate the fan mass flow rate
                Fan_mdot = IMF - Nozz_Mdot

                Debug.WriteLine("Fan mass flow set to = " & CStr(Fan_mdot))
            End If

            ' Convert to metric vlaues
            Dim Capt_kPh As Decimal = 3.6 * FL_Vel
            ' 1 m/s is 3.6 km/h and 1.943844 knots, so 100 m/s gives 360 km/h and about 194.38
            ' knots.
            Dim Capt_Knot As Decimal = 1.943844 * FL_Vel

            ' Update the screen boxes
            Debug.WriteLine("Setting the text boxes on the flight page")
            '' Standard boxes
            '' CAP
            Aero_1.txt_CAP_Area.Text = CAP_Area.ToString(Area_DP)
            '' Fan mass flow rate
            Aero_1.Txt_Fan_Mdot.Text = Fan_mdot.ToString(mdot_DP)
            '' EAS
            Aero_1.txt_EAS.Text = FL_EAS.ToString(Vel_DP)
            '' Stagnation pressures
            Aero_1.txt_Fl_RAM_Po.Text = FL_RAM_Po.ToString(Press_DP)
            Aero_1.txt_Fl_RAM_To.Text = FL_RAM_To.ToString(Temp_DP)
            Aero_1.txt_Fl_RAM_Rho.Text = FL_RAM_DensO.ToString(Dens_DP)

            ' kph
            Aero_1.txt_kmPERHour.Text = Capt_kPh.ToString(Vel_DP)
            ' knot
            Aero_1.txt_KNOT.Text = Capt_Knot.ToString(Vel_DP)
        End If

        ' Calculate maximum ramp angle
        Debug.WriteLine("Calculating the maximum oblique shock ramp angle")
        ' The ramp angle is computed only for supersonic flight, and only when no early exit was
        ' taken.
        If FL_Mach > 1 Then
            ' CalcMaxRampAngle2 reads Alt_Gamma, which was set earlier in this same call.
            Dim tetaMAX As Decimal = CalcMaxRampAngle2()
            ' The radian result is converted to degrees. For example, 0.3 rad is about 17.19
            ' degrees.
            Dim deg As Decimal = tetaMAX * 180 / Math.PI
            Limits(17) = deg    ' Max shock ramp angle
            Aero_1.Txt_Shock_16.Text = Limits(17).ToString(Degrees_DP)
            Debug.WriteLine("Max shock ramp angle is = " & CStr(Limits(17)))
        End If
        ' Update the screen display
        ' Set the root chord
        Select Case Aero_1.Txt_RootChord.Text
            ' The graph is redrawn only when a root chord is present. The button handler is called
            ' directly, with no sender and no event arguments.
            Case Nothing, 0
                'do nothing 
            Case Else
                ' Call the button event to draw graph and calculate the effect of ramp angle
                Aero_1.Btn_CalcWing_Click(Nothing, Nothing)
        End Select
    End Sub
    '****************************************************************************
    ' Description:  Calculate the maximum shock ramp angle
    ' Algorithm: 
    '               Taylor-MacColl analytical method
    ' Inputs:   Gamma - ratio of specific beats
    '           Machno - flight mach number
    ' Outputs:  maximum oblique ramp angle
    ' Peformance: Time - linearly proportional to input number - Order O(n) 
    '             Memory - constant storage - Order O(1)  - DOESNOTGO!!!
    '
    ' Date: 23rd January 2019
    Function CalcMaxRamp(ByVal Gamma As Decimal, ByVal Machno As Decimal) As Decimal
        ' The result is in degrees, unlike CalcMaxRampAngle2, which returns radians.
        Dim tmp As Decimal
        Dim Tetamax, Y_bar, F2, D2, E2, G2, H2 As Decimal
        E2 = CDec((Gamma + 1) / 4 * Machno ^ 2) - 1
        tmp = Gamma + 1
        H2 = tmp * (CDec(1 + (Gamma - 1) / 2 * Machno ^ 2) + CDec((Gamma + 1) / 16 * Machno ^ 4))
        Y_bar = CDec(1 / (Gamma * Machno ^ 2)) * (E2 + (H2) ^ 0.5) 'Eq (3.36)
        F2 = (Math.Asin(Y_bar ^ 0.5))
        D2 = CDec(1 / Math.Tan(F2)) * (CDec(Machno ^ 2 * Y_bar - 1) / (CDec((Gamma + 1) / 2 * Machno ^ 2) - CDec(Machno ^ 2 * Y_bar - 1)))
        G2 = (Math.Atan(D2))
        ' Convert angle to degrees
        Tetamax = G2 * 180 / Math.PI
        CalcMaxRamp = Tetamax
    End Function
    '****************************************************************************
    ' Description:  Calculate the maximum shock ramp angle
    ' Algorithm: 
    '               POEA - pages 97-98
    ' Inputs:   Gamma - ratio of specific beats
    '           Machno - flight mach number
    '           MaxRampAngle - maximum oblique ramp angle
    ' Outputs:  
    ' Peformance: Time - linearly proportional to input number - Order O(n) 
    '             Memory - constant storage - Order O(1)  - DOESNOTGO!!!
    '
    ' Date: 29th January 2019
    Private Function CalcMaxRampAngle2() As Decimal
        ' The inputs come from the module variables FL_Mach and Alt_Gamma, not from parameters.
        Dim A1, A2, b As Decimal
        A1 = ((FL_Mach ^ 2 * (1 + Alt_Gamma) - 4.0) / (2.0 * FL_Mach ^ 2 * Alt_Gamma))
        A2 = ((FL_Mach ^ 2 * (1 + Alt_Gamma) + 2.0) / (2.0 * FL_Mach ^ 4 * Alt_Gamma))
        b = A1 + (A1 ^ 2 + 4 * A2) ^ 0.5
        Return Math.Atan(((2 / b) - 1) ^ 0.5 * (CDec(FL_Mach ^ 2 * b - 2.0) / CDec(FL_Mach ^ 2 * (1 + Alt_Gamma - b) + 2.0)))
    End Function

End Module
