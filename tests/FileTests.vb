Imports System.IO

Public Class FileTests
    ''' <summary>
    ''' A new GUID name in the temp folder keeps files of separate tests apart, and each caller
    ''' deletes its file at the end.
    ''' </summary>
    Private Shared Function TempFile(extension As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
    End Function

    ''' <summary>Runs a File menu item whose file dialog is answered with the file.</summary>
    Private Shared Function WithFile(item As ToolStripMenuItem, file As String, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        ' The file is passed to the file chooser for every window except the debug reader, which
        ' goes to answer instead. A caller that may meet the debug reader must therefore pass
        ' answer, or the Nothing default is called.
        Return Ui.Answering(Sub() item.PerformClick(),
                            Sub(f)
                                If TypeOf f Is Aero.frm_DebugRead Then
                                    answer(f)
                                Else
                                    Ui.ChooseFile(f, file)
                                End If
                            End Sub)
    End Function

    ''' <summary>
    ''' Builds a snapshot of the window as strings, so two snapshots compare with one Assert.Equal.
    ''' Box texts and combo items go through CDbl, so "2" and "2.0" match, while non-numeric text
    ''' throws. The tail adds the tab order, the module's Switches, three radio states, the notes
    ''' with trailing whitespace cut, and the first constant.
    ''' </summary>
    Private Shared Function State(main As Aero.Aero_1) As String()
        Dim boxes As Control() = {main.Txt_SL_Press, main.Txt_SL_Temp, main.Txt_SL_Viscosity, main.Txt_Altitude, main.Txt_Flight_Mach,
                                  main.Txt_StagTemp, main.Txt_NPR, main.txt_Dia_Input, main.Txt_Comp_ratio, main.txt_To_4, main.Cmb_Shock_Theta,
                                  main.Txt_RootChord, main.Txt_TipChord, main.Txt_SemiSpan, main.Txt_LE_Sweep, main.Txt_FuzJuncWidth}
        ' These combo boxes keep lists of entered values, and a reload must bring back the whole
        ' list, not only the shown text.
        Dim lists As ComboBox() = {main.Txt_Altitude, main.Txt_Flight_Mach, main.Txt_StagTemp, main.Txt_NPR, main.Cmb_Shock_Theta}
        Return boxes.Select(Function(b) b.Name & "=" & CDbl(b.Text)) _
            .Concat(lists.Select(Function(l) l.Name & ":" & String.Join(",", l.Items.Cast(Of Object).Select(Function(i) CDbl(i))))) _
            .Concat({String.Join(",", main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name)),
                     String.Join(",", Aero.mdl_Public.Switches), CStr(main.Radio_Obl_Strong.Checked), CStr(main.Radio_NozzleDia.Checked),
                     CStr(main.Radio_FLMach.Checked), main.Txt_Notes.Text.TrimEnd(), CStr(Aero.mdl_Public.Constants(0))}).ToArray()
    End Function

    <Fact>
    Public Sub SaveAndOpenGiveBackTheSameState()
        Ui.Run(Sub()
                   ' A Mach 2 flight with nozzle by diameter, normal and strong oblique shocks,
                   ' wing and two-line notes fills most sections of the saved file.
                   Dim main = Ui.Flying("1000", "2")
                   main.ShockClicker.Checked = True
                   main.WingClicker.Checked = True
                   main.NotesClicker.Checked = True
                   main.Radio_NozzleDia.Checked = True
                   Ui.Type(main.txt_Dia_Input, "0.3")
                   Ui.Type(main.Txt_StagTemp, "700")
                   Ui.Type(main.Txt_NPR, "3")
                   Ui.Click(main.Btn_CalcExitArea)
                   Ui.Click(main.Btn_Calc_NorShk)
                   Ui.Type(main.Cmb_Shock_Theta, "10")
                   main.Radio_Obl_Strong.Checked = True
                   Ui.Click(main.Btn_Calc_OblShk)
                   For Each box In {main.Txt_RootChord, main.Txt_TipChord, main.Txt_SemiSpan, main.Txt_LE_Sweep, main.Txt_FuzJuncWidth}
                       Ui.Type(box, "2")
                   Next
                   Ui.Click(main.Btn_CalcWing)
                   main.Txt_Notes.Text = "Run 3" & vbCrLf & "second line"
                   Dim before = State(main)
                   ' Cancelling the Open dialog must leave every part of the snapshot unchanged.
                   Ui.Answering(Sub() main.OpenToolStripMenuItem.PerformClick(), AddressOf Ui.Cancel)
                   Assert.Equal(before, State(main))
                   Dim file = TempFile(".txt")
                   WithFile(main.SaveToolStripMenuItem, file)
                   Dim saved = IO.File.ReadAllLines(file)
                   ' Constants are found by their CONSTANTS header rather than a fixed line. The
                   ' fourth line after it holds specific heat and the eighth holds gamma, each
                   ' written with its own decimal-place setting.
                   Dim constants = Array.IndexOf(saved, "CONSTANTS")
                   Assert.Equal(Aero.mdl_Public.sl_cp.ToString(Aero.mdl_Public.GasConst_DP), saved(constants + 4))
                   Assert.Equal(Aero.mdl_Public.SL_Gamma.ToString(Aero.mdl_Public.Gamma_DP), saved(constants + 8))
                   ' Reset and unchecking Shock clear the window first, so a later match shows
                   ' that Open itself restores values, lists, radios and the Shock tab.
                   main.ResetToolStripMenuItem.PerformClick()
                   main.ShockClicker.Checked = False
                   WithFile(main.OpenToolStripMenuItem, file)
                   Assert.Equal(before, State(main))
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenReadsTheTurbineInletTemperatureAndAShockSectionOfAnyLength()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Ui.Type(main.Txt_Altitude, "1000")
                   ' Flight speed is entered as a 700 m/s velocity, not a Mach number, so after
                   ' the reload the velocity radio must be the checked one.
                   Ui.Type(main.Txt_Flight_VEL, "700")
                   main.EngineClicker.Checked = True
                   Ui.Type(main.Txt_IMF, "20")
                   Ui.Type(main.txt_To_4, "1300")
                   Ui.Click(main.Btn_EngineCalc)
                   main.ShockClicker.Checked = True
                   Ui.Click(main.Btn_Calc_NorShk)
                   main.WingClicker.Checked = True
                   Ui.Type(main.Txt_RootChord, "3")
                   Ui.Click(main.Btn_CalcWing)
                   Dim file = TempFile(".txt")
                   WithFile(main.SaveToolStripMenuItem, file)
                   WithFile(main.OpenToolStripMenuItem, file)
                   ' Only a normal shock was run, so the ramp angle reads "0". A root chord of 3
                   ' shows the wing values after the shock section still land in the right boxes.
                   Assert.Equal(1300, Ui.Num(main.txt_To_4))
                   Assert.Equal(700, Ui.Num(main.Txt_Flight_VEL))
                   Assert.True(main.Radio_FLVelocity.Checked)
                   Assert.Equal("0", main.Cmb_Shock_Theta.Text)
                   Assert.Equal(3, Ui.Num(main.Txt_RootChord))
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportXmlWritesTheNamedValues()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Dim file = TempFile(".xml")
                   WithFile(main.ExportXMLToolStripMenuItem, file)
                   Dim xml = XDocument.Load(file)
                   ' value finds the first element with a child whose text is the given name and
                   ' returns that element's last child, so each entry holds a name followed by its
                   ' value.
                   Dim value = Function(name As String) xml.Descendants().First(Function(n) n.Elements().Any(Function(c) c.Value = name)).Elements().Last().Value
                   Assert.Equal(Aero.mdl_Public.SL_Gamma.ToString(Aero.mdl_Public.Gamma_DP), value("Sea Level Gamma"))
                   Assert.Equal(-0.0065, CDbl(value("Lapse Rate")))
                   ' Tropopause altitude must match column H of the second Lapsetable row to one
                   ' decimal.
                   Assert.Equal(CDbl(Aero.mdl_Public.Lapsetable.Rows(1)("H")), CDbl(value("Tropopause Altitude")), 1)
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetBringsBackTheStartState()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Ui.Click(main.btn_useISA)
                   Ui.Type(main.Txt_Altitude, "5000")
                   Ui.Type(main.Txt_Flight_VEL, "700")
                   main.ShockClicker.Checked = True
                   Ui.Type(main.Cmb_Shock_Theta, "10")
                   Ui.Click(main.Btn_Calc_OblShk)
                   main.EngineClicker.Checked = True
                   main.NotesClicker.Checked = True
                   main.Txt_Notes.Text = "x"
                   ' Reset must empty the flight inputs and results, and put sea-level pressure
                   ' back to 101325 Pa and turbine inlet temperature back to 1200 K. It must also
                   ' hide the Engine and Notes tabs and zero the module-level results table, net
                   ' thrust and oblique shock data.
                   main.ResetToolStripMenuItem.PerformClick()
                   Assert.Equal("", main.Txt_Altitude.Text)
                   Assert.Empty(main.Txt_Altitude.Items)
                   Assert.Equal("", main.Txt_Flight_VEL.Text)
                   Assert.Equal("", main.txt_Alt_Press.Text)
                   Assert.Equal("101325", main.Txt_SL_Press.Text)
                   Assert.Equal("", main.Txt_Notes.Text)
                   Assert.Equal(1200, Ui.Num(main.txt_To_4))
                   Assert.DoesNotContain(main.Engine, main.TabControl1.TabPages.Cast(Of TabPage))
                   Assert.DoesNotContain(main.Notes, main.TabControl1.TabPages.Cast(Of TabPage))
                   Assert.Equal(0, Aero.mdl_Public.Resultstable.Rows.Count)
                   Assert.Equal(0D, Aero.mdl_Public.Net_Thr)
                   Assert.Equal(0D, Aero.mdl_Public.DataOblShocks(0))
                   Assert.Equal("", main.Txt_Shock_8.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ProjectTitleNamesTheWindow()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim title = Ui.Forms.frmProjectTitle
                   ' setTitle types the text into the Project Title dialog and presses its save
                   ' button while the dialog is open.
                   Dim setTitle = Sub(text As String)
                                      Ui.Answering(Sub() main.ProjectTitleToolStripMenuItem.PerformClick(),
                                                   Sub(f)
                                                       title.txt_ProjectTitle.Text = text
                                                       title.btn_saveProjTitle.PerformClick()
                                                   End Sub)
                                  End Sub
                   setTitle("Nozzle study")
                   Assert.Equal("Nozzle study", main.Text)
                   ' An empty title gives back the default caption, built from "Aero " and the
                   ' version.
                   setTitle("")
                   Assert.Equal("Aero " & Aero.mdl_Public.CurrentVersion, main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DebugReadListsTheFileBeforeLoading()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim file = TempFile(".txt")
                   WithFile(main.SaveToolStripMenuItem, file)
                   ' With debug on, Open first lists the file in the debug reader. Its item count
                   ' is taken, and it is closed so loading can go on.
                   Ui.Forms.frmOptions.Chk_Debug.Checked = True
                   Try
                       Dim listed = 0
                       WithFile(main.OpenToolStripMenuItem, file,
                                Sub(f)
                                    listed = Ui.Forms.frm_DebugRead.Lst_DebugRead.Items.Count
                                    Ui.Forms.frm_DebugRead.Btn_Close.PerformClick()
                                End Sub)
                       ' The reader lists one item per line of the file.
                       Assert.Equal(IO.File.ReadAllLines(file).Length, listed)
                   Finally
                       Ui.Forms.frmOptions.Chk_Debug.Checked = False
                   End Try
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Dim closing = False
                   ' The test cancels the close that it sees, so the other tests keep the window.
                   Dim keep As FormClosingEventHandler = Sub(s, e)
                                                             closing = True
                                                             e.Cancel = True
                                                         End Sub
                   AddHandler main.FormClosing, keep
                   ' The handler is removed straight after the click so that later closes are not
                   ' cancelled.
                   main.ExitToolStripMenuItem.PerformClick()
                   RemoveHandler main.FormClosing, keep
                   Assert.True(closing)
               End Sub)
    End Sub
End Class
