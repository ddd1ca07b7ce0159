''' <summary>
''' These tests open the Tools menu dialogs and check how they change later calculations. Constants
''' and Options open their dialog through Ui.Answering, let the caller change it, press its save
''' button and return the recorded window texts, so refusal messages can be asserted. Settings end
''' up in shared state such as Aero.mdl_Public.Constants, Switches and eff_polytropic, and in forms
''' that every test reuses. Several tests therefore end by restoring what they changed, with
''' Defaults as the reset for constants.
''' </summary>
Public Class ToolsTests
    ''' <summary>Tools > Constants, with the dialog set up by change and then saved.</summary>
    Private Shared Function Constants(main As Aero.Aero_1, change As Action(Of Aero.frmConstants)) As List(Of String)
        Dim dialog = Ui.Forms.frmConstants
        Return Ui.Answering(Sub() main.OptionsToolStripMenuItem.PerformClick(),
                            Sub(f)
                                ' Only the constants dialog is changed and saved; refusal messages
                                ' from Save come back in the returned list.
                                If f Is dialog Then
                                    change(dialog)
                                    dialog.btn_Save_Options.PerformClick()
                                End If
                            End Sub)
    End Function

    ''' <summary>Tools > Options, with the dialog set up by change and then saved.</summary>
    Private Shared Function Options(main As Aero.Aero_1, change As Action(Of Aero.frmOptions)) As List(Of String)
        Dim dialog = Ui.Forms.frmOptions
        Return Ui.Answering(Sub() main.OptionsToolStripMenuItem1.PerformClick(),
                            Sub(f)
                                ' Unlike Constants there is no check on the form: the answer runs
                                ' for whatever non-message modal window the menu opens.
                                change(dialog)
                                dialog.btn_Save_DPs.PerformClick()
                            End Sub)
    End Function

    Private Shared Sub Defaults(main As Aero.Aero_1)
        ' Default constants is pressed and then Save, since Constants always saves after change.
        Constants(main, Sub(d) d.btn_Default_Constants.PerformClick())
    End Sub

    <Fact>
    Public Sub ConstantsAreUsedByTheNextCalculation()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Try
                       ' With the gas constant at 300, Use ISA gives a density of 101325 / (300 ×
                       ' 288.15) ≈ 1.172, against about 1.225 at 287.06.
                       Constants(main, Sub(d) d.Txt_Constant_1.Text = "300")
                       Ui.Click(main.btn_useISA)
                       Assert.Equal(1.172, Ui.Num(main.txt_SL_Dens), 3)
                       Constants(main, Sub(d)
                                           d.Txt_Constant_1.Text = "287.06"
                                           d.Txt_Constant_6.Text = "9.7"
                                       End Sub)
                       ' Use ISA is pressed again after the new constants and before the altitude
                       ' is typed.
                       Ui.Click(main.btn_useISA)
                       Ui.Type(main.Txt_Altitude, "10000")
                       ' The expected window lies above the 26499.9 that standard constants give
                       ' at 10000 in OptionsSetDecimalsAndShowTheirBoxes.
                       Assert.InRange(Ui.Num(main.txt_Alt_Press), 26860, 26920)
                   Finally
                       ' Restores the shared constants even when an assertion fails.
                       Defaults(main)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ConstantsOutsideTheLimitsAreRefused()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   ' Typed key by key, so the box's key filter and change handlers see 5000 as a
                   ' user would enter it; Save then refuses it with a message box.
                   Dim seen = Constants(main, Sub(d) Ui.Type(d.Txt_Constant_1, "5000"))
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a number for the Gas Constant of between 0 and 4500"))
                   ' After the refusal the box shows 287.06 again.
                   Assert.Equal("287.06", Ui.Forms.frmConstants.Txt_Constant_1.Text)
                   seen = Constants(main, Sub(d) Ui.Type(d.Txt_Constant_2, "350"))
                   ' Zero Celsius has its own range, 200 to 300, so 350 is refused as well.
                   Assert.Contains(seen, Function(s) s.StartsWith("Please enter a number for Zero Celsius of between 200 and 300"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DefaultsBringBackTheStandardConstants()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   ' Three settings change together; the assertions after Defaults check that each
                   ' one came back.
                   Constants(main, Sub(d)
                                       d.Txt_Constant_1.Text = "300"
                                       d.Txt_Constant_6.Text = "9.7"
                                       d.Cmb_Atmos_DaySelector.Text = "Hot Day"
                                   End Sub)
                   Defaults(main)
                   Assert.Equal(287.06D, Aero.mdl_Public.Constants(0))
                   Assert.Equal(9.80665D, Aero.mdl_Public.Constants(5))
                   Assert.Equal("287.06", Ui.Forms.frmConstants.Txt_Constant_1.Text)
                   ' After the reset, H in lapse-table row 1 is expected near 11000.
                   Assert.InRange(CDbl(Aero.mdl_Public.Lapsetable.Rows(1)("H")), 10900, 11100)
                   Assert.Equal(288.15, Ui.Num(main.Txt_SL_Temp))
               End Sub)
    End Sub

    <Fact>
    Public Sub HotDayChangesSeaLevelAndTheLapseTable()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Try
                       ' Hot Day alone moves sea-level temperature to 312.6 and sets Switches(3)
                       ' to 2; Defaults in Finally sets it back to 0.
                       Constants(main, Sub(d) d.Cmb_Atmos_DaySelector.Text = "Hot Day")
                       Assert.Equal(312.6, Ui.Num(main.Txt_SL_Temp))
                       Assert.Equal(2, Aero.mdl_Public.Switches(3))
                       ' The altitude slider's maximum follows Limits(0).
                       Assert.Equal(CInt(Aero.mdl_Public.Limits(0)), main.Trck_altitude.Maximum)
                       Ui.Click(main.btn_useISA)
                       Ui.Type(main.Txt_Altitude, "1000")
                       ' At 1000 the temperature stays above 300, higher than the standard
                       ' sea-level 288.15.
                       Assert.True(Ui.Num(main.txt_Alt_Temp) > 300)
                   Finally
                       Defaults(main)
                   End Try
                   Assert.Equal(0, Aero.mdl_Public.Switches(3))
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsSetDecimalsAndShowTheirBoxes()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Try
                       ' Three pressure decimals and three check boxes are saved together; each is
                       ' checked below.
                       Options(main, Sub(o)
                                         o.Num_Press_DP.Value = 3
                                         o.Chk_Fluids.Checked = True
                                         o.Chk_NonSI.Checked = True
                                         o.Chk_Debug.Checked = True
                                     End Sub)
                       Ui.Click(main.btn_useISA)
                       Ui.Type(main.Txt_Altitude, "10000")
                       ' 26499.9 at 10000, now shown with three decimals.
                       Assert.Equal("26499.900", main.txt_Alt_Press.Text)
                       Assert.True(main.txt_Alt_Prandtl.Visible)
                       Assert.True(main.txt_AltFeet.Visible)
                       Assert.True(main.txt_TempT.Visible)
                   Finally
                       ' Back to one pressure decimal and every box off; the hidden Prandtl box
                       ' afterwards shows that this save took effect.
                       Options(main, Sub(o)
                                         o.Num_Press_DP.Value = 1
                                         o.Chk_Fluids.Checked = False
                                         o.Chk_NonSI.Checked = False
                                         o.Chk_Debug.Checked = False
                                     End Sub)
                   End Try
                   Assert.False(main.txt_Alt_Prandtl.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CalculateTemperatureRiseWorksOutTheStagnationTemperature()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Try
                       Options(main, Sub(o)
                                         o.Chk_CalcTempRise.Checked = True
                                         o.txt_Eff_polytropic.Text = "0.9"
                                     End Sub)
                       ' With the rise calculated, the stagnation temperature box is disabled
                       ' instead of being typed into.
                       Assert.False(main.Txt_StagTemp.Enabled)
                       Ui.Click(main.btn_useISA)
                       Ui.Type(main.Txt_Altitude, "0")
                       Ui.Type(main.Txt_NPR, "2")
                       ' Expected 288.15 × 2^(0.4 / (0.9 × 1.4)) = 288.15 × 2^0.3175 ≈ 288.15 ×
                       ' 1.2461 ≈ 359.1, which precision 0 compares as 359.
                       Assert.Equal(288.15 * 2 ^ (0.4 / (0.9 * 1.4)), Ui.Num(main.Txt_StagTemp), 0)
                   Finally
                       Options(main, Sub(o) o.Chk_CalcTempRise.Checked = False)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PolytropicEfficiencyMustBeANumberUpToOne()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Try
                       ' 5 is a number but above 1, so Save refuses it and eff_polytropic keeps
                       ' its old value.
                       Dim seen = Options(main, Sub(o) o.txt_Eff_polytropic.Text = "5")
                       Assert.Contains(seen, Function(s) s.StartsWith("Polytropic Efficiency must be between 0 and 1"))
                       Assert.NotEqual(5D, Aero.mdl_Public.eff_polytropic)
                       ' A lone "." gets the not-a-number message instead of the range one.
                       seen = Options(main, Sub(o) o.txt_Eff_polytropic.Text = ".")
                       Assert.Contains(seen, Function(s) s.StartsWith("Polytropic Efficiency must be a number"))
                   Finally
                       ' The value 1 set here is the one the check after Finally expects to be
                       ' stored.
                       Options(main, Sub(o) o.txt_Eff_polytropic.Text = "1")
                   End Try
                   Assert.Equal(1D, Aero.mdl_Public.eff_polytropic)
               End Sub)
    End Sub

    <Fact>
    Public Sub ConductivityModelsGiveThePrandtlNumber()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   ' Selects one conductivity model, saves, runs Use ISA again and reads the
                   ' sea-level Prandtl number.
                   Dim prandtl = Function(model As Func(Of Aero.frmOptions, RadioButton))
                                     Options(main, Sub(o) model(o).Checked = True)
                                     Ui.Click(main.btn_useISA)
                                     Return Ui.Num(main.txt_SL_Prandtl)
                                 End Function
                   Try
                       ' Each model gives its own Prandtl number, compared to three decimals.
                       Assert.Equal(0.705, prandtl(Function(o) o.Radio_Suther), 3)
                       Assert.Equal(0.707, prandtl(Function(o) o.Radio_Poly), 3)
                       Assert.Equal(0.709, prandtl(Function(o) o.Radio_PwrLaw), 3)
                   Finally
                       ' Leaves the power-law model selected after the test.
                       Options(main, Sub(o) o.Radio_PwrLaw.Checked = True)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PickListFillsADropDownThatCalculates()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Dim picks = Ui.Forms.frm_pickLists
                   Dim generated As String() = Nothing
                   ' The answer drives the pick-list form without checking which form it was
                   ' given, so any other non-message modal window would get the same calls.
                   Ui.Answering(Sub() main.PickListsToolStripMenuItem.PerformClick(),
                                Sub(f)
                                    ' 0 to 10000 in steps of 2500 gives five values with the upper
                                    ' bound included: 0, 2500, 5000, 7500, 10000.
                                    Ui.Type(picks.txt_PickL_Lwr, "0")
                                    Ui.Type(picks.txt_PickL_Step, "2500")
                                    Ui.Type(picks.txt_PickL_Upper, "10000")
                                    picks.btn_PickL_Generate.PerformClick()
                                    generated = picks.lst_Picklist.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()
                                    ' Applying to Altitude turns the list into the altitude
                                    ' drop-down's items, held as Decimals.
                                    picks.cmb_picklist.Text = "Altitude"
                                    picks.btn_Picklst_Apply.PerformClick()
                                End Sub)
                   Assert.Equal({"0", "2500", "5000", "7500", "10000"}, generated)
                   Assert.Equal({0D, 2500D, 5000D, 7500D, 10000D}, main.Txt_Altitude.Items.Cast(Of Object).Select(Function(i) CDec(i)))
                   ' Selecting index 4, which is 10000, calculates without typing and gives the
                   ' same 26499.9 as typing 10000.
                   main.Txt_Altitude.SelectedIndex = 4
                   Assert.Equal(26499.9, Ui.Num(main.txt_Alt_Press))
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim version = ""
                   ' The label is read inside the answer, before the About window closes.
                   Ui.Answering(Sub() main.AboutToolStripMenuItem.PerformClick(), Sub(f) version = Ui.Forms.frmAbout.Label_Description.Text)
                   Assert.Equal("v" & Aero.mdl_Public.CurrentVersion, version)
                   ' Four dot-separated numbers after the v.
                   Assert.Matches("^v\d+\.\d+\.\d+\.\d+$", version)
               End Sub)
    End Sub
End Class
