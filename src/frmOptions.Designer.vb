<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.btn_Save_DPs = New System.Windows.Forms.Button()
        Me.Tab_Options = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Radio_Poly = New System.Windows.Forms.RadioButton()
        Me.Radio_PwrLaw = New System.Windows.Forms.RadioButton()
        Me.Radio_Suther = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Radio_Turbojet = New System.Windows.Forms.RadioButton()
        Me.Radio_Turbofan = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Chk_ClearPicks = New System.Windows.Forms.CheckBox()
        Me.Chk_NonSI = New System.Windows.Forms.CheckBox()
        Me.Chk_Debug = New System.Windows.Forms.CheckBox()
        Me.Chk_Fluids = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_Eff_polytropic = New System.Windows.Forms.MaskedTextBox()
        Me.Chk_CalcTempRise = New System.Windows.Forms.CheckBox()
        Me.Tab_Decimal = New System.Windows.Forms.TabPage()
        Me.Num_NPR_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Num_Aratio_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Num_Reynolds_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Num_Power_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Num_Momentum_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Num_Force_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Num_Lapse_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Num_GasConst_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Num_mdot_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Num_Mach_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Num_Vel_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Num_Gamma_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Num_Visc_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Num_Dens_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Num_Temp_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Num_Press_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Num_Ratio_DP = New System.Windows.Forms.NumericUpDown()
        Me.Num_Deg_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Num_Metres_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Num_Area_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Num_Feet_DP = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Tab_Options.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab_Decimal.SuspendLayout()
        CType(Me.Num_NPR_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Aratio_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Reynolds_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Power_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Momentum_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Force_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Lapse_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_GasConst_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_mdot_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Mach_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Vel_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Gamma_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Visc_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Dens_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Temp_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Press_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Ratio_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Deg_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Metres_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Area_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_Feet_DP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Save_DPs
        '
        Me.btn_Save_DPs.Location = New System.Drawing.Point(193, 555)
        Me.btn_Save_DPs.Name = "btn_Save_DPs"
        Me.btn_Save_DPs.Size = New System.Drawing.Size(63, 30)
        Me.btn_Save_DPs.TabIndex = 2
        Me.btn_Save_DPs.Text = "Save"
        Me.btn_Save_DPs.UseVisualStyleBackColor = True
        '
        'Tab_Options
        '
        Me.Tab_Options.Controls.Add(Me.TabPage1)
        Me.Tab_Options.Controls.Add(Me.Tab_Decimal)
        Me.Tab_Options.Location = New System.Drawing.Point(12, 12)
        Me.Tab_Options.Name = "Tab_Options"
        Me.Tab_Options.SelectedIndex = 0
        Me.Tab_Options.Size = New System.Drawing.Size(431, 537)
        Me.Tab_Options.TabIndex = 42
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(423, 511)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Options"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Location = New System.Drawing.Point(26, 372)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 133)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Calculation Method"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Radio_Poly)
        Me.Panel2.Controls.Add(Me.Radio_PwrLaw)
        Me.Panel2.Controls.Add(Me.Radio_Suther)
        Me.Panel2.Location = New System.Drawing.Point(27, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(169, 71)
        Me.Panel2.TabIndex = 2
        '
        'Radio_Poly
        '
        Me.Radio_Poly.AutoSize = True
        Me.Radio_Poly.Location = New System.Drawing.Point(37, 51)
        Me.Radio_Poly.Name = "Radio_Poly"
        Me.Radio_Poly.Size = New System.Drawing.Size(75, 17)
        Me.Radio_Poly.TabIndex = 2
        Me.Radio_Poly.TabStop = True
        Me.Radio_Poly.Text = "Polynomial"
        Me.Radio_Poly.UseVisualStyleBackColor = True
        '
        'Radio_PwrLaw
        '
        Me.Radio_PwrLaw.AutoSize = True
        Me.Radio_PwrLaw.Location = New System.Drawing.Point(37, 5)
        Me.Radio_PwrLaw.Name = "Radio_PwrLaw"
        Me.Radio_PwrLaw.Size = New System.Drawing.Size(78, 17)
        Me.Radio_PwrLaw.TabIndex = 0
        Me.Radio_PwrLaw.TabStop = True
        Me.Radio_PwrLaw.Text = "Power Law"
        Me.Radio_PwrLaw.UseVisualStyleBackColor = True
        '
        'Radio_Suther
        '
        Me.Radio_Suther.AutoSize = True
        Me.Radio_Suther.Location = New System.Drawing.Point(37, 28)
        Me.Radio_Suther.Name = "Radio_Suther"
        Me.Radio_Suther.Size = New System.Drawing.Size(116, 17)
        Me.Radio_Suther.TabIndex = 1
        Me.Radio_Suther.TabStop = True
        Me.Radio_Suther.Text = "Sutherland Formula"
        Me.Radio_Suther.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Location = New System.Drawing.Point(26, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 101)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Engine Cycle"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Radio_Turbojet)
        Me.Panel1.Controls.Add(Me.Radio_Turbofan)
        Me.Panel1.Location = New System.Drawing.Point(15, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(133, 66)
        Me.Panel1.TabIndex = 2
        '
        'Radio_Turbojet
        '
        Me.Radio_Turbojet.AutoSize = True
        Me.Radio_Turbojet.Location = New System.Drawing.Point(30, 13)
        Me.Radio_Turbojet.Name = "Radio_Turbojet"
        Me.Radio_Turbojet.Size = New System.Drawing.Size(64, 17)
        Me.Radio_Turbojet.TabIndex = 0
        Me.Radio_Turbojet.TabStop = True
        Me.Radio_Turbojet.Text = "Turbojet"
        Me.Radio_Turbojet.UseVisualStyleBackColor = True
        '
        'Radio_Turbofan
        '
        Me.Radio_Turbofan.AutoSize = True
        Me.Radio_Turbofan.Location = New System.Drawing.Point(30, 36)
        Me.Radio_Turbofan.Name = "Radio_Turbofan"
        Me.Radio_Turbofan.Size = New System.Drawing.Size(68, 17)
        Me.Radio_Turbofan.TabIndex = 1
        Me.Radio_Turbofan.TabStop = True
        Me.Radio_Turbofan.Text = "Turbofan"
        Me.Radio_Turbofan.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Chk_ClearPicks)
        Me.GroupBox2.Controls.Add(Me.Chk_NonSI)
        Me.GroupBox2.Controls.Add(Me.Chk_Debug)
        Me.GroupBox2.Controls.Add(Me.Chk_Fluids)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 129)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General Options"
        '
        'Chk_ClearPicks
        '
        Me.Chk_ClearPicks.AutoSize = True
        Me.Chk_ClearPicks.Checked = True
        Me.Chk_ClearPicks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_ClearPicks.Location = New System.Drawing.Point(46, 97)
        Me.Chk_ClearPicks.Name = "Chk_ClearPicks"
        Me.Chk_ClearPicks.Size = New System.Drawing.Size(124, 17)
        Me.Chk_ClearPicks.TabIndex = 3
        Me.Chk_ClearPicks.Text = "Clear Picklist on new"
        Me.Chk_ClearPicks.UseVisualStyleBackColor = True
        '
        'Chk_NonSI
        '
        Me.Chk_NonSI.AutoSize = True
        Me.Chk_NonSI.Location = New System.Drawing.Point(46, 51)
        Me.Chk_NonSI.Name = "Chk_NonSI"
        Me.Chk_NonSI.Size = New System.Drawing.Size(124, 17)
        Me.Chk_NonSI.TabIndex = 2
        Me.Chk_NonSI.Text = "Include Non SI Units"
        Me.Chk_NonSI.UseVisualStyleBackColor = True
        '
        'Chk_Debug
        '
        Me.Chk_Debug.AutoSize = True
        Me.Chk_Debug.Location = New System.Drawing.Point(46, 74)
        Me.Chk_Debug.Name = "Chk_Debug"
        Me.Chk_Debug.Size = New System.Drawing.Size(58, 17)
        Me.Chk_Debug.TabIndex = 1
        Me.Chk_Debug.Text = "Debug"
        Me.Chk_Debug.UseVisualStyleBackColor = True
        '
        'Chk_Fluids
        '
        Me.Chk_Fluids.AutoSize = True
        Me.Chk_Fluids.Location = New System.Drawing.Point(46, 28)
        Me.Chk_Fluids.Name = "Chk_Fluids"
        Me.Chk_Fluids.Size = New System.Drawing.Size(103, 17)
        Me.Chk_Fluids.TabIndex = 0
        Me.Chk_Fluids.Text = "Fluid Mechanics"
        Me.Chk_Fluids.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txt_Eff_polytropic)
        Me.GroupBox1.Controls.Add(Me.Chk_CalcTempRise)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 259)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 107)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Calculate Temperature Rise"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(27, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(130, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Enter Polytropic Efficiency"
        '
        'txt_Eff_polytropic
        '
        Me.txt_Eff_polytropic.Location = New System.Drawing.Point(27, 74)
        Me.txt_Eff_polytropic.Name = "txt_Eff_polytropic"
        Me.txt_Eff_polytropic.Size = New System.Drawing.Size(60, 20)
        Me.txt_Eff_polytropic.TabIndex = 1
        Me.txt_Eff_polytropic.Text = "1"
        '
        'Chk_CalcTempRise
        '
        Me.Chk_CalcTempRise.AutoSize = True
        Me.Chk_CalcTempRise.Location = New System.Drawing.Point(27, 30)
        Me.Chk_CalcTempRise.Name = "Chk_CalcTempRise"
        Me.Chk_CalcTempRise.Size = New System.Drawing.Size(157, 17)
        Me.Chk_CalcTempRise.TabIndex = 0
        Me.Chk_CalcTempRise.Text = "Calculate Temperature Rise"
        Me.Chk_CalcTempRise.UseVisualStyleBackColor = True
        '
        'Tab_Decimal
        '
        Me.Tab_Decimal.Controls.Add(Me.Num_NPR_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label22)
        Me.Tab_Decimal.Controls.Add(Me.Num_Aratio_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label18)
        Me.Tab_Decimal.Controls.Add(Me.Label19)
        Me.Tab_Decimal.Controls.Add(Me.Num_Reynolds_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label17)
        Me.Tab_Decimal.Controls.Add(Me.Num_Power_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label9)
        Me.Tab_Decimal.Controls.Add(Me.Num_Momentum_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label10)
        Me.Tab_Decimal.Controls.Add(Me.Num_Force_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label11)
        Me.Tab_Decimal.Controls.Add(Me.Num_Lapse_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label12)
        Me.Tab_Decimal.Controls.Add(Me.Num_GasConst_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label13)
        Me.Tab_Decimal.Controls.Add(Me.Num_mdot_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label5)
        Me.Tab_Decimal.Controls.Add(Me.Num_Mach_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label6)
        Me.Tab_Decimal.Controls.Add(Me.Num_Vel_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label7)
        Me.Tab_Decimal.Controls.Add(Me.Num_Gamma_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label8)
        Me.Tab_Decimal.Controls.Add(Me.Num_Visc_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label3)
        Me.Tab_Decimal.Controls.Add(Me.Num_Dens_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label4)
        Me.Tab_Decimal.Controls.Add(Me.Num_Temp_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label2)
        Me.Tab_Decimal.Controls.Add(Me.Num_Press_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label1)
        Me.Tab_Decimal.Controls.Add(Me.Num_Ratio_DP)
        Me.Tab_Decimal.Controls.Add(Me.Num_Deg_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label16)
        Me.Tab_Decimal.Controls.Add(Me.Label20)
        Me.Tab_Decimal.Controls.Add(Me.Num_Metres_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label15)
        Me.Tab_Decimal.Controls.Add(Me.Label21)
        Me.Tab_Decimal.Controls.Add(Me.Num_Area_DP)
        Me.Tab_Decimal.Controls.Add(Me.Label14)
        Me.Tab_Decimal.Controls.Add(Me.Num_Feet_DP)
        Me.Tab_Decimal.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Decimal.Name = "Tab_Decimal"
        Me.Tab_Decimal.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Decimal.Size = New System.Drawing.Size(423, 489)
        Me.Tab_Decimal.TabIndex = 1
        Me.Tab_Decimal.Text = "Decimal Places"
        Me.Tab_Decimal.UseVisualStyleBackColor = True
        '
        'Num_NPR_DP
        '
        Me.Num_NPR_DP.Location = New System.Drawing.Point(155, 251)
        Me.Num_NPR_DP.Name = "Num_NPR_DP"
        Me.Num_NPR_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_NPR_DP.TabIndex = 114
        Me.Num_NPR_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 253)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 113
        Me.Label22.Text = "NPR"
        '
        'Num_Aratio_DP
        '
        Me.Num_Aratio_DP.Location = New System.Drawing.Point(366, 199)
        Me.Num_Aratio_DP.Name = "Num_Aratio_DP"
        Me.Num_Aratio_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Aratio_DP.TabIndex = 112
        Me.Num_Aratio_DP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(284, 13)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "Set the number of decimal places for each of the  variables"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(231, 201)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 13)
        Me.Label19.TabIndex = 111
        Me.Label19.Text = "Aspect Ratio"
        '
        'Num_Reynolds_DP
        '
        Me.Num_Reynolds_DP.Location = New System.Drawing.Point(366, 173)
        Me.Num_Reynolds_DP.Name = "Num_Reynolds_DP"
        Me.Num_Reynolds_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Reynolds_DP.TabIndex = 110
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(231, 175)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "Reynolds Number"
        '
        'Num_Power_DP
        '
        Me.Num_Power_DP.Location = New System.Drawing.Point(366, 147)
        Me.Num_Power_DP.Name = "Num_Power_DP"
        Me.Num_Power_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Power_DP.TabIndex = 108
        Me.Num_Power_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(231, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Power"
        '
        'Num_Momentum_DP
        '
        Me.Num_Momentum_DP.Location = New System.Drawing.Point(366, 121)
        Me.Num_Momentum_DP.Name = "Num_Momentum_DP"
        Me.Num_Momentum_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Momentum_DP.TabIndex = 106
        Me.Num_Momentum_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(231, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "Momentum"
        '
        'Num_Force_DP
        '
        Me.Num_Force_DP.Location = New System.Drawing.Point(366, 95)
        Me.Num_Force_DP.Name = "Num_Force_DP"
        Me.Num_Force_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Force_DP.TabIndex = 104
        Me.Num_Force_DP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(231, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Force"
        '
        'Num_Lapse_DP
        '
        Me.Num_Lapse_DP.Location = New System.Drawing.Point(366, 69)
        Me.Num_Lapse_DP.Name = "Num_Lapse_DP"
        Me.Num_Lapse_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Lapse_DP.TabIndex = 102
        Me.Num_Lapse_DP.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(231, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Lapse Rate"
        '
        'Num_GasConst_DP
        '
        Me.Num_GasConst_DP.Location = New System.Drawing.Point(366, 43)
        Me.Num_GasConst_DP.Name = "Num_GasConst_DP"
        Me.Num_GasConst_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_GasConst_DP.TabIndex = 100
        Me.Num_GasConst_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(231, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 99
        Me.Label13.Text = "Gas Constant"
        '
        'Num_mdot_DP
        '
        Me.Num_mdot_DP.Location = New System.Drawing.Point(155, 225)
        Me.Num_mdot_DP.Name = "Num_mdot_DP"
        Me.Num_mdot_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_mdot_DP.TabIndex = 98
        Me.Num_mdot_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Mass Flow Rate"
        '
        'Num_Mach_DP
        '
        Me.Num_Mach_DP.Location = New System.Drawing.Point(155, 199)
        Me.Num_Mach_DP.Name = "Num_Mach_DP"
        Me.Num_Mach_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Mach_DP.TabIndex = 96
        Me.Num_Mach_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "Mach No."
        '
        'Num_Vel_DP
        '
        Me.Num_Vel_DP.Location = New System.Drawing.Point(155, 173)
        Me.Num_Vel_DP.Name = "Num_Vel_DP"
        Me.Num_Vel_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Vel_DP.TabIndex = 94
        Me.Num_Vel_DP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 13)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "Velocity"
        '
        'Num_Gamma_DP
        '
        Me.Num_Gamma_DP.Location = New System.Drawing.Point(155, 147)
        Me.Num_Gamma_DP.Name = "Num_Gamma_DP"
        Me.Num_Gamma_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Gamma_DP.TabIndex = 92
        Me.Num_Gamma_DP.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 13)
        Me.Label8.TabIndex = 91
        Me.Label8.Text = "Ratio of Specific Heats"
        '
        'Num_Visc_DP
        '
        Me.Num_Visc_DP.Location = New System.Drawing.Point(155, 121)
        Me.Num_Visc_DP.Name = "Num_Visc_DP"
        Me.Num_Visc_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Visc_DP.TabIndex = 90
        Me.Num_Visc_DP.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Viscosity"
        '
        'Num_Dens_DP
        '
        Me.Num_Dens_DP.Location = New System.Drawing.Point(155, 95)
        Me.Num_Dens_DP.Name = "Num_Dens_DP"
        Me.Num_Dens_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Dens_DP.TabIndex = 88
        Me.Num_Dens_DP.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Density"
        '
        'Num_Temp_DP
        '
        Me.Num_Temp_DP.Location = New System.Drawing.Point(155, 69)
        Me.Num_Temp_DP.Name = "Num_Temp_DP"
        Me.Num_Temp_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Temp_DP.TabIndex = 86
        Me.Num_Temp_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Temperature"
        '
        'Num_Press_DP
        '
        Me.Num_Press_DP.Location = New System.Drawing.Point(155, 43)
        Me.Num_Press_DP.Name = "Num_Press_DP"
        Me.Num_Press_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Press_DP.TabIndex = 84
        Me.Num_Press_DP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Pressure"
        '
        'Num_Ratio_DP
        '
        Me.Num_Ratio_DP.Location = New System.Drawing.Point(155, 419)
        Me.Num_Ratio_DP.Name = "Num_Ratio_DP"
        Me.Num_Ratio_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Ratio_DP.TabIndex = 80
        Me.Num_Ratio_DP.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Num_Deg_DP
        '
        Me.Num_Deg_DP.Location = New System.Drawing.Point(155, 393)
        Me.Num_Deg_DP.Name = "Num_Deg_DP"
        Me.Num_Deg_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Deg_DP.TabIndex = 82
        Me.Num_Deg_DP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 317)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Length"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 395)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "Degrees"
        '
        'Num_Metres_DP
        '
        Me.Num_Metres_DP.Location = New System.Drawing.Point(155, 315)
        Me.Num_Metres_DP.Name = "Num_Metres_DP"
        Me.Num_Metres_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Metres_DP.TabIndex = 73
        Me.Num_Metres_DP.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 343)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 74
        Me.Label15.Text = "Area"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 421)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 79
        Me.Label21.Text = "Ratio"
        '
        'Num_Area_DP
        '
        Me.Num_Area_DP.Location = New System.Drawing.Point(155, 341)
        Me.Num_Area_DP.Name = "Num_Area_DP"
        Me.Num_Area_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Area_DP.TabIndex = 75
        Me.Num_Area_DP.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 369)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Length (Feet)"
        '
        'Num_Feet_DP
        '
        Me.Num_Feet_DP.Location = New System.Drawing.Point(155, 367)
        Me.Num_Feet_DP.Name = "Num_Feet_DP"
        Me.Num_Feet_DP.Size = New System.Drawing.Size(36, 20)
        Me.Num_Feet_DP.TabIndex = 77
        Me.Num_Feet_DP.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(24, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 26)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Select the calculation method for the gas thermal " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conductivity as a function of te" & _
            "mperature"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 597)
        Me.Controls.Add(Me.Tab_Options)
        Me.Controls.Add(Me.btn_Save_DPs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.Tab_Options.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Tab_Decimal.ResumeLayout(False)
        Me.Tab_Decimal.PerformLayout()
        CType(Me.Num_NPR_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Aratio_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Reynolds_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Power_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Momentum_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Force_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Lapse_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_GasConst_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_mdot_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Mach_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Vel_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Gamma_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Visc_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Dens_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Temp_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Press_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Ratio_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Deg_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Metres_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Area_DP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_Feet_DP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Save_DPs As System.Windows.Forms.Button
    Friend WithEvents Tab_Options As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Decimal As System.Windows.Forms.TabPage
    Friend WithEvents Num_Aratio_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Num_Reynolds_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Num_Power_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Num_Momentum_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Num_Force_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Num_Lapse_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Num_GasConst_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Num_mdot_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Num_Mach_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Num_Vel_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Num_Gamma_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Num_Visc_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Num_Dens_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Num_Temp_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Num_Press_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Num_Ratio_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_Deg_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Num_Metres_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Num_Area_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Num_Feet_DP As System.Windows.Forms.NumericUpDown
    Public WithEvents Chk_Fluids As System.Windows.Forms.CheckBox
    Public WithEvents Chk_Debug As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_NonSI As System.Windows.Forms.CheckBox
    Friend WithEvents Num_NPR_DP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Chk_ClearPicks As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_Eff_polytropic As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Chk_CalcTempRise As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio_Turbofan As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Turbojet As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Radio_PwrLaw As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Suther As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Poly As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
