''' <summary>
''' Options dialog. The checkboxes and radio buttons change Aero_1 and the shared globals as soon as
''' they are clicked, whatever Save does. Save only stores the decimal places and the polytropic
''' efficiency.
''' </summary>
Public Class frmOptions

    Private ctrl As Control

    Private Sub frmOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btn_Save_DPs_Click(sender As Object, e As EventArgs) Handles btn_Save_DPs.Click
        ' Each spinner's Text is its current whole-number value. It is stored in the matching
        ' *_DP_Set global.
        Press_DP_Set = Num_Press_DP.Text                        'set global variable to selected amount - Pressure
        Temp_DP_Set = Num_Temp_DP.Text                          'set global variable to selected amount - Temp
        Dens_DP_Set = Num_Dens_DP.Text                          'set global variable to selected amount - Density
        Visc_DP_Set = Num_Visc_DP.Text                          'set global variable to selected amount - Viscosity
        Gamma_DP_Set = Num_Gamma_DP.Text                        'set global variable to selected amount - Gamma
        Vel_DP_Set = Num_Vel_DP.Text                            'set global variable to selected amount - Velocity
        Mach_DP_Set = Num_Mach_DP.Text                          'set global variable to selected amount - Mach Number
        mdot_DP_Set = Num_mdot_DP.Text                      'set global variable to selected amount - Mass Flow Rate
        NPR_DP_Set = Num_NPR_DP.Text                            'set global variable to selected amount - Nozzle Pressure Ratio
        Metres_DP_Set = Num_Metres_DP.Text                      'set global variable to selected amount - Metres
        Area_DP_Set = Num_Area_DP.Text                          'set global variable to selected amount - Length^2
        Alt_Feet_DP_Set = Num_Feet_DP.Text                      'set global variable to selected amount - Feet
        GasConst_DP_Set = Num_GasConst_DP.Text                  'set global variable to selected amount - Gas Constant
        Lapse_DP_Set = Num_Lapse_DP.Text                        'set global variable to selected amount - Lapse Rate
        Force_DP_Set = Num_Force_DP.Text                        'set global variable to selected amount - Force
        Momentum_DP_Set = Num_Momentum_DP.Text                  'set global variable to selected amount - Momentum
        Power_DP_Set = Num_Power_DP.Text                        'set global variable to selected amount - Power
        Re_DP_Set = Num_Reynolds_DP.Text                        'set global variable to selected amount - Reynolds Number
        Aratio_DP_Set = Num_Aratio_DP.Text                      'set global variable to selected amount - Aspect Ratio
        Degrees_DP_Set = Num_Deg_DP.Text                        'set global variable to selected amount - Degrees
        Ratio_DP_Set = Num_Ratio_DP.Text                        'set global variable to selected amount - Ratio                 
        ' This builds a fixed-point format string. For example, 3 gives "F3", so 1.23456 is shown
        ' as "1.235" and 0 gives "F0" with no decimals.
        Press_DP = "F" + Press_DP_Set.ToString                  ' convert to a string for formatting the number of decimal places
        Temp_DP = "F" + Temp_DP_Set.ToString
        Dens_DP = "F" + Dens_DP_Set.ToString
        Visc_DP = "F" + Visc_DP_Set.ToString
        Gamma_DP = "F" + Gamma_DP_Set.ToString
        Vel_DP = "F" + Vel_DP_Set.ToString
        Mach_DP = "F" + Mach_DP_Set.ToString
        mdot_DP = "F" + mdot_DP_Set.ToString
        NPR_DP = "F" + NPR_DP_Set.ToString
        Metres_DP = "F" + Metres_DP_Set.ToString
        Area_DP = "F" + Area_DP_Set.ToString
        Alt_Feet_DP = "F" + Alt_Feet_DP_Set.ToString
        GasConst_DP = "F" + GasConst_DP_Set.ToString
        Lapse_DP = "F" + Lapse_DP_Set.ToString
        Force_DP = "F" + Force_DP_Set.ToString
        Momentum_DP = "F" + Momentum_DP_Set.ToString
        Power_DP = "F" + Power_DP_Set.ToString
        Re_DP = "F" + Re_DP_Set.ToString
        ARatio_DP = "F" + Aratio_DP_Set.ToString
        Degrees_DP = "F" + Degrees_DP_Set.ToString
        Ratio_DP = "F" + Ratio_DP_Set.ToString

        ' By this point the decimal-place globals are already updated. Leaving here keeps the
        ' dialog open, but those settings stay changed and eff_polytropic keeps its old value.
        If Not IsNumeric(txt_Eff_polytropic.Text) Then
            MessageBox.Show("Polytropic Efficiency must be a number")
            Exit Sub
        End If

        ' The box opens at 1, so 1 itself is accepted.
        If CDbl(txt_Eff_polytropic.Text) < 0.001 OrElse CDbl(txt_Eff_polytropic.Text) > 1 Then
            MessageBox.Show("Polytropic Efficiency must be between 0 and 1")
            Exit Sub
        End If

        ' The checks above have made sure the text is a number.
        eff_polytropic = CDec(txt_Eff_polytropic.Text)

        Me.Close()                      'close the form

    End Sub

    Public Sub Chk_Fluids_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Fluids.CheckedChanged
        If Chk_Fluids.Checked Then
            Aero_1.txt_SL_Prandtl.Visible = True          'are made visible to show they are selected
            Aero_1.Lbl_Prandtl.Visible = True          'are made visible to show they are selected
            Aero_1.txt_Alt_Prandtl.Visible = True          'are made visible to show they are selected
            Aero_1.Lbl_Enthalpy.Visible = True          'are made visible to show they are selected
            Aero_1.Txt_Alt_Enthalpy.Visible = True          'are made visible to show they are selected
            Aero_1.Lbl_J.Visible = True          'are made visible to show they are selected
        Else
            Aero_1.txt_SL_Prandtl.Visible = False          'are hidden to show they are not selected
            Aero_1.Lbl_Prandtl.Visible = False          'are hidden to show they are not selected
            Aero_1.txt_Alt_Prandtl.Visible = False          'are hidden to show they are not selected
            Aero_1.Lbl_Enthalpy.Visible = False          'are hidden to show they are not selected
            Aero_1.Txt_Alt_Enthalpy.Visible = False          'are hidden to show they are not selected
            Aero_1.Lbl_J.Visible = False          'are hidden to show they are not selected
        End If
    End Sub

    Private Sub Chk_NonSI_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_NonSI.CheckedChanged
        If Chk_NonSI.Checked Then           'if the checkbox has been selected
            Aero_1.txt_AltFeet.Visible = True           'set the text boxes and labels to visible 
            Aero_1.Lbl_Feet.Visible = True
            Aero_1.txt_kmPERHour.Visible = True
            Aero_1.Lbl_KMH.Visible = True
            Aero_1.txt_KNOT.Visible = True
            Aero_1.Lbl_knots.Visible = True
        ElseIf Not Chk_NonSI.Checked Then       'if the checkbox is unselected
            Aero_1.txt_AltFeet.Visible = False           'set the text boxes and labels to invisible
            Aero_1.Lbl_Feet.Visible = False
            Aero_1.txt_kmPERHour.Visible = False
            Aero_1.Lbl_KMH.Visible = False
            Aero_1.txt_KNOT.Visible = False
            Aero_1.Lbl_knots.Visible = False
        End If

    End Sub

    Private Sub Chk_Debug_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Debug.CheckedChanged
        If Chk_Debug.Checked = True Then            'if debug mode is selected
            ' This sets an absolute height, not an increment, so switching debug on and off many
            ' times always returns to 730 or 660.
            Aero_1.Height = 730                          'increase the form height by 70 pixels (to make room for the debug boxes
            Aero_1.txt_Destination.Visible = True          'enable the destination box to be viewed
            Aero_1.Lbl_TempT.Visible = True          'enable the T3/T02 box to be viewed
            Aero_1.txt_TempT.Visible = True          'enable the T3/T02 box to be viewed
            Aero_1.Lbl_StorePts.Visible = True          'enable the StorePts box to be viewed
            Aero_1.txt_CounterCheck.Visible = True          'enable the counter checker box to be viewed
            ' The counter is copied only at the moment debug is switched on. This handler does not
            ' refresh it afterwards.
            Aero_1.txt_CounterCheck.Text = Counter          'place the counter value into the counter text box
            Aero_1.btn_Reset_Counter.Visible = True          'enable the Reset button to be viewed
        ElseIf Chk_Debug.Checked = False Then       'if debug mode is unselected
            Aero_1.Height = 660                          'decrease the form height by 70 pixels (take away the debug boxes
            Aero_1.txt_Destination.Visible = False          'hide the destination box
            Aero_1.Lbl_TempT.Visible = False          'hide the T3/T02 box
            Aero_1.txt_TempT.Visible = False          'hide the T3/T02 box
            Aero_1.Lbl_StorePts.Visible = False          'hide the StorePts box
            Aero_1.txt_CounterCheck.Visible = False          'hide the counter checker box
            Aero_1.btn_Reset_Counter.Visible = False          'hide the Reset button
        End If
    End Sub

    Private Sub Chk_CalcTempRise_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_CalcTempRise.CheckedChanged
        If Chk_CalcTempRise.Checked Then
            ' While the temperature rise is calculated, Txt_StagTemp cannot be typed into.
            ' Clearing the box makes it editable again.
            Aero_1.Txt_StagTemp.Enabled = False
        Else
            Aero_1.Txt_StagTemp.Enabled = True
        End If
    End Sub

    Private Sub txt_Eff_polytropic_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Eff_polytropic.KeyPress
        Mask_txt_Decimal(e, Me.ActiveControl)              'pass the key pressed to mdl_txtBoxMask and if not a valid 
    End Sub                                                        'character reject it from the text box and ring a pling to indicate a beep

    Private Sub Radio_Turbojet_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Turbojet.CheckedChanged
        ' Switches(1) holds the engine cycle: 0 for turbojet, 1 for turbofan.
        Switches(1) = 0
        For Each ctrl In FantabTextBoxes     'for each item in the array do the following:
            ctrl.Visible = False             'make it invisible
        Next

        For Each ctrl In Fantablabels        'for each item in the array do the following
            ctrl.Visible = False             'make it invisible
        Next

        ' A bypass ratio of zero is the turbojet case.
        Byp_Ratio = 0           'remove the existing bypass ratio

    End Sub

    Private Sub Radio_Turbofan_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Turbofan.CheckedChanged
        ' Both radio buttons share Panel1, so only one of them can be checked at a time.
        Switches(1) = 1
        For Each ctrl In FantabTextBoxes    'for each item in the array do the following:
            ctrl.Visible = True             'make it visible
        Next

        For Each ctrl In Fantablabels        'for each item in the array do the following
            ctrl.Visible = True              'make it visible
        Next

        ' Txt_Bypass_Ratio is empty until one is typed; Val reads that as 0.
        Byp_Ratio = Val(Aero_1.Txt_Bypass_Ratio.Text)                   'include the bypass ratio into the calculations


    End Sub

    Private Sub Radio_PwrLaw_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_PwrLaw.CheckedChanged

        ' Switches(4) holds the thermal-conductivity method: 0 for power law, 1 for Sutherland, 2
        ' for polynomial.
        Switches(4) = 0

    End Sub

    Private Sub Radio_Suther_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Suther.CheckedChanged
        Switches(4) = 1

    End Sub

    Private Sub Radio_Poly_CheckedChanged(sender As Object, e As EventArgs) Handles Radio_Poly.CheckedChanged
        Switches(4) = 2

    End Sub
End Class
