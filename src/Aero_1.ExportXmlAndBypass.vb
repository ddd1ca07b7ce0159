Imports System.Text
Imports System.Xml

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every current result under one "Header" element, one CreateNode call per value, and
    ''' replaces the chosen file if it already exists. Node numbers group the entries: 1-29
    ''' atmosphere, 40-48 flight, 60-74 engine, 100-165 nozzle, 180-185 thrust, 190 and 210 upward
    ''' shocks, 250 upward wing. Optional sections leave gaps in the numbering rather than
    ''' renumbering what follows.
    ''' </summary>
    Private Sub ExportXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportXMLToolStripMenuItem.Click
        Dim textwriter As XmlTextWriter
        Dim myXPath As String
        Dim myNode As String
        Dim myXValue As String
        Dim myCurrentDate As String
        Dim myCurrentTime As String


        SaveFileDialog1.Title = "Specifiy Destination Filename"

        SaveFileDialog1.Filter = "XML Files (*.xml)|*.xml"
        SaveFileDialog1.FilterIndex = 1
        ' Process input if the user clicked OK.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            ' Shows the chosen path on the form so the user can see where the last export went.
            txt_Destination.Text = SaveFileDialog1.FileName()

            ' The "Long Time" and "Long Date" named formats follow the machine's regional
            ' settings, so the date text in the file changes with the user's locale.
            myCurrentTime = Format(Now(), "Long Time")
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

            ' myNode is a String, so each number is converted to text before it is passed on. Keep
            ' the numbers unique, since two entries can share a label.
            myNode = 1
            myXValue = "Project Title"
            myXPath = ProjectTitle

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 2
            myXValue = "Date"
            myXPath = myCurrentDate

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 3
            myXValue = "Aero Version"
            myXPath = CurrentVersion

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 4
            myXValue = "Zero C"
            ' The Constants and Limits indexes must match how those arrays are filled: 0 gas
            ' constant, 1 zero C, 5 gravity, with the lapse rate and tropopause altitude read from
            ' rows 0 and 1 of Lapsetable; Limits(2) is the
            ' flight Mach limit. Each *_DP string sets the precision, and ToString uses the
            ' current culture, so the decimal separator in the file follows the user's locale.
            myXPath = Constants(1).ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 5
            myXValue = "Gas Constant"
            myXPath = Constants(0).ToString(GasConst_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 6
            myXValue = "Sea Level Cp"
            myXPath = sl_cp.ToString(GasConst_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 7
            myXValue = "Seal Level Cv"
            myXPath = sl_cv.ToString(GasConst_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 8
            myXValue = "Sea Level Gamma"
            myXPath = SL_Gamma.ToString(Gamma_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 9
            myXValue = "Flight Mach Limit"
            myXPath = Limits(2).ToString(GasConst_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 10
            myXValue = "Lapse Rate"
            myXPath = CDec(Lapsetable.Rows(0).Item("L")).ToString(Lapse_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 11
            myXValue = "Tropopause Altitude"
            myXPath = CDec(Lapsetable.Rows(1).Item("H")).ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 12
            myXValue = "Gravity"
            myXPath = Constants(5).ToString(GasConst_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 13
            myXValue = "SL Altitude"
            myXPath = SL_Alt.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 14
            myXValue = "SL Pressure"
            myXPath = SL_Press.ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 15
            myXValue = "SL Temperature"
            myXPath = SL_Temp.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 16
            myXValue = "SL Viscosity"
            myXPath = SL_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 17
            myXValue = "SL Density"
            myXPath = SL_Dens.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 18
            myXValue = "SL Sound Speed"
            myXPath = SL_SoundSpeed.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            ' Enthalpy and Prandtl number are written only when the fluids option is on, and then
            ' always to two decimals ("F2"); 1234.567 becomes 1234.57. With the option off, nodes
            ' 19 and 20 are simply absent.
            If frmOptions.Chk_Fluids.Checked = True Then
                myNode = 19
                myXValue = "SL_Enthalpy"
                myXPath = SL_Enthalpy.ToString("F2")

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 20
                myXValue = "SL Prandtl Number"
                myXPath = SL_Prandtl.ToString("F2")

                CreateNode(myNode, myXValue, myXPath, textwriter)
            End If

            myNode = 21
            myXValue = "Altitude"
            myXPath = Altitude.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 22
            myXValue = "Alt  Pressure"
            myXPath = Alt_Press_Final.ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 23
            myXValue = "Alt Temperature"
            myXPath = Alt_Temp_Final.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 24
            myXValue = "Alt Viscosity"
            myXPath = Alt_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 25
            myXValue = "Alt Density"
            myXPath = Alt_Dens.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 26
            myXValue = "Alt Sound Speed"
            myXPath = Alt_SoundSpeed.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 27
            myXValue = "Alt Gamma"
            myXPath = Alt_Gamma.ToString(Gamma_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            ' Same fluids option as above; nodes 28 and 29 are absent when it is off.
            If frmOptions.Chk_Fluids.Checked = True Then
                myNode = 28
                myXValue = "Alt Enthalpy"
                myXPath = Alt_delta_Enthalpy.ToString("F2")

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 29
                myXValue = "Alt Prandtl Number"
                myXPath = Alt_Prandtl.ToString("F2")

                CreateNode(myNode, myXValue, myXPath, textwriter)
            End If

            myNode = 40
            myXValue = "Flight Velocity"
            myXPath = FL_Vel.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 41
            myXValue = "Flight Mach"
            myXPath = FL_Mach.ToString(Mach_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 42
            myXValue = "RAM Total Pressure"
            myXPath = FL_RAM_Po.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 43
            myXValue = "RAM Total Temperature"
            myXPath = FL_RAM_To.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 44
            myXValue = "RAM Total Density"
            myXPath = FL_RAM_DensO.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 45
            myXValue = "Intake Mass Flow Rate"
            myXPath = IMF.ToString(mdot_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 46
            myXValue = "Intake Capture Area"
            myXPath = CAP_Area.ToString(Area_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 47
            myXValue = "Intake Velocity"
            myXPath = Intake_Vel.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 48
            myXValue = "Bypass Ratio"
            myXPath = Byp_Ratio.ToString(Ratio_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            ' Engine station values are written only while the engine view is switched on.
            ' Otherwise nodes 60-74 are skipped even if the fields still hold earlier values.
            If EngineClicker.Checked = True Then
                myNode = 60
                myXValue = "Compressor Pressure Ratio"
                myXPath = Compressor_Ratio.ToString(Ratio_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 61
                myXValue = "Intake Recovery"
                myXPath = Intake_Recovery.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 62
                myXValue = "Compressor Efficiency"
                myXPath = Eff_Comp.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 63
                myXValue = "Combustor Efficiency"
                myXPath = Eff_Combustor.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 64
                myXValue = "Turbine Efficiency"
                myXPath = Eff_Turbine.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 65
                myXValue = "Nozzle Efficiency"
                myXPath = Eff_Nozzle.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 66
                myXValue = "Mechanical Efficiency"
                myXPath = Eff_Mech.ToString(Eff_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 67
                myXValue = "Po 1"
                myXPath = Po_1.ToString(Press_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 68
                myXValue = "To 1"
                myXPath = To_1.ToString(Temp_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 69
                myXValue = "Po 2"
                myXPath = Po_2.ToString(Press_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 70
                myXValue = "To 2"
                myXPath = To_2.ToString(Temp_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 71
                myXValue = "Po 3"
                myXPath = Po_3.ToString(Press_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 72
                myXValue = "To 3"
                myXPath = To_3.ToString(Temp_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 73
                myXValue = "Po 4"
                myXPath = Po_4.ToString(Press_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 74
                myXValue = "To 4"
                myXPath = To_4.ToString(Temp_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)
            End If

            ' The nozzle section has no switch and is written on every export, including values
            ' left at 0 if nothing was calculated.
            myNode = 100
            myXValue = "Nozzle Pressure Ratio"
            myXPath = NPR.ToString(NPR_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 101
            myXValue = "Stagnation Pressure"
            myXPath = StagPress.ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 102
            myXValue = "Stagnation Temperature"
            myXPath = StagTemp.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 103
            myXValue = "Stagnation Density"
            myXPath = StagDens.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 104
            myXValue = "Stagnation Gamma"
            myXPath = StagGamma.ToString(Gamma_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 105
            myXValue = "NPR critical"
            myXPath = NPRcrit.ToString(Ratio_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 106
            myXValue = "Mass Flow Rate"
            myXPath = Nozz_Mdot.ToString(mdot_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 107
            myXValue = "Throat Area"
            myXPath = ThroatArea.ToString(Area_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 108
            myXValue = "Exit Area"
            myXPath = ExitArea.ToString(Area_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 120
            myXValue = "Throat Radius"
            myXPath = ThroatRad.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 121
            myXValue = "Throat Diameter"
            myXPath = ThroatDia.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 122
            myXValue = "Throat Reynolds"
            myXPath = Throat_Re.ToString(Re_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 123
            myXValue = "Exit Radius"
            myXPath = ExitRad.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 124
            myXValue = "Exit Diameter"
            myXPath = ExitDia.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 125
            myXValue = "Exit Reynolds"
            myXPath = Exit_Re.ToString(Re_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 126
            myXValue = "Throat Aspect Ratio"
            myXPath = ThroatRecAR.ToString(ARatio_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 127
            myXValue = "Exit Aspect Ratio"
            myXPath = ExitRecAR.ToString(ARatio_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 128
            myXValue = "Throat Height"
            myXPath = HeightStar.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 129
            myXValue = "Throat Width"
            myXPath = WidthStar.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 130
            myXValue = "Rectangular Throat Hydraulic Diameter"
            myXPath = Throat_Hyd_dia.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 131
            myXValue = "Rectangular Throat Reynolds"
            myXPath = Throat_Rec_Re.ToString(Re_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 132
            myXValue = "Exit height"
            myXPath = HeightExit.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 133
            myXValue = "Exit Width"
            myXPath = WidthExit.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 134
            myXValue = "Exit Hydraulic Diameter"
            myXPath = Exit_Hyd_dia.ToString(Metres_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 135
            ' This label repeats node 125's "Exit Reynolds". Node 125 is the round exit and node
            ' 135 the rectangular one, so readers of the file must tell them apart by node number.
            myXValue = "Exit Reynolds"
            myXPath = Exit_Rec_Re.ToString(Re_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 150
            myXValue = "Throat Mach Number"
            myXPath = ThroatMach.ToString(Mach_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 151
            myXValue = "Throat Pressure"
            myXPath = ThroatPress.ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 152
            myXValue = "Throat Temperature"
            myXPath = ThroatTemp.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 153
            myXValue = "Throat Density"
            myXPath = ThroatDens.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 154
            myXValue = "Throat Viscosity"
            myXPath = Throat_viscosity.ToString(Visc_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 155
            myXValue = "Throat Sound Speed"
            myXPath = Throata.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 156
            myXValue = "Throat Velocity"
            myXPath = ThroatU.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 157
            myXValue = "Exit Mach Number"
            myXPath = ExitMach.ToString(Mach_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 158
            myXValue = "Exit Pressure"
            myXPath = ExitPress.ToString(Press_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 159
            myXValue = "Exit Temperature"
            myXPath = ExitTemp.ToString(Temp_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 160
            myXValue = "Exit Density"
            myXPath = ExitDens.ToString(Dens_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 161
            myXValue = "Exit Viscosity"
            myXPath = Exit_Viscosity.ToString(Visc_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 162
            myXValue = "Exit Sound Speed"
            myXPath = Exita.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 163
            myXValue = "Exit Velocity"
            myXPath = ExitU.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 164
            myXValue = "Fan Mass Flow Rate"
            myXPath = Fan_mdot.ToString(mdot_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            myNode = 165
            myXValue = "Fan Exit Velocity"
            myXPath = v_16.ToString(Vel_DP)

            CreateNode(myNode, myXValue, myXPath, textwriter)

            ' Thrust figures are written only while the thrust view is switched on.
            If ThrustClicker.Checked = True Then
                myNode = 180
                myXValue = "Intake Momentum"
                myXPath = Intake_Mom.ToString(Momentum_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 181
                myXValue = "Core Gross Thrust"
                myXPath = Gross_T.ToString(Force_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 182
                myXValue = "Core Plume Power"
                myXPath = Core_Plume_Power.ToString(Power_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 183
                myXValue = "Bypass Gross Thrust"
                myXPath = Byp_GrossT.ToString(Force_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 184
                myXValue = "Bypass Power"
                myXPath = Byp_Power.ToString(Power_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)

                myNode = 185
                myXValue = "Net Thrust"
                myXPath = Net_Thr.ToString(Force_DP)

                CreateNode(myNode, myXValue, myXPath, textwriter)
            End If

            ' Shock tables are written only when the shock tab state is 1. An empty list writes
            ' nothing, because the loop runs from 0 to Count - 1.
            If Tabstate(2) = 1 Then

                ' Normal-shock values take nodes 190 onward and headers 0-7. With more than 20
                ' values the numbers would run into the oblique block at 210.
                ' List_Save_Headers_Shock must hold an entry for every index used.
                For Table_Counter As Integer = 0 To DataShocks2.Count - 1
                    myNode = 190 + Table_Counter
                    myXValue = List_Save_Headers_Shock(Table_Counter)
                    myXPath = DataShocks2(Table_Counter).ToString

                    CreateNode(myNode, myXValue, myXPath, textwriter)
                Next

                ' Oblique-shock labels start 8 places into the shared header list. For example,
                ' the third oblique value (index 2) becomes node 212 with header 10.
                For Table_Counter As Integer = 0 To DataOblShocks2.Count - 1
                    myNode = 210 + Table_Counter
                    myXValue = List_Save_Headers_Shock(Table_Counter + 8)
                    myXPath = DataOblShocks2(Table_Counter).ToString

                    CreateNode(myNode, myXValue, myXPath, textwriter)
                Next
            End If

            ' Wing data is written only while the wing view is switched on.
            If WingClicker.Checked = True Then

                ' Node 250 holds only the section title, with an empty value. The data entries
                ' follow from 251.
                myNode = 250
                myXValue = List_Save_Headers_Wing(0)
                myXPath = String.Empty

                CreateNode(myNode, myXValue, myXPath, textwriter)
                Dim Table_Counter = 0
                While Table_Counter <= DataWing.Count - 1
                    myNode = 251 + Table_Counter
                    ' Labels are shifted by one past the title. DataWing(0) becomes node 251 with
                    ' header 1, so the header list needs DataWing.Count + 1 entries.
                    myXValue = List_Save_Headers_Wing(Table_Counter + 1)
                    myXPath = DataWing(Table_Counter).ToString

                    CreateNode(myNode, myXValue, myXPath, textwriter)
                    Table_Counter = Table_Counter + 1
                End While
            End If

            ' Closes the "Header" element and the document. Close flushes the text to disk and
            ' releases the file; until then the file stays open.
            textwriter.WriteEndElement()
            textwriter.WriteEndDocument()
            textwriter.Close()
        End If
    End Sub

    ''' <summary>
    ''' Typed keys are limited to digits, backspace (8) and "." (46). Keys.Back is also 8, so both
    ''' checks treat backspace the same way. A "-" is refused by the first check, and the second
    ''' check never clears Handled.
    ''' </summary>
    Private Sub Txt_Bypass_Ratio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Bypass_Ratio.KeyPress
        'ONLY allow numbers and "."

        If Asc(e.KeyChar) <> 8 AndAlso Asc(e.KeyChar) <> 46 AndAlso Not IsNumeric(e.KeyChar) Then

            e.Handled = True

        End If

        'Only allow one "." at most
        If ActiveControl.Text.Contains(".") Then
            ' Once the focused box already holds a ".", a second "." is refused. This tests
            ' ActiveControl, not sender, so it relies on the box being typed into having focus.
            ' The filter covers only typed keys, not text set by code or pasted.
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

        If String.IsNullOrEmpty(Txt_IMF.Text) OrElse Not IsNumeric(Txt_Bypass_Ratio.Text) Then
            Exit Sub
        End If

        ' CDec uses the current culture and throws on text that is not a number.
        IMF = CDec(Txt_IMF.Text)
        Byp_Ratio = CDec(Txt_Bypass_Ratio.Text)
        ' The core gets 1 / (ratio + 1) of the intake flow. For example, IMF 100 with ratio 4
        ' gives core 20 and fan 80, and a ratio of 0 sends all the flow through the core. A ratio
        ' of -1 makes Decimal division throw DivideByZeroException.
        Nozz_Mdot = IMF / (Byp_Ratio + 1)
        ' Taking the fan flow as the remainder keeps core plus fan exactly equal to IMF, even when
        ' the division above rounds.
        Fan_mdot = IMF - Nozz_Mdot

        ' An empty fan exit velocity counts as 0, so the thrust calculation still runs before the
        ' user enters it.
        If String.IsNullOrEmpty(Txt_Fan_ExitVel.Text) Then
            v_16 = 0
        Else
            v_16 = CDec(Txt_Fan_ExitVel.Text)
        End If

        ' Both flows are shown with the same mdot_DP precision used in the export.
        Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)
        Txt_Fan_Mdot.Text = Fan_mdot.ToString(mdot_DP)
        ' Called last, only after Nozz_Mdot, Fan_mdot and v_16 all hold their new values.
        calc_Thrusts()

    End Sub

End Class
