Module mdl_Thrusts
    Public Sub calc_Thrusts()
        'Gross Fan thrust

        Intake_Mom = FL_Vel * IMF

        ' Below NPRcrit only momentum thrust counts. NPR equal to NPRcrit takes the second branch,
        ' which adds the pressure term (P_EXIT − Alt_Press_Final) × ExitArea.
        If NPR < NPRcrit Then

            Gross_T = Nozz_Mdot * ThroatU

        Else
            'Nozzle Thrust, convergent or convergent divergent
            Gross_T = (Nozz_Mdot * mdl_Exit_Conditions.Func_ExitCond_U_EX(mdl_Mass_Flow.ExitGamma)) + ((P_EXIT - Alt_Press_Final) * ExitArea) 'p exit <- local equals final nozz discharge = P atm 

        End If


        'Fan Comp & Bypass Duct Thrust
        Byp_GrossT = (Fan_mdot * v_16)

        'intake_mom	only the core provides thrust, the engine is placed within the mass flowing down the bypass duct and thereby accelerates this air rearwards, the sideways momentum resolved from this is counter balanced by giving the intake a forwards momemtum from the initial uninfluenced freestream velocity of the external air prior to it being delflected inwards by the nacelle.
        Net_Thr = Gross_T + Byp_GrossT - Intake_Mom

        ' Power is net thrust times flight speed, e.g. 10,000 N at 200 m/s gives 2,000,000 W.
        Jet_Engine_Power = Net_Thr * FL_Vel


        Plume_Delta_T = Plume_Temp - Alt_Temp_Final



        With Aero_1
            .txt_IntakeMom.Text = Intake_Mom.ToString(Momentum_DP)
            .txt_Gross_Thrust.Text = Gross_T.ToString(Force_DP)
            .txt_Core_Plume_Power.Text = Core_Plume_Power.ToString(Power_DP)
            .txt_Byp_GrossT.Text = Byp_GrossT.ToString(Force_DP)
            .txt_Byp_Power.Text = Byp_Power.ToString(Power_DP)
            .txt_Net_Thrust.Text = Net_Thr.ToString(Force_DP)
            .txt_JetEnginePower.Text = Jet_Engine_Power.ToString(Power_DP)
        End With
    End Sub

End Module
