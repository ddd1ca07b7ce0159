''' <summary>
''' Drives the main form through the Ui helpers to check the sea-level, altitude, flight and intake
''' calculations end to end. Each test runs its body inside Ui.Run, gets the form from Ui.Program or
''' Ui.Flying, types into boxes or clicks buttons, and reads the outputs back as numbers with
''' Ui.Num. Several tests click btn_useISA first, so sea-level values are in place before altitude
''' or flight inputs are typed. Messages gathered by Ui.Answering are compared as strings, which
''' pins both the refusal wording and the value a refused box is reset to.
''' </summary>
Public Class AtmosphereFlightTests
    <Fact>
    Public Sub UseIsaFillsSeaLevelValues()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Assert.Equal(101325, Ui.Num(main.Txt_SL_Press))
                   Assert.Equal(1.225, Ui.Num(main.txt_SL_Dens), 3)
                   Assert.InRange(Ui.Num(main.txt_SL_SoundSpeed), 340.2, 340.5)
                   Assert.NotEqual("", main.txt_SL_Prandtl.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SeaLevelCalcUsesTheTypedValuesAndViscosity()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Type(main.Txt_SL_Press, "100000")
                   Ui.Type(main.Txt_SL_Temp, "300")
                   Ui.Type(main.Txt_SL_Viscosity, "0.0000178")
                   Ui.Click(main.btn_Calc_SL_Dens)
                   ' The expected density matches pressure over gas constant times temperature:
                   ' 100000 / (287.05 * 300) ≈ 1.161.
                   Assert.Equal(1.161, Ui.Num(main.txt_SL_Dens), 3)
                   Assert.Equal(347.3, Ui.Num(main.txt_SL_SoundSpeed), 1)
                   Dim prandtl = Ui.Num(main.txt_SL_Prandtl)
                   Ui.Type(main.Txt_SL_Viscosity, "0.0000356")
                   Ui.Click(main.btn_Calc_SL_Dens)
                   ' Only viscosity changes between the two runs, so a Prandtl number that scales
                   ' linearly with viscosity must exactly double.
                   Assert.Equal(2 * prandtl, Ui.Num(main.txt_SL_Prandtl), 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub SeaLevelPressureOverTheLimitOrNotANumberIsRefused()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim seen = Ui.Answering(Sub()
                                               Ui.Type(main.Txt_SL_Press, ".")
                                               Ui.Click(main.btn_Calc_SL_Dens)
                                           End Sub)
                   ' A lone "." is refused as not a number, and the density box stays empty
                   ' because no calculation ran.
                   Assert.Equal({"Sea level pressure must be a number | "}, seen)
                   Assert.Equal("", main.txt_SL_Dens.Text)
                   seen = Ui.Answering(Sub() Ui.Type(main.Txt_SL_Press, "200000"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Sea Level pressure must be below 110000"))
                   ' An over-limit pressure is not just refused; the box is clamped to the 110000
                   ' limit.
                   Assert.Equal(110000, Ui.Num(main.Txt_SL_Press))
               End Sub)
    End Sub

    <Fact>
    Public Sub AltitudeGivesTheStandardAtmosphere()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Ui.Type(main.Txt_Altitude, "10000")
                   Assert.InRange(Ui.Num(main.txt_Alt_Press), 26450, 26550)
                   Assert.Equal(223.25, Ui.Num(main.txt_Alt_Temp), 2)
                   Assert.Equal(0.414, Ui.Num(main.txt_Alt_Dens), 3)
                   ' 10000 m divided by 0.3048 m per foot gives 32808.4 ft.
                   Assert.Equal(32808.4, Ui.Num(main.txt_AltFeet), 1)
                   Assert.NotEqual("", main.txt_Alt_Viscosity.Text)
                   Assert.NotEqual("", main.txt_Alt_SoundSpeed.Text)
                   Ui.Type(main.Txt_Altitude, "11000")
                   Assert.InRange(Ui.Num(main.txt_Alt_Press), 22650, 22750)
                   Assert.Equal(216.77, Ui.Num(main.txt_Alt_Temp), 2)
                   ' After the altitude box is typed into, its item list must contain the typed
                   ' 10000.
                   Assert.Contains(10000D, main.Txt_Altitude.Items.Cast(Of Object).Select(Function(i) CDec(i)))
               End Sub)
    End Sub

    <Fact>
    Public Sub AltitudeOverTheLimitIsRefusedAndClamped()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_Altitude, "90000"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Altitude must be below 86000"))
                   Assert.Equal(86000, Ui.Num(main.Txt_Altitude))
               End Sub)
    End Sub

    <Fact>
    Public Sub TrackBarSetsTheAltitude()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   main.Trck_altitude.Value = 11000
                   ' Setting Value alone raises no scroll, so OnScroll is raised by hand to make
                   ' the track bar copy its value into the altitude box.
                   Ui.Raise(main.Trck_altitude, "OnScroll", EventArgs.Empty)
                   Assert.Equal("11000", main.Txt_Altitude.Text)
                   Assert.Equal(216.77, Ui.Num(main.txt_Alt_Temp), 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub FlightByVelocityGivesMachEasAndRamValues()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Ui.Type(main.Txt_Altitude, "10000")
                   Ui.Type(main.Txt_Flight_VEL, "250")
                   Assert.Equal(0.834, Ui.Num(main.Txt_Flight_Mach), 3)
                   Assert.Equal(145.2, Ui.Num(main.txt_EAS), 1)
                   Assert.Equal(41828, Ui.Num(main.txt_Fl_RAM_Po), 0)
                   Assert.Equal(254.4, Ui.Num(main.txt_Fl_RAM_To), 1)
                   ' 250 m/s times 3.6 gives 900 km/h, and times about 1.944 gives about 486
                   ' knots.
                   Assert.Equal(900, Ui.Num(main.txt_kmPERHour), 1)
                   Assert.Equal(486, Ui.Num(main.txt_KNOT), 1)
               End Sub)
    End Sub

    <Fact>
    Public Sub FlightByMachFollowsTheAltitude()
        Ui.Run(Sub()
                   Dim main = Ui.Flying("10000", "2")
                   Assert.Equal(599.4, Ui.Num(main.Txt_Flight_VEL), 1)
                   Assert.NotEqual("", main.txt_Fl_RAM_Po.Text)
                   Ui.Type(main.Txt_Altitude, "0")
                   ' With Mach held at 2, dropping to sea level raises the velocity to twice the
                   ' sea-level sound speed, about 680.6 m/s.
                   Assert.InRange(Ui.Num(main.Txt_Flight_VEL), 680.5, 681)
               End Sub)
    End Sub

    <Fact>
    Public Sub IntakeMassFlowGivesTheCaptureArea()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Ui.Type(main.Txt_Altitude, "10000")
                   main.EngineClicker.Checked = True
                   Dim unset = Ui.Answering(Sub() Ui.Type(main.Txt_IMF, "10"))
                   ' The mass flow is typed before any flight velocity is set, so a
                   ' flight-conditions message is expected instead of a capture area.
                   Assert.Contains(unset, Function(s) s.StartsWith("Flight conditions not set correctly"))
                   Ui.Type(main.Txt_Flight_VEL, "250")
                   ' Capture area is mass flow over density times velocity, with 0.4135 as the
                   ' density at 10000 m: 10 / (0.4135 * 250) ≈ 0.0967.
                   Assert.Equal(10 / (0.4135 * 250), Ui.Num(main.txt_CAP_Area), 3)
                   Ui.Type(main.Txt_IMF, "20")
                   Assert.Equal(20 / (0.4135 * 250), Ui.Num(main.txt_CAP_Area), 3)
                   Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_Intake_Rec, "1.5"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Intake Recovery must be below 1"))
                   ' A recovery above 1 is reset to 0.93, not clamped to the limit of 1.
                   Assert.Equal(0.93, Ui.Num(main.Txt_Intake_Rec))
               End Sub)
    End Sub
End Class
