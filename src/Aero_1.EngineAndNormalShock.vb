Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

#Region "Button click to calculate thrust equations"
    Private Sub Btn_EngineCalc_Click(sender As System.Object, e As System.EventArgs) Handles Btn_EngineCalc.Click
        Dim InletTemp As Decimal
        Dim ChkValue As Decimal
        Dim Counter As Integer
        Dim Counter2 As Integer

        Debug.WriteLine("Engine Calculations")

        'Get Data from textboxes

        If String.IsNullOrEmpty(Txt_IMF.Text) Then
            MessageBox.Show("Please enter an intake mass flow", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            IMF = CDec(Txt_IMF.Text)
        End If

        If Not IsNumeric(Txt_Comp_ratio.Text) Then
            MessageBox.Show("Compressor pressure ratio must be set to a number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' A compressor ratio that is not a number falls back to DataEngineDft(0), shows it,
            ' and the calculation carries on with it. The other inputs instead stop the run.
            Compressor_Ratio = DataEngineDft(0)
            Txt_Comp_ratio.Text = Compressor_Ratio
        ElseIf CDec(Txt_Comp_ratio.Text) <= 1 Or CDec(Txt_Comp_ratio.Text) >= 50 Then
            MessageBox.Show("Compressor Ratio must be between 1 and 50", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Compressor_Ratio = DataEngineDft(0)
            Txt_Comp_ratio.Text = Compressor_Ratio
        Else

            'Assign global variable
            Compressor_Ratio = CDec(Txt_Comp_ratio.Text)

        End If


        If Decimal.TryParse(txt_To_4.Text, InletTemp) = False OrElse InletTemp <= 0 OrElse InletTemp > 5000 Then
            MessageBox.Show("Please enter a number between 0 and 5000 for the Turbine Inlet Temperature", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' On bad input the box is reset to 1200 and the run stops, so the default only takes
            ' effect when the button is pressed again.
            InletTemp = DataEngineDft(1)
            txt_To_4.Text = InletTemp
            Exit Sub
        ElseIf String.IsNullOrEmpty(txt_To_4.Text) Then
            MessageBox.Show("Turbine inlet temperature must be set to a number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_To_4.Text = DataEngineDft(1)
            Exit Sub
        Else

            'Assign global variable
            To_4 = CDec(txt_To_4.Text)

        End If

        ' Efficiencies and recovery must lie in (0, 1]. On failure the box shows a default and the
        ' run stops without using it.
        If Decimal.TryParse(Txt_Intake_Rec.Text, ChkValue) = True AndAlso ChkValue > 0 AndAlso ChkValue <= 1 Then

            'Assign global variable
            Intake_Recovery = CDec(Txt_Intake_Rec.Text)

        Else
            'Dft value
            MessageBox.Show("Please enter a number between 0 and 1 for the Intake Recovery", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = DataIntakeDft(0)
            Txt_Intake_Rec.Text = ChkValue
            Exit Sub
        End If

        If Decimal.TryParse(Txt_Eff_Comp.Text, ChkValue) = True AndAlso ChkValue > 0 AndAlso ChkValue <= 1 Then

            'Assign global variable
            Eff_Comp = CDec(Txt_Eff_Comp.Text)

        Else
            'Dft value
            MessageBox.Show("Please enter a number between 0 and 1 for the Compressor Efficiency", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = DataEngineDft(3)
            Txt_Eff_Comp.Text = ChkValue
            Exit Sub
        End If

        If Decimal.TryParse(Txt_Eff_Comb.Text, ChkValue) = True AndAlso ChkValue > 0 AndAlso ChkValue <= 1 Then

            'Assign global variable
            Eff_Combustor = CDec(Txt_Eff_Comb.Text)

        Else
            'Dft value
            MessageBox.Show("Please enter a number between 0 and 1 for the Combustion Efficiency", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = DataEngineDft(4)
            Txt_Eff_Comb.Text = ChkValue
            Exit Sub
        End If

        If Decimal.TryParse(Txt_Eff_Turb.Text, ChkValue) = True AndAlso ChkValue > 0 AndAlso ChkValue <= 1 Then

            'Assign global variable
            Eff_Turbine = CDec(Txt_Eff_Turb.Text)

        Else
            'Dft value
            MessageBox.Show("Please enter a number between 0 and 1 for the Turbine Efficiency", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = DataEngineDft(5)
            Txt_Eff_Turb.Text = ChkValue
            Exit Sub

        End If

        If Decimal.TryParse(Txt_Eff_Mech.Text, ChkValue) = True AndAlso ChkValue > 0 AndAlso ChkValue <= 1 Then

            'Assign global variable
            Eff_Mech = CDec(Txt_Eff_Mech.Text)

        Else
            'Dft value
            MessageBox.Show("Please enter a number between 0 and 1 for the Mechanical Efficiency", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = DataEngineDft(6)
            Txt_Eff_Mech.Text = ChkValue
            Exit Sub
        End If


        'Values from the module procedure
        If FL_RAM_Po = 0 Then
            MessageBox.Show("Flight RAM pressure must be a number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf FL_RAM_Po = 0 Then
            MessageBox.Show("Flight RAM pressure must be greater than zero", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        '*-*-*-**-*-*-* Intake Stage *-*-*-**-*-*-*

        '>>> Pressure & Temperature calculations

        Po_2 = FL_RAM_Po * Intake_Recovery

        To_1 = FL_RAM_To
        To_2 = FL_RAM_To        'No heat addition so Tot1 = Tot2


        '<<< Output values as required above to screen (see below under Exit Area)


        '*-*-*-**-*-*-* Fan / nil Stage *-*-*-**-*-*-* 

        'Select turbojet or turbofan engine type (ramjet and scram are contained in other procedure)

        If Switches(1) = 0 Then
            'Turbojet
            Debug.WriteLine("Turbojet setting")

            ' With no fan, the whole intake flow goes through the core and the compressor sees the
            ' intake exit conditions unchanged.
            EngCore_mdot = IMF
            Po_2_5 = Po_2   'Po_2_5 used to differentiate between Pot2 = Pot2.5 for turboJET / turboFAN
            To_2_5 = To_2   'To_2_5 used to differentiate between Tot2 = Tot2.5 for turboJET / turboFAN


        ElseIf Switches(1) = 1 Then
            'Turbofan
            Debug.WriteLine("Turbofan setting")

            'Fan Calc

            If Not IsNumeric(Txt_Bypass_Ratio.Text) Then
                MessageBox.Show("Please enter a number for the Bypass Ratio", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                Byp_Ratio = CDec(Txt_Bypass_Ratio.Text)
            End If

            If String.IsNullOrEmpty(Txt_Fan_PR.Text) Then
                MessageBox.Show("Please enter a number for the Fan pressure ratio", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                Fan_PR = CDec(Txt_Fan_PR.Text)
            End If

            If String.IsNullOrEmpty(Txt_Fan_Eff.Text) Then
                ' Unlike the other fan inputs, an empty box does not stop the run, and PolyEff_Fan
                ' keeps the value it already held.
                MessageBox.Show("Please enter a number for the Fan efficiency", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                PolyEff_Fan = CDec(Txt_Fan_Eff.Text)
            End If

            Po_13 = Fan_PR * Po_2

            Temp_T = Alt_Temp_Final

            ' Gamma depends on temperature, so To_13 is recomputed six times. Each pass evaluates
            ' gamma at the previous estimate, starting from the ambient temperature. The pass
            ' count is fixed and there is no convergence test.
            For Counter = 0 To 5                                'a simple loop were the functions and associated sub routines are repeated 6 times
                To_13 = CDec(Fan_PR ^ ((Gamma_funct_T(Temp_T) - 1) / (Gamma_funct_T(Temp_T) * PolyEff_Fan))) * To_2      'the function part above (To-2 etc)
                Temp_T = To_13                                  'are functions that take values from other parts of the program for calculation
                Debug.WriteLine("Fan Calc - To_13 iteration - To_13= " & To_13 & " Iter " & Counter)

            Next

            Temp_T = To_13

            For Counter2 = 0 To 5

                ' Fan exit Mach from the isentropic pressure ratio, with the fan stream expanded
                ' to ambient static pressure Alt_Press_Final. Each pass re-evaluates gamma at the
                ' latest static temperature Ts_13, so the first pass uses gamma at To_13.
                Ma_13 = ((((Po_13 / Alt_Press_Final) ^ ((Gamma_funct_T(Temp_T) - 1) / Gamma_funct_T(Temp_T))) - 1) * (2 / (Gamma_funct_T(Temp_T) - 1))) ^ 0.5
                Ts_13 = To_13 / (1 + ((Gamma_funct_T(Temp_T) - 1) / 2) * (Ma_13 ^ 2))
                Temp_T = Ts_13
                Debug.WriteLine("Fan Exit Conditions St13 - Ma_13 = " & Ma_13 & " Ts_13 = " & Ts_13)

            Next

            ' Speed of sound a = sqrt(gamma R T) at the fan exit static temperature, with
            ' Constants(0) in the place of R.
            a_13 = (Gamma_funct_T(Temp_T) * Constants(0) * Ts_13) ^ 0.5
            v_16 = Ma_13 * a_13

            ' The compressor stage reads only Po_2_5 and To_2_5, so both branches must set them
            ' before the core calculation.
            Po_2_5 = Po_13  'Po_2_5 used to differentiate between Pot2 = Pot2.5 for turboJET / turboFAN
            To_2_5 = To_13  'To_2_5 used to differentiate between Tot2 = Tot2.5 for turboJET / turboFAN

            ' Splits the intake flow by bypass ratio. IMF 100 with Byp_Ratio 5 gives Fan_mdot 100
            ' * 5 / 6 = 83.33 and core 16.67.
            Fan_mdot = IMF * (Byp_Ratio / (Byp_Ratio + 1))
            EngCore_mdot = IMF - Fan_mdot

            Txt_Fan_Mdot.Text = Fan_mdot.ToString(mdot_DP)

        End If


        '*-*-*-**-*-*-* Core Calculations *-*-*-**-*-*-*

        'Checks run to see if there is an empty text box

        Debug.WriteLine("Core Engine Calculations")
        If String.IsNullOrEmpty(Txt_Intake_Rec.Text) Or String.IsNullOrEmpty(Txt_Eff_Comp.Text) Or String.IsNullOrEmpty(Txt_Eff_Comb.Text) Or String.IsNullOrEmpty(Txt_Eff_Turb.Text) Or String.IsNullOrEmpty(Txt_eff_Nozz.Text) Or String.IsNullOrEmpty(Txt_Eff_Mech.Text) Then
            MessageBox.Show("Stage efficiency must be non zero")
            Exit Sub

        ElseIf Txt_Altitude.Text = Nothing Then
            MessageBox.Show("This calculation requires the temperature at altitude to be a number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '*-*-*-**-*-*-* Compressor Stage *-*-*-**-*-*-*

        'Static Gamma calculation required for compressor stage
        Temp_T = Alt_Temp_Final
        txt_TempT.Text = Temp_T.ToString(Temp_DP)
        ' Alt_Gamma is taken at ambient static temperature. The normal shock calculation reads it,
        ' so it holds the value from the last engine run.
        Alt_Gamma = Gamma_funct_T(Temp_T)

        'Po_3 and To_3 calculations
        Po_3 = Compressor_Ratio * Po_2_5

        'To_3 iteration section
        Temp_T = Alt_Temp_Final


        ' Same fixed six-pass scheme as the fan: gamma starts at the ambient temperature, then
        ' follows the latest To_3.
        For Counter = 0 To 5
            To_3 = CDec(Compressor_Ratio ^ ((Gamma_funct_T(Temp_T) - 1) / (Gamma_funct_T(Temp_T) * Eff_Comp))) * To_2_5
            Temp_T = To_3
            Debug.WriteLine("Core Calc - To_3 iteration - To_3= " & To_3 & " Iter " & Counter)
            'Run the loop 6 times
        Next

        'To_4 set as above variable - this is set from the input section
        'allows for variable control over flow of energy into engine - for a more powerful / fast engine the more energy put in, limit the amount of energy to the stats of the material
        To_4 = CDec(txt_To_4.Text)


        'Check to see if the value is zero
        If To_4 = 0 Then
            MessageBox.Show("Turbine exit temperature must be non zero", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else

            'Set global variable Temp_T to To_4
            Temp_T = To_4

            ' Combustor pressure loss is applied as a factor, so 0.98 takes 2% off Po_3.
            Po_4 = Eff_Combustor * Po_3

            ' Turbine work balances compressor work: the compressor temperature rise, scaled by
            ' the Cp ratio and divided by Eff_Mech, is taken off To_4. With equal Cp, Eff_Mech
            ' 0.99 and a 300 K rise, To_5 = 1200 - 303 = 897.
            To_5 = To_4 - ((Cp_funct_T(Alt_Temp_Final) * (To_3 - To_2)) / (Eff_Mech * Cp_funct_T(To_4)))

            ' Turbine exit pressure from the isentropic relation. Dividing by 1/x is the same as
            ' multiplying by x, so Po_5 = Po_4 * (1 - (To_4 - To_5) / (Eff_Turbine * To_4)) ^ (g /
            ' (g - 1)), with gamma taken at To_4.
            Po_5 = Po_4 / (1 / ((1 - ((To_4 - To_5) / (Eff_Turbine * To_4))) ^ (Gamma_funct_T(To_4) / (Gamma_funct_T(To_4) - 1))))

        End If

        '<<< Output values of Pressure & Temperature as above
        txt_Po_2.Text = Po_2.ToString(Press_DP)
        txt_To_2.Text = To_2.ToString(Temp_DP)
        txt_Po_3.Text = Po_3.ToString(Press_DP)
        txt_To_3.Text = To_3.ToString(Temp_DP)
        txt_Po_4.Text = Po_4.ToString(Press_DP)
        txt_Po_5.Text = Po_5.ToString(Press_DP)
        txt_To_5.Text = To_5.ToString(Temp_DP)
        'Non User input
        Txt_StagTemp.Text = To_5.ToString(Temp_DP)

        ' NPR is stagnation pressure after the turbine over ambient static pressure.
        Engine_NPR = Po_5 / Alt_Press_Final
        Txt_NPR.Text = Engine_NPR.ToString(NPR_DP)

        ' Set before the exit-area and thrust calls that follow.
        NPR = Engine_NPR

        'Altitude vs Stagnation Temperature graph
        StagPress = Po_5
        txt_StagPress.Text = StagPress.ToString(Press_DP)

        ' Written in both engine modes. In turbojet mode nothing in this routine updates Ts_13,
        ' Ma_13 or v_16.
        Txt_Fan_ExitTemp.Text = Ts_13.ToString(Temp_DP)
        Txt_Fan_ExitMach.Text = Ma_13.ToString(Mach_DP)
        Txt_Fan_ExitVel.Text = v_16.ToString(Vel_DP)

        'Calculate nozzle Exit area - the press function is used to calculate the press at different altitudes
        Call Btn_CalcExitArea_Click(Nothing, Nothing)


        'Calculate Thrusts for different mach numbers again from module/public sub
        Call calc_Thrusts()

    End Sub

#End Region

#Region "Text box masking subroutines for engine section"

    Private Sub Txt_Intake_Rec_Keypress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Intake_Rec.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_IntakeVel_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_IntakeVel.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_To_4_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_To_4.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    ''' <summary>
    ''' The four radio handlers leave exactly one input source editable: intake mass flow, nozzle
    ''' mass flow, diameter or throat area.
    ''' </summary>
    Private Sub Radio_IMF_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_EngCore.CheckedChanged
        If Radio_EngCore.Checked Then Switches(0) = 3
        Txt_IMF.ReadOnly = False
        Txt_Nozz_mdot.Enabled = False
        txt_Dia_Input.ReadOnly = True
        Txt_ThroatArea_Input.ReadOnly = True
    End Sub

    Private Sub Radio_MassFlow_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_NozzleMDot.CheckedChanged
        ' The designer checks this button before Load fills Switches.
        If Radio_NozzleMDot.Checked AndAlso Switches.Count > 0 Then Switches(0) = 0
        Txt_IMF.ReadOnly = True
        Txt_Nozz_mdot.Enabled = True
        txt_Dia_Input.ReadOnly = True
        Txt_ThroatArea_Input.ReadOnly = True
    End Sub

    Private Sub Radio_NozzleDia_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_NozzleDia.CheckedChanged
        If Radio_NozzleDia.Checked Then Switches(0) = 1
        Txt_IMF.ReadOnly = True
        Txt_Nozz_mdot.Enabled = False
        txt_Dia_Input.ReadOnly = False
        Txt_ThroatArea_Input.ReadOnly = True
    End Sub

    Private Sub Radio_AreaStar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Radio_NozzleArea.CheckedChanged
        If Radio_NozzleArea.Checked Then Switches(0) = 2
        Txt_IMF.ReadOnly = True
        Txt_Nozz_mdot.Enabled = False
        txt_Dia_Input.ReadOnly = True
        Txt_ThroatArea_Input.ReadOnly = False
    End Sub

    Private Sub Txt_DiaStar_Input_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Dia_Input.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)

    End Sub

    Private Sub Txt_AreaStar_Input_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_ThroatArea_Input.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)

    End Sub

    Private Sub Txt_Comp_ratio_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Comp_ratio.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Eff_Comp_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Eff_Comp.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Eff_Comb_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Eff_Comb.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Eff_Turb_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Eff_Turb.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_eff_Nozz_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_eff_Nozz.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Eff_Mech_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Eff_Mech.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Nozz_mdot_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Nozz_mdot.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

#End Region

#Region "Menu mouse click events for the Pick lists and Plots"

    Private Sub PickListsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PickListsToolStripMenuItem.Click
        'Call results form up
        frm_pickLists.ShowDialog()
    End Sub

    Private Sub Btn_Open_Plot_Click(sender As System.Object, e As System.EventArgs) Handles btn_Open_Plot.Click
        'If there are no values then results in a messsage box
        If Resultstable.Rows.Count = 0 Then
            MessageBox.Show("No results", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        Else
            'bring results up
            frmPlot.ShowDialog()
        End If

    End Sub

    Private Sub Trck_altitude_Scroll(sender As System.Object, e As System.EventArgs) Handles Trck_altitude.Scroll
        ' Keeps the altitude box in step with the track bar position.
        Txt_Altitude.Text = Trck_altitude.Value
    End Sub

    Private Sub Txt_NozzCD_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_NozzCD.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_NozzCD_TextChanged(sender As System.Object, e As System.EventArgs) Handles Txt_NozzCD.TextChanged

        'This is an important section as it allows for both the nozzle
        'diameter determinations to be calculated in another function
        Dim DisCD As Decimal

        ' Any parsable value up to 1 is accepted, including zero and negatives. Setting Text here
        ' raises TextChanged again, and 0.98 passes the check, so the reset runs only once.
        If Not Decimal.TryParse(Txt_NozzCD.Text, DisCD) OrElse DisCD > 1 Then
            MessageBox.Show("Please enter a Nozzle Discharge Coefficient no greater than 1", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DisCD = DatanozzleDft(0)
            Txt_NozzCD.Text = DisCD
            Exit Sub
        ElseIf Not String.IsNullOrEmpty(Txt_NozzCD.Text) Then
            'If text is not empty
            NozzCD = CDec(Txt_NozzCD.Text)
            Call CalcNozzreal()
        End If

    End Sub

    Private Sub Btn_ShowEngineDiagram_Click(sender As Object, e As EventArgs) Handles Btn_ShowEngineDiagram.Click
        frmEngineDiagram.ShowDialog()
    End Sub

    Private Sub Txt_Fan_PR_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Fan_PR.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Fan_Eff_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Fan_Eff.KeyPress
        'Used to mask certain characters out of the text box
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_Fan_PR_Leave(sender As System.Object, e As System.EventArgs) Handles Txt_Fan_PR.Leave

        Dim ChkValue As Decimal
        ' This check only resets the box to 1.4, and the range (1, 1.9] applies.
        If Decimal.TryParse(Txt_Fan_PR.Text, ChkValue) = False OrElse ChkValue > 1.9 OrElse ChkValue <= 1 Then
            MessageBox.Show("Please enter a Fan pressure Ratio between 1 and 1.9", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ChkValue = 1.4
            Txt_Fan_PR.Text = ChkValue

        End If

    End Sub

#Region "Show used values"

    Private Sub Btn_Show_Stored_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Show_Stored.Click

        ' Counter here is a class-level member, not the local loop counters of the engine
        ' calculation.
        If Counter = 0 Then
            MessageBox.Show("No stored values", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf ThrustList.Count = 0 Then
            MessageBox.Show("No values are stored", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        frmStoredValues.ShowDialog()

    End Sub

#End Region

    Private Sub OnlineHelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.enginehelp.example/help.htm")
    End Sub


#End Region


#Region "Normal shock wave calculation"

    Private Sub Btn_Calc_NorShk_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Calc_NorShk.Click

        ' Exactly Mach 1 still goes on to the shock calculation.
        If FL_Mach < 1 Then
            MessageBox.Show("Flight is subsonic - no shock waves generated")
            Exit Sub
        End If

        'initialize constructors
        Dim objshock As New Cls_Shocks

        'Take various variable from flight data and assign to Datashocks
        DataShocks(0) = FL_Mach
        ' Alt_Gamma is only set by the engine calculation, so the shock results depend on that
        ' having run first.
        DataShocks(1) = Alt_Gamma
        DataShocks(2) = FL_RAM_Po
        DataShocks(3) = FL_RAM_DensO
        DataShocks(4) = FL_RAM_To

        ' Slots 0-4 hold flight ram values and 5-7 ambient static values. The result is read back
        ' in the same slot order, with matching formats.
        DataShocks(5) = Alt_Press_Final
        DataShocks(6) = Alt_Dens
        DataShocks(7) = Alt_Temp_Final

        'clear dummy array as not needed yet
        DataShocks2.Clear()

        'Counter which cycles through adding decimal zero to array so it can be used
        Dim cntDummy As Integer
        ' These zeros are replaced wholesale by the NormalShock result on the next assignment.
        For cntDummy = 0 To (DataShocks.Count - 1)
            DataShocks2.Add(Decimal.Zero)
        Next

        'Finally set Datashocks2 to normal schock result
        DataShocks2 = objshock.NormalShock(DataShocks.ToArray)

        'Finally set textboxes to corresponding variables stored in the NormalShock array
        'returns an array containing the normal shock results
        Txt_Shock_0.Text = DataShocks2(0).ToString(Mach_DP)
        Txt_Shock_1.Text = DataShocks2(1).ToString(Gamma_DP)
        Txt_Shock_2.Text = DataShocks2(2).ToString(Press_DP)
        Txt_Shock_3.Text = DataShocks2(3).ToString(Dens_DP)
        Txt_Shock_4.Text = DataShocks2(4).ToString(Temp_DP)

        Txt_Shock_5.Text = DataShocks2(5).ToString(Press_DP)
        Txt_Shock_6.Text = DataShocks2(6).ToString(Dens_DP)
        Txt_Shock_7.Text = DataShocks2(7).ToString(Temp_DP)

    End Sub


#End Region

End Class
