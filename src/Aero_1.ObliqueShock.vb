Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Xml

Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    '##################################################################################################################
    '  Oblique Shocks
    '##################################################################################################################

    '------------------------------------------------------------------------------------------------------------------
    'CLICK event
    '------------------------------------------------------------------------------------------------------------------

    Private Sub Btn_Calc_OblShk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calc_OblShk.Click

        'ALL CONVERSIONS ARE IN SI UNITS - DEGREES TO/FROM RADIANS

        'INPUT DATA:      ramp/shock (theta) angle; flight Mach; gamma
        'CALCULATED DATA: beta (more than one), deltaM, Mach2, gamma2, Po2/Po1, density2/density1, To2/To1

        'Variables
        'DataOblShocks(0) = theta (input)        DataOblShocks(1) = beta (weak or strong)
        'DataOblShocks(2) = FL_Mach = M1: Mach number
        'Alt_Gamma = gamma: ratio of Cp/Cv = 1.4
        '------------------------------------------------------------------------------------------------------------------

        Dim DataList1 As New List(Of Decimal)
        Dim DataList2 As New List(Of Decimal)
        Dim ObliqueShock As New Cls_ObliqueShock


        'Check for valid data - bail out if invalid
        If String.IsNullOrEmpty(Cmb_Shock_Theta.Text) Then
            MessageBox.Show("Please enter a number for the ramp angle", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Perform check to see if Max ramp angle is greater than limit in School of Aeronautics program
        'Since we need to show the user what and why we set the value - no avoiding it - it must be declared explicitly here
        If CDec(Cmb_Shock_Theta.Text) > Limits(17) Then
            MessageBox.Show("Ramp angle is greater than max value of " & Limits(17).ToString(Degrees_DP), "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The clamped angle is written back to the box and the data, but nothing is
            ' calculated. The next click runs with the clamped value.
            Cmb_Shock_Theta.Text = Math.Truncate(Limits(17) * 10) / 10
            DataOblShocks(0) = Math.Truncate(Limits(17) * 10) / 10
            Exit Sub
        Else
            ' The stored angle only changes once the limit check has passed.
            DataOblShocks(0) = CDec(Cmb_Shock_Theta.Text)
        End If

        ' Exactly Mach 1 passes this check. Theta has already been stored when this exits.
        If FL_Mach < 1 Then                      'If subsonic - no shock
            MessageBox.Show("Flight is subsonic - no shock waves generated")
            Exit Sub
        End If

        ' Order matters: CalcOblShAngl reads theta, Mach and gamma by position.
        DataList1.Add(DataOblShocks(0))     'Load data collecting List
        DataList1.Add(FL_Mach)
        DataList1.Add(Alt_Gamma)

        'Call with 3 input variables then extract values from Decimal array returned

        DataList2.Add(ObliqueShock.CalcOblShAngl(DataList1.ToArray)(0))
        ' Both calls get the same inputs. Element 0 is used when Switches(5) is 0 (weak) and
        ' element 1 when it is 1 (strong).
        DataList2.Add(ObliqueShock.CalcOblShAngl(DataList1.ToArray)(1))

        'DataOblShocks(1) needs setting - either straight away or decision required as to what it is, in this procedure
        If Switches(5) = 0 Then
            DataOblShocks(1) = DataList2.Item(0)
        ElseIf Switches(5) = 1 Then
            DataOblShocks(1) = DataList2.Item(1)
        Else
            ' Any switch value other than 0 or 1 falls back to weak, and the switch is reset so
            ' the message does not come back on the next click.
            MessageBox.Show("Cannot determine whether solution is weak or strong: Setting to weak")
            Switches(5) = 0
            DataOblShocks(1) = DataList2.Item(0)
        End If

        ' Slots 2 to 9 are read by position in CalcOblShAnglProp, so DataOblShocks must already
        ' hold at least ten elements before these assignments.
        DataOblShocks(2) = FL_Mach
        DataOblShocks(3) = Alt_Gamma
        DataOblShocks(4) = FL_RAM_Po
        DataOblShocks(5) = FL_RAM_DensO
        DataOblShocks(6) = FL_RAM_To
        DataOblShocks(7) = Alt_Press_Final
        DataOblShocks(8) = Alt_Dens
        DataOblShocks(9) = Alt_Temp_Final

        For DataCount = 0 To DataOblShocks.Count - 1
            Debug.WriteLine("Dataoblshocks - input " & DataOblShocks(DataCount))
        Next


        DataOblShocks2.Clear()                      'Add blank values to output List to initialise it
        For DataCount = 0 To DataOblShocks.Count - 1
            DataOblShocks2.Add(0)
        Next DataCount

        DataOblShocks2 = ObliqueShock.CalcOblShAnglProp(DataOblShocks.ToArray)

        For DataCount = 0 To DataOblShocks2.Count - 1
            Debug.WriteLine("Dataoblshocks2 - calculated output " & DataOblShocks2(DataCount))
        Next

        'Write results to screen - do decimal place formatting here
        Txt_Shock_8.Text = DataOblShocks2(1).ToString(Degrees_DP)     'beta
        Txt_Shock_12.Text = DataOblShocks2(2).ToString(Mach_DP)    'M2
        Txt_Shock_9.Text = DataOblShocks2(3).ToString(Press_DP)     'P2/P1
        Txt_Shock_11.Text = DataOblShocks2(4).ToString(Dens_DP)    'rho2/rho1
        Txt_Shock_10.Text = DataOblShocks2(5).ToString(Temp_DP)     'T2/T1
        Txt_Shock_13.Text = DataOblShocks2(6).ToString(Press_DP)    'Po2/Po1
        Txt_Shock_15.Text = DataOblShocks2(7).ToString(Dens_DP)     'rhoo2/rhoo1
        Txt_Shock_14.Text = DataOblShocks2(8).ToString(Temp_DP)    'To2/To1

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'KEYPRESS Event
    '------------------------------------------------------------------------------------------------------------------

    Private Sub Cmb_Shock_Theta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Cmb_Shock_Theta.KeyPress
        'Mask control
        Dim Ctr As Control

        ' The active control is saved and set back after the mask call, so focus ends where it was
        ' before the key press.
        Ctr = Me.ActiveControl
        Mask_txt_Decimal(e, Ctr)
        Me.ActiveControl = Ctr

    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'RADIO changed events
    '------------------------------------------------------------------------------------------------------------------

    Private Sub Radio_Obl_Weak_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_Obl_Weak.CheckedChanged
        ' Radio changes only update the solution switch while ShockClicker is checked. Otherwise
        ' the previous weak/strong choice stays in force.
        If ShockClicker.Checked Then
            Switches(5) = 0
            Debug.WriteLine("Oblique shock solution set to weak: Switch = " & Switches(5))
        End If
    End Sub

    Private Sub Radio_Obl_Strong_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Radio_Obl_Strong.CheckedChanged
        If ShockClicker.Checked Then
            Switches(5) = 1
            Debug.WriteLine("Oblique shock solution set to strong: Switch = " & Switches(5))
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    'LEAVE event
    '------------------------------------------------------------------------------------------------------------------

    Private Sub Cmb_Shock_Theta_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Cmb_Shock_Theta.Leave
        Dim Found As Integer

        ' FindStringExact matches item text, not value, so "5" and "5.0" count as different
        ' entries. It returns -1 when nothing matches.
        Found = Cmb_Shock_Theta.FindStringExact(Cmb_Shock_Theta.Text)

        ' Empty text is skipped, so CDec is only applied to a non-empty string.
        If Not String.IsNullOrEmpty(Cmb_Shock_Theta.Text) AndAlso Found <= -1 Then
            'Add number to combobox and shock ramp angle list if not empty
            ShkRampList.Add(CDec(Cmb_Shock_Theta.Text))
            ' Sorting after each add keeps ShkRampList in ascending order.
            ShkRampList.Sort()
            Cmb_Shock_Theta.Items.Add(CDec(Cmb_Shock_Theta.Text))
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
