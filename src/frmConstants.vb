''' <summary>
''' Lets the user edit the program's shared physical constants and pick an atmosphere day type, then
''' writes them back to the shared Constants, Limits, Switches and sea-level temperature state.
''' Index i of the ConstantsTextBoxes array is paired with Constants(i), so loading, saving and
''' resetting all depend on that one ordering. Changing the day selector immediately reloads the
''' lapse table and sets Switches(3). Saving runs three range checks, copies every box into
''' Constants, applies the chosen day's sea-level temperature to the Aero_1 form, and rescales its
''' altitude trackbar from the last lapse-table row.
''' </summary>
Public Class frmConstants
    Dim GCValue As Decimal ' Gas constants
    Dim ZerCValue As Decimal ' Zero celsius
    Dim FStrMValue As Decimal
    Dim GValue As Decimal
    ''' <summary>
    ''' Position i is the textbox for Constants(i), so the order here, which jumps from
    ''' Txt_Constant_16 to Txt_Constant_21, must match the Constants list. The save and populate
    ''' loops run to Constants.Count - 1, so this array needs at least that many entries.
    ''' </summary>
    Dim ConstantsTextBoxes As TextBox()

    Public Sub New()
        ' All controls on form
        InitializeComponent()

        ' Constants textboxes
        ConstantsTextBoxes = New TextBox() {Txt_Constant_1, Txt_Constant_2, Txt_Constant_3, Txt_Constant_4, Txt_Constant_5, Txt_Constant_6,
                                            Txt_Constant_7, Txt_Constant_8, Txt_Constant_9, Txt_Constant_10, Txt_Constant_11, Txt_Constant_12,
                                            Txt_Constant_13, Txt_Constant_14, Txt_Constant_15, Txt_Constant_16, Txt_Constant_21, Txt_Constant_22,
                                            Txt_Constant_23, Txt_Constant_24}
    End Sub

    ''' <summary>
    ''' Binds the grid to the shared Lapsetable and fills the day and thermal-source selectors,
    ''' clearing them first so a reload does not duplicate the entries.
    ''' </summary>
    Private Sub FrmConstants_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer

        ' Populate atmos page day selector
        '''''''''''''
        ' Contains the lapse rate for each day 
        '               Standard day 
        '               Cold day
        '               Hot day 
        '               Tropopause
        '''''''''''''

        ' Populating Lapse Rate 
        Dgv_Lapse.DataSource = Lapsetable

        ' Columns are looked up by their table names here, but the widths below are set by
        ' position, so reordering the table's columns changes which width each one gets.
        Dgv_Lapse.Columns("I").HeaderText = "Index"
        Dgv_Lapse.Columns("H").HeaderText = "Altitude (m)"
        Dgv_Lapse.Columns("L").HeaderText = "Lapse Rate (°C / m)"
        Dgv_Lapse.Columns("z").HeaderText = "Geo Alt (m)"

        ' Width Changes
        Dgv_Lapse.Columns(0).Width = 60
        Dgv_Lapse.Columns(1).Width = 80
        Dgv_Lapse.Columns(2).Width = 80
        Dgv_Lapse.Columns(3).Width = 80

        Cmb_Atmos_DaySelector.Items.Clear()
        ' Adding the day weather options into combo box
        For i = 0 To Atmos_Days.Count - 1
            Cmb_Atmos_DaySelector.Items.Add(Atmos_Days(i))
        Next

        ' Combo boxes 
        'Populating thermal predeterminer combo box
        Cmb_ThermalSrc.Items.Clear()

        ' Populating thermal combo box
        Cmb_ThermalSrc.Items.Add("Source1")
        Cmb_ThermalSrc.Items.Add("Source2")
    End Sub

    ''' <summary>
    ''' Validation happens before anything is stored, so a bad value leaves Constants, SL_Temp and
    ''' Limits(0) unchanged and keeps the form open.
    ''' </summary>
    Private Sub btn_Save_Options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Save_Options.Click

        Dim i As Integer

        ' Filter the gas constants
        If Decimal.TryParse(Txt_Constant_1.Text, GCValue) AndAlso GCValue > 0 AndAlso GCValue < Limits(10) Then
            'Am ok
        Else
            MessageBox.Show("Please enter a number for the Gas Constant of between 0 and " + CStr(Limits(10)))
            ' The failed box is reset to the last saved value in Constants(0), and Return skips
            ' every later check and the save.
            GCValue = Constants(0)
            Txt_Constant_1.Text = CStr(GCValue)
            Return
        End If

        ' Filter the zeroC constants
        If Decimal.TryParse(Txt_Constant_2.Text, ZerCValue) AndAlso ZerCValue > 200 AndAlso ZerCValue < 300 Then
            'Am ok
        Else
            MessageBox.Show("Please enter a number for Zero Celsius of between 200 and 300")
            ZerCValue = Constants(1)
            Txt_Constant_2.Text = CStr(ZerCValue)
            Return
        End If

        ' Filter the gravity constant
        If Decimal.TryParse(Txt_Constant_6.Text, GValue) AndAlso GValue > 0 AndAlso GValue < Limits(11) Then
            'Am ok
        Else
            MessageBox.Show("Please enter a number for Gravity of between 0 and " + CStr(Limits(11)))
            GValue = Constants(5)
            Txt_Constant_6.Text = CStr(GValue)
            Return
        End If

        ' Assign the values entered by the user to the 
        ' general public.Constants variable
        For i = 0 To Constants.Count - 1
            ' Collect all the values from the textboxes
            Constants(i) = ConstantsTextBoxes(i).Text
        Next

        ' Atmospherical weather changes
        ' Have to consider here what atmospherical weather is chosen
        Select Case Cmb_Atmos_DaySelector.Text
            Case Atmos_Days(0) ' Standard day
                My.Forms.Aero_1.Txt_SL_Temp.Text = DataSLConditions(1)
                SL_Temp = DataSLConditions(1)
            Case Atmos_Days(1) ' Cold day
                My.Forms.Aero_1.Txt_SL_Temp.Text = Atmos_DaysSLT(1)
                SL_Temp = Atmos_DaysSLT(1)
            Case Atmos_Days(2) ' Hot Day
                My.Forms.Aero_1.Txt_SL_Temp.Text = Atmos_DaysSLT(2)
                SL_Temp = Atmos_DaysSLT(2)
            Case Atmos_Days(3) ' Tropopause day
                My.Forms.Aero_1.Txt_SL_Temp.Text = Atmos_DaysSLT(3)
                SL_Temp = Atmos_DaysSLT(3)
        End Select

        ' Sets the trackbar and altitude
        Limits(0) = Lapsetable.Rows(Lapsetable.Rows.Count - 1).ItemArray(1)
        My.Forms.Aero_1.Trck_altitude.SetRange(0, CInt(Limits(0)))

        Me.Close()
    End Sub

    ' Mask used 
    Private Sub txt_GasConst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_1.KeyPress
        ' Each box routes its keystrokes through the same Mask_txt_Decimal routine, passing the
        ' focused control rather than sender, so the mask acts on whichever box currently has
        ' focus.
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_ZeroC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_2.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_FL_MachLimit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_3.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Lapse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_4.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_PauseAlt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_5.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_g_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_6.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_7.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_8.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_9.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_10.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_11.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_12.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_Cp_Coef_A7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_13.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_14.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_15.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_16.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_21.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_22.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_23.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    Private Sub txt_K_Coef_b7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Constant_24.KeyPress
        Mask_txt_Decimal(e, ActiveControl)
    End Sub

    ''' <summary>
    ''' Constants.Clear must come before PopulateDftContants, because PopulateTextBoxes loops over
    ''' Constants.Count and would write nothing if the list were left empty.
    ''' </summary>
    Private Sub btn_Default_Constants_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Default_Constants.Click

        Constants.Clear()

        ' Call the procedure
        Call PopulateDftContants()
        ' Call the procedure to populate the std lapse
        Call Populate_Stan_Lapse()

        ' Set the values on the textboxes
        PopulateTextBoxes()

        ' Reset the day type of the atmosphere
        Cmb_Atmos_DaySelector.Text = Atmos_Days(0)

    End Sub

    ' Fills the Txt_Constant_* textboxes with the current constants
    Public Sub PopulateTextBoxes()
        Dim i As Integer
        ' Copies each Constants value into its paired box by index. This is the reverse of the
        ' save loop, so both need the same ordering.
        For i = 0 To Constants.Count - 1
            ConstantsTextBoxes(i).Text = Constants(i).ToString
        Next
    End Sub


    ''''''''''''''''
    ' Atmospheric functions
    '

    Private Sub Cmb_Atmos_DaySelector_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_Atmos_DaySelector.TextChanged
        ' The selection applies at once, without waiting for Save: it reloads the lapse data and
        ' records the day type as 0 to 3 in Switches(3). Closing without saving keeps this change
        ' while the typed constants are discarded.
        Select Case Cmb_Atmos_DaySelector.Text
            Case Atmos_Days(0) ' Standard day
                Call Populate_Stan_Lapse()
                Switches(3) = 0 'Standard Day
            Case Atmos_Days(1) ' Cold day
                Call Populate_Cold_Lapse()
                Switches(3) = 1 'Cold Day
            Case Atmos_Days(2) ' Hot Day
                Call Populate_Hot_Lapse()
                Switches(3) = 2 'Hot Day
            Case Atmos_Days(3) ' Tropopause day
                Call Populate_Trop_Lapse()
                Switches(3) = 3
        End Select
    End Sub


    Private Sub Txt_Constant_15_TextChanged(sender As Object, e As EventArgs) Handles Txt_Constant_15.TextChanged

    End Sub
End Class
