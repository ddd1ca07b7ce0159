''' <summary>
''' Checks the normal and oblique shock results, the wing geometry and the View menu tab handling on
''' the main window. Flight sets an ISA flight at the given altitude and Mach and shows the Shock
''' and Wing tabs. Each test types inputs, presses a calculate button and compares the boxes with
''' Mach 2 values from ideal-gas shock relations and plain trapezoid-wing geometry.
''' </summary>
Public Class ShockWingTests
    ''' <summary>Use ISA, the altitude and flight Mach, and the Shock and Wing tabs shown.</summary>
    Private Shared Function Flight(altitude As String, mach As String) As Aero.Aero_1
        Dim main = Ui.Flying(altitude, mach)
        main.ShockClicker.Checked = True
        main.WingClicker.Checked = True
        Return main
    End Function

    <Fact>
    Public Sub NormalShockGivesDownstreamValues()
        Ui.Run(Sub()
                   Dim main = Flight("0", "2")
                   Ui.Click(main.Btn_Calc_NorShk)
                   ' For a normal shock at Mach 2 with γ = 1.4: downstream Mach 0.577, static
                   ' pressure ratio 4.5 against 101325 Pa, temperature ratio 1.6875 against 288.15
                   ' K, and total pressure ratio 0.721.
                   Assert.Equal(0.58, Ui.Num(main.Txt_Shock_0), 2)
                   Assert.InRange(Ui.Num(main.Txt_Shock_5) / 101325, 4.48, 4.52)
                   Assert.InRange(Ui.Num(main.Txt_Shock_7) / 288.15, 1.68, 1.695)
                   Assert.InRange(Ui.Num(main.Txt_Shock_2) / Ui.Num(main.txt_Fl_RAM_Po), 0.715, 0.727)
                   Ui.Type(main.Txt_Flight_Mach, "0.8")
                   ' The box is emptied first, so an empty box afterwards shows that the subsonic
                   ' run wrote no result.
                   main.Txt_Shock_0.Text = ""
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_Calc_NorShk))
                   Assert.Equal({"Flight is subsonic - no shock waves generated | "}, seen)
                   Assert.Equal("", main.Txt_Shock_0.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ObliqueShockWeakAndStrong()
        Ui.Run(Sub()
                   Dim main = Flight("0", "2")
                   Ui.Type(main.Cmb_Shock_Theta, "10")
                   main.Radio_Obl_Weak.Checked = True
                   Ui.Click(main.Btn_Calc_OblShk)
                   ' At Mach 2 with a 10° ramp, the weak shock has a 39.3° angle and downstream
                   ' Mach 1.64, and the strong shock 83.7° and Mach 0.60.
                   Assert.Equal(39.3, Ui.Num(main.Txt_Shock_8), 1)
                   Assert.Equal(1.64, Ui.Num(main.Txt_Shock_12), 2)
                   main.Radio_Obl_Strong.Checked = True
                   Ui.Click(main.Btn_Calc_OblShk)
                   Assert.Equal(83.7, Ui.Num(main.Txt_Shock_8), 1)
                   Assert.Equal(0.6, Ui.Num(main.Txt_Shock_12), 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub RampAngleOverTheMaximumIsSetToTheMaximum()
        Ui.Run(Sub()
                   Dim main = Flight("0", "2")
                   ' Box 16 already holds the maximum deflection for Mach 2, about 22.97°, before
                   ' any click.
                   Assert.InRange(Ui.Num(main.Txt_Shock_16), 22.9, 23.0)
                   Ui.Type(main.Cmb_Shock_Theta, "25")
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_Calc_OblShk))
                   Assert.Contains(seen, Function(s) s.StartsWith("Ramp angle is greater than max value of"))
                   ' A 25° ramp draws a warning and is replaced by 22.9, just under the maximum,
                   ' so the next click gives a result.
                   Assert.Equal(22.9, Ui.Num(main.Cmb_Shock_Theta))
                   Ui.Click(main.Btn_Calc_OblShk)
                   Assert.NotEqual("", main.Txt_Shock_12.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub WingGeometry()
        Ui.Run(Sub()
                   Dim main = Flight("0", "2")
                   ' "3a" loses its letter as it is typed, leaving a 3 m root chord.
                   Ui.Type(main.Txt_RootChord, "3a")
                   Ui.Type(main.Txt_TipChord, "1")
                   Ui.Type(main.Txt_SemiSpan, "5")
                   Ui.Type(main.Txt_LE_Sweep, "30")
                   Ui.Type(main.Txt_FuzJuncWidth, "1")
                   Ui.Click(main.Btn_CalcWing)
                   Assert.Equal("3", main.Txt_RootChord.Text)
                   ' Span is 2 × 5 + 1 = 11 m, and reference area is (3 + 1)/2 × 5 × 2 + 3 × 1 =
                   ' 23 m². Wetted area covers both faces of the two exposed panels, 2 × 20 = 40
                   ' m².
                   Assert.Equal(11, Ui.Num(main.Txt_WingSpan))
                   Assert.Equal(23, Ui.Num(main.Txt_WingAreaRef))
                   Assert.Equal(40, Ui.Num(main.Txt_WingAreaWet))
                   ' With taper λ = 1/3, MAC = (2/3) × 3 × (1 + λ + λ²)/(1 + λ) ≈ 2.167 m and
                   ' aspect ratio is 11²/23 ≈ 5.3. The Mach normal to a 30° leading edge is 2 ×
                   ' cos 30° ≈ 1.73.
                   Assert.Equal(2.167, Ui.Num(main.Txt_MAC))
                   Assert.Equal(5.3, Ui.Num(main.Txt_Aratio))
                   Assert.Equal(1.73, Ui.Num(main.Txt_MachLENormal))
                   Assert.True(Ui.Num(main.Txt_Re) > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub WingDiagramOpens()
        Ui.Run(Sub()
                   Dim main = Flight("0", "2")
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_Wing_Dia))
                   Assert.Equal({"Wing Diagram"}, seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewMenuShowsAndHidesTabsInTheirPlaces()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim tabs = Function() String.Join(",", main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name))
                   main.ThrustClicker.Checked = True
                   main.NotesClicker.Checked = True
                   main.WingClicker.Checked = True
                   main.ShockClicker.Checked = True
                   ' Tabs keep a fixed order whatever order they are switched on in: Engine after
                   ' Flight, Thrust after Throat_Exit, then Shock, Wing and Notes last.
                   Assert.Equal("Atmosphere,Flight,Nozzle,NozzGeo,Throat_Exit,Thrust,Shock,Wing,Notes", tabs())
                   main.EngineClicker.Checked = True
                   Assert.Equal("Atmosphere,Flight,Engine,Nozzle,NozzGeo,Throat_Exit,Thrust,Shock,Wing,Notes", tabs())
                   main.ShockClicker.Checked = False
                   main.ThrustClicker.Checked = False
                   main.EngineClicker.Checked = False
                   main.NotesClicker.Checked = False
                   ' Hiding tabs leaves the others in order, and showing them again puts each back
                   ' in its own slot.
                   Assert.Equal("Atmosphere,Flight,Nozzle,NozzGeo,Throat_Exit,Wing", tabs())
                   main.NotesClicker.Checked = True
                   main.ThrustClicker.Checked = True
                   main.ShockClicker.Checked = True
                   Assert.Equal("Atmosphere,Flight,Nozzle,NozzGeo,Throat_Exit,Thrust,Shock,Wing,Notes", tabs())
                   main.WingClicker.Checked = False
                   main.EngineClicker.Checked = True
                   Assert.Equal("Atmosphere,Flight,Engine,Nozzle,NozzGeo,Throat_Exit,Thrust,Shock,Notes", tabs())
               End Sub)
    End Sub

    <Fact>
    Public Sub NotesAreKept()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   main.NotesClicker.Checked = True
                   Ui.Type(main.Txt_Notes, "Run 3")
                   ' The notes box holds focus while its tab is hidden and shown again, and its
                   ' text must survive that.
                   main.Txt_Notes.Focus()
                   main.NotesClicker.Checked = False
                   main.NotesClicker.Checked = True
                   Assert.Equal("Run 3", main.Txt_Notes.Text)
               End Sub)
    End Sub
End Class
