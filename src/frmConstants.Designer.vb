<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConstants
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConstants))
        Me.btn_Save_Options = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Atmosphere = New System.Windows.Forms.GroupBox()
        Me.Txt_Constant_6 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_5 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_Constant_3 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_2 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Txt_Constant_1 = New System.Windows.Forms.TextBox()
        Me.TabConstants = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Txt_Constant_13 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_12 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_11 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_10 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_9 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_8 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_7 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Cmb_ThermalSrc = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Txt_Constant_24 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_23 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_22 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_21 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txt_Constant_16 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_Constant_15 = New System.Windows.Forms.TextBox()
        Me.Txt_Constant_14 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.cmb_Atmos_EarthRad = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Cmb_Atmos_DaySelector = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Dgv_Lapse = New System.Windows.Forms.DataGridView()
        Me.btn_Default_Constants = New System.Windows.Forms.Button()
        Me.Atmosphere.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabConstants.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.Dgv_Lapse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Save_Options
        '
        Me.btn_Save_Options.Location = New System.Drawing.Point(177, 544)
        Me.btn_Save_Options.Name = "btn_Save_Options"
        Me.btn_Save_Options.Size = New System.Drawing.Size(54, 26)
        Me.btn_Save_Options.TabIndex = 15
        Me.btn_Save_Options.Text = "Save"
        Me.btn_Save_Options.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Lapse Rate"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(256, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "°C / km"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(256, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "metres"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Tropopause Altitude"
        Me.Label6.Visible = False
        '
        'Atmosphere
        '
        Me.Atmosphere.Controls.Add(Me.Txt_Constant_6)
        Me.Atmosphere.Controls.Add(Me.Txt_Constant_5)
        Me.Atmosphere.Controls.Add(Me.Txt_Constant_4)
        Me.Atmosphere.Controls.Add(Me.Label13)
        Me.Atmosphere.Controls.Add(Me.Label12)
        Me.Atmosphere.Controls.Add(Me.Label6)
        Me.Atmosphere.Controls.Add(Me.Label5)
        Me.Atmosphere.Controls.Add(Me.Label4)
        Me.Atmosphere.Controls.Add(Me.Label3)
        Me.Atmosphere.Location = New System.Drawing.Point(15, 220)
        Me.Atmosphere.Name = "Atmosphere"
        Me.Atmosphere.Size = New System.Drawing.Size(344, 181)
        Me.Atmosphere.TabIndex = 25
        Me.Atmosphere.TabStop = False
        Me.Atmosphere.Text = "Atmosphere"
        '
        'Txt_Constant_6
        '
        Me.Txt_Constant_6.Location = New System.Drawing.Point(179, 29)
        Me.Txt_Constant_6.MaxLength = 10
        Me.Txt_Constant_6.Name = "Txt_Constant_6"
        Me.Txt_Constant_6.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_6.TabIndex = 34
        '
        'Txt_Constant_5
        '
        Me.Txt_Constant_5.Location = New System.Drawing.Point(179, 131)
        Me.Txt_Constant_5.MaxLength = 10
        Me.Txt_Constant_5.Name = "Txt_Constant_5"
        Me.Txt_Constant_5.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_5.TabIndex = 33
        Me.Txt_Constant_5.Visible = False
        '
        'Txt_Constant_4
        '
        Me.Txt_Constant_4.Location = New System.Drawing.Point(179, 96)
        Me.Txt_Constant_4.MaxLength = 10
        Me.Txt_Constant_4.Name = "Txt_Constant_4"
        Me.Txt_Constant_4.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_4.TabIndex = 32
        Me.Txt_Constant_4.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(256, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "m / s ²"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(28, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "g"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Gas Constant"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(256, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "J / kg K"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(256, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Kelvin"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(28, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Zero ° C"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Txt_Constant_3)
        Me.GroupBox1.Controls.Add(Me.Txt_Constant_2)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 79)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(28, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Free Stream Mach limit"
        '
        'Txt_Constant_3
        '
        Me.Txt_Constant_3.Location = New System.Drawing.Point(179, 53)
        Me.Txt_Constant_3.MaxLength = 10
        Me.Txt_Constant_3.Name = "Txt_Constant_3"
        Me.Txt_Constant_3.ReadOnly = True
        Me.Txt_Constant_3.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_3.TabIndex = 35
        '
        'Txt_Constant_2
        '
        Me.Txt_Constant_2.Location = New System.Drawing.Point(179, 19)
        Me.Txt_Constant_2.MaxLength = 10
        Me.Txt_Constant_2.Name = "Txt_Constant_2"
        Me.Txt_Constant_2.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_2.TabIndex = 18
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Constant_1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 73)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        '
        'Txt_Constant_1
        '
        Me.Txt_Constant_1.Location = New System.Drawing.Point(179, 30)
        Me.Txt_Constant_1.MaxLength = 10
        Me.Txt_Constant_1.Name = "Txt_Constant_1"
        Me.Txt_Constant_1.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Constant_1.TabIndex = 17
        '
        'TabConstants
        '
        Me.TabConstants.Controls.Add(Me.TabPage1)
        Me.TabConstants.Controls.Add(Me.TabPage2)
        Me.TabConstants.Controls.Add(Me.TabPage3)
        Me.TabConstants.Controls.Add(Me.TabPage4)
        Me.TabConstants.Location = New System.Drawing.Point(12, 12)
        Me.TabConstants.Name = "TabConstants"
        Me.TabConstants.SelectedIndex = 0
        Me.TabConstants.Size = New System.Drawing.Size(383, 493)
        Me.TabConstants.TabIndex = 41
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Atmosphere)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(375, 467)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Txt_Constant_13)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_12)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_11)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_10)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_9)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_8)
        Me.TabPage2.Controls.Add(Me.Txt_Constant_7)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(375, 467)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sp Heats"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Txt_Constant_13
        '
        Me.Txt_Constant_13.Location = New System.Drawing.Point(95, 197)
        Me.Txt_Constant_13.MaxLength = 30
        Me.Txt_Constant_13.Name = "Txt_Constant_13"
        Me.Txt_Constant_13.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_13.TabIndex = 52
        '
        'Txt_Constant_12
        '
        Me.Txt_Constant_12.Location = New System.Drawing.Point(95, 171)
        Me.Txt_Constant_12.MaxLength = 30
        Me.Txt_Constant_12.Name = "Txt_Constant_12"
        Me.Txt_Constant_12.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_12.TabIndex = 51
        '
        'Txt_Constant_11
        '
        Me.Txt_Constant_11.Location = New System.Drawing.Point(95, 145)
        Me.Txt_Constant_11.MaxLength = 30
        Me.Txt_Constant_11.Name = "Txt_Constant_11"
        Me.Txt_Constant_11.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_11.TabIndex = 50
        '
        'Txt_Constant_10
        '
        Me.Txt_Constant_10.Location = New System.Drawing.Point(95, 119)
        Me.Txt_Constant_10.MaxLength = 30
        Me.Txt_Constant_10.Name = "Txt_Constant_10"
        Me.Txt_Constant_10.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_10.TabIndex = 49
        '
        'Txt_Constant_9
        '
        Me.Txt_Constant_9.Location = New System.Drawing.Point(95, 93)
        Me.Txt_Constant_9.MaxLength = 30
        Me.Txt_Constant_9.Name = "Txt_Constant_9"
        Me.Txt_Constant_9.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_9.TabIndex = 48
        '
        'Txt_Constant_8
        '
        Me.Txt_Constant_8.Location = New System.Drawing.Point(95, 67)
        Me.Txt_Constant_8.MaxLength = 30
        Me.Txt_Constant_8.Name = "Txt_Constant_8"
        Me.Txt_Constant_8.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_8.TabIndex = 47
        '
        'Txt_Constant_7
        '
        Me.Txt_Constant_7.Location = New System.Drawing.Point(95, 41)
        Me.Txt_Constant_7.MaxLength = 30
        Me.Txt_Constant_7.Name = "Txt_Constant_7"
        Me.Txt_Constant_7.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_7.TabIndex = 46
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(195, 200)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 13)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "c"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(43, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(172, 13)
        Me.Label38.TabIndex = 40
        Me.Label38.Text = "6 order polynomial constants for Cp"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(195, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(12, 13)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "x"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(195, 148)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "x²"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(195, 122)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 13)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "x³"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(195, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(18, 13)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "x4"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(195, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 13)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "x5"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(195, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 13)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "x6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(43, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "A7"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(43, 174)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "A6"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(43, 148)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "A5"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(43, 122)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "A4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(43, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "A3"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(43, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "A2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "A1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Cmb_ThermalSrc)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(375, 467)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Thermal"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Cmb_ThermalSrc
        '
        Me.Cmb_ThermalSrc.FormattingEnabled = True
        Me.Cmb_ThermalSrc.Location = New System.Drawing.Point(134, 227)
        Me.Cmb_ThermalSrc.Name = "Cmb_ThermalSrc"
        Me.Cmb_ThermalSrc.Size = New System.Drawing.Size(109, 21)
        Me.Cmb_ThermalSrc.TabIndex = 65
        Me.Cmb_ThermalSrc.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Txt_Constant_24)
        Me.GroupBox5.Controls.Add(Me.Txt_Constant_23)
        Me.GroupBox5.Controls.Add(Me.Txt_Constant_22)
        Me.GroupBox5.Controls.Add(Me.Txt_Constant_21)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 262)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(336, 189)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "3rd Order Polynomial"
        '
        'Txt_Constant_24
        '
        Me.Txt_Constant_24.Location = New System.Drawing.Point(131, 156)
        Me.Txt_Constant_24.MaxLength = 30
        Me.Txt_Constant_24.Name = "Txt_Constant_24"
        Me.Txt_Constant_24.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_24.TabIndex = 55
        '
        'Txt_Constant_23
        '
        Me.Txt_Constant_23.Location = New System.Drawing.Point(131, 118)
        Me.Txt_Constant_23.MaxLength = 30
        Me.Txt_Constant_23.Name = "Txt_Constant_23"
        Me.Txt_Constant_23.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_23.TabIndex = 54
        '
        'Txt_Constant_22
        '
        Me.Txt_Constant_22.Location = New System.Drawing.Point(131, 81)
        Me.Txt_Constant_22.MaxLength = 30
        Me.Txt_Constant_22.Name = "Txt_Constant_22"
        Me.Txt_Constant_22.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_22.TabIndex = 53
        '
        'Txt_Constant_21
        '
        Me.Txt_Constant_21.Location = New System.Drawing.Point(131, 46)
        Me.Txt_Constant_21.MaxLength = 30
        Me.Txt_Constant_21.Name = "Txt_Constant_21"
        Me.Txt_Constant_21.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_21.TabIndex = 52
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(128, 30)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(57, 13)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "Constants "
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(231, 159)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "c"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(231, 121)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(12, 13)
        Me.Label40.TabIndex = 42
        Me.Label40.Text = "x"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(231, 84)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(15, 13)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "x²"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(231, 49)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 13)
        Me.Label42.TabIndex = 40
        Me.Label42.Text = "x³"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Txt_Constant_16)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 95)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sutherland Formula"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 13)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "Sutherland Formula"
        '
        'Txt_Constant_16
        '
        Me.Txt_Constant_16.Location = New System.Drawing.Point(132, 56)
        Me.Txt_Constant_16.MaxLength = 30
        Me.Txt_Constant_16.Name = "Txt_Constant_16"
        Me.Txt_Constant_16.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_16.TabIndex = 58
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Txt_Constant_15)
        Me.GroupBox3.Controls.Add(Me.Txt_Constant_14)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 93)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Power Law"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(67, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Exponent"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(59, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 13)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "Power Law"
        '
        'Txt_Constant_15
        '
        Me.Txt_Constant_15.Location = New System.Drawing.Point(134, 55)
        Me.Txt_Constant_15.MaxLength = 30
        Me.Txt_Constant_15.Name = "Txt_Constant_15"
        Me.Txt_Constant_15.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_15.TabIndex = 57
        '
        'Txt_Constant_14
        '
        Me.Txt_Constant_14.Location = New System.Drawing.Point(134, 19)
        Me.Txt_Constant_14.MaxLength = 30
        Me.Txt_Constant_14.Name = "Txt_Constant_14"
        Me.Txt_Constant_14.Size = New System.Drawing.Size(94, 20)
        Me.Txt_Constant_14.TabIndex = 56
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cmb_Atmos_EarthRad)
        Me.TabPage4.Controls.Add(Me.Label48)
        Me.TabPage4.Controls.Add(Me.Cmb_Atmos_DaySelector)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.Dgv_Lapse)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(375, 467)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Atmosphere"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cmb_Atmos_EarthRad
        '
        Me.cmb_Atmos_EarthRad.FormattingEnabled = True
        Me.cmb_Atmos_EarthRad.Items.AddRange(New Object() {"1984 World Geodetic System Ro = 6371008.8 m", "1976 U.S. Standard Atmosphere Ro = 6356766 m", "World Geodetic System WGS 84a = 6378137 km", "World Geodetic System WGS 84b = 6356752 km"})
        Me.cmb_Atmos_EarthRad.Location = New System.Drawing.Point(21, 429)
        Me.cmb_Atmos_EarthRad.Name = "cmb_Atmos_EarthRad"
        Me.cmb_Atmos_EarthRad.Size = New System.Drawing.Size(103, 21)
        Me.cmb_Atmos_EarthRad.TabIndex = 4
        Me.cmb_Atmos_EarthRad.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(18, 359)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(98, 13)
        Me.Label48.TabIndex = 3
        Me.Label48.Text = "Select the day type"
        '
        'Cmb_Atmos_DaySelector
        '
        Me.Cmb_Atmos_DaySelector.FormattingEnabled = True
        Me.Cmb_Atmos_DaySelector.Location = New System.Drawing.Point(21, 385)
        Me.Cmb_Atmos_DaySelector.Name = "Cmb_Atmos_DaySelector"
        Me.Cmb_Atmos_DaySelector.Size = New System.Drawing.Size(103, 21)
        Me.Cmb_Atmos_DaySelector.TabIndex = 2
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(18, 38)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(231, 13)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Enter the Lapse rate for each geometric altitude"
        '
        'Dgv_Lapse
        '
        Me.Dgv_Lapse.AllowUserToAddRows = False
        Me.Dgv_Lapse.AllowUserToDeleteRows = False
        Me.Dgv_Lapse.AllowUserToResizeColumns = False
        Me.Dgv_Lapse.AllowUserToResizeRows = False
        Me.Dgv_Lapse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv_Lapse.Location = New System.Drawing.Point(21, 64)
        Me.Dgv_Lapse.Name = "Dgv_Lapse"
        Me.Dgv_Lapse.ReadOnly = True
        Me.Dgv_Lapse.RowHeadersWidth = 20
        Me.Dgv_Lapse.Size = New System.Drawing.Size(326, 292)
        Me.Dgv_Lapse.TabIndex = 0
        '
        'btn_Default_Constants
        '
        Me.btn_Default_Constants.Location = New System.Drawing.Point(12, 511)
        Me.btn_Default_Constants.Name = "btn_Default_Constants"
        Me.btn_Default_Constants.Size = New System.Drawing.Size(100, 20)
        Me.btn_Default_Constants.TabIndex = 42
        Me.btn_Default_Constants.Text = "Default -Dry Air"
        Me.btn_Default_Constants.UseVisualStyleBackColor = True
        '
        'frmConstants
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 582)
        Me.Controls.Add(Me.btn_Default_Constants)
        Me.Controls.Add(Me.TabConstants)
        Me.Controls.Add(Me.btn_Save_Options)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 800)
        Me.MinimumSize = New System.Drawing.Size(401, 481)
        Me.Name = "frmConstants"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Constants"
        Me.Atmosphere.ResumeLayout(False)
        Me.Atmosphere.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabConstants.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Dgv_Lapse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Save_Options As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Atmosphere As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabConstants As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btn_Default_Constants As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Dgv_Lapse As System.Windows.Forms.DataGridView
    Friend WithEvents Cmb_Atmos_DaySelector As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmb_Atmos_EarthRad As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Txt_Constant_1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_6 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_5 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_13 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_12 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_11 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_10 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_9 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_8 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_7 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_24 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_23 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_22 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_21 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_14 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_16 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_15 As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Constant_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Cmb_ThermalSrc As System.Windows.Forms.ComboBox
End Class
