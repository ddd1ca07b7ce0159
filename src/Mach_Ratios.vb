Module Mach_Ratios


    Dim Radius As Decimal, Dia As Decimal, Area As Decimal, PressRATIO As Decimal, DensRATIO As Decimal, TempRATIO As Decimal, A As Decimal, Temp As Decimal
    Dim TStar As Decimal, PStar As Decimal, DStar As Decimal, AreaStar As Decimal, RadStar As Decimal, DiaStar As Decimal, NozzMdot As Decimal, GammaStar As Decimal

    ' Guess values
    Dim Gamma As Decimal = 1.4
    ''' <summary>
    ''' Gamma and Mach are shared by every function below and keep their values between calls, so
    ''' Func_ThroatMach starts from whatever Mach the last call left.
    ''' </summary>
    Dim Mach As Decimal = 1.0

    'Initialise constants
    Const MachStar As Decimal = 1.0


    ''' <summary>
    ''' Stagnation-to-static pressure ratio p0/p, also left in PressRATIO. At Mach 1 and gamma 1.4
    ''' it is 1.2^3.5, about 1.893.
    ''' </summary>
    Private Function Func_P_Ratio(ByRef Mach As Decimal, ByRef Gamma As Decimal) As Decimal
        'isentropic flow relations
        PressRATIO = (1 + (Gamma - 1) / 2 * (Mach) ^ 2) ^ (Gamma / (Gamma - 1))
        Return PressRATIO


    End Function
    ''' <summary>
    ''' T0/T; Mach 1 and gamma 1.4 give 1.2.
    ''' </summary>
    Private Function Func_T_Ratio(ByRef Mach As Decimal, ByRef Gamma As Decimal) As Decimal
        'isentropic flow relations
        TempRATIO = (1 + (Gamma - 1) / 2 * (Mach) ^ 2)
        Return TempRATIO


    End Function

    ''' <summary>
    ''' rho0/rho; Mach 1 and gamma 1.4 give 1.2^2.5, about 1.577.
    ''' </summary>
    Private Function Func_Dens_Ratio(ByRef Mach As Decimal, ByRef Gamma As Decimal) As Decimal
        'isentropic flow relations
        DensRATIO = (1 + (Gamma - 1) / 2 * (Mach) ^ 2) ^ ((1 / (Gamma - 1)))

        Return DensRATIO

    End Function
    Function Func_Rad(ByRef Area As Decimal) As Decimal

        Radius = (Area / c_Pi) ^ 0.5

        Return Radius


    End Function
    ''' <summary>
    ''' Area is not used; this doubles the Radius from the last Func_Rad call, so call Func_Rad
    ''' first.
    ''' </summary>
    Function Func_Dia(ByRef Area As Decimal) As Decimal

        Dia = Radius * 2

        Return Dia

    End Function

    ''' <summary>
    ''' Five fixed passes with no convergence test, each adding one entry to Gamma_iter. Mach comes
    ''' from NPR: NPR 1.5 with gamma 1.4 gives about 0.784, and NPR 1 gives 0.
    ''' </summary>
    Private Function Func_ThroatMach(ByRef NPR As Decimal, ByRef Temp As Decimal) As Decimal

        Debug.WriteLine("Func_ThroatMach")

        ' Use Gamma at stagnation state as a best guess solution for the values in the iterative loop
        'Setting the gamma only here is forcing the subsonic solution to use static props at the nzzle throat

        Gamma = StagGamma

        For i = 1 To 5

            ThroatTemp = (Temp / Func_T_Ratio(Mach, Gamma))

            'For simplicity, just make temp_T = throatTemp, saves writing another sub function.
            Temp_T = ThroatTemp

            ThroatGamma = Gamma_funct_T(Temp_T)

            Gamma = ThroatGamma

            Gamma_iter.Add(ThroatGamma)

            ' Found this is not ideal solution at combustor, as static gamma is at throat is higher than at stagnation which results in a high mass flux being used to calculate the throat area which doesn't result in supersonic flow and gives a negative mach under the root sign. So use nozzle pressure ratio to calculate throatmach instead, assuming a pressureRatio in the nozzle of 1

            'As gamma is varying with temp, make the ideal gas property the temperature/function dependant gamma instead of the static fixed gamma

            ThroatMach = (((NPR ^ ((ThroatGamma - 1) / ThroatGamma)) - 1) * 2 / (ThroatGamma - 1)) ^ 0.5

            Mach = ThroatMach

        Next

        Return ThroatMach

    End Function
    Function Func_SubthroatArea(ByRef StagDens As Decimal, ByRef StagTemp As Decimal, ByRef NPR As Decimal, ByRef Nozz_Mdot As Decimal) As Decimal

        Debug.WriteLine("Func_SubthroatArea - Subsonic solution to calc final exit area")

        ' should force solution to follow the isentropic flow formulae

        Temp = StagTemp

        ' Only this path clears Gamma_iter; the other throat calls keep appending to it.
        Gamma_iter.Clear()

        ThroatMach = Func_ThroatMach(NPR, Temp)

        ThroatDens = StagDens / Func_Dens_Ratio(ThroatMach, ThroatGamma)

        ThroatTemp = StagTemp / Func_T_Ratio(ThroatMach, ThroatGamma)

        A = (ThroatGamma * Constants(0) * ThroatTemp) ^ 0.5

        ThroatU = ThroatMach * A

        ' A throat Mach of 0 makes ThroatU 0, and this Decimal division throws
        ' DivideByZeroException.
        ThroatArea = Nozz_Mdot / (ThroatDens * ThroatU)

        Debug.WriteLine("Throatarea = " & ThroatArea & "m²")


        Return ThroatArea

    End Function

    Function Func_SubthroatMdot(ByRef StagDens As Decimal, ByRef StagTemp As Decimal, ByRef NPR As Decimal, ByRef Area As Decimal) As Decimal

        Debug.WriteLine("Func_subthroatMdot - subsonic solution to calculate mass flow rate")

        Temp = StagTemp


        ThroatMach = Func_ThroatMach(NPR, Temp)

        ThroatDens = (StagDens / Func_Dens_Ratio(ThroatMach, ThroatGamma))

        ThroatTemp = StagTemp / Func_T_Ratio(ThroatMach, ThroatGamma)

        A = (ThroatGamma * Constants(0) * ThroatTemp) ^ 0.5

        ThroatU = ThroatMach * A

        NozzMdot = ThroatDens * Area * ThroatU

        Debug.WriteLine("Nozzle mass flow rate = " & Nozz_Mdot & "kg/s")

        Debug.WriteLine("Throatgamma " & ThroatGamma)

        Return NozzMdot

    End Function

    Function Func_ChkThroatArea(ByRef StagDens As Decimal, ByRef StagTemp As Decimal, ByRef StagPress As Decimal, ByRef Nozz_mdot As Decimal) As Decimal

        Debug.WriteLine("Func_ChkThroatArea - function to calculate the choked throat area from a given mass flow")

        Temp = StagTemp

        ' At Mach 1 the velocity equals the sound speed, so the area follows from mdot = rho* × a*
        ' × A*.
        ThroatMach = 1.0
        ' Sets ThroatGamma, which Func_throatCalcs later reads, and adds five Gamma_iter entries.
        ' The two helpers below run their own gamma loops from StagGamma.
        IterateGamma()

        A = Func_Choked_Throat_a(StagTemp, StagDens)
        DStar = Func_Choked_throat_Dstar(StagTemp, StagDens)


        AreaStar = (Nozz_mdot / (DStar * A))

        Debug.WriteLine("Areastar = " & AreaStar & "m²")

        Return AreaStar

    End Function

    Function Func_ThroatMassFlow(ByRef StagGamma As Decimal, ByRef StagDens As Decimal, ByRef StagTemp As Decimal, ByRef StagPress As Decimal, ByRef Areastar As Decimal) As Decimal

        Debug.WriteLine("Func_ThroatMassFlow - function to calculate mass flow from given throat area")

        Temp = StagTemp

        ThroatMach = 1.0

        IterateGamma()

        A = Func_Choked_Throat_a(StagTemp, StagDens)
        DStar = Func_Choked_throat_Dstar(StagTemp, StagDens)

        NozzMdot = Areastar * DStar * A

        Debug.WriteLine("Nozzle mass flow rate = " & NozzMdot & "kg/")

        Return NozzMdot

    End Function

    ''' <summary>
    ''' Reads ThroatGamma, ThroatMach and ThroatDia left by earlier calls. The return value is never
    ''' set, so this returns 0; its work is filling the form.
    ''' </summary>
    Function Func_throatCalcs(ByRef StagPress As Decimal, ByRef StagTemp As Decimal, ByRef SL_Viscosity As Decimal, ByRef SL_Temp As Decimal) As Decimal

        Debug.WriteLine("Func_throatCalcs - function to calcuate additional throat values")

        ThroatPress = StagPress / (1 + (ThroatGamma - 1) / 2 * (ThroatMach) ^ 2) ^ (ThroatGamma / (ThroatGamma - 1))

        ThroatTemp = StagTemp / (1 + (ThroatGamma - 1) / 2 * (ThroatMach) ^ 2)

        ' Density comes from the ideal gas law at the static state, with Constants(0) as the gas
        ' constant.
        ThroatDens = ThroatPress / (Constants(0) * ThroatTemp)

        ' Get Static viscosity at throatTemp from a power law

        Throat_viscosity = SL_Viscosity * (ThroatTemp / SL_Temp) ^ 0.75

        Throata = (ThroatGamma * Constants(0) * ThroatTemp) ^ 0.5

        ThroatU = (Throata * ThroatMach)

        Throat_Re = (ThroatDens * ThroatU * ThroatDia) / Throat_viscosity

        Aero_1.txt_Throat_Re.Text = Throat_Re.ToString(Re_DP)

        Aero_1.txt_ThroatMach.Text = ThroatMach.ToString(Mach_DP)

        Aero_1.txt_ThroatPress.Text = ThroatPress.ToString(Press_DP)

        Aero_1.txt_ThroatTemp.Text = ThroatTemp.ToString(Temp_DP)

        Aero_1.txt_ThroatDens.Text = ThroatDens.ToString(Dens_DP)

        Aero_1.txt_Throat_Gamma.Text = ThroatGamma.ToString(Gamma_DP)

        Aero_1.txt_throat_Visc.Text = Throat_viscosity.ToString(Visc_DP)

        Aero_1.txt_Throata.Text = Throata.ToString(Vel_DP)

        Aero_1.txt_ThroatU.Text = ThroatU.ToString(Vel_DP)

    End Function

    ''' <summary>
    ''' Six passes (0 To 5) at Mach 1. Leaves GammaStar and TStar set as well as returning the sound
    ''' speed sqrt(gamma R T*).
    ''' </summary>
    Private Function Func_Choked_Throat_a(ByRef StagTemp As Decimal, ByRef StagDens As Decimal) As Decimal

        ' Purpose of the following loop is to iterate between the choked throat gamma and temp so
        ' that the 2 values converge on the same gamm for this state, then use this in the equation for sound
        ' speed along with the new temp (TStar) to calculate the speed of sound for these conditions

        GammaStar = StagGamma

        'holds true for all calcs

        Mach = 1.0

        Gamma = GammaStar

        For i = 0 To 5

            Temp_T = StagTemp / Func_T_Ratio(Mach, Gamma)

            Gamma = Gamma_funct_T(Temp_T)

        Next

        GammaStar = Gamma
        TStar = Temp_T

        A = (GammaStar * Constants(0) * TStar) ^ 0.5

        Return A

    End Function
    Private Function Func_Choked_throat_Dstar(ByRef StagTemp As Decimal, ByRef Stagdens As Decimal) As Decimal

        GammaStar = StagGamma

        Mach = 1.0

        Gamma = GammaStar

        For i = 0 To 5


            ' DStar is taken before GammaStar is updated in the same pass, so the returned value
            ' uses the gamma from the fifth update, not the sixth.
            DStar = Stagdens / Func_Dens_Ratio(1.0, GammaStar)


            Temp_T = StagTemp / Func_T_Ratio(Mach, Gamma)

            GammaStar = Gamma_funct_T(Temp_T)

            Gamma = GammaStar

        Next

        Return DStar

    End Function

    ''' <summary>
    ''' Runs only when the debug option is checked. ShowDialog blocks until the iterations window is
    ''' closed, and rows are numbered from 1.
    ''' </summary>
    Sub Displayiterations()

        Debug.WriteLine("Display Iterations - public sub procedure")


        If frmOptions.Chk_Debug.Checked = True Then

            For H As Integer = 0 To Gamma_iter.Count - 1

                Dim listViewItem As New ListViewItem
                listViewItem.Text = CStr(H + 1)

                listViewItem.SubItems.Add(Gamma_iter(H))

                frmDisplayIterations.ListView_DisplayIterations.Items.Add(listViewItem)

                Debug.WriteLine(" H variable within loop = " & H)
                Debug.WriteLine(" List view item added = " & Gamma_iter(H))

            Next


            frmDisplayIterations.ShowDialog()

            Debug.WriteLine(" Display iterations show dialogue")

        End If

    End Sub

    ''' <summary>
    ''' Reads the shared Temp and starts from ThroatMach and StagGamma, so Temp must hold the
    ''' stagnation temperature before this is called.
    ''' </summary>
    Private Sub IterateGamma()

        Debug.WriteLine("Private sub - Iterategamma")

        Mach = ThroatMach
        Gamma = StagGamma

        For i = 1 To 5

            ThroatTemp = (Temp / Func_T_Ratio(Mach, Gamma))

            'For simplicity, just make temp_T = throatTemp, saves writing another sub function.
            Temp_T = ThroatTemp

            ThroatGamma = Gamma_funct_T(Temp_T)

            Gamma = ThroatGamma

            Gamma_iter.Add(ThroatGamma)

        Next

        Debug.WriteLine(" Stagnation gamma =" & StagGamma)
        Debug.WriteLine(" Throat gamma =" & ThroatGamma)
        Debug.WriteLine(" Gamma =" & Gamma)


    End Sub

End Module
