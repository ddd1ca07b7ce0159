' Builds and fills the line chart on frmPlot from shared module values. ChartSetup rebuilds the
' legend, the one series and the area, with axis titles, intervals and maxima. ChartRefresh
' rebuilds the series and area, then plots one point per Resultstable row.
Imports System.Windows.Forms.DataVisualization.Charting

Module mdl_Chart
    Sub ChartSetup()

        With frmPlot.cht_Plot1
            .Legends.Clear()
            .Legends.Add("Default")
            .Series.Clear()
            .Series.Add("Plot1")
            .Series(0).ChartType = SeriesChartType.Line
            .ChartAreas.Clear()
            .ChartAreas.Add("Default")
            With .ChartAreas("Default")
                .AxisX.Title = PlotX
                .AxisX.Interval = cht_XAxis_interval
                .AxisX.IsMarginVisible = True
                .AxisX.LabelStyle.Format = "#.##"
                .AxisX.MajorGrid.LineColor = Color.Black
                .AxisX.Maximum = cht_Xmax
                .AxisY.MajorGrid.LineColor = Color.Black
                .AxisY.Title = PlotY
                .AxisY.Interval = cht_YAxis_interval
                .AxisY.Maximum = cht_Ymax
            End With

        End With
    End Sub

    Sub ChartRefresh()

        With frmPlot.cht_Plot1
            .Series.Clear()
            .Series.Add("Plot1")
            .Series(0).ChartType = SeriesChartType.Line
            ' Clearing the areas throws away the intervals, maxima and label format set by
            ' ChartSetup, so after a refresh the scale comes from RecalculateAxesScale.
            .ChartAreas.Clear()
            .ChartAreas.Add("Default")
            With .ChartAreas("Default")
                .AxisX.Title = PlotX
                .AxisY.Title = PlotY
            End With
        End With


        ' PlotX and PlotY must name columns of Resultstable.
        For Each row As DataRow In Resultstable.Rows
            frmPlot.cht_Plot1.Series(0).Points.AddXY(row(PlotX), row(PlotY))
        Next
        ' Points arrive in table order, so sorting by X stops the line from doubling back.
        frmPlot.cht_Plot1.DataManipulator.Sort(PointSortOrder.Ascending, "X", frmPlot.cht_Plot1.Series("Plot1")) 'Sort the Table rows Ascending by X value
        frmPlot.cht_Plot1.ChartAreas("Default").RecalculateAxesScale() 'Scale the Axes

    End Sub
End Module
