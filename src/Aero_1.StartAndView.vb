Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------------
    'Form level declarations
    '---------------------------------------------------------------------------------------------

    Private ReadOnly AllowedChars As String = "1234567890."

    '---------------------------------------------------------------------------------------------
    'Global variable declarations
    '---------------------------------------------------------------------------------------------

    Public Sub New()
        InitializeComponent()

        ' Array order fixes the index of each box. In ShockTextBoxes, index n is Txt_Shock_n, from
        ' 0 to 16.
        WingtabTextBoxes = New TextBox() {Txt_RootChord, Txt_TipChord, Txt_SemiSpan, Txt_LE_Sweep, Txt_FuzJuncWidth, Txt_WingSpan, Txt_WingAreaRef, Txt_WingAreaWet, Txt_MAC, Txt_Re, Txt_Aratio, Txt_MachLENormal}
        FantabTextBoxes = New TextBox() {Txt_Bypass_Ratio, Txt_Fan_Mdot, Txt_Fan_PR, Txt_Fan_Eff, Txt_Fan_ExitTemp, Txt_Fan_ExitMach, Txt_Fan_ExitVel}
        Fantablabels = New Label() {Label111, Label114, Label149, Label154, Label156, Label155, Label113, Label115, Label157, Label112}
        ShockTextBoxes = New TextBox() {Txt_Shock_0, Txt_Shock_1, Txt_Shock_2, Txt_Shock_3, Txt_Shock_4, Txt_Shock_5, Txt_Shock_6, Txt_Shock_7, Txt_Shock_8, Txt_Shock_9, Txt_Shock_10, Txt_Shock_11, Txt_Shock_12, Txt_Shock_13, Txt_Shock_14, Txt_Shock_15, Txt_Shock_16}
    End Sub

    Private Sub Aero_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Debug.WriteLine("Aero Load")
        CurrentVersion = My.Application.Info.Version.ToString

        PopulateTabState()

        'Table to set different switch positions applicable to either departure or pull-out simulation modes
        PopulateSwitches()

        Switches(5) = 0
        Debug.WriteLine("Switch 10 " & CStr(Switches(5)))

        'Standard Atmosphere lapse rate data
        Populate_Lapsetable_Std()
        Lapsetable.Columns.Add("I")
        Lapsetable.Columns.Add("H")
        Lapsetable.Columns.Add("L")
        Lapsetable.Columns.Add("z")

        Populate_Stan_Lapse()

        'Table to set maximum values of data entry fields for ensuring aberrant values are not entered
        PopulateLimits()

        'Table of Main variables inherant to Aero. Also called PopulateAeroDefaults
        Populate_MainDflts()

        'SL conditions
        SL_Press = DataSLConditions(0)
        SL_Temp = DataSLConditions(1)
        SL_Viscosity = DataSLConditions(2)

        'Standadrd defaults are loaded here because subsequent calculations require them before frmConstants is used or instantiated
        Txt_SL_Press.Text = CStr(SL_Press)
        Txt_SL_Temp.Text = CStr(SL_Temp)
        Txt_SL_Viscosity.Text = CStr(SL_Viscosity)

        PopulateDftContants()

        frmConstants.PopulateTextBoxes()

        'Populate the atmospheric days data tables
        Atmos_ints_Table_std.Columns.Add("P")
        Atmos_ints_Table_std.Columns.Add("T")
        Atmos_ints_Table.Columns.Add("P")
        Atmos_ints_Table.Columns.Add("T")
        Populate_dft_AtmosTempsints_std()

        Populate_Alt_Geo_std()
        Populate_dft_AtmosTempsints()
        Populate_Alt_Geo()

        Populate_AtmosDays()

        frmConstants.Cmb_Atmos_DaySelector.Text = Atmos_Days(0)

        'Populate DataWing table with zeros
        For i = 0 To 16
            DataWing.Add(0)
        Next

        'DEFAULTS And START-UP: Note that these need to placed after the Atmos table is populated as it is needed 
        '@ sea level
        Temp_T = SL_Temp  'Initializes Temperature to sea level
        txt_TempT.Text = CStr(Temp_T)

        sl_cp = Cp_funct_T(Temp_T)
        sl_cv = Cv_funct_T(Temp_T)

        'ASSIGN THE VARIABLES FOR MENU ITEMS WHICH ARE TO BECOME=/TEMPORARILY REMOVED FROM THE TAB LIST
        TempTab_Atmosphere = TabControl1.TabPages(0)
        TempTab_Intake = TabControl1.TabPages("Intake")
        TempTab_Engine = TabControl1.TabPages("Engine")
        TempTab_Nozzle = TabControl1.TabPages("Nozzle")
        TempTab_NozzGeo = TabControl1.TabPages("NozzGeo")
        TempTab_ThroatExit = TabControl1.TabPages("Throat_Exit")
        TempTab_Thrust = TabControl1.TabPages("Thrust")
        TempTab_Shock = TabControl1.TabPages("Shock")
        TempTab_Wing = TabControl1.TabPages("Wing")
        TempTab_Notes = TabControl1.TabPages("Notes")

        'SET THE INITIAL STATES OF TABS Menu items:  REMOVE ALL THE OPTION TABS FROM DISPLAY 
        'These tabpages are removed only when Aero is loaded. Other tabs are in the Atmostabs for which Visible is already set to False.

        TabControl1.TabPages.Remove(Notes)
        TabControl1.TabPages.Remove(Wing)
        TabControl1.TabPages.Remove(Shock)
        TabControl1.TabPages.Remove(Thrust)
        TabControl1.TabPages.Remove(Engine)

        'SET THE INITIAL STATE OF THE COUNTER - NOT SURE IF THIS IS ONLY USED IN THE SPYBUG SUBROUTINE
        txt_CounterCheck.Text = 0
        Counter = 0

        Text = "Aero " & CurrentVersion

        'For changing context in other forms. NB: Use only the one global declaration - avoid initialisation of two at a time
        F1 = Me

        ' The altitude track bar runs from 0 to Limits(0), rounded to an Integer by CInt.
        ' PopulateLimits must have run first.
        Trck_altitude.SetRange(0, CInt(Limits(0)))

        'POPULATE THE PLOTTING TABLE WITH A BLANK FIRST COLUMN NAMED DATA LABELS
        Populate_Lists()

        ' This needs at least six plot names, filled by Populate_Lists just above.
        frmPlot.Tstr_Xaxis_Selector.Text = List_PlotNames(4)
        frmPlot.Tstr_Yaxis_Selector.Text = List_PlotNames(5)

        'PUT COLUMN HEADINGS OF SAME NAME AS ITEMS IN plotlist() DOWN ACROSS THE TOP OF THE RESULTSTABLE and populate comboboxes
        Resultstable.Columns.Add(List_PlotNames(0), GetType(String))

        For i = 1 To List_PlotNames.Count - 1
            Resultstable.Columns.Add(List_PlotNames(i), GetType(Decimal))
        Next

        For i = 0 To List_PlotNames.Count - 1
            frmPlot.Tstr_Xaxis_Selector.Items.Add(List_PlotNames(i))
            frmPlot.Tstr_Yaxis_Selector.Items.Add(List_PlotNames(i))
            frmCaptureLabel.cmb_CaptureList.Items.Add(List_PlotNames(i))
        Next

        Intake_Recovery = DataIntakeDft(0)
        Txt_Intake_Rec.Text = CStr(Intake_Recovery)

        'This is required ONLY BECAUSE additional data is passed into the Resultstable which requires it to be displayed in column order determined by the Columns.Add method.
        'This should display each variable only ONCE in the Resultstable
        frmPlot.Dgv_ResultsTable.DataSource = Resultstable

        Dim ResultsCol As DataGridViewColumn
        ' Widths are set after binding because the grid creates its columns from the DataSource.
        For Each ResultsCol In frmPlot.Dgv_ResultsTable.Columns
            ResultsCol.Width = 70
        Next

        'The data source of the series below is filled using the PlotJunction2 subroutine which is called from
        'the plotting form
        frmPlot.cht_Plot1.DataSource = Resultstable

        'can either set to NEITHER in Options form, or in this section - as a startup default:
        frmOptions.Radio_Turbojet.Checked = 1
        frmOptions.Radio_Turbofan.Checked = 0

        'Set Props section default so that the % Match radio button is active.
        frmOptions.Radio_PwrLaw.Checked = 1

        'Nozze dia and area are input values whereas mdot is calculated. With respect to numbering, 
        'the N in the shock nomenclature stands for nozzle, and normal shock. It relates to area.
        Radio_EngCore.Enabled = 0

        Populate_DataShocks()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()

    End Sub

    Private Sub OptionsToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        frmConstants.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.ShowDialog()

    End Sub

    Private Sub ThrustClicker_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThrustClicker.CheckedChanged
        'Adding or removing a tab in a tabcontrol is essentially only a changing of Visible to true or false. Its order is NOT changed. 

        Dim I As Integer

        I = TabControl1.TabPages.Count

        'If ThrustClicker is currently CHECKED ie wanted True
        If ThrustClicker.Checked = True Then
            'Check the overall sequenced boolean logic and look at the timing of events before trying to bypass sections.
            'IF WING, SHOCK AND NOTES are displayed.
            If TabControl1.TabPages.Contains(TempTab_Shock) = True And TabControl1.TabPages.Contains(TempTab_Wing) = True And TabControl1.TabPages.Contains(TempTab_Notes) = True Then

                If TempTab_Thrust Is Nothing = False Then
                    ' Thrust goes ahead of Shock, Wing and Notes, which sit last when shown. For
                    ' example, with six pages including those three, Thrust goes to index 3 and
                    ' they move to 4, 5 and 6.
                    TabControl1.TabPages.Insert(I - 3, TempTab_Thrust)
                End If

                'IF SHOCK AND WING are displayed.
            ElseIf TabControl1.TabPages.Contains(TempTab_Shock) = True And TabControl1.TabPages.Contains(TempTab_Wing) = True Then

                If TempTab_Thrust Is Nothing = False Then
                    TabControl1.TabPages.Insert(I - 2, TempTab_Thrust)
                End If

                'If Wing and notes are displayed.
            ElseIf TabControl1.TabPages.Contains(TempTab_Wing) = True And TabControl1.TabPages.Contains(TempTab_Notes) = True Then

                If TempTab_Thrust Is Nothing = False Then
                    TabControl1.TabPages.Insert(I - 2, TempTab_Thrust)
                End If

                'If Shock and Notes are displayed.
            ElseIf TabControl1.TabPages.Contains(TempTab_Shock) = True And TabControl1.TabPages.Contains(TempTab_Notes) = True Then

                If TempTab_Thrust Is Nothing = False Then
                    TabControl1.TabPages.Insert(I - 2, TempTab_Thrust)
                End If

            ElseIf TabControl1.TabPages.Contains(TempTab_Shock) = True Or TabControl1.TabPages.Contains(TempTab_Wing) = True Or TabControl1.TabPages.Contains(TempTab_Notes) = True Then

                If TempTab_Thrust Is Nothing = False Then
                    TabControl1.TabPages.Insert(I - 1, TempTab_Thrust)
                End If
            Else

                If TempTab_Thrust Is Nothing = False Then
                    TabControl1.TabPages.Insert(I, TempTab_Thrust)
                End If

            End If

            Tabstate(1) = 1
        Else 'is currently unchecked

            ' The page is fetched by name before Remove, because TabPages("Thrust") returns
            ' Nothing once the page has left the collection. A Nothing TempTab_Thrust makes the next
            ' check skip the insert.
            TempTab_Thrust = TabControl1.TabPages("Thrust")
            TabControl1.Focus() 'Mono's TabControl throws when the page it removes holds the focus
            TabControl1.TabPages.Remove(Thrust)
            Tabstate(1) = 0

        End If

    End Sub

    Private Sub NotesClicker_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesClicker.CheckedChanged
        Dim I As Integer

        I = TabControl1.TabPages.Count

        'If NotesClicker is currently CHECKED ie wanted True
        If NotesClicker.Checked = True Then

            If TempTab_Notes Is Nothing = False Then
                ' Notes is always appended, which keeps it as the last tab.
                TabControl1.TabPages.Insert(I, TempTab_Notes)
            End If

            Tabstate(4) = 1

        Else 'is currently unchecked

            TempTab_Notes = TabControl1.TabPages("Notes")
            TabControl1.Focus() 'Mono's TabControl throws when the page it removes holds the focus
            TabControl1.TabPages.Remove(Notes)
            Tabstate(4) = 0

        End If

    End Sub

    Private Sub WingClicker_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WingClicker.CheckedChanged
        Dim I As Integer

        I = TabControl1.TabPages.Count

        'If WingClicker is currently CHECKED ie wanted True
        If WingClicker.Checked = True Then

            If TabControl1.TabPages.Contains(TempTab_Notes) = True Then

                If TempTab_Wing Is Nothing = False Then
                    ' Wing goes in front of Notes when Notes is shown, so Notes stays last.
                    TabControl1.TabPages.Insert(I - 1, TempTab_Wing)
                End If

            Else

                If TempTab_Wing Is Nothing = False Then
                    TabControl1.TabPages.Insert(I, TempTab_Wing)
                End If

            End If

            Tabstate(3) = 1

        Else 'is currently unchecked

            TempTab_Wing = TabControl1.TabPages("Wing")
            TabControl1.Focus() 'Mono's TabControl throws when the page it removes holds the focus
            TabControl1.TabPages.Remove(Wing)
            Tabstate(3) = 0

        End If

    End Sub

    Private Sub EngineClicker_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EngineClicker.CheckedChanged

        'If EngineClicker is currently CHECKED ie wanted True
        If EngineClicker.Checked = True Then

            If TempTab_Engine Is Nothing = False Then

                ' Engine goes to its fixed index 2, after Flight, whether or not Notes is present.
                ' The other optional tabs instead count back from the end.
                TabControl1.TabPages.Insert(2, TempTab_Engine)


                'Switch off if on
                frmOptions.Chk_CalcTempRise.Checked = False

                'Remove as a choice
                frmOptions.Chk_CalcTempRise.Enabled = False


                'Disable T04 box as input value. Engine only - and can be set to CalcTempRise instead
                Txt_StagTemp.Enabled = False

                Txt_NPR.Enabled = False
                Txt_NozzCD.Enabled = False

                'Only select Engine - Nozz parameters Area (Throat area) or exit mass flow and diameter are kept set 
                'as they ARE NOT calculated in the Engine section - they are Input regardless.

                'Set Engine core mdot (Radio_EngCore) and disable Throat area and exit diameter selection because they are only used with the Nozzle 
                'Else core mass flow is NOT known = Nozzle selection only 
                Radio_EngCore.Checked = True

                Radio_NozzleMDot.Enabled = False
                Radio_NozzleDia.Enabled = False
                Radio_NozzleArea.Enabled = False

                'Switch ON default engine efficiencies
                Compressor_Ratio = DataEngineDft(0)
                Eff_Comp = DataEngineDft(3)
                Eff_Combustor = DataEngineDft(4)
                Eff_Turbine = DataEngineDft(5)
                Eff_Mech = DataEngineDft(6)

                To_4 = DataEngineDft(1)

            End If

            ' Tabstate index 0 tracks Engine, 1 Thrust, 2 Shock, 3 Wing and 4 Notes, with 1
            ' meaning shown.
            Tabstate(0) = 1
            ' Limits(2) is the Mach limit. It is 5 on both branches.
            Limits(2) = 5 'Maximum value for M - number
            CheckFlMach()

        Else

            TempTab_Engine = TabControl1.TabPages("Engine")
            TabControl1.Focus() 'Mono's TabControl throws when the page it removes holds the focus
            TabControl1.TabPages.Remove(Engine)

            'REFURBISH THE INPUT PARAMTERS TABPAGE
            'Enable existing disabled parameters
            Txt_StagTemp.Enabled = True
            Txt_NPR.Enabled = True
            Txt_NozzCD.Enabled = True

            'FOR NOZZLE
            Radio_EngCore.Enabled = 0

            Radio_NozzleMDot.Enabled = 1
            ' With the Engine tab gone, nozzle mass flow is selected again in place of engine core
            ' flow.
            Radio_NozzleMDot.Checked = 1

            Radio_NozzleDia.Enabled = 1

            Radio_NozzleArea.Enabled = 1

            frmOptions.Chk_CalcTempRise.Checked = False
            frmOptions.Chk_CalcTempRise.Enabled = True

            Tabstate(0) = 0
            Limits(2) = 5 'Maximum value for M - number   
        End If

        'ENGINE PARAMETERS - Shortcuts by reassigning values to eliminate error trapping with ComboBoxes in the user defined 
        '                    section as it can only be moved once with the defined structures...

        Txt_Comp_ratio.Text = CStr(Compressor_Ratio)
        Txt_Eff_Comp.Text = CStr(Eff_Comp)
        Txt_Eff_Comb.Text = CStr(Eff_Combustor)
        Txt_Eff_Turb.Text = CStr(Eff_Turbine)
        Txt_eff_Nozz.Text = CStr(Eff_Nozzle)
        Txt_Eff_Mech.Text = CStr(Eff_Mech)

        txt_To_4.Text = CStr(To_4)

        'INTAKE PARAMTERS TABPAGE - Shortcuts by reassigning values to eliminate error trapping with ComboBoxes in the user defined 
        '                           section as it can only be moved once with the defined structures...
        Txt_Fan_Eff.Text = CStr(PolyEff_Fan)

    End Sub

    Private Sub ShockClicker_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShockClicker.CheckedChanged
        Dim I As Integer

        I = TabControl1.TabPages.Count

        'If ShockClicker is currently CHECKED ie wanted True
        If ShockClicker.Checked = True Then

            If TabControl1.TabPages.Contains(TempTab_Notes) = True And TabControl1.TabPages.Contains(TempTab_Wing) = True Then

                If TempTab_Shock Is Nothing = False Then
                    ' Shock goes before both Wing and Notes. With only one of them shown, it goes
                    ' one place from the end.
                    TabControl1.TabPages.Insert(I - 2, TempTab_Shock)
                End If

            ElseIf TabControl1.TabPages.Contains(TempTab_Notes) = True Or TabControl1.TabPages.Contains(TempTab_Wing) = True Then

                If TempTab_Shock Is Nothing = False Then
                    TabControl1.TabPages.Insert(I - 1, TempTab_Shock)
                End If

            Else

                If TempTab_Shock Is Nothing = False Then
                    TabControl1.TabPages.Insert(I, TempTab_Shock)
                End If

            End If

            Tabstate(2) = 1

        Else 'is currently unchecked

            TempTab_Shock = TabControl1.TabPages("Shock")
            TabControl1.Focus() 'Mono's TabControl throws when the page it removes holds the focus
            TabControl1.TabPages.Remove(Shock)
            Tabstate(2) = 0

        End If

    End Sub

    Private Sub Txt_NPR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_NPR.KeyPress
        ' The active control is captured before Mask_txt_Decimal and set again after it, so focus ends
        ' on the box being typed in.
        Dim TextBoxControl As Control
        TextBoxControl = ActiveControl
        Mask_txt_Decimal(e, TextBoxControl)
        ActiveControl = TextBoxControl

    End Sub

    Private Sub Txt_NPR_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_NPR.TextChanged

        'txt_NPR.TextLength could be =0 if cut is pressed!!!
        ' A lone "." typed first waits for its digits in the same way.
        If Not IsNumeric(Txt_NPR.Text) Then Exit Sub

        NPR = CDec(Txt_NPR.Text)

        'TEST FOR ERRONEOUS VALUES
        If NPR > Limits(5) Then
            System.Windows.Forms.MessageBox.Show("NPR value is to large, enter a number below " & CStr(Limits(5)), "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            NPR = Limits(5)
            ' Writing the clamped value back raises TextChanged again. That nested pass runs the
            ' rest of this routine with NPR equal to the limit, and the outer pass then carries on
            ' with the same value.
            Txt_NPR.Text = CStr(NPR)
        Else
            NPR = CDec(Txt_NPR.Text)
        End If

        'THIS SHORT ROUTINE IS REPERCUSSIVE OF FORCING PRECEDENCE - it works OK in this case though
        'Works in this case because Alt_Press is always entered BEFORE NPR - but is not stringently enforced
        'So can rely on precedence. 
        If Len(txt_Alt_Press.Text) = 0 Then Exit Sub

        'The unwinder will cycle round after this again as an Alt_Press has been chosen
        Alt_Press_Final = CDec(txt_Alt_Press.Text)
        ' Stagnation pressure is ambient times NPR. For example, NPR 2 with an ambient of 101325
        ' gives 202650.
        StagPress = NPR * Alt_Press_Final

        If frmOptions.Chk_CalcTempRise.Checked = True Then

            'Assign today's SL gamma here as a sanity check (eg, checked before calculating sl density)
            If SL_Gamma = 0 Then
                Btn_Calc_SL_Dens_Click(Nothing, Nothing)
            End If
            'Note that the Polytropic efficiency (eff_polytropic) is a compressor efficiency which is a function of the machine and its annulus design
            StagTemp = SL_Temp * (StagPress / SL_Press) ^ ((SL_Gamma - 1) / (eff_polytropic * SL_Gamma))
            Txt_StagTemp.Text = StagTemp.ToString(Temp_DP)

        End If

        'Test for no Temp value first before StagDens is calculated
        If Len(Txt_StagTemp.Text) = 0 Then Exit Sub
        ' Guards the division below against a zero temperature.
        If StagTemp = 0 Then Exit Sub

        ' This is ideal-gas density, rho = p / (R T), with Constants(0) as R. For example, R 287,
        ' p 202650 and T 359.1 give about 1.966.
        StagDens = StagPress / (Constants(0) * StagTemp)
        txt_StagDens.Text = StagDens.ToString(Dens_DP)

        'Notification of choking
        If CDec(Txt_NPR.Text) < NPRcrit Then
            Lbl_choked.Text = "Unchoked"
        Else
            Lbl_choked.Text = "Choked"

        End If

        txt_StagPress.Text = StagPress.ToString(Press_DP)

    End Sub

    Private Sub Txt_NPR_Leave1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_NPR.Leave
        Dim Found As Integer

        ' TestNPR runs before the list check, on the text as it stands when focus leaves.
        TestNPR()

        'Discovers if nozzle pressure ratio vaue exists in NPR list
        Found = Txt_NPR.FindStringExact(Txt_NPR.Text)

        ' Returning here keeps a value whose stagnation pressure is below ambient out of the NPR
        ' list.
        If StagPress < Alt_Press_Final Then
            System.Windows.Forms.MessageBox.Show("Resevoir stagnation pressure must be greater than ambient", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        'Adds to NPR list if value is not already in the list

        If Len(Txt_NPR.Text) <> 0 Then
            ' FindStringExact returns -1 when no item matches, so only values not yet in the
            ' drop-down are added.
            If Found <= -1 Then
                NPRList.Add(CDec(Txt_NPR.Text))
                ' NPRList is sorted, but the combo item is appended at the end, so the drop-down
                ' keeps entry order.
                NPRList.Sort()

                Txt_NPR.Items.Add(CDec(Txt_NPR.Text))
            End If
        End If

    End Sub

    Private Sub Txt_Nozz_mdot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Nozz_mdot.TextChanged
        TestNozzMdot()
    End Sub

    Private Sub Txt_Nozz_mdot_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Nozz_mdot.Leave
        Dim Found As Integer

        'Discovers if nozzle mass flow vaue exists in nozzle mass flow list
        Found = Txt_Nozz_mdot.FindStringExact(Txt_Nozz_mdot.Text)

        'Adds to nozzle mass flow list if value is not already in the list
        If Len(Txt_Nozz_mdot.Text) <> 0 Then
            ' This uses the same -1 test as NPR, so a mass flow already in the drop-down is not
            ' added twice.
            If Found <= -1 Then
                NozzMdotList.Add(CDec(Txt_Nozz_mdot.Text))
                ' Only the list is sorted. The drop-down item goes on the end.
                NozzMdotList.Sort()

                Txt_Nozz_mdot.Items.Add(CDec(Txt_Nozz_mdot.Text))
            End If
        End If
    End Sub

End Class
