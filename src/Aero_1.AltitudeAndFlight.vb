' Turns the altitude entered on the form into atmospheric properties and keeps flight speed, Mach
' number and capture area in step with them. AltitudeCalc builds layer base temperatures and
' pressures from the lapse tables and finds the layer that holds the altitude. From there it
' derives temperature, pressure, density, viscosity, sound speed, enthalpy change and Prandtl
' number, and writes them to the text boxes. It then re-runs the velocity or Mach handler so the
' other value of the pair follows the new temperature, and runs the nozzle handlers when
' stagnation data exist. The velocity and Mach handlers convert one into the other, detaching the
' partner handler while they write so the two boxes do not feed each other. Leave handlers
' remember new values in sorted lists and drop-downs, and the intake mass flow handler turns the
' flow into a capture area before recomputing thrust.
Option Explicit On

Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields set here (Alt_Temp_Final, Alt_Press_Final, Alt_Dens, Alt_Gamma, Temp_T) are read by
    ''' the flight, intake and thrust routines, so this must run before them whenever altitude or
    ''' sea-level inputs change.
    ''' </summary>
    Private Sub AltitudeCalc()
        Debug.WriteLine("****************************")
        Debug.WriteLine("Recalculating Altitude data")
        Debug.WriteLine("****************************")
        'write out the base without stagnation
        SL_Temp = CType(Txt_SL_Temp.Text, Decimal)

        Call TestAltitude()
        'Variables defined outside the loop.
        'Begin of calcs that are only dependant on weather conditions
        Altitude = CType(Txt_Altitude.Text, Decimal)
        ' The track bar mirrors the box as a whole number; Convert.ToInt32 rounds halves to even,
        ' and setting a value outside the bar's Minimum..Maximum throws.
        Trck_altitude.Value = Convert.ToInt32(Altitude)
        'set up first row in the standard atmospheric arrays
        Atmos_ints_Table_std.Rows(0).Item("P") = SL_Press
        Atmos_ints_Table_std.Rows(0).Item("T") = Atmos_DaysSLT(0)
        Debug.WriteLine("Geo altitude - " & Lapsetable_Std.Rows(0).Item("z") & "       Base Press - " & Atmos_ints_Table_std.Rows(0).Item("P") & "      Base temp - " & Atmos_ints_Table_std.Rows(0).Item("T"))

        'cycle through writing the atmos temp & press 
        Dim ATMOS_CALC4 As New ClsAtmosphere_calc
        Dim x As Integer
        ' Each layer base is derived from the one below: temperature from the lower base
        ' temperature, its lapse rate L and the z step between the two rows, then pressure from
        ' the lower base pressure using both temperatures, so rows must be filled in ascending
        ' order.
        For x = 1 To Lapsetable_Std.Rows.Count - 1
            Atmos_ints_Table_std.Rows(x).Item("T") = ATMOS_CALC4.Atmos_Temp(Atmos_ints_Table_std.Rows(x - 1).Item("T"), Lapsetable_Std.Rows(x - 1).Item("L"), Lapsetable_Std.Rows(x).Item("z"), Lapsetable_Std.Rows(x - 1).Item("z"))
            Atmos_ints_Table_std.Rows(x).Item("P") = ATMOS_CALC4.Atmos_Press(Atmos_ints_Table_std.Rows(x - 1).Item("P"), Lapsetable_Std.Rows(x - 1).Item("L"), Lapsetable_Std.Rows(x).Item("z"), Lapsetable_Std.Rows(x - 1).Item("z"), Atmos_ints_Table_std.Rows(x).Item("T"), Atmos_ints_Table_std.Rows(x - 1).Item("T"))
            Debug.WriteLine("Geo altitude - " & Lapsetable_Std.Rows(x).Item("z") & "       Base Press - " & Atmos_ints_Table_std.Rows(x).Item("P") & "      Base temp - " & Atmos_ints_Table_std.Rows(x).Item("T"))
        Next
        'end of standard atmos calcs

        Dim ATMOS_CALC As New ClsAtmosphere_calc
        ' Picks the layer whose H range holds the altitude. Ranges share end points and Select
        ' Case takes the first match, so an altitude exactly on a boundary goes to the lower
        ' layer; one below zero or above row 8 H matches nothing and leaves Atmos_BI at its
        ' previous value.
        Select Case Altitude
            Case 0 To Lapsetable_Std.Rows(1).Item("H")
                Atmos_BI = 0
            Case Lapsetable_Std.Rows(1).Item("H") To Lapsetable_Std.Rows(2).Item("H")
                Atmos_BI = 1
            Case Lapsetable_Std.Rows(2).Item("H") To Lapsetable_Std.Rows(3).Item("H")
                Atmos_BI = 2
            Case Lapsetable_Std.Rows(3).Item("H") To Lapsetable_Std.Rows(4).Item("H")
                Atmos_BI = 3
            Case Lapsetable_Std.Rows(4).Item("H") To Lapsetable_Std.Rows(5).Item("H")
                Atmos_BI = 4
            Case Lapsetable_Std.Rows(5).Item("H") To Lapsetable_Std.Rows(6).Item("H")
                Atmos_BI = 5
            Case Lapsetable_Std.Rows(6).Item("H") To Lapsetable_Std.Rows(7).Item("H")
                Atmos_BI = 6
            Case Lapsetable_Std.Rows(7).Item("H") To Lapsetable_Std.Rows(8).Item("H")
                Atmos_BI = 7
        End Select
        ' Temperature and pressure at the altitude are carried up from the chosen layer's base,
        ' using Geopotential_Altitude of the altitude as the height and the layer's z as its base.
        Alt_Temp_Final = ATMOS_CALC.Atmos_Temp(Atmos_ints_Table_std.Rows(Atmos_BI).Item("T"), Lapsetable_Std.Rows(Atmos_BI).Item("L"), ATMOS_CALC.Geopotential_Altitude(Altitude), Lapsetable_Std.Rows(Atmos_BI).Item("Z"))
        Alt_Press_Final = ATMOS_CALC.Atmos_Press(Atmos_ints_Table_std.Rows(Atmos_BI).Item("P"), Lapsetable_Std.Rows(Atmos_BI).Item("L"), ATMOS_CALC.Geopotential_Altitude(Altitude), Lapsetable_Std.Rows(Atmos_BI).Item("z"), Alt_Temp_Final, (Atmos_ints_Table_std.Rows(Atmos_BI).Item("T")))
        'Reset ATMOS_CALC for calculations dependant on modified weather
        Dim ATMOS_CALC2 As New ClsAtmosphere_calc()
        ' For a non-standard day only temperature is recomputed, from Atmos_DaysSLT entry 1, 2 or
        ' 3 chosen by Switches(3) and the Lapsetable lapse rates; Alt_Press_Final keeps the
        ' standard-day value found above.
        If Switches(3) > 0 Then
            Debug.WriteLine(" Non standard day")
            'write out the base with temp stagnated
            If Switches(3) = 1 Then
                Atmos_ints_Table.Rows(0).Item("T") = Atmos_DaysSLT(1)
                Debug.WriteLine("Day is: " & Atmos_Days(1) & "   Day SL Temp is  - " & Atmos_ints_Table.Rows(0).Item("T"))
            ElseIf Switches(3) = 2 Then
                Atmos_ints_Table.Rows(0).Item("T") = Atmos_DaysSLT(2)
                Debug.WriteLine("Day is: " & Atmos_Days(2) & "   Day SL Temp is  - " & Atmos_ints_Table.Rows(0).Item("T"))
            ElseIf Switches(3) = 3 Then
                Atmos_ints_Table.Rows(0).Item("T") = Atmos_DaysSLT(3)
                Debug.WriteLine("Day is: " & Atmos_Days(3) & "   Day SL Temp is  - " & Atmos_ints_Table.Rows(0).Item("T"))
            End If

            'stagnated to altitude
            Dim y As Integer
            ' Rebuilds the day's layer base temperatures bottom up as in the standard loop, but
            ' without pressures.
            For y = 1 To Lapsetable.Rows.Count - 1
                Atmos_ints_Table.Rows(y).Item("T") = ATMOS_CALC4.Atmos_Temp(Atmos_ints_Table.Rows(y - 1).Item("T"), Lapsetable.Rows(y - 1).Item("L"), Lapsetable.Rows(y).Item("z"), Lapsetable.Rows(y - 1).Item("z"))
                Debug.WriteLine("Geo altitude - " & Lapsetable_Std.Rows(y - 1).Item("z") & "   Base temp - " & Atmos_ints_Table_std.Rows(y - 1).Item("T") & "   Day - ")
            Next
            'From SL to altitude
            Select Case Altitude
                ' Same layer search as the standard case, reaching one layer further, up to row 9
                ' H.
                Case 0 To Lapsetable.Rows(1).Item("H")
                    Atmos_BI = 0
                Case Lapsetable.Rows(1).Item("H") To Lapsetable.Rows(2).Item("H")
                    Atmos_BI = 1
                Case Lapsetable.Rows(2).Item("H") To Lapsetable.Rows(3).Item("H")
                    Atmos_BI = 2
                Case Lapsetable.Rows(3).Item("H") To Lapsetable.Rows(4).Item("H")
                    Atmos_BI = 3
                Case Lapsetable.Rows(4).Item("H") To Lapsetable.Rows(5).Item("H")
                    Atmos_BI = 4
                Case Lapsetable.Rows(5).Item("H") To Lapsetable.Rows(6).Item("H")
                    Atmos_BI = 5
                Case Lapsetable.Rows(6).Item("H") To Lapsetable.Rows(7).Item("H")
                    Atmos_BI = 6
                Case Lapsetable.Rows(7).Item("H") To Lapsetable.Rows(8).Item("H")
                    Atmos_BI = 7
                Case Lapsetable.Rows(8).Item("H") To Lapsetable.Rows(9).Item("H")
                    Atmos_BI = 8

            End Select
            Debug.WriteLine("Parameters being passed in")
            Debug.WriteLine("Temp_BI - " & Atmos_ints_Table.Rows(Atmos_BI).Item("T") & "   Lapse_BI - " & Lapsetable.Rows(Atmos_BI).Item("L") & "    Alt_Geo - " & ATMOS_CALC2.Geopotential_Altitude(Altitude) & "    Alt_Geo_BI" & Lapsetable.Rows(Atmos_BI).Item("Z"))

            Alt_Temp_Final = (ATMOS_CALC2.Atmos_Temp(Atmos_ints_Table.Rows(Atmos_BI).Item("T"), Lapsetable.Rows(Atmos_BI).Item("L"), ATMOS_CALC2.Geopotential_Altitude(Altitude), Lapsetable.Rows(Atmos_BI).Item("Z")))
        End If
        ' Density comes from the standard pressure and whichever temperature ended up final, so a
        ' non-standard day changes density only through temperature.
        Alt_Dens = ATMOS_CALC2.Atmos_Dens(Alt_Press_Final, Alt_Temp_Final)
        txt_Alt_Press.Text = Alt_Press_Final.ToString(Press_DP)
        txt_Alt_Temp.Text = Alt_Temp_Final.ToString(Temp_DP)
        txt_Alt_Dens.Text = Alt_Dens.ToString(Dens_DP)
        ' Both ratios go only to the debug output; the temperature ratio divides by a fixed 288.15
        ' rather than SL_Temp.
        Dim SL_Press_ratio As Decimal = Alt_Press_Final / SL_Press
        Debug.WriteLine("Alt Pressure = " & Alt_Press_Final.ToString(Press_DP) & " Press Ratio = " & SL_Press_ratio.ToString("F4"))
        Dim SL_Temp_ratio As Decimal = Alt_Temp_Final / 288.15D
        Debug.WriteLine("Alt Temp = " & Alt_Temp_Final.ToString(Temp_DP) & " Temp Ratio = " & SL_Temp_ratio.ToString("F4"))
        'calc altitude viscosity
        SL_Viscosity = CType(Txt_SL_Viscosity.Text, Decimal)
        ' Viscosity scales with the temperature ratio to the 0.75 power, e.g. 216.65 / 288.15 =
        ' 0.752 gives 0.752^0.75 ≈ 0.807 times the sea-level value.
        Alt_Viscosity = SL_Viscosity * (Alt_Temp_Final / SL_Temp) ^ 0.75
        txt_Alt_Viscosity.Text = Alt_Viscosity.ToString(Visc_DP)
        ' Metres to feet, e.g. 11000 / 0.3048 ≈ 36089.
        Dim AltFEET As Decimal = (Altitude / 0.3048)
        txt_AltFeet.Text = AltFEET.ToString(Alt_Feet_DP)
        ' Temp_T carries the altitude temperature to the gamma, Cp and conductivity functions
        ' below and to other routines.
        Temp_T = Alt_Temp_Final ' temperature used in other routines
        txt_TempT.Text = Temp_T.ToString(Temp_DP)
        Alt_Gamma = mdl_Tempvariation.Gamma_funct_T(Temp_T)
        ' Sound speed is the square root of gamma times the first Constants entry times
        ' temperature, with gamma itself taken at the altitude temperature.
        Alt_SoundSpeed = (Alt_Gamma * Constants(0) * Temp_T) ^ 0.5
        txt_Alt_SoundSpeed.Text = Alt_SoundSpeed.ToString(Vel_DP)
        ' The enthalpy change from sea level uses Cp evaluated only at the altitude temperature
        ' times the temperature difference, so it is negative when the altitude is colder than
        ' SL_Temp.
        Alt_delta_Enthalpy = Cp_funct_T(Temp_T) * (Alt_Temp_Final - SL_Temp)
        Txt_Alt_Enthalpy.Text = Alt_delta_Enthalpy.ToString("f1")
        ' Prandtl number from viscosity, Cp and conductivity, all taken at the same temperature.
        Alt_Prandtl = (Alt_Viscosity * mdl_Tempvariation.Cp_funct_T(Temp_T)) / K_funct_T(Temp_T)
        txt_Alt_Prandtl.Text = Alt_Prandtl.ToString("f2")
        ' Whichever flight quantity the user is entering is held fixed and the other is recomputed
        ' for the new temperature and gamma.
        If Radio_FLMach.Checked = True Then
            Call Txt_Flight_Mach_TextChanged1(Nothing, Nothing)
        Else
            Call Txt_Flight_VEL_TextChanged1(Nothing, Nothing)
        End If

        ' Nozzle figures are refreshed only when a nonzero stagnation temperature exists, and exit
        ' area only once a nonzero stagnation pressure has resulted.
        If Not String.IsNullOrEmpty(Txt_StagTemp.Text) Then
            If CType(Txt_StagTemp.Text, Decimal) <> 0 Then
                Call Txt_NPR_TextChanged1(Nothing, Nothing)
                If StagPress <> 0 Then
                    Call Btn_CalcExitArea_Click(Nothing, Nothing)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mask_txt_Whole is handed the keystroke and the focused control; focus is reassigned
    ''' afterwards so the box keeps it.
    ''' </summary>
    Private Sub Txt_Altitude_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Altitude.KeyPress
        Dim ctl As Control = Me.ActiveControl
        Mask_txt_Whole(e, ctl)
        Me.ActiveControl = ctl
    End Sub

    ''' <summary>
    ''' Both picking a list entry and typing trigger a full recalculation.
    ''' </summary>
    Private Sub Txt_Altitude_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Altitude.SelectedIndexChanged
        Call AltitudeCalc()
    End Sub

    Private Sub Txt_Altitude_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Altitude.TextChanged
        Call AltitudeCalc()
    End Sub

    ''' <summary>
    ''' On leaving, a value not already among the drop-down entries (FindStringExact returns -1 when
    ''' absent) is stored in Altitudelist, which is re-sorted, and appended to the drop-down;
    ''' non-numeric text makes the Decimal conversion throw.
    ''' </summary>
    Private Sub Txt_Altitude_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Altitude.Leave
        Dim Found As Integer
        Found = Txt_Altitude.FindStringExact(Txt_Altitude.Text)
        If Not String.IsNullOrEmpty(Txt_Altitude.Text) Then
            If Found <= -1 Then
                Altitudelist.Add(CType(Txt_Altitude.Text, Decimal))
                Altitudelist.Sort()
                Txt_Altitude.Items.Add(CType(Txt_Altitude.Text, Decimal))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches(2) records the input mode, 0 for velocity and 1 for Mach; each handler runs on any
    ''' change of its radio, whether checked or unchecked.
    ''' </summary>
    Private Sub Radio_FLVelocity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_FLVelocity.CheckedChanged
        Txt_Flight_Mach.Enabled = False
        Txt_Flight_VEL.Enabled = True
        Switches(2) = 0
    End Sub

    Private Sub Radio_FLMach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_FLMach.CheckedChanged
        Txt_Flight_Mach.Enabled = True
        Txt_Flight_VEL.Enabled = False
        Switches(2) = 1
    End Sub

    Private Sub Txt_Flight_VEL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Flight_VEL.KeyPress
        Dim ctl As Control = Me.ActiveControl
        Mask_txt_Decimal(e, ctl)
        Me.ActiveControl = ctl
    End Sub

    ''' <summary>
    ''' Same remember-on-leave logic as the altitude box, for flight velocity.
    ''' </summary>
    Private Sub Txt_Flight_VEL_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Flight_VEL.Leave
        Dim Found As Integer
        Found = Txt_Flight_VEL.FindStringExact(Txt_Flight_VEL.Text)
        If Not String.IsNullOrEmpty(Txt_Flight_VEL.Text) Then
            If Found <= -1 Then
                FlightVelList.Add(CType(Txt_Flight_VEL.Text, Decimal))
                FlightVelList.Sort()
                Txt_Flight_VEL.Items.Add(CType(Txt_Flight_VEL.Text, Decimal))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty text (VB compares Nothing as an empty string here) or a lone decimal point is partial
    ''' input and is ignored rather than converted.
    ''' </summary>
    Private Sub Txt_Flight_VEL_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Flight_VEL.TextChanged
        Select Case Txt_Flight_VEL.Text
            Case Is = Nothing
                Exit Sub
            Case Is = "."
                Exit Sub
            Case Else
                FL_Vel = CType(Txt_Flight_VEL.Text, Decimal)
                ' Mach comes from the velocity and the altitude gamma and temperature, so
                ' AltitudeCalc must have set those first.
                FL_Mach = Func_Alt_FLMach(Alt_Gamma, Alt_Temp_Final, FL_Vel)
                ' The Mach handler is detached while its box is written; otherwise it would
                ' recompute velocity and write back into this box, re-entering this handler.
                RemoveHandler Txt_Flight_Mach.TextChanged, AddressOf Txt_Flight_Mach_TextChanged1
                Txt_Flight_Mach.Text = FL_Mach
                AddHandler Txt_Flight_Mach.TextChanged, AddressOf Txt_Flight_Mach_TextChanged1
                Call MachandFLVelcommon()
                ' FL_Vel is re-read from the box after the common routine has run.
                If String.IsNullOrEmpty(Txt_Flight_VEL.Text) Then
                    FL_Vel = Nothing
                    Exit Sub
                Else
                    FL_Vel = CType(Txt_Flight_VEL.Text, Decimal)
                End If
        End Select
    End Sub

    Private Sub Txt_Flight_Mach_KeyPress(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Flight_Mach.KeyPress
        Dim ctl As Control = Me.ActiveControl
        Mask_txt_Decimal(e, ctl)
        Me.ActiveControl = ctl
    End Sub

    Private Sub Txt_Flight_Mach_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Flight_Mach.Leave
        Dim Found As Integer
        Found = Txt_Flight_Mach.FindStringExact(Txt_Flight_Mach.Text)
        If Not String.IsNullOrEmpty(Txt_Flight_Mach.Text) Then
            If Found <= -1 Then
                FlightMachList.Add(CType(Txt_Flight_Mach.Text, Decimal))
                FlightMachList.Sort()
                Txt_Flight_Mach.Items.Add(CType(Txt_Flight_Mach.Text, Decimal))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the velocity handler: Mach is the input, and velocity is formatted with Vel_DP and
    ''' written while the velocity handler is detached.
    ''' </summary>
    Private Sub Txt_Flight_Mach_TextChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_Flight_Mach.TextChanged

        Select Case Txt_Flight_Mach.Text
            Case Is = Nothing
                Exit Sub
            Case Is = "."
                Exit Sub
            Case Else
                FL_Mach = CType(Txt_Flight_Mach.Text, Decimal)
                FL_Vel = Func_Alt_FLVel(Alt_Gamma, Alt_Temp_Final, FL_Mach)
                RemoveHandler Txt_Flight_VEL.TextChanged, AddressOf Txt_Flight_VEL_TextChanged1
                Txt_Flight_VEL.Text = FL_Vel.ToString(Vel_DP)
                AddHandler Txt_Flight_VEL.TextChanged, AddressOf Txt_Flight_VEL_TextChanged1
                Call MachandFLVelcommon()
                ' After the common routine the bypass ratio is read from its box; an empty box is
                ' written back from a Nothing Byp_Ratio before leaving.
                If String.IsNullOrEmpty(Txt_Bypass_Ratio.Text) Then
                    Byp_Ratio = Nothing
                    Txt_Bypass_Ratio.Text = Byp_Ratio
                    Exit Sub
                Else
                    Byp_Ratio = CType(Txt_Bypass_Ratio.Text, Decimal)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clamps Mach to Limits(2); writing the box fires the Mach TextChanged handler, which
    ''' recomputes velocity for the clamped value.
    ''' </summary>
    Private Sub CheckFlMach()
        If FL_Mach > Limits(2) Then
            FL_Mach = Limits(2)
            Txt_Flight_Mach.Text = FL_Mach
        End If
    End Sub

    Private Sub Txt_IMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_IMF.KeyPress
        Dim ctl As Control = Me.ActiveControl
        Mask_txt_Decimal(e, ctl)
        Me.ActiveControl = ctl
    End Sub

    ''' <summary>
    ''' Needs a nonzero altitude density and a flight velocity; if either is missing, it stops with
    ''' a message before any capture area is computed, which also keeps the division below away from
    ''' a zero density.
    ''' </summary>
    Private Sub Txt_IMF_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_IMF.TextChanged
        If String.IsNullOrEmpty(txt_Alt_Dens.Text) Then
            Alt_Dens = Nothing
            txt_Alt_Dens.Text = Alt_Dens
            MessageBox.Show("Altitude conditions not set correctly")
            Exit Sub
        ElseIf CType(txt_Alt_Dens.Text, Decimal) = 0 Then
            Alt_Dens = Nothing
            txt_Alt_Dens.Text = Alt_Dens
            MessageBox.Show("Altitude conditions not set correctly")
            Exit Sub
        Else
            Alt_Dens = CType(txt_Alt_Dens.Text, Decimal)
        End If
        If String.IsNullOrEmpty(Txt_Flight_VEL.Text) Then
            FL_Vel = Nothing
            MessageBox.Show("Flight conditions not set correctly")
            Exit Sub
        Else
            FL_Vel = CType(Txt_Flight_VEL.Text, Decimal)
        End If
        Debug.WriteLine("Flight Velocity = " & FL_Vel)

        'The IMF needs to be known before this subroutine is executed so that the intake mass
        'flow rates can be calculated.
        Call TestIMF()
        ' At zero velocity there is no capture area, and the ram conditions equal the ambient
        ' altitude ones.
        If FL_Vel = 0 Then
            FL_Mach = Nothing
            FL_RAM_Po = Alt_Press_Final
            FL_RAM_To = Alt_Temp_Final
            FL_RAM_DensO = Alt_Dens
            CAP_Area = Nothing
        Else
            ' The capture area is the streamtube cross-section that carries the intake mass flow,
            ' e.g. IMF 50, density 0.5 and velocity 200 give 50 / 100 = 0.5.
            CAP_Area = IMF / (Alt_Dens * FL_Vel)
        End If
        txt_CAP_Area.Text = CAP_Area.ToString(Area_DP)
        ' Thrusts are recomputed with the new capture area and ram values.
        Call calc_Thrusts()
    End Sub

End Class
