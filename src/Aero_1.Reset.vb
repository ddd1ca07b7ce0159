Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Restores every variable, textbox, list, stored value and the chart to the state the form
    ''' opens with. WingtabTextBoxes and ShockTextBoxes must already be filled when this runs,
    ''' because the loops below walk them.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click


        'Reset all variables to initial conditions when application opened.


        '-------------------------------------------------------------------------------------------
        'Reset menu switches to initial condition.

        'Nozzle Switch
        Radio_NozzleMDot.Checked = True
        ' Switches indices: 0 is the nozzle input option, 1 the engine type and 2 the flight
        ' velocity option. All three go back to 0 together with their radio buttons.
        Switches(0) = 0

        'Engine Switch
        frmOptions.Radio_Turbojet.Checked = True
        Switches(1) = 0

        'Reset EngineClicker Checkbox Switch.
        EngineClicker.Checked = False
        ' Tabstate indices used here: 0 engine, 1 thrust, 3 wing, 4 notes. Each value is cleared
        ' together with its menu check.
        Tabstate(0) = 0

        'Reset ThrustClicker Checkbox Switch.
        ThrustClicker.Checked = False
        Tabstate(1) = 0

        'Reset NotesClicker Checkbox Switch.
        NotesClicker.Checked = False
        Tabstate(4) = 0

        'Reset WingClicker Checkbox Switch.
        WingClicker.Checked = False
        Tabstate(3) = 0

        'Flight Velocity Checkbox
        Radio_FLVelocity.Checked = True
        Switches(2) = 0
        '_____________________________________________________________________________________________


        '------------------------------------------------------------------------------------------


        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------
        'Reset Calculator Tabstates
        '------------------------------------------------------------------------------------------
        'Reset Temp_T & Txt boxes
        Temp_T = SL_Temp
        ' Temp_T takes the current value of SL_Temp. SL_Temp itself is not reassigned in this
        ' routine; only its textbox is restored below.
        txt_TempT.Text = Temp_T

        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------
        'TabPage Environment.
        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------
        'Secondary Flow Conditions.
        '-----------------------------------------------------------------------------------------
        'Reset Set point conditions SL_Temp, SL_Press & SL_Viscosity from earlier data.
        Txt_SL_Press.Text = DataSLConditions(0) 'Reset Txt to earlier value
        ' DataSLConditions holds the stored sea-level values by index: 0 pressure, 1 temperature,
        ' 2 viscosity.
        Txt_SL_Temp.Text = DataSLConditions(1) 'Reset Txt to earlier value
        Txt_SL_Viscosity.Text = DataSLConditions(2) 'Reset Txt to earlier value
        txt_SL_Dens.Text = String.Empty 'Wipe textbox.
        SL_Dens = Nothing 'Wipe var
        txt_SL_SoundSpeed.Text = String.Empty 'Wipe textbox.
        SL_SoundSpeed = Nothing 'Wipe var
        'SL Prandtl Number already empty blind calcultion value.
        txt_SL_Prandtl.Text = String.Empty 'Wipe textbox.

        'Reset altitude and all corresponding values to initial conditions.
        RemoveHandler Txt_Altitude.TextChanged, AddressOf Txt_Altitude_TextChanged
        Txt_Altitude.Text = String.Empty
        Txt_Altitude.Items.Clear()
        Altitude = Nothing
        ' Only the combo box handler is detached. Events on the trackbar itself are not, so any
        ' handler on its value still runs here.
        Trck_altitude.Value = 0
        AddHandler Txt_Altitude.TextChanged, AddressOf Txt_Altitude_TextChanged

        Alt_Press_Final = Nothing
        Alt_Temp_Final = Nothing
        Alt_Dens = Nothing
        Alt_Viscosity = Nothing
        Alt_SoundSpeed = Nothing

        txt_AltFeet.Text = String.Empty
        txt_Alt_Press.Text = String.Empty
        txt_Alt_Temp.Text = String.Empty
        txt_Alt_Viscosity.Text = String.Empty
        txt_Alt_Dens.Text = String.Empty
        txt_Alt_SoundSpeed.Text = String.Empty
        txt_Alt_Prandtl.Text = String.Empty
        'Alt Enthalpy alone already blank and has no variable.
        Txt_Alt_Enthalpy.Text = String.Empty

        '-----------------------------------------------------------------------------------------


        'Reset all velocity, Mach & EAS values and corresponding top box values.

        'Flight Velocity Conditions

        FL_RAM_Po = Nothing
        FL_RAM_To = Nothing
        FL_RAM_DensO = Nothing
        CAP_Area = Nothing
        Intake_Vel = Nothing
        Byp_Ratio = Nothing 'Reset Byp Ratio also

        ' The same detach and reattach pattern is used for each input combo box. FL_Vel is wiped
        ' inside the detached block, so nothing recalculates from the blank text.
        RemoveHandler Txt_Flight_VEL.TextChanged, AddressOf Txt_Flight_VEL_TextChanged1
        FL_Vel = Nothing 'Reset var
        Txt_Flight_VEL.Text = String.Empty
        Txt_Flight_VEL.Items.Clear()
        AddHandler Txt_Flight_VEL.TextChanged, AddressOf Txt_Flight_VEL_TextChanged1

        RemoveHandler Txt_Flight_Mach.TextChanged, AddressOf Txt_Flight_Mach_TextChanged1
        FL_Mach = Nothing
        Txt_Flight_Mach.Text = String.Empty
        Txt_Flight_Mach.Items.Clear()
        AddHandler Txt_Flight_Mach.TextChanged, AddressOf Txt_Flight_Mach_TextChanged1

        FL_EAS = Nothing
        txt_EAS.Text = String.Empty
        txt_kmPERHour.Text = String.Empty
        txt_KNOT.Text = String.Empty

        RemoveHandler Txt_IMF.TextChanged, AddressOf Txt_IMF_TextChanged
        IMF = Nothing
        Txt_IMF.Text = String.Empty
        AddHandler Txt_IMF.TextChanged, AddressOf Txt_IMF_TextChanged

        RemoveHandler Txt_Bypass_Ratio.TextChanged, AddressOf Txt_Bypass_Ratio_TextChanged
        Byp_Ratio = Nothing
        Txt_Bypass_Ratio.Text = Byp_Ratio
        AddHandler Txt_Bypass_Ratio.TextChanged, AddressOf Txt_Bypass_Ratio_TextChanged


        'Ram Variables
        txt_Fl_RAM_Po.Text = String.Empty
        txt_Fl_RAM_To.Text = String.Empty
        txt_Fl_RAM_Rho.Text = String.Empty

        'Capture Area textbox.
        txt_CAP_Area.Text = String.Empty

        'Intake Variables
        Txt_IntakeVel.Text = String.Empty

        ' The button was already checked at the top of this routine. Assigning the same value
        ' again raises no CheckedChanged.
        Radio_FLVelocity.Checked = True

        '-----------------------------------------------------------------------------------------


        'Reset all Shock Controls and Shock Text Boxes to zero or blank.


        Dim i As Integer
        'Reset Shock Textboxes from array.
        For Each ctrl In ShockTextBoxes
            ctrl.Text = String.Empty
        Next

        Cmb_Shock_Theta.Text = String.Empty
        'Clear ComboBox Items as Txt ComboBox not actually cleared of items.
        Cmb_Shock_Theta.Items.Clear()
        'Clear the shock ramp list items.
        ShkRampList.Clear()
        'Clear the shock results and the stored ramp angle.
        DataShocks2.Clear()
        DataOblShocks2.Clear()
        DataOblShocks(0) = 0

        '-----------------------------------------------------------------------------------------


        'Reset Engine and Ambient Temperature TabPage values to initial conditions.
        Compressor_Ratio = DataEngineDft(0)
        Intake_Recovery = DataIntakeDft(0)
        Eff_Comp = DataEngineDft(3)
        Eff_Combustor = DataEngineDft(4)
        Eff_Turbine = DataEngineDft(5)
        Eff_Mech = DataEngineDft(6)
        To_4 = DataEngineDft(1)

        ' Txt_Comp_ratio_TextChanged is not detached. Writing the default here therefore runs it,
        ' and the default is checked against Limits(16).
        Txt_Comp_ratio.Text = Compressor_Ratio
        Txt_Intake_Rec.Text = Intake_Recovery
        Txt_Eff_Comp.Text = Eff_Comp
        Txt_Eff_Comb.Text = Eff_Combustor
        Txt_Eff_Turb.Text = Eff_Turbine
        Txt_eff_Nozz.Text = Eff_Nozzle
        Txt_Eff_Mech.Text = Eff_Mech

        'Wipe Core Engine Temperatures and Pressures
        Po_1 = Nothing
        To_1 = Nothing
        Po_2 = Nothing
        To_2 = Nothing
        Po_3 = Nothing
        To_3 = Nothing
        Po_4 = Nothing
        'No Var Po_5 and To_5 - Wipe Text box only.
        txt_Po_2.Text = String.Empty
        txt_To_2.Text = String.Empty
        txt_Po_3.Text = String.Empty
        txt_To_3.Text = String.Empty
        txt_Po_4.Text = String.Empty
        txt_To_4.Text = To_4
        txt_Po_5.Text = String.Empty
        txt_To_5.Text = String.Empty

        'Wipe Fan Temperatures and Pressures
        Byp_Ratio = Nothing
        Fan_mdot = Nothing
        Ts_13 = Nothing
        Ma_13 = Nothing
        v_16 = Nothing
        Fan_PR = Nothing
        PolyEff_Fan = Nothing
        'Done at this point here becuase when var wiped but textbox kept current data and
        'reset to its previously existing value when calc performed.
        Txt_Fan_Mdot.Text = String.Empty
        Txt_Fan_ExitTemp.Text = String.Empty
        Txt_Fan_PR.Text = String.Empty
        Txt_Fan_ExitMach.Text = String.Empty
        Txt_Fan_Eff.Text = String.Empty
        Txt_Fan_ExitVel.Text = String.Empty

        '-----------------------------------------------------------------------------------------
        'Reset Environment tab throat variables and textboxes to initial conditions.

        'Stagnant Temperature Conditions
        RemoveHandler Txt_StagTemp.TextChanged, AddressOf Txt_StagTemp_TextChanged1
        StagTemp = Nothing
        Txt_StagTemp.Text = String.Empty
        Txt_StagTemp.Items.Clear()
        AddHandler Txt_StagTemp.TextChanged, AddressOf Txt_StagTemp_TextChanged1

        txt_StagGamma.Text = 1.3
        txt_NPR_crit.Text = String.Empty

        'Reset Nozzle Pressure Ratio Conditions
        RemoveHandler Txt_NPR.TextChanged, AddressOf Txt_NPR_TextChanged1
        NPR = Nothing
        Txt_NPR.Text = String.Empty
        Txt_NPR.Items.Clear()
        AddHandler Txt_NPR.TextChanged, AddressOf Txt_NPR_TextChanged1

        StagPress = Nothing
        StagDens = Nothing
        StagGamma = Nothing
        txt_StagPress.Text = String.Empty
        txt_StagDens.Text = String.Empty
        txt_StagGamma.Text = String.Empty
        ' Clearing this list means the next gamma calculation starts from an empty list rather
        ' than adding to earlier iterations.
        Gamma_iter.Clear() 'Reset List that contains Gamma iterations.

        'Reset nozzle Mdot Condition
        RemoveHandler Txt_Nozz_mdot.TextChanged, AddressOf Txt_Nozz_mdot_TextChanged
        Nozz_Mdot = Nothing
        Txt_Nozz_mdot.Text = String.Empty 'Wipe numeric box
        Txt_Nozz_mdot.Items.Clear()
        AddHandler Txt_Nozz_mdot.TextChanged, AddressOf Txt_Nozz_mdot_TextChanged

        ThroatArea = Nothing
        ExitArea = Nothing
        txt_Throat_Area.Text = String.Empty
        txt_ExitArea.Text = String.Empty
        'Wipe nozzle Area and Diameter input boxes only - No Var
        txt_Dia_Input.Text = String.Empty
        Txt_ThroatArea_Input.Text = String.Empty
        'Defaults for areas input option
        Radio_NozzleMDot.Checked = True

        'Dimensions Tab defaults.
        NozzCD = DatanozzleDft(0)
        Nozz_MdotReal = Nothing
        ThroatRad = Nothing
        ThroatDia = Nothing
        Throat_Re = Nothing
        ExitRad = Nothing
        ExitDia = Nothing
        Exit_Re = Nothing

        ' The aspect ratios are reset to 1 rather than to 0. Txt_ThroatRecAR and Txt_ExitRecAR
        ' below show the same value.
        ThroatRecAR = 1
        HeightStar = Nothing
        WidthStar = Nothing
        Throat_Hyd_dia = Nothing
        Throat_Rec_Re = Nothing

        ExitRecAR = 1
        HeightExit = Nothing
        WidthExit = Nothing
        Exit_Hyd_dia = Nothing
        Exit_Rec_Re = Nothing

        'Reset TextBoxes for Dimensions
        Txt_NozzCD.Text = NozzCD
        txt_Nozz_Mdotreal.Text = String.Empty
        txt_Throat_Rad.Text = String.Empty
        txt_Throat_Dia.Text = String.Empty
        txt_Throat_Re.Text = String.Empty
        txt_ExitRad.Text = String.Empty
        txt_ExitDia.Text = String.Empty
        txt_Exit_Re.Text = String.Empty

        Txt_ThroatRecAR.Text = 1
        txt_HeightStar.Text = String.Empty
        txt_WidthStar.Text = String.Empty
        txt_Hyd_diaStar.Text = String.Empty
        txt_Throat_Rec_Re.Text = String.Empty

        Txt_ExitRecAR.Text = 1
        txt_HeightExit.Text = String.Empty
        txt_WidthExit.Text = String.Empty
        txt_Hyd_diaExit.Text = String.Empty
        txt_Exit_Rec_Re.Text = String.Empty

        'Results output Variables and Textboxes - textboxes populated with no data.
        ThroatMach = Nothing
        ThroatPress = Nothing
        ThroatTemp = Nothing
        ThroatDens = Nothing
        ThroatGamma = Nothing
        Throat_viscosity = Nothing
        Throata = Nothing
        ThroatU = Nothing

        txt_ThroatMach.Text = String.Empty
        txt_ThroatPress.Text = String.Empty
        txt_ThroatTemp.Text = String.Empty
        txt_ThroatDens.Text = String.Empty
        txt_Throat_Gamma.Text = String.Empty
        txt_throat_Visc.Text = String.Empty
        txt_Throata.Text = String.Empty
        txt_ThroatU.Text = String.Empty

        ExitMach = Nothing
        ExitPress = Nothing
        ExitTemp = Nothing
        ExitDens = Nothing
        ExitGamma = Nothing
        Exit_Viscosity = Nothing
        Exita = Nothing
        ExitU = Nothing

        txt_ExitMach.Text = String.Empty
        txt_ExitPress.Text = String.Empty
        txt_ExitTemp.Text = String.Empty
        txt_ExitDens.Text = String.Empty
        txt_Exit_gamma.Text = String.Empty
        txt_Exit_Visc.Text = String.Empty
        txt_Exita.Text = String.Empty
        txt_ExitU.Text = String.Empty

        'Empty remaining results output textboxes - no variable.
        txt_IntakeMom.Text = String.Empty
        txt_Gross_Thrust.Text = String.Empty
        txt_Core_Plume_Power.Text = String.Empty
        txt_Byp_GrossT.Text = String.Empty
        txt_Byp_Power.Text = String.Empty
        txt_Net_Thrust.Text = String.Empty
        Net_Thr = Nothing

        'Reset Notes Tab
        Txt_Notes.Text = String.Empty

        'Reset Wing Variables and Textboxes to zero or empty.
        For i = 0 To DataWing.Count - 1
            'Reset data storage and wing variables to zero.
            DataWing(i) = 0
        Next

        For Each ctrl In WingtabTextBoxes
            'Textboxes wiped
            ctrl.Text = String.Empty
        Next
        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------
        'Constants Variables and Textboxes.
        '------------------------------------------------------------------------------------------
        'Wipe and return to default values
        Constants.Clear()

        'Repopulate the Constants List(,).
        PopulateDftContants()

        'Reset Consants Textboxes from data storage when Reset is pressed.
        frmConstants.PopulateTextBoxes()
        '------------------------------------------------------------------------------------------
        '------------------------------------------------------------------------------------------


        '------------------------------------------------------------------------------------------
        'Reset of Stored Values Storage And Other Values needed on Reset.
        '------------------------------------------------------------------------------------------
        'Reset the Stored Storage values when reset pressed.
        If ThrustList.Count > 0 Then
            ThrustList.Clear() 'Clear the List 
            Counter = 0
            txt_CounterCheck.Text = (Counter)
            frmStoredValues.ListView_StoredThrust.Items.Clear() ' Clear also the View of the list.
        End If

        'Clear the label Name from the Textbox.
        frmCaptureLabel.Txt_Capture_Label.Text = String.Empty

        'Wipe the Results Output Table.
        Resultstable.Clear()

        'Set up the chart again.
        ChartSetup()
        '------------------------------------------------------------------------------------------
    End Sub


    ''' <summary>
    ''' Runs on every text change, including the assignments made in code by Reset and by this
    ''' handler.
    ''' </summary>
    Private Sub Txt_Comp_ratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Comp_ratio.TextChanged
        ' Only values above Limits(16) are rejected. A value equal to the limit is accepted, and
        ' text that is not yet a number waits for Calculate.
        If IsNumeric(Txt_Comp_ratio.Text) AndAlso CDec(Txt_Comp_ratio.Text) > Limits(16) Then
            MessageBox.Show("Compressor Ratio limited to " & Limits(16), "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Compressor_Ratio = DataEngineDft(0)
            ' Assigning Text here raises this handler again. The default in DataEngineDft(0) must
            ' stay at or below Limits(16) for that second pass to end without another message.
            Txt_Comp_ratio.Text = Compressor_Ratio
        End If
    End Sub

End Class
