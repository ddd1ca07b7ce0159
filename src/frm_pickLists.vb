''' <summary>
''' Lets the operator build an evenly stepped list of decimal values and load it into one input
''' control on the Aero_1 form. Load fills the target combo from the shared List_Picklist, and the
''' three bound boxes share a decimal key mask. Generate turns the lower bound, step and upper bound
''' into rows of the list view. Apply copies those rows into the matching shared value list and
''' Aero_1 control, keeping only values within the shared Limits array, and then closes the form.
''' Generate must run before Apply, because Apply reads only the list view rows.
''' </summary>
Public Class frm_pickLists

    Private Sub btn_close_picklist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close_picklist.Click
        Me.Close()
    End Sub

    Private Sub frm_pickLists_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'loads list into combo box for operator to pick.
        cmb_picklist.Items.Clear()
        ' Each entry becomes one choice. Apply compares the chosen text with List_PlotNames
        ' entries, so a choice that equals none of the checked entries adds nothing.
        For modindex As Integer = 0 To List_Picklist.Count - 1
            cmb_picklist.Items.Add(List_Picklist.Item(modindex))
        Next
    End Sub

    Private Sub cmb_picklist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_picklist.Click

    End Sub

    ''' <summary>
    ''' All three bound boxes pass their key presses through the same decimal filter.
    ''' </summary>
    Private Sub txt_PickL_Lwr_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PickL_Lwr.KeyPress
        mdl_txtBoxMask.Mask_txt_Decimal(e, Me.ActiveControl)
    End Sub

    Private Sub txt_PickL_Step_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PickL_Step.KeyPress
        mdl_txtBoxMask.Mask_txt_Decimal(e, Me.ActiveControl)
    End Sub

    Private Sub txt_PickL_Upper_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_PickL_Upper.KeyPress
        mdl_txtBoxMask.Mask_txt_Decimal(e, Me.ActiveControl)
    End Sub

    Private Sub btn_PickL_Generate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PickL_Generate.Click
        ' Each box is checked for emptiness just before it is converted, so the first missing
        ' value stops the method with its own message.
        If String.IsNullOrEmpty(txt_PickL_Lwr.Text) Then
            MessageBox.Show("Please set a lower bound for the pick list")
            Exit Sub
        End If
        Dim PickList_Lwr As Decimal
        PickList_Lwr = CDec(txt_PickL_Lwr.Text)
        If String.IsNullOrEmpty(txt_PickL_Step.Text) Then
            MessageBox.Show("Please set a step value")
            Exit Sub
        End If
        Dim PicklistStep As Decimal
        PicklistStep = CDec(txt_PickL_Step.Text)
        If String.IsNullOrEmpty(txt_PickL_Upper.Text) Then
            MessageBox.Show("Please set an upper bound for the pick list")
            Exit Sub
        End If
        Dim PickList_Upper As Decimal
        PickList_Upper = CDec(txt_PickL_Upper.Text)
        ' A step of zero or less is refused only when lower is below upper. Otherwise the loop
        ' below never runs and the list holds only the lower bound, so the step does not matter.
        If PicklistStep <= 0 AndAlso PickList_Lwr < PickList_Upper Then
            MessageBox.Show("Please set a step value greater than zero")
            Exit Sub
        End If
        'Clear Listview
        lst_Picklist.Items.Clear()
        Dim tester As Decimal = PickList_Lwr

        'Add the lower bound to the list view as the 1st enty
        lst_Picklist.Items.Add(CStr(PickList_Lwr))
        ' The test comes before the increment, so the last row can pass the upper bound. For
        ' example, lower 0, step 3, upper 10 gives 0, 3, 6, 9, 12, while step 2 gives 0 through 10
        ' exactly.
        While tester < PickList_Upper
            tester = tester + PicklistStep
            lst_Picklist.Items.Add(CStr(tester))
        End While

    End Sub

    Private Sub btn_Picklst_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Picklst_Apply.Click

        'Clear lists to prevent duplicates
        Altitudelist.Clear()
        FlightVelList.Clear()
        FlightMachList.Clear()
        StagTempList.Clear()
        NPRList.Clear()
        NozzMdotList.Clear()
        ShkRampList.Clear()

        Dim PicklstSize As Integer = Me.lst_Picklist.Items.Count

        If String.IsNullOrEmpty(cmb_picklist.Text) Then
            MessageBox.Show("Please pick an entry location for the picklist")
            Exit Sub
        End If

        ' With this option set, only the control that matches the chosen entry is emptied. Without
        ' it, new values are appended to whatever that control already holds.
        If frmOptions.Chk_ClearPicks.Checked Then
            Select Case cmb_picklist.Text

                ' Each case pairs a List_PlotNames index with one Aero_1 control. The same pairs
                ' must be kept in the loop below, which also pairs each case with a Limits index.
                Case List_PlotNames(1) 'Alt
                    Aero_1.Txt_Altitude.Items.Clear()
                    Aero_1.Txt_Altitude.Text = String.Empty

                Case List_PlotNames(2) 'Vel
                    Aero_1.Txt_Flight_VEL.Items.Clear()
                    Aero_1.Txt_Flight_VEL.Text = String.Empty

                Case List_PlotNames(3) 'Mach
                    Aero_1.Txt_Flight_Mach.Items.Clear()
                    Aero_1.Txt_Flight_Mach.Text = String.Empty

                Case List_PlotNames(6) 'StagTemp
                    Aero_1.Txt_StagTemp.Items.Clear()
                    Aero_1.Txt_StagTemp.Text = String.Empty

                Case List_PlotNames(4) 'NPR
                    Aero_1.Txt_NPR.Items.Clear()
                    Aero_1.Txt_NPR.Text = String.Empty

                Case List_PlotNames(7) 'Mdot
                    Aero_1.Txt_Nozz_mdot.Items.Clear()
                    Aero_1.Txt_Nozz_mdot.Text = String.Empty

                Case List_PlotNames(10) 'Shock Ramp
                    Aero_1.Cmb_Shock_Theta.Items.Clear()
                    Aero_1.Cmb_Shock_Theta.Text = String.Empty
            End Select

        End If

        ' A Visual Basic For bound is evaluated once, so the loop runs once per list view row as
        ' counted before it, whatever PicklstSize is set to inside.
        For modindex As Integer = 0 To PicklstSize - 1

            Select Case cmb_picklist.Text
                Case List_PlotNames(1) 'Alt
                    ' Rows above the limit are skipped. Generate adds rows in ascending order, so
                    ' once one row passes the limit every later row does too. Because of that
                    ' order, after Sort the value just added sits at index modindex, and that
                    ' value is what reaches the control.
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(0) Then
                        Altitudelist.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        Altitudelist.Sort()
                        Aero_1.Txt_Altitude.Items.Add(Altitudelist.Item(modindex))
                    End If

                Case List_PlotNames(2) 'Vel
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(1) Then
                        FlightVelList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        FlightVelList.Sort()
                        Aero_1.Txt_Flight_VEL.Items.Add(FlightVelList.Item(modindex))
                    End If

                Case List_PlotNames(3) 'Mach
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(2) Then
                        FlightMachList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        FlightMachList.Sort()
                        Aero_1.Txt_Flight_Mach.Items.Add(FlightMachList.Item(modindex))
                    End If

                Case List_PlotNames(6) 'StagTemp
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(4) Then
                        StagTempList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        StagTempList.Sort()
                        Aero_1.Txt_StagTemp.Items.Add(StagTempList.Item(modindex))
                    End If

                Case List_PlotNames(4) 'NPR
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(5) Then
                        NPRList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        NPRList.Sort()
                        Aero_1.Txt_NPR.Items.Add(NPRList.Item(modindex))
                    End If

                Case List_PlotNames(7) 'Mdot
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(6) Then
                        NozzMdotList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        NozzMdotList.Sort()
                        Aero_1.Txt_Nozz_mdot.Items.Add(NozzMdotList.Item(modindex))
                    End If
                Case List_PlotNames(10) 'Shock Ramp
                    If CDec(Me.lst_Picklist.Items.Item(modindex).Text) <= Limits(7) Then
                        ShkRampList.Add(CDec(Me.lst_Picklist.Items.Item(modindex).Text))
                        ShkRampList.Sort()
                        Aero_1.Cmb_Shock_Theta.Items.Add(ShkRampList.Item(modindex))
                    End If
            End Select

            PicklstSize = Altitudelist.Count

        Next
        ' The list view is emptied before closing, so these rows do not carry into a later Apply.
        lst_Picklist.Items.Clear()
        Me.Close()

    End Sub

    Private Sub lst_Picklist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Clear.Click
        lst_Picklist.Items.Clear()
    End Sub
End Class
