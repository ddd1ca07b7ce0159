' Shows a grid of results and charts two chosen columns of the shared Resultstable, with toolstrip
' controls for axis scaling and data handling. Loading types and formats the grid columns, builds
' the chart, sorts the table and copies the stored axis settings into the toolstrip boxes. Each
' axis box filters keystrokes through Mask_txt_Decimal and, on text change, stores the value in
' its shared setting and rescales the chart, replacing out-of-range entries with a fixed default.
' The selectors pick the plotted columns, and the buttons export the grid as CSV, clear the table
' or delete selected rows.
Imports Aero.mdl_Public
Imports Aero.mdl_txtBoxMask
Public Class frmPlot
    Private Sub Btn_Close_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Close.Click
        Me.Close()
    End Sub

    Private Sub FrmPlot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The first column holds text and the rest hold Decimal, so the numeric columns sort by
        ' value and accept the format strings set below. The loop is bounded by Resultstable's
        ' column count, so the grid must have at least that many columns.
        Dgv_ResultsTable.Columns(0).ValueType = GetType(String)

        For j As Integer = 1 To Resultstable.Columns.Count - 1
            Dgv_ResultsTable.Columns(j).ValueType = GetType(Decimal)
        Next

        ' Each name in List_PlotNames from index 1 to 10 picks a grid column and gives it a shared
        ' format string; indexes 1 and 9 share Metres_DP.
        Dgv_ResultsTable.Columns(List_PlotNames(1)).DefaultCellStyle.Format = Metres_DP
        Dgv_ResultsTable.Columns(List_PlotNames(2)).DefaultCellStyle.Format = Vel_DP
        Dgv_ResultsTable.Columns(List_PlotNames(3)).DefaultCellStyle.Format = Mach_DP
        Dgv_ResultsTable.Columns(List_PlotNames(4)).DefaultCellStyle.Format = NPR_DP
        Dgv_ResultsTable.Columns(List_PlotNames(5)).DefaultCellStyle.Format = Force_DP
        Dgv_ResultsTable.Columns(List_PlotNames(6)).DefaultCellStyle.Format = Temp_DP
        Dgv_ResultsTable.Columns(List_PlotNames(7)).DefaultCellStyle.Format = mdot_DP
        Dgv_ResultsTable.Columns(List_PlotNames(8)).DefaultCellStyle.Format = Area_DP
        Dgv_ResultsTable.Columns(List_PlotNames(9)).DefaultCellStyle.Format = Metres_DP
        Dgv_ResultsTable.Columns(List_PlotNames(10)).DefaultCellStyle.Format = Degrees_DP

        ChartSetup()
        ' The sort is set on the table's DefaultView, so views of the table list rows ordered by
        ' the column named List_PlotNames(4).
        Resultstable.DefaultView.Sort = List_PlotNames(4)
        ChartRefresh()
        cht_Plot1.ChartAreas("Default").AxisX.Minimum = 1
        cht_Plot1.ChartAreas("Default").AxisY.Minimum = 0
        ' Assigning these texts raises each box's TextChanged handler when the text differs, which
        ' writes the stored values back into the chart axes.
        Tstrp_Xaxis.Text = cht_XAxis_interval
        Tstrp_Yaxis.Text = cht_YAxis_interval
        Tstrp_Xmax.Text = cht_Xmax
        Tstrp_Ymax.Text = cht_Ymax
    End Sub

    Private Sub Tstrp_Xaxis_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tstrp_Xaxis.KeyPress
        ' The keystroke and the focused control go to Mask_txt_Decimal, and focus is then set back
        ' to that control.
        Dim t As Control = Me.ActiveControl
        Call Mask_txt_Decimal(e, t)
        Me.ActiveControl = t
    End Sub

    Private Sub Tstrp_Xaxis_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tstrp_Xaxis.TextChanged
        ' An empty box is ignored, so clearing the text leaves the chart as it was instead of
        ' passing an empty string to CDec.
        If String.IsNullOrEmpty(Tstrp_Xaxis.Text) Then
        Else
            ' Entering 150 exceeds 100, so the interval becomes 1; writing 1 back into the box
            ' raises this handler again, which then takes the Else branch.
            If CDec(Tstrp_Xaxis.Text) > 100 Then
                cht_XAxis_interval = 1
                Tstrp_Xaxis.Text = cht_XAxis_interval
                cht_Plot1.ChartAreas("Default").AxisX.Interval = cht_XAxis_interval
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            Else
                cht_XAxis_interval = CType(Tstrp_Xaxis.Text, Double)
                cht_Plot1.ChartAreas("Default").AxisX.Interval = cht_XAxis_interval
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            End If
        End If
    End Sub

    Private Sub Tstrp_Yaxis_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tstrp_Yaxis.KeyPress
        Dim t As Control = Me.ActiveControl
        Call Mask_txt_Decimal(e, t)
        Me.ActiveControl = t
    End Sub

    Private Sub Tstrp_Yaxis_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tstrp_Yaxis.TextChanged
        If String.IsNullOrEmpty(Tstrp_Yaxis.Text) Then
        Else
            ' Y intervals above 100000 fall back to 250, and the box is rewritten to show it.
            If CDec(Tstrp_Yaxis.Text) > 100000 Then
                cht_YAxis_interval = 250
                Tstrp_Yaxis.Text = cht_YAxis_interval
                cht_Plot1.ChartAreas("Default").AxisY.Interval = cht_YAxis_interval
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            Else
                cht_YAxis_interval = CType(Tstrp_Yaxis.Text, Double)
                cht_Plot1.ChartAreas("Default").AxisY.Interval = cht_YAxis_interval
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            End If
        End If
    End Sub

    Private Sub Tstrp_Xmax_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tstrp_Xmax.KeyPress
        Dim t As Control = Me.ActiveControl
        Call Mask_txt_Decimal(e, t)
        Me.ActiveControl = t
    End Sub

    Private Sub Tstrp_Ymax_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Tstrp_Ymax.KeyPress
        Dim t As Control = Me.ActiveControl
        Call Mask_txt_Decimal(e, t)
        Me.ActiveControl = t
    End Sub

    Private Sub Tstrp_Xmax_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tstrp_Xmax.TextChanged
        If String.IsNullOrEmpty(Tstrp_Xmax.Text) Then
        Else
            ' An X maximum above Limits(0) falls back to 5; both branches reset the X minimum to
            ' 1, matching the load settings.
            If CDec(Tstrp_Xmax.Text) > Limits(0) Then
                cht_Xmax = 5
                Tstrp_Xmax.Text = cht_Xmax
                cht_Plot1.ChartAreas("Default").AxisX.Maximum = cht_Xmax
                cht_Plot1.ChartAreas("Default").AxisX.Minimum = 1
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            Else
                cht_Xmax = CType(Tstrp_Xmax.Text, Double)
                cht_Plot1.ChartAreas("Default").AxisX.Maximum = cht_Xmax
                cht_Plot1.ChartAreas("Default").AxisX.Minimum = 1
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            End If
        End If
    End Sub

    Private Sub Tstrp_Ymax_TextChanged1(sender As System.Object, e As System.EventArgs) Handles Tstrp_Ymax.TextChanged
        If String.IsNullOrEmpty(Tstrp_Ymax.Text) Then
        Else
            ' A Y maximum above 100000 falls back to 1000, and the Y minimum stays 0 in both
            ' branches.
            If CDec(Tstrp_Ymax.Text) > 100000 Then
                cht_Ymax = 1000
                Tstrp_Ymax.Text = cht_Ymax
                cht_Plot1.ChartAreas("Default").AxisY.Maximum = cht_Ymax
                cht_Plot1.ChartAreas("Default").AxisY.Minimum = 0
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            Else
                cht_Ymax = CType(Tstrp_Ymax.Text, Double)
                cht_Plot1.ChartAreas("Default").AxisY.Maximum = cht_Ymax
                cht_Plot1.ChartAreas("Default").AxisY.Minimum = 0
                cht_Plot1.ChartAreas("Default").RecalculateAxesScale()
            End If
        End If
    End Sub

    Private Sub Tstr_Xaxis_Selector_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Tstr_Xaxis_Selector.SelectedIndexChanged
        ' The chosen column name becomes PlotX, and ChartRefresh redraws with it.
        PlotX = Tstr_Xaxis_Selector.SelectedItem
        ChartRefresh()
    End Sub

    Private Sub Tstr_Yaxis_Selector_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Tstr_Yaxis_Selector.SelectedIndexChanged
        ' Same as the X selector, but sets PlotY.
        PlotY = Tstr_Yaxis_Selector.SelectedItem
        ChartRefresh()
    End Sub

    Private Sub ExportResultsTable()
        ' Builds the whole CSV in one string: a header line, then one line per grid row, each
        ' field followed by a comma, so every line ends with a trailing comma. Commas inside cell
        ' values become semicolons so they don't split a field; for example "3,5" is written as
        ' "3;5,".
        Dim TempString As String = String.Empty
        For Each column As DataGridViewColumn In Dgv_ResultsTable.Columns
            TempString += column.HeaderText + ","
        Next
        TempString += vbCrLf
        For Each row As DataGridViewRow In Dgv_ResultsTable.Rows
            For Each cell As DataGridViewCell In row.Cells
                TempString += cell.Value.ToString.Replace(",", ";") + ","
            Next
            TempString += vbCrLf
        Next

        SaveFileDialog2.Title = "Specifiy Destination Filename"
        SaveFileDialog2.Filter = "Text Files (*.csv)|*.csv"
        SaveFileDialog2.FilterIndex = 1
        SaveFileDialog2.CheckPathExists = True

        ' The file is written only when the dialog returns OK; WriteAllText replaces any existing
        ' file of that name.
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then
            System.IO.File.WriteAllText(SaveFileDialog2.FileName, TempString)
        End If
    End Sub
    Private Sub ClearTable()
        ' Clear removes every row but keeps the columns, and ChartSetup then rebuilds the chart.
        Resultstable.Clear()
        ChartSetup()
    End Sub

    Private Sub Tstr_ExportData_Click(sender As System.Object, e As System.EventArgs) Handles tstr_ExportData.Click
        ExportResultsTable()
    End Sub

    Private Sub Tstr_ClearData_Click(sender As System.Object, e As System.EventArgs) Handles tstr_ClearData.Click
        ClearTable()
    End Sub

    Private Sub Tstr_DelRow_Click(sender As System.Object, e As System.EventArgs) Handles tstr_DelRow.Click
        MessageBox.Show("Selected rows are " & Dgv_ResultsTable.SelectedRows.Count)
        If Dgv_ResultsTable.SelectedRows.Count > 0 Then
            ' The loop runs once for each row selected at the start, and each pass takes whichever
            ' row is first in the current selection. DataBoundItem leads back to its DataRowView,
            ' whose Row is removed from Resultstable, so the grid must be bound to that table.
            For i As Integer = 0 To Dgv_ResultsTable.SelectedRows.Count - 1
                Dim rowIndex As Integer = Dgv_ResultsTable.SelectedRows(0).Index
                MessageBox.Show("Rowindex = " & rowIndex)
                Resultstable.Rows.Remove(CType(Dgv_ResultsTable.SelectedRows(0).DataBoundItem, DataRowView).Row)
            Next

        Else
            MessageBox.Show("Please Select a row")
        End If
    End Sub
End Class
