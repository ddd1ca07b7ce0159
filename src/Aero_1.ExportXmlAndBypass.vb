' Writes the form's current calculation results to an XML file, and keeps the core and fan mass
' flows matched to the bypass ratio typed on the form. The export handler asks for a path and
' opens an XmlTextWriter. It then writes one Header root element, passing each quantity to
' CreateNode with a node number and a label. All values are read from form-level fields shared
' with the rest of the partial class. Optional groups depend on check boxes and Tabstate, so a
' skipped group leaves a gap in the node numbers. The bypass-ratio handlers filter keystrokes,
' then split the intake flow into the Nozz_Mdot, Fan_mdot and v_16 values that the export later
' writes.
Imports System.Text
Imports System.Xml

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the export in one pass, and only when the dialog result is anything other than
    ''' Cancel. Each value is turned into text before CreateNode is called, with the node number,
    ''' label and writer passed along with it. The Header root is opened before the first node and
    ''' closed after the last, so every node call must stay between those two points.
    ''' </summary>
    Private Sub ExportXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportXMLToolStripMenuItem.Click
        Dim textwriter As XmlTextWriter
        Dim myValue As String
        ' myNode is a String, so each integer assigned to it below is converted implicitly to its
        ' text before CreateNode receives it. For example, 190 + Table_Counter with Table_Counter
        ' 2 arrives as "192".
        Dim myNode As String
        Dim myName As String
        Dim myCurrentDate As String


        SaveFileDialog1.Title = "Specifiy Destination Filename"

        ' There is only one filter entry, and FilterIndex counts from 1, so index 1 selects the
        ' XML filter.
        SaveFileDialog1.Filter = "XML Files (*.xml)|*.xml"
        SaveFileDialog1.FilterIndex = 1
        ' Process input if the user clicked OK.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            ' The chosen path is echoed to txt_Destination before the file is opened, so the box
            ' shows the path even if opening the file then fails.
            txt_Destination.Text = SaveFileDialog1.FileName()

            ' The "Long Date" named format follows the machine's regional settings, so the date
            ' text in the file changes with the user's locale.
            myCurrentDate = Format(Now(), "Long Date")

            'Open the stream to our “XML file”

            textwriter = New XmlTextWriter(SaveFileDialog1.FileName, System.Text.Encoding.UTF8)

            'Always WriteStartDocument before operating on the input file

            textwriter.WriteStartDocument(True)

            'Set Xmlwriter to use indentation for the sub-elements

            textwriter.Formatting = Formatting.Indented

            'Use two spaces per indent

            textwriter.Indentation = 2

            'Create the Top Element “Header”

            textwriter.WriteStartElement("Header")

            ' Node numbers are grouped in fixed blocks: 1–29 sea-level and altitude data, 40–48
            ' flight and intake, 60–74 engine stations, 100–165 nozzle, 180–185 thrust, 190 and
            ' 210 upward shocks, 250 upward wing. Because each number is hard-coded, a skipped
            ' optional group leaves a gap instead of renumbering later nodes. With fluids off, for
            ' example, node 18 is followed directly by 21.
            myNode = 1
            myName = "Project Title"
            ' The project title is passed through as it stands, with no formatting applied.
            myValue = ProjectTitle

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 2
            myName = "Date"
            myValue = myCurrentDate

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 3
            myName = "Aero Version"
            myValue = CurrentVersion

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 4
            myName = "Zero C"
            ' The Constants and Limits indexes must match how those arrays are filled: 0 gas
            ' constant, 1 zero C, 5 gravity, with the lapse rate and tropopause altitude read from
            ' rows 0 and 1 of Lapsetable; Limits(2) is the
            ' flight Mach limit. Each *_DP string sets the precision, and ToString uses the
            ' current culture, so the decimal separator in the file follows the user's locale.
            myValue = Constants(1).ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 5
            myName = "Gas Constant"
            myValue = Constants(0).ToString(GasConst_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 6
            myName = "Sea Level Cp"
            myValue = sl_cp.ToString(GasConst_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 7
            myName = "Seal Level Cv"
            myValue = sl_cv.ToString(GasConst_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 8
            myName = "Sea Level Gamma"
            myValue = SL_Gamma.ToString(Gamma_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 9
            myName = "Flight Mach Limit"
            myValue = Limits(2).ToString(GasConst_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 10
            myName = "Lapse Rate"
            ' Lapsetable cells are typed Object, so CDec converts them before Lapse_DP formatting
            ' is applied. Rows 0 and 1 must exist, and their "L" and "H" cells must hold numeric
            ' values, or the row lookup or CDec raises an exception mid-export.
            myValue = CDec(Lapsetable.Rows(0).Item("L")).ToString(Lapse_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 11
            myName = "Tropopause Altitude"
            myValue = CDec(Lapsetable.Rows(1).Item("H")).ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 12
            myName = "Gravity"
            myValue = Constants(5).ToString(GasConst_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 13
            myName = "SL Altitude"
            myValue = SL_Alt.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 14
            myName = "SL Pressure"
            myValue = SL_Press.ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 15
            myName = "SL Temperature"
            myValue = SL_Temp.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 16
            myName = "SL Viscosity"
            myValue = SL_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 17
            myName = "SL Density"
            myValue = SL_Dens.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 18
            myName = "SL Sound Speed"
            myValue = SL_SoundSpeed.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            ' The fluid-property check box on frmOptions is read at export time, so these nodes
            ' follow the setting in force when the file is written.
            If frmOptions.Chk_Fluids.Checked = True Then
                myNode = 19
                myName = "SL_Enthalpy"
                ' Enthalpy and Prandtl values use the fixed "F2" format rather than a *_DP
                ' setting, so they always carry two decimals. For example, 1.23456 becomes "1.23",
                ' with the current culture's separator.
                myValue = SL_Enthalpy.ToString("F2")

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 20
                myName = "SL Prandtl Number"
                myValue = SL_Prandtl.ToString("F2")

                CreateNode(myNode, myName, myValue, textwriter)
            End If

            myNode = 21
            myName = "Altitude"
            myValue = Altitude.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 22
            myName = "Alt  Pressure"
            myValue = Alt_Press_Final.ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 23
            myName = "Alt Temperature"
            myValue = Alt_Temp_Final.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 24
            myName = "Alt Viscosity"
            myValue = Alt_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 25
            myName = "Alt Density"
            myValue = Alt_Dens.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 26
            myName = "Alt Sound Speed"
            myValue = Alt_SoundSpeed.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 27
            myName = "Alt Gamma"
            myValue = Alt_Gamma.ToString(Gamma_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            If frmOptions.Chk_Fluids.Checked = True Then
                myNode = 28
                myName = "Alt Enthalpy"
                myValue = Alt_delta_Enthalpy.ToString("F2")

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 29
                myName = "Alt Prandtl Number"
                myValue = Alt_Prandtl.ToString("F2")

                CreateNode(myNode, myName, myValue, textwriter)
            End If

            ' The flight and intake block 40–48 is written unconditionally, from whatever the
            ' shared fields currently hold.
            myNode = 40
            myName = "Flight Velocity"
            myValue = FL_Vel.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 41
            myName = "Flight Mach"
            myValue = FL_Mach.ToString(Mach_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 42
            myName = "RAM Total Pressure"
            myValue = FL_RAM_Po.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 43
            myName = "RAM Total Temperature"
            myValue = FL_RAM_To.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 44
            myName = "RAM Total Density"
            myValue = FL_RAM_DensO.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 45
            myName = "Intake Mass Flow Rate"
            myValue = IMF.ToString(mdot_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 46
            myName = "Intake Capture Area"
            myValue = CAP_Area.ToString(Area_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 47
            myName = "Intake Velocity"
            myValue = Intake_Vel.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 48
            myName = "Bypass Ratio"
            myValue = Byp_Ratio.ToString(Ratio_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            ' Engine data (pressure ratio, component efficiencies and station totals Po/To 1–4)
            ' goes out as nodes 60–74, only when EngineClicker is checked.
            If EngineClicker.Checked = True Then
                myNode = 60
                myName = "Compressor Pressure Ratio"
                myValue = Compressor_Ratio.ToString(Ratio_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 61
                myName = "Intake Recovery"
                myValue = Intake_Recovery.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 62
                myName = "Compressor Efficiency"
                myValue = Eff_Comp.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 63
                myName = "Combustor Efficiency"
                myValue = Eff_Combustor.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 64
                myName = "Turbine Efficiency"
                myValue = Eff_Turbine.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 65
                myName = "Nozzle Efficiency"
                myValue = Eff_Nozzle.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 66
                myName = "Mechanical Efficiency"
                myValue = Eff_Mech.ToString(Eff_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 67
                myName = "Po 1"
                myValue = Po_1.ToString(Press_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 68
                myName = "To 1"
                myValue = To_1.ToString(Temp_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 69
                myName = "Po 2"
                myValue = Po_2.ToString(Press_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 70
                myName = "To 2"
                myValue = To_2.ToString(Temp_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 71
                myName = "Po 3"
                myValue = Po_3.ToString(Press_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 72
                myName = "To 3"
                myValue = To_3.ToString(Temp_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 73
                myName = "Po 4"
                myValue = Po_4.ToString(Press_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 74
                myName = "To 4"
                myValue = To_4.ToString(Temp_DP)

                CreateNode(myNode, myName, myValue, textwriter)
            End If

            ' The nozzle blocks from 100 to 165 have no check-box gate. They always appear,
            ' carrying the current field values.
            myNode = 100
            myName = "Nozzle Pressure Ratio"
            myValue = NPR.ToString(NPR_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 101
            myName = "Stagnation Pressure"
            myValue = StagPress.ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 102
            myName = "Stagnation Temperature"
            myValue = StagTemp.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 103
            myName = "Stagnation Density"
            myValue = StagDens.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 104
            myName = "Stagnation Gamma"
            myValue = StagGamma.ToString(Gamma_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 105
            myName = "NPR critical"
            myValue = NPRcrit.ToString(Ratio_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 106
            myName = "Mass Flow Rate"
            myValue = Nozz_Mdot.ToString(mdot_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 107
            myName = "Throat Area"
            myValue = ThroatArea.ToString(Area_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 108
            myName = "Exit Area"
            myValue = ExitArea.ToString(Area_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            ' Labels are not unique: nodes 125 and 135 are both labelled "Exit Reynolds". A
            ' consumer of the file must therefore tell entries apart by node number, not by name.
            myNode = 120
            myName = "Throat Radius"
            myValue = ThroatRad.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 121
            myName = "Throat Diameter"
            myValue = ThroatDia.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 122
            myName = "Throat Reynolds"
            myValue = Throat_Re.ToString(Re_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 123
            myName = "Exit Radius"
            myValue = ExitRad.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 124
            myName = "Exit Diameter"
            myValue = ExitDia.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 125
            myName = "Exit Reynolds"
            myValue = Exit_Re.ToString(Re_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 126
            myName = "Throat Aspect Ratio"
            myValue = ThroatRecAR.ToString(ARatio_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 127
            myName = "Exit Aspect Ratio"
            myValue = ExitRecAR.ToString(ARatio_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 128
            myName = "Throat Height"
            myValue = HeightStar.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 129
            myName = "Throat Width"
            myValue = WidthStar.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 130
            myName = "Rectangular Throat Hydraulic Diameter"
            myValue = Throat_Hyd_dia.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 131
            myName = "Rectangular Throat Reynolds"
            myValue = Throat_Rec_Re.ToString(Re_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 132
            myName = "Exit height"
            myValue = HeightExit.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 133
            myName = "Exit Width"
            myValue = WidthExit.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 134
            myName = "Exit Hydraulic Diameter"
            myValue = Exit_Hyd_dia.ToString(Metres_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 135
            myName = "Exit Reynolds"
            myValue = Exit_Rec_Re.ToString(Re_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 150
            myName = "Throat Mach Number"
            myValue = ThroatMach.ToString(Mach_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 151
            myName = "Throat Pressure"
            myValue = ThroatPress.ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 152
            myName = "Throat Temperature"
            myValue = ThroatTemp.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 153
            myName = "Throat Density"
            myValue = ThroatDens.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 154
            myName = "Throat Viscosity"
            myValue = Throat_viscosity.ToString(Visc_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 155
            myName = "Throat Sound Speed"
            myValue = Throata.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 156
            myName = "Throat Velocity"
            myValue = ThroatU.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 157
            myName = "Exit Mach Number"
            myValue = ExitMach.ToString(Mach_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 158
            myName = "Exit Pressure"
            myValue = ExitPress.ToString(Press_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 159
            myName = "Exit Temperature"
            myValue = ExitTemp.ToString(Temp_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 160
            myName = "Exit Density"
            myValue = ExitDens.ToString(Dens_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 161
            myName = "Exit Viscosity"
            myValue = Exit_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 162
            myName = "Exit Sound Speed"
            myValue = Exita.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 163
            myName = "Exit Velocity"
            myValue = ExitU.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            ' Fan_mdot and v_16 are fields set by Txt_Bypass_Ratio_TextChanged below. v_16 is 0
            ' when the fan exit velocity box was empty at the last ratio change.
            myNode = 164
            myName = "Fan Mass Flow Rate"
            myValue = Fan_mdot.ToString(mdot_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            myNode = 165
            myName = "Fan Exit Velocity"
            myValue = v_16.ToString(Vel_DP)

            CreateNode(myNode, myName, myValue, textwriter)

            ' Nodes 180–185 hold the thrust and power results, and are written only when
            ' ThrustClicker is checked.
            If ThrustClicker.Checked = True Then
                myNode = 180
                myName = "Intake Momentum"
                myValue = Intake_Mom.ToString(Momentum_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 181
                myName = "Core Gross Thrust"
                myValue = Gross_T.ToString(Force_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 182
                myName = "Core Plume Power"
                myValue = Core_Plume_Power.ToString(Power_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 183
                myName = "Bypass Gross Thrust"
                myValue = Byp_GrossT.ToString(Force_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 184
                myName = "Bypass Power"
                myValue = Byp_Power.ToString(Power_DP)

                CreateNode(myNode, myName, myValue, textwriter)

                myNode = 185
                myName = "Net Thrust"
                myValue = Net_Thr.ToString(Force_DP)

                CreateNode(myNode, myName, myValue, textwriter)
            End If

            ' Shock tables are exported only when Tabstate(2) equals 1. Normal-shock entries are
            ' numbered from 190 and oblique-shock entries from 210. Both use ToString with no
            ' format, so their text takes the default current-culture form rather than a *_DP
            ' precision.
            If Tabstate(2) = 1 Then

                For Table_Counter As Integer = 0 To DataShocks2.Count - 1
                    myNode = 190 + Table_Counter
                    ' Normal-shock labels come from the start of List_Save_Headers_Shock, so entry
                    ' i uses header i.
                    myName = List_Save_Headers_Shock(Table_Counter)
                    myValue = DataShocks2(Table_Counter).ToString

                    CreateNode(myNode, myName, myValue, textwriter)
                Next

                For Table_Counter As Integer = 0 To DataOblShocks2.Count - 1
                    myNode = 210 + Table_Counter
                    ' Oblique-shock labels start at index 8 of the same header list. For example,
                    ' oblique entry 0 takes header 8 and node 210. The list must therefore hold at
                    ' least 8 + DataOblShocks2.Count names, or the lookup fails.
                    myName = List_Save_Headers_Shock(Table_Counter + 8)
                    myValue = DataOblShocks2(Table_Counter).ToString

                    CreateNode(myNode, myName, myValue, textwriter)
                Next
            End If

            If WingClicker.Checked = True Then

                ' The wing group starts with a heading node, 250, that takes header 0 and an empty
                ' value.
                myNode = 250
                myName = List_Save_Headers_Wing(0)
                myValue = String.Empty

                CreateNode(myNode, myName, myValue, textwriter)
                Dim Table_Counter = 0
                While Table_Counter <= DataWing.Count - 1
                    ' Wing data is offset by one from the heading. Item 0 becomes node 251 with
                    ' header 1, so List_Save_Headers_Wing needs DataWing.Count + 1 entries. When
                    ' DataWing is empty the loop body never runs and only the heading node is
                    ' written.
                    myNode = 251 + Table_Counter
                    myName = List_Save_Headers_Wing(Table_Counter + 1)
                    myValue = DataWing(Table_Counter).ToString

                    CreateNode(myNode, myName, myValue, textwriter)
                    Table_Counter = Table_Counter + 1
                End While
            End If

            ' This closes the Header root, then ends the document, then closes the writer. Close
            ' flushes buffered output and releases the file; until it runs, the file on disk may
            ' be incomplete and still held open.
            textwriter.WriteEndElement()
            textwriter.WriteEndDocument()
            textwriter.Close()
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes in the bypass ratio box. Setting e.Handled to True stops the character
    ''' from being entered.
    ''' </summary>
    Private Sub Txt_Bypass_Ratio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Bypass_Ratio.KeyPress
        'ONLY allow numbers and "."

        If Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 46 AndAlso Not IsNumeric(e.KeyChar) Then

            ' The first test lets through backspace (code 8), the period (code 46) and characters
            ' IsNumeric accepts, which are the digits. Every other key is marked handled here.
            e.Handled = True

        End If

        'Only allow one "." at most
        If ActiveControl.Text.Contains(".") Then
            ' Once the focused control's text already contains a period, only digits, backspace
            ' and "-" pass this second test, so a second period is blocked. A key already rejected
            ' by the first test stays rejected, because nothing here sets Handled back to False.
            ' The test reads ActiveControl.Text, which is the bypass box while the user is typing
            ' in it.
            If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = ChrW(Keys.Back) And Not e.KeyChar = "-"c Then
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Splits the intake mass flow into core and fan flow whenever the bypass ratio text changes.
    ''' If the intake flow is empty or the ratio is not yet a number, such as a lone ".", it returns
    ''' and leaves the previous flows and displays as they were.
    ''' </summary>
    Private Sub Txt_Bypass_Ratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Bypass_Ratio.TextChanged

        ' KeyPress does not see pasted text, so this IsNumeric test is what keeps non-numbers away
        ' from CDec. A lone "." or an empty box fails the test and returns at once. Txt_IMF is
        ' only tested for emptiness, so it must already hold text that CDec can convert.
        If String.IsNullOrEmpty(Txt_IMF.Text) OrElse Not IsNumeric(Txt_Bypass_Ratio.Text) Then
            Exit Sub
        End If

        IMF = CDec(Txt_IMF.Text)
        Byp_Ratio = CDec(Txt_Bypass_Ratio.Text)
        ' The core flow is the intake flow divided by (ratio + 1). For example, IMF 120 with ratio
        ' 5 gives Nozz_Mdot 120 / 6 = 20. A ratio of 0 sends all the flow to the core. A ratio of
        ' -1 makes the divisor zero, and Decimal division then throws.
        Nozz_Mdot = IMF / (Byp_Ratio + 1)
        ' The fan flow is taken by subtraction, so core plus fan equals IMF exactly. With the
        ' example above, Fan_mdot = 120 − 20 = 100.
        Fan_mdot = IMF - Nozz_Mdot

        ' An empty fan exit velocity box is treated as 0. Non-empty text must be numeric for CDec
        ' to convert it.
        If String.IsNullOrEmpty(Txt_Fan_ExitVel.Text) Then
            v_16 = 0
        Else
            v_16 = CDec(Txt_Fan_ExitVel.Text)
        End If

        ' Only the displayed text is rounded to mdot_DP; the fields themselves keep full Decimal
        ' precision for later use and for the export.
        Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
        Txt_Fan_Mdot.Text = Fan_mdot.ToString(mdot_DP)
        ' calc_Thrusts is called last, after IMF, Byp_Ratio, Nozz_Mdot, Fan_mdot and v_16 have all
        ' been updated.
        calc_Thrusts()

    End Sub

End Class
