''' <summary>
''' Drives the engine calculations on the main window as a user would and checks the results against
''' gas-dynamics relations. Each test builds the window through Engine, which shows the Engine and
''' Thrust tabs and types intake mass flow, compressor pressure ratio and turbine inlet temperature.
''' The test then presses the engine calculate button and reads the station boxes. PickEngine picks
''' turbojet or turbofan through the Options dialog. The choice stays on the options form, so tests
''' that pick turbofan switch back to turbojet in a Finally block to keep later tests on a turbojet.
''' </summary>
Public Class EngineTests
    ''' <summary>Use ISA, 1000 m, the flight Mach, the Engine tab, then the engine inputs.</summary>
    Private Shared Function Engine(mach As String, intake As String, pressureRatio As String, inletTemp As String) As Aero.Aero_1
        Dim main = Ui.Flying("1000", mach)
        main.EngineClicker.Checked = True
        main.ThrustClicker.Checked = True
        Ui.Type(main.Txt_IMF, intake)
        Ui.Type(main.Txt_Comp_ratio, pressureRatio)
        Ui.Type(main.txt_To_4, inletTemp)
        Return main
    End Function

    ''' <summary>Tools > Options > Turbofan, as the user picks it in the dialog.</summary>
    Private Shared Sub PickEngine(main As Aero.Aero_1, turbofan As Boolean)
        Dim options = Ui.Forms.frmOptions
        Ui.Answering(Sub() main.OptionsToolStripMenuItem1.PerformClick(),
                     Sub(f) If turbofan Then options.Radio_Turbofan.Checked = True Else options.Radio_Turbojet.Checked = True)
    End Sub

    <Fact>
    Public Sub TurbojetCycleGivesStationsAndThrust()
        Ui.Run(Sub()
                   Dim main = Engine("0.8", "20", "8", "1200")
                   Ui.Click(main.Btn_EngineCalc)
                   ' At 1000 m ISA the static temperature is 281.65 K. Stagnation temperature at
                   ' Mach 0.8 is 281.65 × (1 + 0.2 × 0.64) ≈ 317.7 K, checked to the nearest whole
                   ' number.
                   Dim to2 = Ui.Num(main.txt_To_2)
                   Assert.Equal(317.7, to2, 0)
                   ' Ideal compressor exit temperature uses To3/To2 = PR^((γ−1)/γ) with γ = 1.4,
                   ' giving 317.7 × 8^0.2857 ≈ 575 K, so the computed To3 must sit 20 to 80 K
                   ' above it.
                   Dim ideal = to2 * 8 ^ (0.4 / 1.4)
                   Assert.InRange(Ui.Num(main.txt_To_3), ideal + 20, ideal + 80)
                   ' Compressor exit total pressure is the ratio times the inlet total pressure,
                   ' with no loss term.
                   Assert.Equal(8 * Ui.Num(main.txt_Po_2), Ui.Num(main.txt_Po_3), 0)
                   Assert.InRange(Ui.Num(main.txt_To_5), 800, 1200)
                   ' Nozzle pressure ratio is nozzle-entry total pressure over ambient pressure at
                   ' altitude, checked to two decimals.
                   Assert.Equal(Ui.Num(main.txt_Po_5) / Ui.Num(main.txt_Alt_Press), Ui.Num(main.Txt_NPR), 2)
                   Assert.Equal("Choked", main.Lbl_choked.Text)
                   Assert.True(Ui.Num(main.txt_Gross_Thrust) > 0)
                   ' Intake momentum drag is mass flow times flight velocity, about 20 × 269 ≈
                   ' 5380 N here, and net thrust is gross thrust minus that drag.
                   Assert.Equal(20 * Ui.Num(main.Txt_Flight_VEL), Ui.Num(main.txt_IntakeMom), 0)
                   Assert.Equal(Ui.Num(main.txt_Gross_Thrust) - Ui.Num(main.txt_IntakeMom), Ui.Num(main.txt_Net_Thrust), 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnchokedTurbojetStillGivesThroatAreaAndThrust()
        Ui.Run(Sub()
                   ' At rest, with a pressure ratio of 2 and 600 K, the nozzle does not choke, yet
                   ' the throat area and thrust must still be filled in.
                   Dim main = Engine("0", "20", "2", "600")
                   Ui.Click(main.Btn_EngineCalc)
                   Assert.Equal("Unchoked", main.Lbl_choked.Text)
                   Assert.True(Ui.Num(main.txt_Throat_Area) > 0)
                   ' Real nozzle flow is the 20 kg/s intake flow times the discharge coefficient,
                   ' left at 0.98.
                   Assert.Equal(20 * 0.98, Ui.Num(main.Txt_Nozz_Mdotreal), 2)
                   Assert.True(Ui.Num(main.txt_Gross_Thrust) > 0)
                   Assert.True(Ui.Num(main.txt_Net_Thrust) > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub CompressorRatioThatIsNotANumberFallsBackToTheDefault()
        Ui.Run(Sub()
                   ' A lone "." is not a number. The calculation must warn, put back 8 and still
                   ' run, as the filled compressor exit pressure shows.
                   Dim main = Engine("0.8", "20", ".", "1200")
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_EngineCalc))
                   Assert.Contains(seen, Function(s) s.StartsWith("Compressor pressure ratio must be set to a number"))
                   Assert.Equal(8, Ui.Num(main.Txt_Comp_ratio))
                   Assert.NotEqual("", main.txt_Po_3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TurbofanCycleGivesBypassThrust()
        Ui.Run(Sub()
                   ' An intake flow of 100 kg/s with bypass ratio 4 splits into 100 × 4/5 = 80
                   ' kg/s through the fan duct and 20 kg/s through the core.
                   Dim main = Engine("0.8", "100", "8", "1200")
                   PickEngine(main, True)
                   Try
                       Assert.True(main.Txt_Fan_PR.Visible)
                       Ui.Type(main.Txt_Bypass_Ratio, "4")
                       Ui.Type(main.Txt_Fan_PR, "1.6")
                       Ui.Type(main.Txt_Fan_Eff, "0.9")
                       Ui.Click(main.Btn_EngineCalc)
                       Assert.Equal(80, Ui.Num(main.Txt_Fan_Mdot), 2)
                       Assert.Equal(20, Ui.Num(main.Txt_Nozz_mdot), 2)
                       ' The fan ratio stacks in front of the compressor ratio, so Po3 = 8 × 1.6 ×
                       ' Po2 within 0.01 %.
                       Assert.InRange(Ui.Num(main.txt_Po_3) / (8 * 1.6 * Ui.Num(main.txt_Po_2)), 0.9999, 1.0001)
                       Assert.True(Ui.Num(main.Txt_Fan_ExitMach) > 0)
                       Assert.InRange(Ui.Num(main.txt_Byp_GrossT), 25000, 35000)
                       ' Bypass gross thrust must stay within 10 N of fan-duct mass flow times fan
                       ' exit velocity.
                       Assert.InRange(Ui.Num(main.txt_Byp_GrossT) - 80 * Ui.Num(main.Txt_Fan_ExitVel), -10, 10)
                       Assert.True(Ui.Num(main.txt_Net_Thrust) > 0)
                   Finally
                       PickEngine(main, False)
                   End Try
                   Assert.False(main.Txt_Fan_PR.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub FanInputsAreFilteredAndChecked()
        Ui.Run(Sub()
                   Dim main = Engine("0.8", "100", "8", "1200")
                   PickEngine(main, True)
                   Try
                       ' A ratio of .25 gives 100 × 0.25/1.25 = 20 kg/s of fan flow, updated as
                       ' the text changes, with no calculate click.
                       Ui.Type(main.Txt_Bypass_Ratio, ".25")
                       Assert.Equal(20, Ui.Num(main.Txt_Fan_Mdot), 2)
                       ' Non-numeric characters are dropped as they are typed, so "4x" leaves 4
                       ' and 80 kg/s.
                       Ui.Type(main.Txt_Bypass_Ratio, "4x")
                       Assert.Equal("4", main.Txt_Bypass_Ratio.Text)
                       Assert.Equal(80, Ui.Num(main.Txt_Fan_Mdot), 2)
                       ' A fan pressure ratio outside 1 to 1.9 is refused with a message, and 1.4
                       ' is put back.
                       Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_Fan_PR, "2.5"))
                       Assert.Contains(seen, Function(s) s.StartsWith("Please enter a Fan pressure Ratio between 1 and 1.9"))
                       Assert.Equal(1.4, Ui.Num(main.Txt_Fan_PR))
                       Ui.Type(main.Txt_Fan_Eff, "0.a9")
                       Assert.Equal("0.9", main.Txt_Fan_Eff.Text)
                   Finally
                       PickEngine(main, False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub EngineDiagramShowsTheStations()
        Ui.Run(Sub()
                   Dim main = Engine("0.8", "20", "8", "1200")
                   Dim diagram = Ui.Forms.frmEngineDiagram
                   Dim image As System.Drawing.Image = Nothing
                   ' The image is read while the diagram window is open, and that window's caption
                   ' is the only text caught.
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_ShowEngineDiagram), Sub(f) image = diagram.Picbx_EngineStations.Image)
                   Assert.Equal({"Engine Stations"}, seen)
                   Assert.NotNull(image)
               End Sub)
    End Sub
End Class
