Imports System.IO
Imports System.Xml


Partial Public Class Aero_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inputs are read into DataWing in a fixed order, and later steps read slots 0 to 4 as root,
    ''' tip, semi-span, sweep and junction width.
    ''' </summary>
    Public Sub Btn_CalcWing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CalcWing.Click

        'Equation for Mean aerodynamic chord defined in Aircraft 2.01
        '-----------------------------------
        'Check Root Chord
        If String.IsNullOrEmpty(Txt_RootChord.Text) = True Then
            ' Any empty input stops the calculation, and the output boxes keep the results of the
            ' last successful run.
            DataWing(0) = 0
            Exit Sub
        Else
            DataWing(0) = Txt_RootChord.Text
        End If
        '-----------------------------------
        'Check Tip Chord
        If String.IsNullOrEmpty(Txt_TipChord.Text) = True Then
            DataWing(1) = 0
            Exit Sub
        Else
            DataWing(1) = Txt_TipChord.Text
        End If
        '-----------------------------------
        'Check Semi-Span
        If String.IsNullOrEmpty(Txt_SemiSpan.Text) = True Then
            DataWing(2) = 0
            Exit Sub
        Else
            DataWing(2) = Txt_SemiSpan.Text
        End If
        '-----------------------------------
        'Check Fuselage Junction Width
        If String.IsNullOrEmpty(Txt_FuzJuncWidth.Text) = True Then
            DataWing(4) = 0
            Exit Sub
        Else
            DataWing(4) = Txt_FuzJuncWidth.Text
        End If
        '-----------------------------------
        'Check Leading Edge Sweep Angle
        If String.IsNullOrEmpty(Txt_LE_Sweep.Text) = True Then
            MessageBox.Show("Leading edge sweep must be a number")
            ' An empty sweep writes 10 into the box and stops, so the calculation only runs on the
            ' next click.
            DataWing(3) = 10
            Txt_LE_Sweep.Text = 10
            Exit Sub
        ElseIf Txt_LE_Sweep.Text > Limits(8) Then
            MessageBox.Show("Leading edge sweep must be smaller than " & Limits(8) & "°")
            ' An over-limit sweep is clamped to Limits(8) and the calculation carries on with it.
            DataWing(3) = Limits(8)
            Txt_LE_Sweep.Text = DataWing(3)
        Else
            DataWing(3) = Txt_LE_Sweep.Text
        End If

        '-----------------------------------
        'Calculation of Wing Span (and field update)
        DataWing(5) = (2 * DataWing(2)) + DataWing(4)
        ' Span is both semi-spans plus the junction width. Example: semi-span 5 and junction 1
        ' give 11.
        Txt_WingSpan.Text = DataWing(5).ToString(Metres_DP)
        '-----------------------------------
        'Determine sweep angle in radians 
        DataWing(11) = DataWing(3) * (Math.PI / 180)
        'Calculate trapezoidal Area that can be used to find area of wing without junction
        DataWing(12) = (Math.Tan(DataWing(11))) * DataWing(2)
        '-----------------------------------
        'Calculate difference between root chord lenght, tip chord length, and trapezoidal area of junction
        'the difference between the dimensions represent the trapezoidal areas to be added
        DataWing(14) = (DataWing(0) - DataWing(12)) - (DataWing(1))
        '-----------------------------------
        'Calculate the reference  Area of the wing (including fuselage junction)
        DataWing(6) = (DataWing(4) * DataWing(0)) + (2 * ((DataWing(2) * DataWing(1)) + (0.5 * DataWing(12) * DataWing(2)) + (0.5 * DataWing(14) * DataWing(2))))
        ' Each half-panel term reduces to 0.5 * semi-span * (root + tip), so sweep does not change
        ' the area. Example: root 3, tip 1, semi-span 5, junction 1 gives 1*3 + 2*(0.5*5*4) = 23.
        Txt_WingAreaRef.Text = DataWing(6).ToString(Area_DP)

        'Calculate Wing/Fuselage Wetted Area
        DataWing(7) = (DataWing(6) - (DataWing(4) * DataWing(0))) * 2
        ' The wetted area excludes the junction strip and counts the exposed wing twice, once per
        ' surface. Example: (23 - 3) * 2 = 40.
        Txt_WingAreaWet.Text = DataWing(7).ToString(Area_DP)

        '-----------------------------------
        'If Root Chord and Semi Span are not zero
        'Calculate the aspect of the wing 
        If DataWing(6) = 0 Then
            ' A zero reference area would divide by zero in the aspect ratio, so every later
            ' output is left unchanged.
            Exit Sub
        Else
            ' Aspect ratio is span squared over reference area. Example: 11^2 / 23 ≈ 5.26.
            DataWing(10) = ((DataWing(5)) ^ 2) / DataWing(6)
            Txt_Aratio.Text = DataWing(10).ToString(ARatio_DP)
            '-----------------------------------
            'Calculate ratio of tip chord to root chord
            DataWing(15) = DataWing(1) / DataWing(0)
            'Calculate the mean aerodynamic chord
            DataWing(8) = (DataWing(0) * (2.0# / 3.0#)) * ((1 + DataWing(15) + (DataWing(15) ^ 2)) / (1 + DataWing(15)))
            ' The mean aerodynamic chord uses the taper ratio, tip over root. Example: root 3, tip
            ' 1 gives 2 * (1 + 1/3 + 1/9) / (4/3) ≈ 2.167.
            Txt_MAC.Text = DataWing(8).ToString(Metres_DP)
            '-----------------------------------
            'Calculate the Reynolds number,       Unit = None
            'Dependent variables = Density = kg/m3, VElocity = m/s, MAC = m and Viscosity = kg/m.s^-1
            If Alt_Dens = 0 Then
                Txt_Re.Text = 0
                Exit Sub
            ElseIf FL_Vel = 0 Then
                Txt_Re.Text = 0
                Exit Sub
            Else
                ' Reynolds number is density times velocity times the mean aerodynamic chord,
                ' divided by viscosity.
                DataWing(9) = (Alt_Dens * FL_Vel * DataWing(8)) / Alt_Viscosity
                Txt_Re.Text = DataWing(9).ToString(Re_DP)
            End If
            '-----------------------------------
            'Calculate the normal Mach number of the wing
            DataWing(16) = FL_Mach * Math.Cos(DataWing(11))
            ' This line is skipped whenever density or velocity is zero, because the Reynolds
            ' branch exits first, so the normal Mach box keeps its previous value.
            Txt_MachLENormal.Text = DataWing(16).ToString(Mach_DP)
        End If


    End Sub

    Private Sub Btn_Wing_Dia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Wing_Dia.Click

        frm_WingDiagram.ShowDialog()

    End Sub
    Private Sub Btn_Store_Thrust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Store_Thrust.Click
        ' A zero net thrust is never stored, so the list and the counter stay in step.
        If Net_Thr = 0 Then
            MessageBox.Show("Net Thrust is zero")
        Else
            ThrustList.Add(Net_Thr)
            ' Counter rises once per stored value, so it matches the number of entries added since
            ' the last reset.
            Counter += 1
            txt_CounterCheck.Text = Counter
            frmCaptureLabel.ShowDialog()

        End If

    End Sub

    Private Sub Btn_Reset_Counter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Reset_Counter.Click

        Counter = 0
        txt_CounterCheck.Text = Counter
        ThrustList.Clear()

        frmStoredValues.ListView_StoredThrust.Items.Clear()

    End Sub

    Private Sub Txt_SL_Press_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_SL_Press.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_SL_Temp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_SL_Temp.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_SL_Viscosity_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_SL_Viscosity.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_ThroatAR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_ThroatRecAR.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_ExitAR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_ExitRecAR.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_RootChord_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_RootChord.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_TipChord_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_TipChord.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_SemiSpan_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_SemiSpan.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_LE_Sweep_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_LE_Sweep.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub Txt_FuzJuncWidth_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_FuzJuncWidth.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub


    Private Sub OptionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem1.Click
        frmOptions.ShowDialog()
    End Sub

    Private Sub ProjectTitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectTitleToolStripMenuItem.Click
        frmProjectTitle.ShowDialog()
        ' Things to consider:  If you set ProjectTitle, via it's "Get" procedure in mdl_Public, back to "", then if 
        ' you call frmProjectTitle, it's initialize sub will, again load the ProjectTitle variable back to default which 
        ' will then show in the frmProjectTitle text box.
        ' If you load a project file, there is a delay in getting the file to populate the components.  If you
        ' click on this button before the file finishes loading, then this form's text box will be empty.
        ' I therefore try to add the next line to keep it displaying things causing the text box to show ""
        frmProjectTitle.txt_ProjectTitle.Text = ProjectTitle
    End Sub

    ''' <summary>
    ''' Each call writes one complete, balanced Variable element holding id, name and value in that
    ''' order, so it must be called while the writer has a parent element open.
    ''' </summary>
    Private Sub CreateNode(ByVal Variable_ID As String, ByVal Variable_Name As String, ByVal Variable_value As String, ByVal writer As XmlTextWriter)

        writer.WriteStartElement("Variable")
        writer.WriteStartElement("Variable_id")
        writer.WriteString(Variable_ID)
        writer.WriteEndElement()
        writer.WriteStartElement("Variable_name")
        writer.WriteString(Variable_Name)
        writer.WriteEndElement()
        writer.WriteStartElement("Variable_value")
        writer.WriteString(Variable_value)
        writer.WriteEndElement()
        writer.WriteEndElement()

    End Sub

End Class
