Imports System.IO

''' <summary>
''' These tests store nozzle results and then view them. Store runs a nozzle calculation at a given
''' NPR, stores the net thrust and answers the label dialog. The tests then check the stored-values
''' list, the shared Aero.mdl_Public.Resultstable, and the plot window built from that table. Each
''' test goes through Ui.Run and Ui.Answering, so a modal window is driven inside an answer callback
''' before it closes with OK, and anything it shows must be read there. Message boxes never reach
''' the callback; they show up only in the texts that Answering returns.
''' </summary>
Public Class StoredPlotTests
    ''' <summary>A nozzle run at the NPR, then Store thrust with NPR picked as the label.</summary>
    Private Shared Function Store(main As Aero.Aero_1, npr As String) As String
        Ui.Type(main.Txt_NPR, npr)
        ' Stays empty if the label dialog never opens; otherwise it gets the label the dialog
        ' proposes once NPR is picked, read before OK closes it, e.g. "3.00" for NPR 3.
        Dim label = ""
        Ui.Answering(Sub()
                         Ui.Click(main.Btn_CalcExitArea)
                         main.btn_Store_Thrust.PerformClick()
                     End Sub,
                     Sub(f)
                         ' Only the label dialog is driven here; any other non-message modal
                         ' window is still closed with OK by Ui, untouched.
                         If f Is Ui.Forms.frmCaptureLabel Then
                             Ui.Forms.frmCaptureLabel.cmb_CaptureList.Text = "NPR"
                             label = Ui.Forms.frmCaptureLabel.Txt_Capture_Label.Text
                             Ui.Forms.frmCaptureLabel.Btn_Capture_OK.PerformClick()
                         End If
                     End Sub)
        Return label
    End Function

    ''' <summary>
    ''' Each stored thrust as label=value, from the list item's text and its second column.
    ''' </summary>
    Private Shared Function StoredRows() As String()
        Return Ui.Forms.frmStoredValues.ListView_StoredThrust.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "=" & i.SubItems(1).Text).ToArray()
    End Function

    <Fact>
    Public Sub StoreThrustListsTheLabelAndAddsAPlotRow()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   ' On a freshly reset form there is nothing to store, so the only window is a
                   ' message box, recorded as its message, " | ", then its empty caption.
                   Dim refused = Ui.Answering(Sub() main.btn_Store_Thrust.PerformClick())
                   Assert.Equal({"Net Thrust is zero | "}, refused)
                   main = NozzleTests.Nozzle("700", "3", "20")
                   Assert.Equal("3.00", Store(main, "3"))
                   Dim thrust = Ui.Num(main.txt_Net_Thrust)
                   ' The list shows the label with the same thrust text as results row 0, so the
                   ' list and the table agree.
                   Assert.Equal({"3.00=" & CStr(Aero.mdl_Public.Resultstable.Rows(0)("Net Thrust"))}, StoredRows())
                   ' Storing adds exactly one row, and its NPR column holds the typed 3 as a
                   ' number.
                   Assert.Equal(1, Aero.mdl_Public.Resultstable.Rows.Count)
                   Assert.Equal(3D, Aero.mdl_Public.Resultstable.Rows(0)("NPR"))
                   ' Precision 0 rounds both values to whole numbers, so the displayed thrust and
                   ' the stored one need only agree to the nearest unit.
                   Assert.Equal(thrust, CDbl(Aero.mdl_Public.Resultstable.Rows(0)("Net Thrust")), 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub StoredValuesWindowCopiesExportsAndClears()
        Ui.Run(Sub()
                   Dim main = NozzleTests.Nozzle("700", "3", "20")
                   Store(main, "3")
                   Store(main, "4")
                   Dim stored = Ui.Forms.frmStoredValues
                   ' A fresh name in the temp folder, so the export cannot meet an existing file;
                   ' ChooseFile hands it to the file dialog.
                   Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
                   ' The stored-values window is modal. Inside its answer, Export opens a file
                   ' dialog whose own message loop runs the window closer again, so that dialog
                   ' reaches the Else branch while the stored window is still open.
                   Dim seen = Ui.Answering(Sub() main.Btn_Show_Stored.PerformClick(),
                                           Sub(f)
                                               If f Is stored Then
                                                   stored.btn_Copyall_Stored.PerformClick()
                                                   stored.btn_Export_Stored.PerformClick()
                                                   stored.btn_clearall_list.PerformClick()
                                               Else
                                                   Ui.ChooseFile(f, file)
                                               End If
                                           End Sub)
                   ' Read back as Decimal in store order, NPR 3 then 4, so ToString gives the text
                   ' that the copy, the message and the file are compared against.
                   Dim thrusts = Aero.mdl_Public.Resultstable.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Net Thrust"))).ToArray()
                   ' Some recorded window text begins with both thrusts separated by a line break.
                   Assert.Contains(seen, Function(s) s.StartsWith(thrusts(0).ToString() & vbCrLf & thrusts(1).ToString()))
                   ' The clipboard holds every thrust, each followed by a line break.
                   Assert.Equal(thrusts(0).ToString() & vbCrLf & thrusts(1).ToString() & vbCrLf, Clipboard.GetText())
                   Assert.Equal(thrusts.Select(Function(t) t.ToString()).ToArray(), IO.File.ReadAllLines(file))
                   ' Clearing empties the list and sets the counter box back to 0.
                   Assert.Empty(stored.ListView_StoredThrust.Items)
                   Assert.Equal("0", main.txt_CounterCheck.Text)
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub CounterResetForgetsTheStoredThrusts()
        Ui.Run(Sub()
                   Dim main = NozzleTests.Nozzle("700", "3", "20")
                   ' Set on the shared options form without saving; Finally clears it, because
                   ' later tests reuse the same My.Forms instances.
                   Ui.Forms.frmOptions.Chk_Debug.Checked = True
                   Try
                       Store(main, "3")
                       ' The counter reset empties the stored list.
                       Ui.Click(main.btn_Reset_Counter)
                       Assert.Empty(StoredRows())
                       Store(main, "4")
                       ' Only the second store is listed, yet its thrust sits in results row 1:
                       ' the reset left the first row in the table.
                       Assert.Equal({"4.00=" & CStr(Aero.mdl_Public.Resultstable.Rows(1)("Net Thrust"))}, StoredRows())
                   Finally
                       Ui.Forms.frmOptions.Chk_Debug.Checked = False
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub PlotDrawsTheStoredRows()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   ' With no results the plot refuses with one message box, "No results" captioned
                   ' "Error".
                   Assert.Equal({"No results | Error"}, Ui.Answering(Sub() main.btn_Open_Plot.PerformClick()))
                   main = NozzleTests.Nozzle("700", "3", "20")
                   ' The order 3, 6, 4 differs from the expected 3, 4, 6 below, so those checks
                   ' show that the grid and the chart order their rows by NPR.
                   For Each npr In {"3", "6", "4"}
                       Store(main, npr)
                   Next
                   Dim plot = Ui.Forms.frmPlot
                   Dim csv = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
                   ' Filled inside the answer, since the plot window closes once the callback
                   ' returns; clearedPoints starts at -1 so a callback that never runs fails its
                   ' check.
                   Dim xs As Double() = Nothing, grid As String() = Nothing, mdotXs As Double() = Nothing
                   Dim interval As Double, ymax As Double, clearedPoints = -1
                   Ui.Answering(Sub() main.btn_Open_Plot.PerformClick(),
                                Sub(f)
                                    ' The save dialog opened by Export gets the CSV path;
                                    ' everything after this runs on the plot window.
                                    If f IsNot plot Then
                                        Ui.ChooseFile(f, csv)
                                        Return
                                    End If
                                    grid = plot.Dgv_ResultsTable.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NPR").FormattedValue)).ToArray()
                                    xs = plot.cht_Plot1.Series(0).Points.Select(Function(p) p.XValue).ToArray()
                                    ' Picking this Y series redraws the chart, and every mass-flow
                                    ' point is expected to be 20.
                                    plot.Tstr_Yaxis_Selector.SelectedItem = "Nozzle Mass Flow"
                                    mdotXs = plot.cht_Plot1.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray()
                                    ' The typed axis values are not what is read back: the
                                    ' assertions expect an X interval of 1 and a Y maximum of
                                    ' 1000.
                                    plot.Tstrp_Xaxis.Text = "500"
                                    interval = plot.cht_Plot1.ChartAreas("Default").AxisX.Interval
                                    plot.Tstrp_Ymax.Text = "200000"
                                    ymax = plot.cht_Plot1.ChartAreas("Default").AxisY.Maximum
                                    ' Export runs before Clear, so the CSV still has all three
                                    ' rows; Clear then empties both the chart and the shared
                                    ' results table.
                                    plot.tstr_ExportData.PerformClick()
                                    plot.tstr_ClearData.PerformClick()
                                    clearedPoints = plot.cht_Plot1.Series(0).Points.Count
                                End Sub)
                   Assert.Equal({"3.00", "4.00", "6.00"}, grid)
                   Assert.Equal({3.0, 4.0, 6.0}, xs)
                   Assert.Equal({20.0, 20.0, 20.0}, mdotXs)
                   Assert.Equal(1, interval)
                   Assert.Equal(1000, ymax)
                   Dim lines = IO.File.ReadAllLines(csv)
                   Assert.StartsWith("Label,Altitude,", lines(0))
                   ' A header plus one line per stored row gives 4 non-blank lines.
                   Assert.Equal(4, lines.Count(Function(l) l <> ""))
                   Assert.Equal(0, Aero.mdl_Public.Resultstable.Rows.Count)
                   Assert.Equal(0, clearedPoints)
                   IO.File.Delete(csv)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRowRemovesTheSelectedRow()
        Ui.Run(Sub()
                   Dim main = NozzleTests.Nozzle("700", "3", "20")
                   For Each npr In {"3", "6", "4"}
                       Store(main, npr)
                   Next
                   Dim plot = Ui.Forms.frmPlot
                   Ui.Answering(Sub() main.btn_Open_Plot.PerformClick(),
                                Sub(f)
                                    If f Is plot Then
                                        ' The row is found by its Label cell because the grid
                                        ' order differs from store order; ClearSelection leaves it
                                        ' the only selected row.
                                        Dim row = plot.Dgv_ResultsTable.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Label").Value) = "4.00")
                                        plot.Dgv_ResultsTable.ClearSelection()
                                        row.Selected = True
                                        plot.tstr_DelRow.PerformClick()
                                    End If
                                End Sub)
                   ' The table keeps store order, so deleting 4.00 leaves NPR 3 then 6.
                   Assert.Equal({3D, 6D}, Aero.mdl_Public.Resultstable.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("NPR"))).ToArray())
               End Sub)
    End Sub
End Class
