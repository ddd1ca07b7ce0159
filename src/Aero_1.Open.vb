Imports System.IO
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads a saved project into the form. The reset must run first because the notes and value
    ''' lists below are appended to, not replaced.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        'Stream Reader declarations for opening file
        OpenFileDialog1.Title = "Select File"
        OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt"

        ' Any dialog result other than Cancel goes ahead with the load.
        If OpenFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            'Clear all fields prior to opening anything new
            ResetToolStripMenuItem_Click(Nothing, Nothing)

            'Fill Destination box with desired file path so it can be used later
            txt_Destination.Text = OpenFileDialog1.FileName

            ' Using closes the reader on every way out, the early Exit Subs included.
            Using streamR As New System.IO.StreamReader(OpenFileDialog1.FileName)

                Dim List() As String = IO.File.ReadAllLines(OpenFileDialog1.FileName)

                'If Debug is checked then all data from opened file will be displayed in a list form for error checking
                If frmOptions.Chk_Debug.Checked = True Then
                    ' Inserting at index i keeps the lines in file order at the top of the debug list.
                    For i As Integer = 0 To List.Length - 1 Step +1
                        frm_DebugRead.Lst_DebugRead.Items.Insert(i, List(i))
                    Next
                    ' The dialog is modal, so loading waits until the debug window is closed.
                    frm_DebugRead.ShowDialog()
                End If

                'Set the project title on the form
                ProjectTitle = List(2)
                frmProjectTitle.txt_ProjectTitle.Text = ProjectTitle

                'Find indexes of all subsection headings 
                '(e.g. Constants, tabs, inputs, geometry etc.)
                'This is done so that regardless of the total number 
                'of lines in the .text file, the required numbers can 
                'be found without needing to specify the exact line.
                Dim Tabs As Integer = Array.FindIndex(List, Function(s As String) s = "TABS")
                ' Array.FindIndex returns -1 when a heading is absent, so every offset below would
                ' then count from the start of the file instead of stopping; each heading must be
                ' present and spelled exactly, including case.
                Dim SwitchIndex As Integer = Array.FindIndex(List, Function(s As String) s = "SWITCHES")
                Dim ConstIndex As Integer = Array.FindIndex(List, Function(s As String) s = "CONSTANTS")
                Dim SL As Integer = Array.FindIndex(List, Function(s As String) s = "SEA LEVEL CONDITIONS")
                Dim AltIndex As Integer = Array.FindIndex(List, Function(s As String) s = "ALTITUDE CONDITIONS")
                Dim Flight As Integer = Array.FindIndex(List, Function(s As String) s = "FLIGHT")
                Dim Engine As Integer = Array.FindIndex(List, Function(s As String) s = "ENGINE")
                Dim nozzle As Integer = Array.FindIndex(List, Function(s As String) s = "NOZZLE")
                Dim Geometry As Integer = Array.FindIndex(List, Function(s As String) s = "GEOMETRY")
                Dim ExitCond As Integer = Array.FindIndex(List, Function(s As String) s = "EXIT CONDITIONS")
                Dim Shock As Integer = Array.FindIndex(List, Function(s As String) s = "SHOCK")
                Dim Wing As Integer = Array.FindIndex(List, Function(s As String) s = "WING")
                Dim Notes As Integer = Array.FindIndex(List, Function(s As String) s = "NOTES")
                Dim Lists As Integer = Array.FindIndex(List, Function(s As String) s = "LISTS")
                Dim AltListIndex As Integer = Array.FindIndex(List, Function(s As String) s = "Altitudelist")
                Dim FL_VelList As Integer = Array.FindIndex(List, Function(s As String) s = "FlightVellist")
                Dim FL_MachList As Integer = Array.FindIndex(List, Function(s As String) s = "FlightMachlist")
                Dim StagTempListIndex As Integer = Array.FindIndex(List, Function(s As String) s = "StagTemplist")
                Dim NPR_List As Integer = Array.FindIndex(List, Function(s As String) s = "NPRlist")
                Dim NozzMdot As Integer = Array.FindIndex(List, Function(s As String) s = "NozzMdotlist")
                Dim ShockRamp As Integer = Array.FindIndex(List, Function(s As String) s = "ShockRamplist")
                Dim LISTEND As Integer = Array.FindIndex(List, Function(s As String) s = "Listend")

                Dim LineIndex As Integer

                ' Writes to debug output only. When Listend is missing the index is -1 and the loop
                ' does not run.
                For LineIndex = 0 To LISTEND Step +1
                    Debug.WriteLine(List(LineIndex))
                    Debug.WriteLine("Endindex = " & LISTEND)
                Next

                'Open the file and set the boolean values according to
                'the last updated file state such that analysis can be
                'ran immediately after the file is opened.
                Select Case List(Tabs + 1)

                    ' The line is a String compared with Integer cases, so it is converted to a number
                    ' first: "1" and "1.0" both match Case 1, any other number goes to OpenError, and
                    ' text that is not a number raises an exception instead.
                    Case 0
                        Tabstate(0) = 0 'Document the state of the checkbox, 1 = Checked, 0 = not
                        EngineClicker.Checked = False
                    Case 1
                        Tabstate(0) = 1
                        EngineClicker.Checked = True
                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(Tabs + 2)

                    Case 0
                        Tabstate(1) = 0
                        ThrustClicker.Checked = False
                    Case 1
                        Tabstate(1) = 1
                        ThrustClicker.Checked = True
                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(Tabs + 3)

                    Case 1
                        Tabstate(2) = 1
                        ShockClicker.Checked = True
                    Case 0
                        Tabstate(2) = 0
                        ShockClicker.Checked = False

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(Tabs + 4)

                    Case 0
                        Tabstate(3) = 0
                        WingClicker.Checked = False
                    Case 1
                        Tabstate(3) = 1
                        WingClicker.Checked = True
                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(Tabs + 5)

                    Case 0
                        Tabstate(4) = 0
                        NotesClicker.Checked = False
                    Case 1
                        Tabstate(4) = 1
                        NotesClicker.Checked = True

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                ' Only the input chosen by this switch is read back and shown. Offsets such as nozzle
                ' + 12 follow the saved layout and must change together with it.
                Select Case List(SwitchIndex + 1)

                    Case 0
                        'Document which input radio button is turned on in the "Engine" Tab
                        Radio_NozzleMDot.Checked = True
                        'Translate the list value to the correct box
                        'If more data is added to the .txt file this value must change
                        Nozz_Mdot = List(nozzle + 12)
                        'Document state of text box in Switches array
                        Switches(0) = 0
                        'Sets the corresponding input box on the form
                        Txt_Nozz_mdot.Text = Nozz_Mdot.ToString(mdot_DP)

                    Case 1
                        Radio_NozzleDia.Checked = True
                        ThroatDia = List(Geometry + 8)
                        Switches(0) = 1
                        txt_Dia_Input.Text = ThroatDia.ToString(Metres_DP)

                    Case 2
                        Radio_NozzleArea.Checked = True
                        ThroatArea = List(nozzle + 14)
                        Switches(0) = 2
                        Txt_ThroatArea_Input.Text = ThroatArea.ToString(Area_DP)

                    Case 3
                        Radio_EngCore.Checked = True
                        IMF = List(Flight + 12)
                        Switches(0) = 3
                        Txt_IMF.Text = IMF.ToString(mdot_DP)

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(SwitchIndex + 2)

                    Case 0
                        Switches(1) = 0
                        'Document which Engine radio button is turned on in the options menu
                        frmOptions.Radio_Turbojet.Checked = True

                    Case 1
                        Switches(1) = 1
                        frmOptions.Radio_Turbofan.Checked = True

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(SwitchIndex + 3)

                    Case 0
                        Switches(2) = 0
                        'Document which Flight condition radio button is turned on in the "Engine" Tab
                        Radio_FLVelocity.Checked = True

                    Case 1
                        Switches(2) = 1
                        Radio_FLMach.Checked = True

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(SwitchIndex + 4)

                    ' The switch value is also the index into Atmos_Days, so these cases need at least
                    ' four entries there.
                    Case 0
                        Switches(3) = 0
                        frmConstants.Cmb_Atmos_DaySelector.Text = Atmos_Days(0)

                    Case 1
                        Switches(3) = 1
                        frmConstants.Cmb_Atmos_DaySelector.Text = Atmos_Days(1)

                    Case 2
                        Switches(3) = 2
                        frmConstants.Cmb_Atmos_DaySelector.Text = Atmos_Days(2)

                    Case 3
                        Switches(3) = 3
                        frmConstants.Cmb_Atmos_DaySelector.Text = Atmos_Days(3)

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(SwitchIndex + 5)

                    Case 0
                        'Document which viscosity radio button is turned on in the options menu
                        Switches(4) = 0
                        frmOptions.Radio_PwrLaw.Checked = True

                    Case 1
                        Switches(4) = 1
                        frmOptions.Radio_Suther.Checked = True

                    Case 2
                        Switches(4) = 2
                        frmOptions.Radio_Poly.Checked = True

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                Select Case List(SwitchIndex + 6)

                    Case 0
                        Switches(5) = 0
                        'Document which input radio button is turned on in the "Shock" Tab
                        Radio_Obl_Weak.Checked = True

                    Case 1
                        Switches(5) = 1
                        Radio_Obl_Strong.Checked = True

                    Case Else
                        OpenError()
                        Exit Sub
                End Select

                ' These offsets are not consecutive, so they depend on the exact saved layout below
                ' the CONSTANTS heading.
                Constants(0) = List(ConstIndex + 2)
                Constants(1) = List(ConstIndex + 10)
                Constants(2) = List(ConstIndex + 12)
                Constants(3) = List(ConstIndex + 14)
                Constants(4) = List(ConstIndex + 16)
                Constants(5) = List(ConstIndex + 18)

                SL_Press = List(SL + 2)
                Txt_SL_Press.Text = SL_Press

                SL_Temp = List(SL + 4)
                Txt_SL_Temp.Text = SL_Temp

                SL_Viscosity = List(SL + 8)
                Txt_SL_Viscosity.Text = SL_Viscosity

                'Update global values with SL conditions
                Btn_Calc_SL_Dens_Click(Nothing, Nothing)

                Altitude = List(AltIndex + 2)
                Txt_Altitude.Text = Altitude

                If List(SwitchIndex + 3) = 0 Then
                    FL_Vel = List(Flight + 2)
                    Txt_Flight_VEL.Text = FL_Vel

                ElseIf List(SwitchIndex + 3) = 1 Then
                    FL_Mach = List(Flight + 4)
                    Txt_Flight_Mach.Text = FL_Mach

                End If

                'Engine
                Byp_Ratio = List(Flight + 18)
                Txt_Bypass_Ratio.Text = Byp_Ratio
                Compressor_Ratio = List(Engine + 2)
                Intake_Recovery = List(Engine + 4)
                Eff_Comp = List(Engine + 6)
                Eff_Combustor = List(Engine + 8)
                Eff_Turbine = List(Engine + 10)
                Eff_Nozzle = List(Engine + 12)
                Eff_Mech = List(Engine + 14)
                To_4 = List(Engine + 30)

                'Populate engine variables box
                Txt_Comp_ratio.Text = Compressor_Ratio
                Txt_Intake_Rec.Text = Intake_Recovery
                Txt_Eff_Comp.Text = Eff_Comp
                Txt_Eff_Comb.Text = Eff_Combustor
                Txt_Eff_Turb.Text = Eff_Turbine
                txt_eff_Nozz.Text = Eff_Nozzle
                Txt_Eff_Mech.Text = Eff_Mech

                'Populate Freestream conditions
                txt_To_4.Text = To_4

                'Script to execute engine calcs if run is checked on save
                If List(Tabs + 1) <> "" Then
                    ' Runs only after every engine input above has been assigned; the nozzle, shock
                    ' and wing values below are set after this point.
                    If List(Tabs + 1) = 1 Then
                        Btn_EngineCalc_Click(Nothing, Nothing)
                    End If
                End If

                'Run Stagnation conditions calculations
                NPR = List(nozzle + 2)
                StagTemp = List(nozzle + 6)
                Txt_NPR.Text = NPR.ToString(NPR_DP)
                Txt_StagTemp.Text = (StagTemp.ToString(Temp_DP))
                ' Calling the handler directly recomputes the stagnation results from the NPR and
                ' StagTemp just assigned, so it has to follow both lines.
                Txt_NPR_TextChanged1(Nothing, Nothing)
                v_16 = List(ExitCond + 18)
                Txt_Fan_ExitVel.Text = v_16.ToString(Vel_DP)

                'Because the Switches list is already populated the radiobuttons
                'will have been checked prior in code to this section
                'Nozzle Outputs
                NozzCD = List(Geometry + 2)
                Txt_NozzCD.Text = NozzCD.ToString(Ratio_DP)

                'Shock Data
                DataOblShocks(0) = List(Shock + 2)
                ' The same file line feeds both the stored shock value and the combo box text.
                Cmb_Shock_Theta.Text = (List(Shock + 2))

                'Wing Geometry
                DataWing(0) = List(Wing + 2)
                Txt_RootChord.Text = (DataWing(0).ToString(Metres_DP))
                DataWing(1) = List(Wing + 4)
                Txt_TipChord.Text = (DataWing(1).ToString(Metres_DP))
                DataWing(2) = List(Wing + 6)
                Txt_SemiSpan.Text = (DataWing(2).ToString(Metres_DP))
                DataWing(3) = List(Wing + 8)
                'This is the 25% leading edge line sweep.
                Txt_LE_Sweep.Text = (DataWing(3).ToString(Metres_DP))
                DataWing(4) = List(Wing + 10)
                'Fuselage width at the junction
                Txt_FuzJuncWidth.Text = (DataWing(4).ToString(Metres_DP))

                'Notes
                If Notes + 1 <> Lists Then
                    For NoteCounter As Integer = Notes + 1 To Lists - 1 Step +1
                        Txt_Notes.Text &= List(NoteCounter) & vbNewLine
                    Next

                End If

                ' Each value list runs from the line after its heading to the line before the next
                ' heading; adjacent headings mean an empty list and the loop is skipped. The backing
                ' list is sorted after every add, while the combo box keeps file order.
                If AltListIndex + 1 <> FL_VelList Then
                    For AltitudeListCounter As Integer = AltListIndex + 1 To FL_VelList - 1 Step +1
                        Altitudelist.Add(List(AltitudeListCounter))
                        Altitudelist.Sort()
                        Txt_Altitude.Items.Add(List(AltitudeListCounter))
                    Next
                End If

                If FL_VelList + 1 <> FL_MachList Then
                    For FL_VelCounter As Integer = FL_VelList + 1 To FL_MachList - 1 Step +1
                        FlightVelList.Add(List(FL_VelCounter))
                        FlightVelList.Sort()
                        Txt_Flight_VEL.Items.Add(List(FL_VelCounter))
                    Next
                End If

                If FL_MachList + 1 <> StagTempListIndex Then
                    For FL_MachCounter As Integer = FL_MachList + 1 To StagTempListIndex - 1 Step +1
                        FlightMachList.Add(List(FL_MachCounter))
                        FlightMachList.Sort()
                        Txt_Flight_Mach.Items.Add(List(FL_MachCounter))
                    Next
                End If

                If StagTempListIndex + 1 <> NPR_List Then
                    For StagTempCounter As Integer = StagTempListIndex + 1 To NPR_List - 1 Step +1
                        StagTempList.Add(List(StagTempCounter))
                        StagTempList.Sort()
                        Txt_StagTemp.Items.Add(List(StagTempCounter))
                    Next
                End If

                If NPR_List + 1 <> NozzMdot Then
                    For NRP_ListCounter As Integer = NPR_List + 1 To NozzMdot - 1 Step +1
                        NPRList.Add(List(NRP_ListCounter))
                        NPRList.Sort()
                        Txt_NPR.Items.Add(List(NRP_ListCounter))
                    Next
                End If

                If NozzMdot + 1 <> LISTEND Then
                    ' This range ends just before the ShockRamplist heading, so the list headings must
                    ' appear in this order in the file.
                    For NozzMdotCounter As Integer = NozzMdot + 1 To ShockRamp - 1 Step +1
                        NozzMdotList.Add(List(NozzMdotCounter))
                        NozzMdotList.Sort()
                        Txt_Nozz_mdot.Items.Add(List(NozzMdotCounter))
                    Next
                End If

                If ShockRamp + 1 <> LISTEND Then
                    For ShockRampCounter As Integer = ShockRamp + 1 To LISTEND - 1 Step +1
                        'Open the list to the counter for the length of the data set
                        'The data set changes depending on the user input
                        ShkRampList.Add(List(ShockRampCounter))
                        ShkRampList.Sort()
                        Cmb_Shock_Theta.Items.Add(List(ShockRampCounter))
                    Next
                End If

            End Using

        End If

    End Sub





End Class
