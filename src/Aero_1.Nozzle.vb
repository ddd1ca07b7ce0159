' Runs the nozzle sizing for this form: the Btn_CalcExitArea handler validates the stagnation
' inputs, computes the pressure ratio and picks a subsonic or choked branch, then sizes the throat
' and, when choked, the exit. Four radio buttons choose which quantity the user supplies (engine
' core flow, nozzle mass flow, throat diameter or throat area), and the other throat quantities
' are derived from it. The Test* routines check one text box each, writing a default or capped
' value back into both the field and the box when input is empty, zero or too large. Results pass
' through shared form fields such as StagPress, NPR, ThroatArea, Nozz_Mdot and ExitGamma, which
' the later steps of the handler read.
Option Strict On

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    Private Sub Btn_CalcExitArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CalcExitArea.Click

        ' Read before TestStagTemp and the pressure checks, so the viscosity used below for the
        ' exit Reynolds number is whatever the box holds at the moment of the click.
        SL_Viscosity = CDec(Txt_SL_Viscosity.Text)

        TestStagTemp()

        ' The first check that fails shows its message and ends the run with no field changed.
        ' Text that is not a number makes CDec throw before any check can reject it.
        If String.IsNullOrEmpty(txt_StagPress.Text) Then
            MessageBox.Show("Please enter a nozzle pressure ratio", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf CDec(txt_StagPress.Text) = 0 Then
            MessageBox.Show("Nozzle pressure ratio must be positive", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Read after TestStagTemp, so if that routine replaced an empty or "0" entry, Temp_T gets
        ' the value it wrote back.
        Temp_T = CDec(Txt_StagTemp.Text)

        ' A stagnation pressure equal to ambient passes this check and gives NPR = 1.
        If CDec(txt_StagPress.Text) < Alt_Press_Final Then
            MessageBox.Show("Stagnation pressure must be greater than ambient", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            StagPress = CDec(txt_StagPress.Text)
        End If
        ' Both the iteration list and Gamma_iter are emptied before the new run, so results from
        ' an earlier click are not mixed with this one.
        frmDisplayIterations.ListView_DisplayIterations.Items.Clear()

        Gamma_iter.Clear()
        Debug.WriteLine("Gamma iterations clear")

        If String.IsNullOrEmpty(txt_StagDens.Text) = False Then

            StagDens = StagPress / (Constants(0) * StagTemp)

            TestNPR()

            ' Worked example: StagPress 200000 with Alt_Press_Final 100000 gives NPR = 2. If NPR
            ' exactly equals NPRcrit, neither branch below runs, and the throat and exit fields
            ' keep their earlier values.
            NPR = StagPress / Alt_Press_Final

            If NPR < NPRcrit Then
                'NPR < NPRcrit, Pchoked = Pthroat
                'An engine core was selected
                If Radio_EngCore.Checked = True Then
                    TestIMF()
                    ' The flow taken is EngCore_mdot, not the IMF value that TestIMF just checked.
                    Nozz_Mdot = EngCore_mdot

                    ThroatArea = Func_SubthroatArea(StagDens, StagTemp, NPR, Nozz_Mdot)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)
                    ' Diameter from area: an area of 0.0314159 m² gives 0.0314159/π = 0.01, whose
                    ' square root is 0.1, so the diameter is 0.2 m.
                    ThroatDia = CDec(2 * ((ThroatArea / Math.PI) ^ 0.5))
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                ElseIf Radio_NozzleMDot.Checked = True Then
                    TestNozzMdot()
                    ThroatArea = Func_SubthroatArea(StagDens, StagTemp, NPR, Nozz_Mdot)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)
                    ThroatDia = CDec(2 * ((ThroatArea / Math.PI) ^ 0.5))
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                ElseIf Radio_NozzleDia.Checked = True Then
                    TestNozzDia()
                    ThroatDia = CDec(txt_Dia_Input.Text)
                    ' The inverse of the area-to-diameter step: a 0.2 m diameter gives a radius of
                    ' 0.1 and an area of π × 0.01 ≈ 0.0314 m².
                    ThroatArea = CDec(Math.PI * (ThroatDia / 2) ^ 2)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)
                    Nozz_Mdot = Func_SubthroatMdot(StagDens, StagTemp, NPR, ThroatArea)
                    Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                ElseIf Radio_NozzleArea.Checked = True Then
                    'and Nozzle exit pressure is less than actual pressure
                    TestNozzArea()
                    ThroatArea = CDec(Txt_ThroatArea_Input.Text)
                    ThroatDia = CDec(2 * ((ThroatArea / Math.PI) ^ 0.5))
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                    Nozz_Mdot = Func_SubthroatMdot(StagDens, StagTemp, NPR, ThroatArea)
                    Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                End If

                ' No exit state is computed in the subsonic case, so every exit field is blanked.
                ' This stops values from an earlier choked run being read as current.
                txt_ExitRad.Text = String.Empty
                txt_ExitDia.Text = String.Empty
                txt_ExitArea.Text = String.Empty
                txt_Exit_Re.Text = String.Empty
                ' 4/11/14 Exit aspect ratio removedfrom subsonic calc, and tsfc if 0 engine core selected
                'Exit aspect ratio not needed
                Txt_ExitRecAR.ReadOnly = True
                txt_HeightExit.Text = String.Empty
                txt_WidthExit.Text = String.Empty
                txt_Hyd_diaExit.Text = String.Empty
                ' 4/11/14 Exit recommended Reynolds not needed
                txt_Exit_Rec_Re.Text = String.Empty
                txt_ExitMach.Text = String.Empty
                txt_ExitPress.Text = String.Empty
                txt_ExitTemp.Text = String.Empty
                txt_ExitDens.Text = String.Empty
                txt_Exit_Visc.Text = String.Empty
                txt_Exit_gamma.Text = String.Empty
                txt_Exita.Text = String.Empty
                txt_ExitU.Text = String.Empty

                ' ThroatTemp is this run's: Func_SubthroatArea or Func_SubthroatMdot above set it
                ' before Func_throatCalcs further down works it out again.
                Plume_Temp = ThroatTemp
            ElseIf NPR > NPRcrit Then
                'NPR > NPRcrit, Pchoked = Psonic
                'An engine core was selected
                If Radio_EngCore.Checked = True Then
                    'Mass flow rate calculated using area
                    'mfr equal to intake mass flow rate
                    Nozz_Mdot = EngCore_mdot 'IMF
                    ' The choked routines take StagPress, where the subsonic ones take NPR.
                    ThroatArea = Func_ChkThroatArea(StagDens, StagTemp, StagPress, Nozz_Mdot)
                    ThroatRad = Func_Rad(ThroatArea)
                    ThroatDia = Func_Dia(ThroatArea)
                    Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)

                ElseIf Radio_NozzleMDot.Checked = True Then
                    TestNozzMdot()
                    ThroatArea = Func_ChkThroatArea(StagDens, StagTemp, StagPress, Nozz_Mdot)
                    ThroatRad = Func_Rad(ThroatArea)
                    ThroatDia = Func_Dia(ThroatArea)
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)

                ElseIf Radio_NozzleDia.Checked = True Then
                    TestNozzDia()
                    ThroatDia = CDec(txt_Dia_Input.Text)
                    ThroatArea = CDec(Math.PI * (ThroatDia / 2) ^ 2)
                    ' Choked mass flow for a given area uses StagGamma, which this handler does
                    ' not set.
                    Nozz_Mdot = Func_ThroatMassFlow(StagGamma, StagDens, StagTemp, StagPress, ThroatArea)
                    Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                    Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)


                ElseIf Radio_NozzleArea.Checked = True Then
                    TestNozzArea()
                    ThroatArea = CDec(Txt_ThroatArea_Input.Text)
                    ThroatDia = CDec(2 * ((ThroatArea / Math.PI) ^ 0.5))
                    Nozz_Mdot = Func_ThroatMassFlow(StagGamma, StagDens, StagTemp, StagPress, ThroatArea)
                    Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
                    txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
                End If

                ' Reopens the exit aspect-ratio box, which the subsonic branch made read-only.
                Txt_ExitRecAR.ReadOnly = False
                ' The loop starts from the stagnation gamma and then replaces it with the gamma at
                ' each new exit temperature.
                ExitGamma = StagGamma

                'Choked flow means that the exit flow has gone supersonic

                ' ExitAreaCalc calculates the z function to 6dp and then assigns the value to Xdash, then calculates a new gamma value. 
                'Theoretically it should work out the z function, look at the gamma value of the new exit state and repeat until the largest iteration which doesn't affect z to 6dp is used to calculate the exit area


                For i = 1 To 20
                    'Choked flow means that the exit flow has gone supersonic
                    ' ExitAreaCalc calculates the z function to 6dp and then assigns the value to Xdash, then calculates a new gamma value. 
                    'Theoretically it should work out the z function, look at the gamma value of the new exit state and repeat until the largest iteration which doesn't affect z to 6dp is used in the calculation 

                    ExitArea = ExitAreaCalc(Alt_Press_Final, StagPress, ExitGamma, StagDens, Nozz_Mdot)
                    ' Runs once per pass, straight after ExitArea is recomputed. The loop makes
                    ' exactly 20 passes with no convergence test, so every exit value shown comes
                    ' from the last pass.
                    ExitRad = Func_ExitRad()
                    ExitDia = Func_ExitDia()

                    ' The exit Mach number uses the gamma of the current pass together with the
                    ' fixed NPR.
                    ExitMach = Func_ExitMach(ExitGamma, NPR)

                    ExitPress = Func_ExitCond_P_EX(ExitGamma, StagPress)

                    ExitTemp = Func_ExitCond_T_EX(ExitGamma, StagTemp)
                    ' Temp_T carries the exit temperature into Gamma_funct_T, so each pass
                    ' evaluates gamma at the temperature found by the previous one.
                    Temp_T = ExitTemp

                    ExitGamma = Gamma_funct_T(Temp_T) 'this recalculates gamma based on the new temperature

                Next

                txt_ExitArea.Text = ExitArea.ToString(Area_DP)
                txt_ExitRad.Text = ExitRad.ToString(Metres_DP)
                txt_ExitDia.Text = ExitDia.ToString(Metres_DP)

                ExitDens = Func_ExitCond_D_EX(ExitGamma, StagDens)
                Exita = Func_ExitCond_a_EX(ExitGamma)
                ExitU = Func_ExitCond_U_EX(ExitGamma)

                txt_ExitMach.Text = ExitMach.ToString(Mach_DP)
                txt_ExitPress.Text = ExitPress.ToString(Press_DP)
                txt_ExitTemp.Text = ExitTemp.ToString(Temp_DP)
                txt_ExitDens.Text = ExitDens.ToString(Dens_DP)
                txt_Exit_gamma.Text = ExitGamma.ToString(Gamma_DP)
                txt_Exita.Text = Exita.ToString(Vel_DP)
                txt_ExitU.Text = ExitU.ToString(Vel_DP)

                ' Power law with exponent 0.75 on the temperature ratio. For example, an ExitTemp
                ' equal to SL_Temp/16 gives (1/16)^0.75 = 1/8 of the sea-level viscosity.
                Exit_Viscosity = CDec(SL_Viscosity * (ExitTemp / SL_Temp) ^ (0.75))
                txt_Exit_Visc.Text = Exit_Viscosity.ToString(Visc_DP)

                ' The Reynolds number is density × velocity × exit diameter ÷ viscosity, so a zero
                ' viscosity would fail here as a divide by zero.
                Exit_Re = ExitDens * ExitU * ExitDia / Exit_Viscosity
                txt_Exit_Re.Text = Exit_Re.ToString(Re_DP)

                ' In the choked case the plume temperature is the exit temperature; the subsonic
                ' branch uses the throat temperature instead.
                Plume_Temp = ExitTemp

            End If

            ' Both branches end here, and the radius is taken from the final diameter, which
            ' replaces any ThroatRad set by Func_Rad above.
            ThroatRad = ThroatDia / 2
            txt_StagDens.Text = StagDens.ToString(Dens_DP)

            Txt_NozzCD.Text = CStr(NozzCD)
            ' Needs Nozz_Mdot from whichever branch ran, so it must come after the branch.
            CalcNozzreal()


            txt_Throat_Rad.Text = ThroatRad.ToString(Metres_DP)
            txt_Throat_Dia.Text = ThroatDia.ToString(Metres_DP)
            txt_Throat_Area.Text = ThroatArea.ToString(Area_DP)

            ' Runs after the throat size and mass flow are final, because it works from the
            ' current throat fields.
            Func_throatCalcs(StagPress, StagTemp, SL_Viscosity, SL_Temp)
            Debug.WriteLine("btn_calcExitArea")
            Debug.WriteLine(" Stagnation Pressure = " & CStr(StagPress))

            Displayiterations()

            ' Called last, after every nozzle field has been filled in.
            calc_Thrusts()

        End If
    End Sub
    ''' <summary>
    ''' The real flow is the ideal flow scaled by the discharge coefficient: 10 kg/s with NozzCD
    ''' 0.98 gives 9.8 kg/s.
    ''' </summary>
    Private Sub CalcNozzreal()
        'Calculates Real nozzle mass flow rate
        Nozz_MdotReal = Nozz_Mdot * NozzCD
        Txt_Nozz_Mdotreal.Text = Nozz_MdotReal.ToString(mdot_DP)
    End Sub
    Private Sub Txt_SL_Press_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_SL_Press.TextChanged
        TestSLPressure()
    End Sub
    ''' <summary>
    ''' Called on every keystroke. Writing Text back into the box raises TextChanged again, which
    ''' runs this routine a second time on the replaced value, and that value then passes. Only an
    ''' upper limit is applied.
    ''' </summary>
    Private Sub TestSLPressure()

        If String.IsNullOrEmpty(Txt_SL_Press.Text) Then
            MessageBox.Show("Please enter a pressure", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' An empty box falls back to the stored sea-level default, not to zero.
            SL_Press = DataSLConditions(0)
            Txt_SL_Press.Text = SL_Press.ToString(Press_DP)

        ElseIf Not IsNumeric(Txt_SL_Press.Text) Then
            ' A lone "." waits for the digits after it; the calculation refuses it meanwhile.
        ElseIf CDec(Txt_SL_Press.Text) > Limits(12) Then
            ' An entry above Limits(12) is capped at the limit, not reset to the default.
            MessageBox.Show("Sea Level pressure must be below " & CStr(Limits(12)) & " Pa", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SL_Press = Limits(12)
            Txt_SL_Press.Text = SL_Press.ToString(Press_DP)

        Else
            SL_Press = CDec(Txt_SL_Press.Text)

        End If

    End Sub
    Private Sub Txt_SL_Temp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_SL_Temp.TextChanged
        TestSLTemp()
    End Sub
    ''' <summary>
    ''' Follows the same pattern as the pressure check: an empty box gets the stored default, and a
    ''' value over Limits(13) is capped.
    ''' </summary>
    Private Sub TestSLTemp()
        If String.IsNullOrEmpty(Txt_SL_Temp.Text) Then
            MessageBox.Show("Please enter a temperature", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SL_Temp = DataSLConditions(1)
            Txt_SL_Temp.Text = SL_Temp.ToString(Temp_DP)
        ElseIf Not IsNumeric(Txt_SL_Temp.Text) Then
            ' A lone "." waits for the digits after it, as for the pressure.
        ElseIf CDec(Txt_SL_Temp.Text) > Limits(13) Then
            MessageBox.Show("Sea level temperature  must be below " & CStr(Limits(13)) & " K", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SL_Temp = Limits(13)
            Txt_SL_Temp.Text = SL_Temp.ToString(Temp_DP)
        Else
            SL_Temp = CDec(Txt_SL_Temp.Text)
        End If
    End Sub

    Private Sub Txt_SL_Viscosity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_SL_Viscosity.TextChanged
        TestSLVisc()
    End Sub
    ''' <summary>
    ''' Unlike the pressure and temperature checks, there is no IsNumeric step before CDec. Empty
    ''' input falls back to the default, and a value over Limits(14) is capped.
    ''' </summary>
    Private Sub TestSLVisc()
        If String.IsNullOrEmpty(Txt_SL_Viscosity.Text) Then
            MessageBox.Show("Please enter a viscosity", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SL_Viscosity = DataSLConditions(2)
            Txt_SL_Viscosity.Text = SL_Viscosity.ToString(Visc_DP)
        ElseIf CDec(Txt_SL_Viscosity.Text) > Limits(14) Then
            MessageBox.Show("Sea level viscosity  must be below " & CStr(Limits(14)) & " kg/ms", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SL_Viscosity = Limits(14)
            Txt_SL_Viscosity.Text = SL_Viscosity.ToString(Visc_DP)
        Else
            SL_Viscosity = CDec(Txt_SL_Viscosity.Text)
        End If
    End Sub

    Private Sub Txt_Intake_Rec_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Intake_Rec.TextChanged
        TestIntakRec()
    End Sub
    ''' <summary>
    ''' A value of exactly 1 is accepted. Anything above 1 goes back to the stored default rather
    ''' than being capped at 1.
    ''' </summary>
    Private Sub TestIntakRec()
        If String.IsNullOrEmpty(Txt_Intake_Rec.Text) Then
            MessageBox.Show("Please enter an Intake Recovery", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Intake_Recovery = DataIntakeDft(0)
            Txt_Intake_Rec.Text = Intake_Recovery.ToString(Eff_DP)
        ElseIf CDec(Txt_Intake_Rec.Text) > 1 Then
            MessageBox.Show("Intake Recovery must be below 1", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Intake_Recovery = DataIntakeDft(0)
            Txt_Intake_Rec.Text = Intake_Recovery.ToString(Eff_DP)
        Else
            Intake_Recovery = CDec(Txt_Intake_Rec.Text)
        End If
    End Sub
    ''' <summary>
    ''' An empty altitude becomes 0 m, and anything above Limits(0) is capped at that limit.
    ''' </summary>
    Private Sub TestAltitude()
        If String.IsNullOrEmpty(Txt_Altitude.Text) Then
            MessageBox.Show("Please enter an altitude", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Altitude = 0
            Txt_Altitude.Text = Altitude.ToString(Metres_DP)
        ElseIf CDec(Txt_Altitude.Text) > Limits(0) Then
            MessageBox.Show("Altitude must be below " & CStr(Limits(0)) & "m", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Altitude = Limits(0)
            Txt_Altitude.Text = Altitude.ToString(Metres_DP)
        Else
            Altitude = CDec(Txt_Altitude.Text)
        End If
    End Sub
    Private Sub TestIMF()
        ' Only the exact text "0" counts as zero here; an entry such as "0.0" goes on to the limit
        ' check.
        If String.IsNullOrEmpty(Txt_IMF.Text) OrElse Txt_IMF.Text = "0" Then
            MessageBox.Show("Please enter an intake mass flow rate", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            IMF = 1
            Txt_IMF.Text = IMF.ToString(mdot_DP)

        ElseIf CDec(Txt_IMF.Text) > Limits(3) Then
            MessageBox.Show("Mass flow limited to 1000kg/s", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Catchmdot resets the field of whichever input mode is checked, which is not
            ' necessarily the intake box.
            Catchmdot()
        Else
            IMF = CDec(Txt_IMF.Text)
        End If
    End Sub
    Private Sub TestNozzMdot()
        If String.IsNullOrEmpty(Txt_Nozz_mdot.Text) OrElse Txt_Nozz_mdot.Text = "0" Then
            MessageBox.Show("Please enter a mass flow", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Nozz_Mdot = 1
            Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
        ElseIf CDec(Txt_Nozz_mdot.Text) > Limits(6) Then
            MessageBox.Show("Mass flow limited to " & CStr(Limits(6)) & "kg/s", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Catchmdot()

        Else
            Nozz_Mdot = CDec(Txt_Nozz_mdot.Text)
        End If
    End Sub
    ''' <summary>
    ''' The value reset to 1 is chosen by the checked radio button, not by the caller. When called
    ''' from TestNozzMdot in nozzle-mass-flow mode, it therefore resets Nozz_Mdot.
    ''' </summary>
    Private Sub Catchmdot()
        If Radio_EngCore.Checked Then
            IMF = 1
            Txt_IMF.Text = IMF.ToString(mdot_DP)
        ElseIf Radio_NozzleMDot.Checked Then
            Nozz_Mdot = 1
            Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
        ElseIf Radio_NozzleDia.Checked Then
            ThroatDia = 1
            txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
        ElseIf Radio_NozzleArea.Checked = True Then
            ThroatArea = 1
            Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)
        End If
    End Sub
    Private Sub TestNozzDia()
        ' Val reads only the leading numeric part of the text, so text with no leading number
        ' counts as 0 and gets the 0.1 m default.
        If Val(txt_Dia_Input.Text) > Limits(7) Then
            MessageBox.Show("Nozzle diameter must be less than " & CStr(Limits(7)) & "m", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Only the diameter is set in the cap and default branches. The caller reads the
            ' diameter back from the box and computes the area itself.
            ThroatDia = Limits(7)
            txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
        ElseIf Val(txt_Dia_Input.Text) = 0 Then
            MessageBox.Show("Please enter a nozzle diameter", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ThroatDia = 0.1D
            txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)
        Else
            ThroatDia = CDec(txt_Dia_Input.Text)
            ThroatRad = ThroatDia / 2
            ThroatArea = CDec(Math.PI * (ThroatRad ^ 2))

        End If

    End Sub
    ''' <summary>
    ''' A zero area, or text that does not parse, is replaced by the maximum, Limits(15), not by a
    ''' small default.
    ''' </summary>
    Private Sub TestNozzArea()
        Dim decValue As Decimal

        ' The first TryParse fills decValue. The ElseIf parses the same text again before
        ' comparing it with Limits(15).
        If Not Decimal.TryParse(Txt_ThroatArea_Input.Text, decValue) OrElse (decValue = 0) Then
            MessageBox.Show("Please enter a nozzle area", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ThroatArea = Limits(15)
            Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)

        ElseIf (Decimal.TryParse(Txt_ThroatArea_Input.Text, decValue)) AndAlso (decValue > Limits(15)) Then
            MessageBox.Show("Nozzle Throat Area must be less than " & CStr(Limits(15)) & "m", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ThroatArea = Limits(15)
            Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)
        Else
            ThroatArea = CDec(Txt_ThroatArea_Input.Text)
            ' Radius from area: 0.0314159 m² gives √0.01 = 0.1 m, so the diameter is 0.2 m.
            ThroatRad = CDec((ThroatArea / Math.PI) ^ 0.5)
            ThroatDia = 2 * ThroatRad
        End If

    End Sub
    ''' <summary>
    ''' An empty or "0" entry becomes 300 K, and anything above Limits(4) is capped. Both values are
    ''' written back to the box, which the caller then reads into Temp_T.
    ''' </summary>
    Private Sub TestStagTemp()
        If String.IsNullOrEmpty(Txt_StagTemp.Text) OrElse Txt_StagTemp.Text = "0" Then
            MessageBox.Show("Please enter a stagnation temperature", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            StagTemp = 300
            Txt_StagTemp.Text = StagTemp.ToString(Temp_DP)

        ElseIf CDec(Txt_StagTemp.Text) > Limits(4) Then
            MessageBox.Show("Stagnation temperature limited to " & CStr(Limits(4)) & "K", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            StagTemp = Limits(4)
            Txt_StagTemp.Text = StagTemp.ToString(Temp_DP)
        Else
            StagTemp = CDec(Txt_StagTemp.Text)
        End If
    End Sub
End Class
