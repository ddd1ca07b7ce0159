''' <summary>
''' Sizes a nozzle exit from a mass flow. ExitAreaCalc divides the mass flow by an isentropic mass
''' flux per unit area, set by the ambient-to-stagnation pressure ratio, and keeps the area in a
''' module field. Func_ExitRad reads that area and stores a radius, which Func_ExitDia doubles, so
''' the three must be called in that order.
''' </summary>
Module mdl_Mass_Flow

    Dim InvP_Ratio As Decimal, RHS As Decimal, RHS_1st As Decimal, Root_Term As Decimal, SqBracks As Decimal
    Dim ExitArea As Decimal, ExitRad As Decimal, ExitDia As Decimal, NozzMdot As Decimal
    Public ExitGamma As Decimal

    Function ExitAreaCalc(ByRef Alt_Press_Final As Decimal, ByRef StagPress As Decimal, ByRef StagGamma As Decimal, ByRef Stagdens As Decimal, ByRef Nozz_mdot As Decimal) As Decimal


        ' Ambient over stagnation pressure, the inverse of NPR. An NPR of 1 or below is rejected,
        ' and that branch returns 0.
        InvP_Ratio = Alt_Press_Final / StagPress

        If InvP_Ratio >= 1 Then

            MessageBox.Show("NPR must be greater than 1")

        Else


            RHS_1st = (InvP_Ratio) ^ (1 / StagGamma)

            SqBracks = ((1 - (InvP_Ratio) ^ ((StagGamma - 1) / StagGamma)))

            Root_Term = (2 * StagGamma / (StagGamma - 1) * StagPress * Stagdens * SqBracks)

            ' RHS is the flow per unit area, so dividing the mass flow by it gives the exit area.
            RHS = (RHS_1st * (Root_Term) ^ 0.5)

            ExitArea = Nozz_mdot / RHS

            Return ExitArea

        End If


    End Function

    Function Func_ExitRad() As Decimal

        ExitRad = (ExitArea / c_Pi) ^ 0.5

        Return ExitRad


    End Function
    Function Func_ExitDia() As Decimal

        ExitDia = ExitRad * 2

        Return ExitDia

    End Function

End Module
