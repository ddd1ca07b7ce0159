Public Class frmCaptureLabel


    Private Sub Btn_Capture_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Capture_Cancel.Click

        Me.Close()

    End Sub

    Private Sub frmCaptureLabel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The label box is filled from whatever the combo holds when the form opens.
        Call Fill_Drop()

    End Sub

    Private Sub Btn_Capture_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Capture_OK.Click

        'Public Variable CaptureLabel now has a value assigned from the textbox in this form
        CaptureLabel = Txt_Capture_Label.Text

        'The label is assigned to a listview
        Dim LV As New ListViewItem
        LV.Text = CaptureLabel

        'The Listview used is the frmStoredValues listview. So the frmStoredValues is loaded ready for the values 
        frmStoredValues.ListView_StoredThrust.Items.Add(LV)

        'The net thrust that we want to save is added to the listview
        ' Counter - 1 picks the most recent thrust, so Counter must be at least 1 here.
        LV.SubItems.Add(CStr(ThrustList(Counter - 1)))

        'frmStoredValues is displayed
        frmStoredValues.ShowDialog()

        ' This row is added only after frmStoredValues is closed. Its values must follow the
        ' column order of Resultstable.
        Resultstable.Rows.Add(CaptureLabel, Altitude, FL_Vel, FL_Mach, NPR, _
                                        Net_Thr, StagTemp, Nozz_Mdot, ThroatArea, ThroatDia, DataOblShocks(0))

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each edit or pick in the combo overwrites anything typed in the label box.
    ''' </summary>
    Private Sub cmb_CaptureList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_CaptureList.TextChanged
        Call Fill_Drop()
    End Sub


    Private Sub Fill_Drop()
        Dim PlotD As String
        PlotD = cmb_CaptureList.Text

        ' List_PlotNames(0) is never matched. Text that matches no name leaves the label
        ' unchanged.
        If PlotD = List_PlotNames(1) Then 'Altitude
            Txt_Capture_Label.Text = Altitude.ToString(Metres_DP)
        ElseIf PlotD = List_PlotNames(2) Then 'Velocity 
            Txt_Capture_Label.Text = FL_Vel.ToString(Vel_DP)
        ElseIf PlotD = List_PlotNames(3) Then 'Mach
            Txt_Capture_Label.Text = FL_Mach.ToString(Mach_DP)
        ElseIf PlotD = List_PlotNames(4) Then 'NPR
            Txt_Capture_Label.Text = NPR.ToString(Mach_DP)
        ElseIf PlotD = List_PlotNames(5) Then 'Net Thrust
            Txt_Capture_Label.Text = Net_Thr.ToString(Force_DP)
        ElseIf PlotD = List_PlotNames(6) Then ' Stag Temp 
            Txt_Capture_Label.Text = StagTemp.ToString(Temp_DP)
        ElseIf PlotD = List_PlotNames(7) Then 'Mass Flow 
            Txt_Capture_Label.Text = Nozz_Mdot.ToString(mdot_DP)
        ElseIf PlotD = List_PlotNames(8) Then 'Throat Area 
            Txt_Capture_Label.Text = ThroatArea.ToString(Area_DP)
        ElseIf PlotD = List_PlotNames(9) Then 'Throat Diameter
            Txt_Capture_Label.Text = ThroatDia.ToString(Metres_DP)
        ElseIf PlotD = List_PlotNames(10) Then 'Oblique Shock 
            ' The ramp angle is used, the same one saved with the result row.
            Txt_Capture_Label.Text = DataOblShocks(0).ToString(Degrees_DP)
        End If

    End Sub

End Class
