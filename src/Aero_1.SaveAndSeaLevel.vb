' Part of the main form that saves the current project to a text file and fills in the sea-level
' air conditions. The save handler writes a fixed sequence of sections, each a header line
' followed by alternating label and value lines, and ends with the input lists and a Listend
' marker. The sea-level handler checks the pressure and temperature boxes, works out density,
' gamma, sound speed and Prandtl number into shared form fields and text boxes, then reruns the
' altitude handler. The ISA button fills the boxes with stored values and runs that same
' calculation.
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each value sits on the line after its label, and header lines and blank lines separate the
    ''' groups, so adding, removing or reordering any line here shifts the position of every line
    ''' written after it.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim OutputDate, OutputTime As String

        'Ask for fileName, default to the title box value, ".txt" extension
        SaveFileDialog1.Title = "Specifiy Destination Filename"
        SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
        SaveFileDialog1.FilterIndex = 1
        ' The dialog opens with the project title as the suggested name, and only .txt files are
        ' listed.
        SaveFileDialog1.FileName = ProjectTitle

        ' Any result other than Cancel continues; cancelling leaves the destination box and any
        ' existing file untouched.
        If SaveFileDialog1.ShowDialog <> DialogResult.Cancel Then

            'Put the filename in the text box, for confirmation
            txt_Destination.Text = SaveFileDialog1.FileName

            'Open the file for save
            Dim sw As New IO.StreamWriter(SaveFileDialog1.FileName)

            ' Both stamps use VB's named formats, so their text depends on the machine's culture
            ' settings.
            OutputTime = Format(Now, "Long Time")
            OutputDate = Format(Now, "Long Date")

            ' The first line is "Aero " followed by the version; the second is the date and time
            ' separated by three spaces.
            sw.Write("Aero ")
            sw.WriteLine(CurrentVersion)
            sw.Write(OutputDate)
            sw.Write("   ")
            sw.WriteLine(OutputTime)

            sw.WriteLine(ProjectTitle)

            sw.WriteLine("")

            sw.WriteLine("TABS")

            ' Five tab states and then six switches are written by fixed index, one per line.
            sw.WriteLine(Tabstate(0))
            sw.WriteLine(Tabstate(1))
            sw.WriteLine(Tabstate(2))
            sw.WriteLine(Tabstate(3))
            sw.WriteLine(Tabstate(4))

            sw.WriteLine("")

            sw.WriteLine("SWITCHES")

            sw.WriteLine(Switches(0))
            sw.WriteLine(Switches(1))
            sw.WriteLine(Switches(2))
            sw.WriteLine(Switches(3))
            sw.WriteLine(Switches(4))
            sw.WriteLine(Switches(5))

            sw.WriteLine("")

            sw.WriteLine("CONSTANTS")

            ' Labels keep their trailing spaces in the file. Values go through the shared
            ' decimal-place format strings, so the saved precision follows those settings rather
            ' than the full stored value.
            sw.WriteLine("Gas Constant    ")
            sw.WriteLine(Constants(0).ToString(GasConst_DP))
            sw.WriteLine("Cp     ")
            sw.WriteLine(sl_cp.ToString(GasConst_DP))
            sw.WriteLine("Cv     ")
            sw.WriteLine(sl_cv.ToString(GasConst_DP))
            sw.WriteLine("Gamma     ")
            sw.WriteLine(SL_Gamma.ToString(Gamma_DP))
            sw.WriteLine("ZeroC    ")
            sw.WriteLine(Constants(1).ToString(Temp_DP))
            sw.WriteLine("Flight Mach Limit   ")
            sw.WriteLine(Limits(2).ToString(GasConst_DP))
            sw.WriteLine("Tropopause Lapse Rate       ")
            ' The lapse rate comes from row 0 and the tropopause altitude from row 1 of the lapse
            ' table; both are written in their default text form with no format string.
            sw.WriteLine(Lapsetable.Rows.Item(0).Item("L"))
            sw.WriteLine("Tropopause Altitude      ")
            sw.WriteLine(Lapsetable.Rows.Item(1).Item("H"))
            sw.WriteLine("Gravity      ")
            sw.WriteLine(Constants(5).ToString(GasConst_DP))

            sw.WriteLine("")

            sw.WriteLine("SEA LEVEL CONDITIONS")

            sw.WriteLine("Pressure    ")
            sw.WriteLine(SL_Press.ToString(Press_DP))
            sw.WriteLine("Temperature ")
            sw.WriteLine(SL_Temp.ToString(Temp_DP))
            sw.WriteLine("Density ")
            sw.WriteLine(SL_Dens.ToString(Dens_DP))
            sw.WriteLine("Viscosity ")
            sw.WriteLine(SL_Viscosity.ToString(Visc_DP))
            sw.WriteLine("Sound Speed ")
            sw.WriteLine(SL_SoundSpeed.ToString(Vel_DP))

            ' With the fluids option off, four empty lines stand in for the enthalpy and Prandtl
            ' label and value lines, so the section has the same number of lines either way.
            If frmOptions.Chk_Fluids.Checked Then
                sw.WriteLine("Enthalpy ")
                ' Enthalpy and Prandtl use a fixed two-decimal format, not one of the shared
                ' format settings.
                sw.WriteLine(SL_Enthalpy.ToString("F2"))
                sw.WriteLine("Prandtl Number ")
                sw.WriteLine(SL_Prandtl.ToString("F2"))
            Else
                sw.WriteLine("")
                sw.WriteLine("")
                sw.WriteLine("")
                sw.WriteLine("")
            End If

            sw.WriteLine("")

            sw.WriteLine("ALTITUDE CONDITIONS")

            sw.WriteLine("Altitude")
            sw.WriteLine(Altitude.ToString(GasConst_DP))

            sw.WriteLine("Pressure     ")
            sw.WriteLine(Alt_Press_Final.ToString(Press_DP))

            sw.WriteLine("Temperature     ")
            sw.WriteLine(Alt_Temp_Final.ToString(Temp_DP))

            sw.WriteLine("Density     ")
            sw.WriteLine(Alt_Dens.ToString(Dens_DP))

            sw.WriteLine("Viscosity     ")
            sw.WriteLine(Alt_Viscosity.ToString(Visc_DP))

            sw.WriteLine("Sound Speed ")
            sw.WriteLine(Alt_SoundSpeed.ToString(Vel_DP))

            ' The same four-line placeholder rule applies here as in the sea-level section.
            If frmOptions.Chk_Fluids.Checked Then
                sw.WriteLine("Enthalpy ")
                sw.WriteLine(Alt_delta_Enthalpy.ToString("F2"))
                sw.WriteLine("Prandtl Number ")
                sw.WriteLine(Alt_Prandtl.ToString("F2"))
            Else
                sw.WriteLine("")
                sw.WriteLine("")
                sw.WriteLine("")
                sw.WriteLine("")
            End If

            sw.WriteLine("")

            sw.WriteLine("FLIGHT")

            sw.WriteLine("Flight Velocity     ")
            sw.WriteLine(FL_Vel.ToString(Vel_DP))

            sw.WriteLine("Flight Mach     ")
            sw.WriteLine(FL_Mach.ToString(Mach_DP))

            sw.WriteLine("RAM Total Pressure     ")
            sw.WriteLine(FL_RAM_Po.ToString(Press_DP))

            sw.WriteLine("RAM Total Temperature     ")
            sw.WriteLine(FL_RAM_To.ToString(Temp_DP))

            sw.WriteLine("RAM Total Density     ")
            sw.WriteLine(FL_RAM_DensO.ToString(Dens_DP))

            sw.WriteLine("Intake Mass Flow     ")
            sw.WriteLine(IMF.ToString(mdot_DP))

            sw.WriteLine("Capture Area     ")
            sw.WriteLine(CAP_Area.ToString(Area_DP))

            sw.WriteLine("Intake Velocity     ")
            sw.WriteLine(Intake_Vel.ToString(mdot_DP))

            sw.WriteLine("Bypass Ratio     ")
            sw.WriteLine(Byp_Ratio.ToString(Area_DP))

            sw.WriteLine("")

            sw.WriteLine("ENGINE")

            sw.WriteLine("Compressor Pressure Ratio")
            ' The compressor pressure ratio has no format string and is written in its default
            ' text form.
            sw.WriteLine(Compressor_Ratio)
            sw.WriteLine("Intake Efficiency")
            sw.WriteLine(Intake_Recovery.ToString(Ratio_DP))
            sw.WriteLine("Compressor Efficiency")
            sw.WriteLine(Eff_Comp.ToString(Ratio_DP))
            sw.WriteLine("Combustor Efficiency")
            sw.WriteLine(Eff_Combustor.ToString(Ratio_DP))
            sw.WriteLine("Turbine Efficiency")
            sw.WriteLine(Eff_Turbine.ToString(Ratio_DP))
            sw.WriteLine("Nozzle Efficiency")
            sw.WriteLine(Eff_Nozzle.ToString(Ratio_DP))
            sw.WriteLine("Mechanical Efficiency")
            sw.WriteLine(Eff_Mech.ToString(Ratio_DP))
            sw.WriteLine("Po 1")
            sw.WriteLine(Po_1.ToString(Ratio_DP))
            sw.WriteLine("To 1")
            sw.WriteLine(To_1.ToString(Ratio_DP))
            sw.WriteLine("Po 2")
            sw.WriteLine(Po_2.ToString(Ratio_DP))
            sw.WriteLine("To 2")
            sw.WriteLine(To_2.ToString(Ratio_DP))
            sw.WriteLine("Po 3")
            sw.WriteLine(Po_3.ToString(Ratio_DP))
            sw.WriteLine("To 3")
            sw.WriteLine(To_3.ToString(Ratio_DP))
            sw.WriteLine("Po 4")
            sw.WriteLine(Po_4.ToString(Ratio_DP))
            sw.WriteLine("To 4")
            sw.WriteLine(To_4.ToString(Ratio_DP))

            sw.WriteLine("")

            sw.WriteLine("NOZZLE")

            sw.WriteLine("Nozzle Pressure Ratio     ")
            sw.WriteLine(NPR.ToString(Press_DP))

            sw.WriteLine("Stagnation Pressure     ")
            sw.WriteLine(StagPress.ToString(Press_DP))

            sw.WriteLine("Stagnation Temperature     ")
            sw.WriteLine(StagTemp.ToString(Temp_DP))

            sw.WriteLine("Stagnation Density     ")
            sw.WriteLine(StagDens.ToString(Dens_DP))

            sw.WriteLine("Combusted Gamma    ")
            sw.WriteLine(StagGamma.ToString(Gamma_DP))

            sw.WriteLine("Nozzle Mass Flow Rate    ")
            sw.WriteLine(Nozz_Mdot.ToString(mdot_DP))

            sw.WriteLine("Throat Area     ")
            sw.WriteLine(ThroatArea.ToString(Area_DP))

            sw.WriteLine("Exit Area     ")
            sw.WriteLine(ExitArea.ToString(Area_DP))

            sw.WriteLine("")

            sw.WriteLine("GEOMETRY")

            sw.WriteLine("Nozzle CD    ")
            sw.WriteLine(NozzCD.ToString(Ratio_DP))

            sw.WriteLine("Nozzle Mass Flow Real    ")
            sw.WriteLine(Nozz_MdotReal.ToString(mdot_DP))

            sw.WriteLine("Throat Radius    ")
            sw.WriteLine(ThroatRad.ToString(Metres_DP))

            sw.WriteLine("Throat Diameter    ")
            sw.WriteLine(ThroatDia.ToString(Metres_DP))

            sw.WriteLine("Throat Duct Reynolds   ")
            sw.WriteLine(Throat_Re.ToString(Re_DP))

            sw.WriteLine("Exit Radius    ")
            sw.WriteLine(ExitRad.ToString(Metres_DP))

            sw.WriteLine("Exit Diameter    ")
            sw.WriteLine(ExitDia.ToString(Metres_DP))

            sw.WriteLine("Exit Duct Reynolds   ")
            sw.WriteLine(Exit_Re.ToString(Re_DP))

            sw.WriteLine("Throat Aspect Ratio    ")
            sw.WriteLine(ThroatRecAR.ToString(Ratio_DP))

            sw.WriteLine("Exit Aspect Ratio    ")
            sw.WriteLine(ExitRecAR.ToString(Ratio_DP))

            sw.WriteLine("Rectangular Throat Height     ")
            sw.WriteLine(HeightStar.ToString(Metres_DP))

            sw.WriteLine("Rectangular Throat Width    ")
            sw.WriteLine(WidthStar.ToString(Metres_DP))

            sw.WriteLine("Rectangular Exit Height     ")
            sw.WriteLine(HeightExit.ToString(Metres_DP))

            sw.WriteLine("Rectangular Exit Width    ")
            sw.WriteLine(WidthExit.ToString(Metres_DP))

            sw.WriteLine("Rectangular Hydraulic Throat Diameter")
            sw.WriteLine(Throat_Hyd_dia.ToString(Metres_DP))

            sw.WriteLine("Rectangular Hydraulic Exit Diameter")
            sw.WriteLine(Exit_Hyd_dia.ToString(Metres_DP))

            sw.WriteLine("Rectangular Throat Reynolds")
            sw.WriteLine(Throat_Rec_Re.ToString(Re_DP))

            sw.WriteLine("Rectangular Exit Reynolds")
            sw.WriteLine(Exit_Rec_Re.ToString(Re_DP))

            sw.WriteLine("")

            sw.WriteLine("THROAT CONDITIONS")

            sw.WriteLine("Throat Mach Number     ")
            sw.WriteLine(ThroatMach.ToString(Mach_DP))

            sw.WriteLine("Throat Pressure     ")
            sw.WriteLine(ThroatPress.ToString(Press_DP))

            sw.WriteLine("Throat Temperature     ")
            sw.WriteLine(ThroatTemp.ToString(Temp_DP))

            sw.WriteLine("Throat Density     ")
            sw.WriteLine(ThroatDens.ToString(Dens_DP))

            sw.WriteLine("Throat Viscosity   ")
            sw.WriteLine(Throat_viscosity.ToString(Visc_DP))

            sw.WriteLine("Throat Sound Speed     ")
            sw.WriteLine(Throata.ToString(Vel_DP))

            sw.WriteLine("Throat Velocity     ")
            sw.WriteLine(ThroatU.ToString(Vel_DP))

            sw.WriteLine("")

            sw.WriteLine("EXIT CONDITIONS")

            sw.WriteLine("Exit Mach Number    ")
            sw.WriteLine(ExitMach.ToString(Mach_DP))

            sw.WriteLine("Exit Pressure     ")
            sw.WriteLine(ExitPress.ToString(Press_DP))

            sw.WriteLine("Exit Temperature     ")
            sw.WriteLine(ExitTemp.ToString(Temp_DP))

            sw.WriteLine("Exit Density     ")
            sw.WriteLine(ExitDens.ToString(Dens_DP))

            sw.WriteLine("Exit Viscosity   ")
            sw.WriteLine(Exit_Viscosity.ToString(Visc_DP))

            sw.WriteLine("Exit Sound Speed     ")
            sw.WriteLine(Exita.ToString(Vel_DP))

            sw.WriteLine("Exit Velocity     ")
            sw.WriteLine(ExitU.ToString(Vel_DP))

            sw.WriteLine("Fan Mass Flow     ")
            sw.WriteLine(Fan_mdot.ToString(mdot_DP))

            sw.WriteLine("Fan Exit Velocity     ")
            sw.WriteLine(v_16.ToString(Vel_DP))

            sw.WriteLine("")

            sw.WriteLine("THRUST")

            sw.WriteLine("Intake Momentum     ")
            sw.WriteLine(Intake_Mom.ToString(Momentum_DP))

            sw.WriteLine("Core Gross Thrust     ")
            sw.WriteLine(Gross_T.ToString(Force_DP))

            sw.WriteLine("Core Power    ")
            sw.WriteLine(Core_Plume_Power.ToString(Power_DP))

            sw.WriteLine("Bypass Gross Thrust     ")
            sw.WriteLine(Byp_GrossT.ToString(Force_DP))

            sw.WriteLine("Bypass Power    ")
            sw.WriteLine(Byp_Power.ToString(Power_DP))

            sw.WriteLine("Net Thrust    ")
            sw.WriteLine(Net_Thr.ToString(Force_DP))

            sw.WriteLine("")

            'BEGIN SHOCK SAVE

            sw.WriteLine("SHOCK")
            ' Header index 8 labels the ramp angle and is written ahead of the headers used by the
            ' two loops below.
            sw.WriteLine(List_Save_Headers_Shock(8))
            sw.WriteLine(DataOblShocks(0))

            ' The ramp angle always follows SHOCK. The results are written only while ShockClicker
            ' is checked; otherwise the blank line before WING comes next.
            If ShockClicker.Checked = True Then

                Dim i As Integer

                ' After this loop, i holds DataShocks2.Count, because VB leaves the counter one
                ' past the last value. If the list is empty, the body never runs and i stays 0.
                For i = 0 To DataShocks2.Count - 1
                    sw.WriteLine(List_Save_Headers_Shock(i))
                    sw.WriteLine(DataShocks2(i))
                Next

                Dim j As Integer
                For j = 0 To DataOblShocks2.Count - 1
                    ' Headers continue where the first loop stopped. With 4 values in DataShocks2,
                    ' i is 4, so the DataOblShocks2 values take headers 4, 5, 6 and so on. The
                    ' header list must therefore hold at least DataShocks2.Count plus
                    ' DataOblShocks2.Count entries.
                    sw.WriteLine(List_Save_Headers_Shock(i + j))
                    sw.WriteLine(DataOblShocks2(j))

                Next
            End If


            'BEGIN WING SAVE

            sw.WriteLine("")

            sw.WriteLine("WING")

            ' Eleven wing values are written, read from DataWing by fixed index 0 to 10, each
            ' after its label.
            sw.WriteLine("Root Chord     ")
            sw.WriteLine(DataWing(0).ToString(Metres_DP))

            sw.WriteLine("Tip Chord     ")
            sw.WriteLine(DataWing(1).ToString(Metres_DP))

            sw.WriteLine("Semi Span    ")
            sw.WriteLine(DataWing(2).ToString(Metres_DP))

            sw.WriteLine("LE Sweep    ")
            sw.WriteLine(DataWing(3).ToString(Metres_DP))

            sw.WriteLine("Fuselage Junction Width    ")
            sw.WriteLine(DataWing(4).ToString(Metres_DP))

            sw.WriteLine("Wing Span     ")
            sw.WriteLine(DataWing(5).ToString(Metres_DP))

            sw.WriteLine("Reference Wing Area    ")
            sw.WriteLine(DataWing(6).ToString(Area_DP))

            sw.WriteLine("Wetted Wing Area    ")
            sw.WriteLine(DataWing(7).ToString(Area_DP))

            sw.WriteLine("MAC    ")
            sw.WriteLine(DataWing(8).ToString(Metres_DP))

            sw.WriteLine("Reynolds Number    ")
            sw.WriteLine(DataWing(9).ToString(Re_DP))

            sw.WriteLine("Aspect Ratio    ")
            sw.WriteLine(DataWing(10).ToString(ARatio_DP))


            'NOTES

            sw.WriteLine("")

            sw.WriteLine("NOTES")

            ' The notes text is written as it is, so any line breaks in it become extra lines, and
            ' no blank line follows before LISTS.
            sw.WriteLine(Txt_Notes.Text)

            'BEGIN LISTS

            sw.WriteLine("LISTS")

            Dim i_1 As Integer

            ' Each list is its name line followed by one line per item. An empty list writes a
            ' single "0" in place of items, so every name line is followed by at least one value
            ' line.
            sw.WriteLine("Altitudelist")

            If Txt_Altitude.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_1 = 0 To Txt_Altitude.Items.Count - 1
                    ' Items are written in their default text form, in the order they appear in
                    ' the box.
                    sw.WriteLine(Txt_Altitude.Items(i_1))
                Next
            End If

            Dim i_2 As Integer

            sw.WriteLine("FlightVellist")

            If Txt_Flight_VEL.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_2 = 0 To Txt_Flight_VEL.Items.Count - 1
                    sw.WriteLine(Txt_Flight_VEL.Items(i_2))
                Next
            End If

            Dim i_3 As Integer

            sw.WriteLine("FlightMachlist")

            If Txt_Flight_Mach.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_3 = 0 To Txt_Flight_Mach.Items.Count - 1
                    sw.WriteLine(Txt_Flight_Mach.Items(i_3))
                Next
            End If

            Dim i_4 As Integer

            sw.WriteLine("StagTemplist")

            If Txt_StagTemp.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_4 = 0 To Txt_StagTemp.Items.Count - 1
                    sw.WriteLine(Txt_StagTemp.Items(i_4))
                Next
            End If

            Dim i_5 As Integer

            sw.WriteLine("NPRlist")

            If Txt_NPR.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_5 = 0 To Txt_NPR.Items.Count - 1
                    sw.WriteLine(Txt_NPR.Items(i_5))
                Next
            End If

            Dim i_6 As Integer

            sw.WriteLine("NozzMdotlist")

            If Txt_Nozz_mdot.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_6 = 0 To Txt_Nozz_mdot.Items.Count - 1
                    sw.WriteLine(Txt_Nozz_mdot.Items(i_6))
                Next
            End If

            Dim i_7 As Integer

            sw.WriteLine("ShockRamplist")

            If Cmb_Shock_Theta.Items.Count = 0 Then
                sw.WriteLine("0")
            Else
                For i_7 = 0 To Cmb_Shock_Theta.Items.Count - 1
                    sw.WriteLine(Cmb_Shock_Theta.Items(i_7))
                Next
            End If

            ' Listend is the last line written to the file.
            sw.WriteLine("Listend")

            ' Once done with writing, close and dispose of the streamwriter object
            sw.Close()
            ' Close flushes the buffered text to disk; before that the file on disk may be
            ' incomplete.
            sw.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Copies the three stored entries of DataSLConditions (indices 0, 1 and 2 into the pressure,
    ''' temperature and viscosity boxes) and then calls the density handler directly. Passing
    ''' Nothing for sender and e works because that handler reads neither.
    ''' </summary>
    Private Sub Btn_useISA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_useISA.Click
        Txt_SL_Press.Text = DataSLConditions(0)
        Txt_SL_Temp.Text = DataSLConditions(1)
        Txt_SL_Viscosity.Text = DataSLConditions(2)

        Call Btn_Calc_SL_Dens_Click(Nothing, Nothing)
    End Sub

    Private Sub Btn_Calc_SL_Dens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calc_SL_Dens.Click
        ' Sea-level altitude is reset to zero on every run, before the input checks.
        SL_Alt = 0

        ' An empty box, the exact text "0" or text that is not a number, such as a lone ".", is
        ' rejected here; "0.0" or "00" pass. The density box is cleared so a density from earlier
        ' inputs is not left showing.
        If Not IsNumeric(Txt_SL_Press.Text) OrElse Txt_SL_Press.Text = "0" Then
            ' The check runs before the conversion, so CType only sees text that IsNumeric
            ' accepted. When the check fails, SL_Press keeps its previous value.
            MessageBox.Show("Sea level pressure must be a number")
            txt_SL_Dens.Text = String.Empty
            Exit Sub
        Else : SL_Press = CType(Txt_SL_Press.Text, Decimal)
        End If

        ' Same rule as pressure: empty, exactly "0" or not a number stops the calculation before
        ' any density is worked out.
        If Not IsNumeric(Txt_SL_Temp.Text) OrElse Txt_SL_Temp.Text = "0" Then
            ' On failure here SL_Press has already been updated, but SL_Temp keeps its previous
            ' value and no density is computed.
            MessageBox.Show("Sea level temperature must be a number")
            txt_SL_Dens.Text = String.Empty
            Exit Sub
        Else : SL_Temp = CType(Txt_SL_Temp.Text, Decimal)
        End If

        ' A new ClsAtmosphere_calc is created on each run. Its Atmos_Dens takes pressure and then
        ' temperature, and the result goes to the shared SL_Dens field.
        Dim Sea_Level_Calc As New ClsAtmosphere_calc

        SL_Dens = Sea_Level_Calc.Atmos_Dens(SL_Press, SL_Temp)

        txt_SL_Dens.Text = SL_Dens.ToString(Dens_DP)

        'SEA LEVEL ENTHALPY & PRANDTL

        Temp_T = SL_Temp

        ' The temperature is echoed to txt_TempT as plain text with no format string.
        txt_TempT.Text = CType(Temp_T, String)

        ' Gamma comes from a temperature-dependent function rather than a fixed value, and the
        ' save handler writes this same SL_Gamma.
        SL_Gamma = Gamma_funct_T(Temp_T)

        ' Sound speed is the square root of gamma times the gas constant in Constants(0) times
        ' temperature. With 1.4, 287 and 288.15 this is the square root of 115778.67, about
        ' 340.26.
        SL_SoundSpeed = (SL_Gamma * Constants(0) * Temp_T) ^ 0.5

        txt_SL_SoundSpeed.Text = SL_SoundSpeed.ToString(Vel_DP)

        sl_k = K_funct_T(Temp_T)

        ' The Prandtl number is viscosity times cp divided by conductivity. SL_Viscosity and sl_cp
        ' are used from the shared fields as they stand, not read from any box in this handler.
        ' With 1.789e-5, 1005 and 0.0253 the result is about 0.711 in the f3 format.
        SL_Prandtl = (SL_Viscosity * sl_cp) / sl_k

        txt_SL_Prandtl.Text = SL_Prandtl.ToString("f3")

        ' When an altitude has been entered, the altitude handler runs again, now with the new
        ' sea-level values in place; an empty box skips it.
        If Txt_Altitude.Text <> String.Empty Then
            Call Txt_Altitude_SelectedIndexChanged(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' No Handles clause is given, so this runs only on a KeyPress event it has been attached to
    ''' with AddHandler.
    ''' </summary>
    Private Sub Txt_Altitude_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Call the user define event handler in mdl_txtBoxMask....'Grab current active control....
        Dim cntrlname As Control = Me.ActiveControl
        'pass reference of "e" and control name to ENabled TextBox event  and then set current active control to returened control
        Mask_txt_Whole(e, cntrlname)
        Me.ActiveControl = cntrlname 'Set current active control to Enabled TextBox control....
    End Sub

End Class
