''' <summary>
''' Checks convergent nozzle sizing on the main window for a 1000 m ISA flight at Mach 0.8. Nozzle
''' types stagnation temperature, nozzle pressure ratio and, if given, mass flow. Each test then
''' presses the exit area button and reads the throat, exit and thrust boxes. Several tests run
''' choked, then unchoked, then choked again to check that boxes cleared by the unchoked run come
''' back. Input checks type a bad value, match the start of the warning and read the value put back.
''' </summary>
Public Class NozzleTests
    ''' <summary>Use ISA, 1000 m, Mach 0.8, then the nozzle inputs typed on the Nozzle tab.</summary>
    Friend Shared Function Nozzle(stagTemp As String, npr As String, Optional massFlow As String = Nothing) As Aero.Aero_1
        Dim main = Ui.Flying("1000", "0.8")
        Ui.Type(main.Txt_StagTemp, stagTemp)
        Ui.Type(main.Txt_NPR, npr)
        ' Leaving mass flow out keeps whatever the box already holds, which the diameter, area and
        ' empty-input cases rely on.
        If massFlow IsNot Nothing Then Ui.Type(main.Txt_Nozz_mdot, massFlow)
        Return main
    End Function

    <Fact>
    Public Sub ChokedNozzleByMassFlowSizesThroatAndExit()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   Assert.Equal("Choked", main.Lbl_choked.Text)
                   ' At 700 K, NPR 3 and 20 kg/s the throat is about 0.0489 m², so its diameter is
                   ' √(4 × 0.0489/π) ≈ 0.249 m.
                   Assert.InRange(Ui.Num(main.txt_Throat_Area), 0.0488, 0.049)
                   Assert.Equal(0.249, Ui.Num(main.txt_Throat_Dia), 3)
                   Assert.Equal(0.0534, Ui.Num(main.txt_ExitArea), 4)
                   ' Exit pressure equals ambient pressure, so the 0.0534 m² exit gives full
                   ' expansion.
                   Assert.Equal(Ui.Num(main.txt_Alt_Press), Ui.Num(main.txt_ExitPress), 0)
                   Assert.InRange(Ui.Num(main.txt_Gross_Thrust), 12200, 12400)
                   Assert.Equal(1.0, Ui.Num(main.txt_ThroatMach))
                   Assert.NotEqual("", main.txt_Exit_Re.Text)
                   Assert.NotEqual("", main.txt_ExitU.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnchokedNozzleClearsTheExitBoxes()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   ' At NPR 1.5 the flow stays subsonic. With γ = 1.4 the isentropic throat Mach
                   ' would be √(5 × (1.5^0.2857 − 1)) ≈ 0.78, close to the 0.79 expected, since
                   ' the throat gamma follows temperature.
                   Ui.Type(main.Txt_NPR, "1.5")
                   Ui.Click(main.Btn_CalcExitArea)
                   Assert.Equal("Unchoked", main.Lbl_choked.Text)
                   Assert.Equal(0.79, Ui.Num(main.txt_ThroatMach), 2)
                   ' An unchoked nozzle has no expanding exit section, so the exit boxes must be
                   ' emptied.
                   Assert.Equal("", main.txt_ExitArea.Text)
                   Assert.Equal("", main.txt_ExitMach.Text)
                   Assert.Equal("", main.txt_Exit_gamma.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChokedRunGivesTheSameResultsAfterAnUnchokedOne()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   ' Texts are compared exactly, so the second choked run must restore the same
                   ' values, not just close ones.
                   Dim throatTemp = main.txt_ThroatTemp.Text
                   Dim exitArea = main.txt_ExitArea.Text
                   Ui.Type(main.Txt_NPR, "1.5")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Type(main.Txt_NPR, "3")
                   Ui.Click(main.Btn_CalcExitArea)
                   Assert.Equal(throatTemp, main.txt_ThroatTemp.Text)
                   Assert.Equal(exitArea, main.txt_ExitArea.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NozzleByThroatDiameterOrAreaGivesTheMassFlow()
        Ui.Run(Sub()
                   ' The first run at 1500 K leaves earlier results behind, and the diameter run
                   ' at 700 K must not depend on them.
                   Dim main = Nozzle("1500", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Type(main.Txt_StagTemp, "700")
                   main.Radio_NozzleDia.Checked = True
                   Ui.Type(main.txt_Dia_Input, "0.3")
                   Ui.Click(main.Btn_CalcExitArea)
                   ' Temperature and NPR match the 20 kg/s case, so flow scales with area: 20 ×
                   ' (0.3/0.249)² ≈ 28.9 kg/s.
                   Assert.Equal(28.9, Ui.Num(main.Txt_Nozz_mdot), 1)
                   ' Throat gamma must equal the temperature function evaluated at the shown
                   ' throat temperature, to three decimals.
                   Assert.Equal(Aero.mdl_Tempvariation.Gamma_funct_T(CDec(main.txt_ThroatTemp.Text)), CDec(main.txt_Throat_Gamma.Text), 3)
                   ' The diameter run filled the area box. Feeding that area back must give the
                   ' same flow and a 0.3 m diameter.
                   Dim area = main.Txt_ThroatArea_Input.Text
                   main.Radio_NozzleArea.Checked = True
                   Ui.Type(main.Txt_ThroatArea_Input, area)
                   Ui.Click(main.Btn_CalcExitArea)
                   Assert.Equal(28.9, Ui.Num(main.Txt_Nozz_mdot), 1)
                   Assert.Equal(0.3, Ui.Num(main.txt_Throat_Dia), 3)
               End Sub)
    End Sub

    <Fact>
    Public Sub EmptyThroatDiameterOrAreaIsAskedFor()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3")
                   main.Radio_NozzleDia.Checked = True
                   Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_CalcExitArea))
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a nozzle diameter"))
                   ' An empty diameter is answered with the 0.1 m default.
                   Assert.Equal(0.1, Ui.Num(main.txt_Throat_Dia), 3)
                   main.Radio_NozzleArea.Checked = True
                   ' The area box is emptied by hand because the diameter run may have filled it.
                   main.Txt_ThroatArea_Input.Text = ""
                   seen = Ui.Answering(Sub() Ui.Click(main.Btn_CalcExitArea))
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a nozzle area"))
               End Sub)
    End Sub

    <Fact>
    Public Sub NprThatIsNotANumberIsAskedFor()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3")
                   Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_NPR, "."))
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a nozzle NPR"))
                   ' An NPR that is not a number is replaced by 1.9.
                   Assert.Equal(1.9, Ui.Num(main.Txt_NPR))
               End Sub)
    End Sub

    <Fact>
    Public Sub DischargeCoefficientScalesTheRealMassFlow()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Type(main.Txt_NozzCD, "0.9")
                   ' Real flow follows the coefficient as it is typed: 20 × 0.9 = 18 kg/s. A
                   ' coefficient of 1.5 is refused, and 0.98 is put back.
                   Assert.Equal(18, Ui.Num(main.Txt_Nozz_Mdotreal), 2)
                   Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_NozzCD, "1.5"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a Nozzle Discharge Coefficient"))
                   Assert.Equal(0.98, Ui.Num(main.Txt_NozzCD))
               End Sub)
    End Sub

    <Fact>
    Public Sub NozzleMassFlowOverTheLimitIsRefused()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3")
                   Dim seen = Ui.Answering(Sub() Ui.Type(main.Txt_Nozz_mdot, "2000"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Mass flow limited to 1000kg/s"))
                   ' Anything over 1000 kg/s is refused, and the box is reset to 1.
                   Assert.Equal(1, Ui.Num(main.Txt_Nozz_mdot))
               End Sub)
    End Sub

    <Fact>
    Public Sub RectangularNozzleSizesThroatAndExit()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Type(main.Txt_NPR, "1.5")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Type(main.Txt_NPR, "3")
                   Ui.Click(main.Btn_CalcExitArea)
                   ' After the choked, unchoked, choked sequence the exit aspect-ratio box must be
                   ' editable again.
                   Assert.False(main.Txt_ExitRecAR.ReadOnly)
                   Ui.Type(main.Txt_ThroatRecAR, "2")
                   Ui.Type(main.Txt_ExitRecAR, "3")
                   Ui.Click(main.btn_CalcRec_AR)
                   ' Throat aspect ratio 2 means width = 2 × height, so 2h² = 0.0489 gives h ≈
                   ' 0.156 m and w ≈ 0.313 m. Exit ratio 3 gives 3h² = 0.0534.
                   Assert.Equal(0.156, Ui.Num(main.txt_HeightStar), 3)
                   Assert.Equal(0.313, Ui.Num(main.txt_WidthStar), 3)
                   Assert.Equal(0.0534, 3 * Ui.Num(main.txt_HeightExit) ^ 2, 3)
                   Assert.NotEqual("", main.txt_Hyd_diaExit.Text)
                   Assert.NotEqual("", main.txt_Throat_Rec_Re.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThrustTabShowsIntakeMomentumAndNetThrust()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   main.ThrustClicker.Checked = True
                   Ui.Click(main.Btn_CalcExitArea)
                   Assert.Contains(main.Thrust, main.TabControl1.TabPages.Cast(Of TabPage))
                   ' Net thrust is core gross plus bypass gross minus intake momentum, summed the
                   ' same way whether or not a fan is picked.
                   Assert.Equal(Ui.Num(main.txt_Gross_Thrust) + Ui.Num(main.txt_Byp_GrossT) - Ui.Num(main.txt_IntakeMom),
                                Ui.Num(main.txt_Net_Thrust), 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub DebugShowsTheGammaIterations()
        Ui.Run(Sub()
                   Dim main = Nozzle("700", "3", "20")
                   Dim iterations = Ui.Forms.frmDisplayIterations
                   ' Debug on makes the calculation open the iterations list. The handler records
                   ' its row count, copies all rows, then clears the list.
                   Ui.Forms.frmOptions.Chk_Debug.Checked = True
                   Try
                       Dim shown = 0
                       Dim seen = Ui.Answering(Sub() Ui.Click(main.Btn_CalcExitArea),
                                               Sub(f)
                                                   shown = iterations.ListView_DisplayIterations.Items.Count
                                                   iterations.Copyall.PerformClick()
                                                   iterations.btn_clearall_list.PerformClick()
                                               End Sub)
                       Assert.True(shown > 0)
                       ' The copy shows up as a message that starts with the throat gamma's first
                       ' three characters and ends with "Selected items".
                       Assert.Contains(seen, Function(s) s.StartsWith(main.txt_Throat_Gamma.Text.Substring(0, 3)) AndAlso s.EndsWith("Selected items"))
                       Assert.Empty(iterations.ListView_DisplayIterations.Items)
                   Finally
                       ' Debug is switched off even on failure, so later nozzle runs do not open
                       ' the iterations list.
                       Ui.Forms.frmOptions.Chk_Debug.Checked = False
                   End Try
               End Sub)
    End Sub
End Class
