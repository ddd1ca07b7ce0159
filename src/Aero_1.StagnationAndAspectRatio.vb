' Checks the nozzle pressure ratio and works out the stagnation and rectangular-nozzle values on
' the form, passing them through shared form fields such as StagTemp, StagPress, NPRcrit,
' ThroatArea and the aspect ratios. Editing the stagnation temperature sets the throat
' temperature, gamma, the critical NPR, the stagnation density and the choked label, in that
' order. Leaving the temperature box adds a new value to a sorted list and to the box's drop-down.
' The aspect-ratio button turns the ratios and areas into heights, widths, hydraulic diameters and
' Reynolds numbers, reading densities, velocities and viscosities that other form code must
' already have set.
Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' An empty NPR or one that is not a number becomes 1.9, one below 1 becomes 1.1, and one
    ''' above Limits(5) becomes Limits(5). Each replacement is written back to the box and ends the
    ''' check. Exactly 1 is accepted.
    ''' </summary>
    Private Sub TestNPR()

        If Not IsNumeric(Txt_NPR.Text) Then
            MessageBox.Show("Please enter a nozzle NPR", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            NPR = 1.9

            Txt_NPR.Text = NPR.ToString(NPR_DP)
            Exit Sub
        End If

        If CType(Txt_NPR.Text, Decimal) < 1 Then
            MessageBox.Show("NPR must be greater than 1", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            NPR = 1.1
            Txt_NPR.Text = NPR.ToString(NPR_DP)
            Exit Sub
        End If

        If CType(Txt_NPR.Text, Decimal) > Limits(5) Then
            MessageBox.Show("NPR limited to " & Limits(5), "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            NPR = Limits(5)
            Txt_NPR.Text = NPR.ToString(NPR_DP)
            Exit Sub
        End If

        ' Only reached when all three checks pass, so NPR keeps the typed value.
        NPR = CType(Txt_NPR.Text, Decimal)

    End Sub

    Private Sub Txt_StagTemp_KeyPress(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_StagTemp.KeyPress
        mdl_txtBoxMask.Mask_txt_Decimal(e, Me.ActiveControl)
    End Sub

    Private Sub Txt_StagTemp_TextChanged1(sender As Object, e As EventArgs) Handles Txt_StagTemp.TextChanged
        TestStagTemp()

        ' StagTemp is read only after TestStagTemp returns.
        Temp_T = StagTemp
        txt_TempT.Text = Temp_T.ToString(Temp_DP)
        StagGamma = Gamma_funct_T(Temp_T)

        txt_StagGamma.Text = StagGamma.ToString(Gamma_DP)
        ' Critical NPR is ((γ+1)/2)^(γ/(γ−1)); for example γ = 1.4 gives 1.2^3.5 ≈ 1.893.
        NPRcrit = 1 / (2 / (StagGamma + 1)) ^ (StagGamma / (StagGamma - 1))

        txt_NPR_crit.Text = NPRcrit.ToString(NPR_DP)

        ' Gamma and the critical NPR are already shown by this point, so a zero temperature only
        ' skips the density division and the choke label.
        If StagTemp = 0 Then
            MessageBox.Show("Stagnation temperature is zero, calculation is aborted", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        End If


        ' Ideal-gas density ρ = p/(R·T), with Constants(0) in the role of R.
        StagDens = StagPress / (Constants(0) * StagTemp)
        txt_StagDens.Text = StagDens.ToString(Dens_DP)

        ' The outer select skips an empty box, a lone decimal point and zero before any comparison
        ' with NPRcrit.
        Select Case Txt_NPR.Text
            Case Is = String.Empty
            Case Is = "."
            Case Is = 0
            Case Else
                ' Compares the NPR text with NPRcrit; with NPRcrit 1.893, "2" gives Choked and
                ' "1.5" gives Unchoked, and an exact match leaves the label unchanged.
                Select Case Txt_NPR.Text
                    Case Is = String.Empty
                    'Do nothing
                    Case Is < NPRcrit
                        Lbl_choked.Text = "Unchoked"
                    Case Is > NPRcrit
                        Lbl_choked.Text = "Choked"
                End Select
        End Select
    End Sub

    Private Sub Txt_StagTemp_Leave(sender As Object, e As EventArgs) Handles Txt_StagTemp.Leave
        ' FindStringExact returns -1 when no item matches, so only temperatures not yet in the
        ' drop-down are added.
        Dim SearchResult As Integer = Txt_StagTemp.FindStringExact(Txt_StagTemp.Text)

        If Not String.IsNullOrEmpty(Txt_StagTemp.Text) Then
            If SearchResult <= -1 Then
                StagTempList.Add(CType(Txt_StagTemp.Text, Decimal))
                ' The list is re-sorted after each addition, but the drop-down items stay in the
                ' order they were entered.
                StagTempList.Sort()
                Me.Txt_StagTemp.Items.Add(CType(Txt_StagTemp.Text, Decimal))
            End If
        End If
    End Sub


    Private Sub Btn_CalcRec_AR_Click(sender As Object, e As EventArgs) Handles btn_CalcRec_AR.Click

        ' Both ratios fall back to 1 when either box is empty or above Limits(9).
        If String.IsNullOrEmpty(Txt_ThroatRecAR.Text) Or (String.IsNullOrEmpty(Txt_ExitRecAR.Text)) Then
            MessageBox.Show(" Aspect ratio for either the throat or exit must be a number", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ThroatRecAR = 1
            Txt_ThroatRecAR.Text = ThroatRecAR.ToString(Ratio_DP)
            ExitRecAR = 1
            Txt_ExitRecAR.Text = ExitRecAR.ToString(Ratio_DP)
        ElseIf CType(Txt_ThroatRecAR.Text, Decimal) > Limits(9) Or CType(Txt_ExitRecAR.Text, Decimal) > Limits(9) Then
            MessageBox.Show(" Aspect ratio for either the throat or exit must be less than " & Limits(9), "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ThroatRecAR = 1
            Txt_ThroatRecAR.Text = ThroatRecAR.ToString(Ratio_DP)
            ExitRecAR = 1
            Txt_ExitRecAR.Text = ExitRecAR.ToString(Ratio_DP)
        End If

        ' If any throat box is empty, the throat results are cleared and ThroatArea is reset to
        ' zero.
        If String.IsNullOrEmpty(txt_Throat_Rad.Text) Or (String.IsNullOrEmpty(txt_Throat_Dia.Text)) Or (String.IsNullOrEmpty(txt_Throat_Area.Text)) Then
            txt_HeightStar.Text = String.Empty
            txt_WidthStar.Text = String.Empty
            txt_Hyd_diaStar.Text = String.Empty
            txt_Throat_Rec_Re.Text = String.Empty
            ThroatArea = 0.0
            ThroatRecAR = 1
        Else
            ThroatRecAR = CType(Txt_ThroatRecAR.Text, Decimal)
            ' ThroatArea here is the value the field held before this click; it is reloaded from
            ' txt_Throat_Area only at the end of this branch.
            HeightStar = Func_RecGeoHeight(ThroatRecAR, ThroatArea)
            WidthStar = Func_RecGeoWidth(ThroatRecAR)
            txt_HeightStar.Text = HeightStar.ToString(Metres_DP)
            txt_WidthStar.Text = WidthStar.ToString(Metres_DP)

            'To calculate Reynold's number a hydraulic diameter is used
            '= (4 x A)/perimeter
            'Perimeter for a rectangle = 2 x (a + b)
            Throat_Perimeter = 2 * HeightStar + 2 * WidthStar

            ' A zero perimeter would divide by zero below, so the method stops here and the exit
            ' section is skipped as well.
            If Throat_Perimeter = 0 Then
                Exit Sub
            End If

            ' Hydraulic diameter is 4A/P; a 2 by 1 rectangle has A = 2 and P = 6, giving about
            ' 1.333.
            Throat_Hyd_dia = 4 * ThroatArea / Throat_Perimeter
            txt_Hyd_diaStar.Text = Throat_Hyd_dia.ToString(Metres_DP)

            ' Reynolds number is ρ·U·D_h/μ, using the throat density, velocity and viscosity
            ' already held in fields.
            Throat_Rec_Re = ThroatDens * ThroatU * Throat_Hyd_dia / Throat_viscosity

            txt_Throat_Rec_Re.Text = Throat_Rec_Re.ToString(Re_DP)

            ThroatArea = CType(txt_Throat_Area.Text, Decimal)
        End If


        ' The exit section needs only the radius and diameter boxes; its area comes from
        ' txt_ExitArea.
        If String.IsNullOrEmpty(txt_ExitRad.Text) Or (String.IsNullOrEmpty(txt_ExitDia.Text)) Then
            Exit Sub
        Else
            ExitRecAR = CType(Txt_ExitRecAR.Text, Decimal)

            ExitArea = CType(txt_ExitArea.Text, Decimal)

            HeightExit = Func_RecGeoExitHeight(ExitRecAR, ExitArea)
            WidthExit = Func_RecGeoExitWidth(ExitRecAR)
            txt_HeightExit.Text = HeightExit.ToString(Metres_DP)
            txt_WidthExit.Text = WidthExit.ToString(Metres_DP)

            Exit_Perimeter = 2 * HeightExit + 2 * WidthExit

            ' Same 4A/P hydraulic diameter as the throat, here using the exit height and width.
            Exit_Hyd_dia = 4 * ExitArea / Exit_Perimeter

            txt_Hyd_diaExit.Text = Exit_Hyd_dia.ToString(Metres_DP)

            Exit_Rec_Re = ExitDens * ExitU * Exit_Hyd_dia / Exit_Viscosity

            txt_Exit_Rec_Re.Text = Exit_Rec_Re.ToString(Re_DP)
        End If
    End Sub
End Class
