Partial Class Aero_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aero_1))
        Dim Throat_Exit As System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txt_Exit_gamma = New System.Windows.Forms.TextBox
        Me.txt_Throat_Gamma = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.txt_throat_Visc = New System.Windows.Forms.TextBox
        Me.txt_Exit_Visc = New System.Windows.Forms.TextBox
        Me.txt_ThroatU = New System.Windows.Forms.TextBox
        Me.txt_Throata = New System.Windows.Forms.TextBox
        Me.txt_ThroatDens = New System.Windows.Forms.TextBox
        Me.txt_ThroatTemp = New System.Windows.Forms.TextBox
        Me.txt_ThroatPress = New System.Windows.Forms.TextBox
        Me.txt_ThroatMach = New System.Windows.Forms.TextBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txt_ExitU = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txt_Exita = New System.Windows.Forms.TextBox
        Me.txt_ExitDens = New System.Windows.Forms.TextBox
        Me.txt_ExitTemp = New System.Windows.Forms.TextBox
        Me.txt_ExitPress = New System.Windows.Forms.TextBox
        Me.txt_ExitMach = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Amb_Po = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Atmosphere = New System.Windows.Forms.TabPage
        Me.Trck_altitude = New System.Windows.Forms.TrackBar
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Txt_Altitude = New System.Windows.Forms.ComboBox
        Me.Lbl_J = New System.Windows.Forms.Label
        Me.Txt_Alt_Enthalpy = New System.Windows.Forms.TextBox
        Me.txt_Alt_Prandtl = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txt_Alt_SoundSpeed = New System.Windows.Forms.TextBox
        Me.Lbl_Feet = New System.Windows.Forms.Label
        Me.txt_AltFeet = New System.Windows.Forms.MaskedTextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txt_Alt_Viscosity = New System.Windows.Forms.MaskedTextBox
        Me.txt_Alt_Dens = New System.Windows.Forms.MaskedTextBox
        Me.txt_Alt_Temp = New System.Windows.Forms.MaskedTextBox
        Me.txt_Alt_Press = New System.Windows.Forms.MaskedTextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Txt_SL_Viscosity = New System.Windows.Forms.TextBox
        Me.Txt_SL_Temp = New System.Windows.Forms.TextBox
        Me.Txt_SL_Press = New System.Windows.Forms.TextBox
        Me.Lbl_Enthalpy = New System.Windows.Forms.Label
        Me.Lbl_Prandtl = New System.Windows.Forms.Label
        Me.txt_SL_Prandtl = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_SL_SoundSpeed = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.txt_SL_Altitude = New System.Windows.Forms.MaskedTextBox
        Me.btn_useISA = New System.Windows.Forms.Button
        Me.txt_SL_Dens = New System.Windows.Forms.TextBox
        Me.btn_Calc_SL_Dens = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Flight = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Txt_Intake_Rec = New System.Windows.Forms.TextBox
        Me.Txt_IntakeVel = New System.Windows.Forms.TextBox
        Me.Txt_IMF = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.txt_CAP_Area = New System.Windows.Forms.MaskedTextBox
        Me.lbl_Intake_VEL = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.txt_EAS = New System.Windows.Forms.MaskedTextBox
        Me.Txt_Flight_Mach = New System.Windows.Forms.ComboBox
        Me.Lbl_knots = New System.Windows.Forms.Label
        Me.Txt_Flight_VEL = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Radio_FLMach = New System.Windows.Forms.RadioButton
        Me.Radio_FLVelocity = New System.Windows.Forms.RadioButton
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txt_Fl_RAM_Rho = New System.Windows.Forms.MaskedTextBox
        Me.txt_KNOT = New System.Windows.Forms.MaskedTextBox
        Me.Lbl_KMH = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txt_kmPERHour = New System.Windows.Forms.MaskedTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txt_Fl_RAM_To = New System.Windows.Forms.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_Fl_RAM_Po = New System.Windows.Forms.MaskedTextBox
        Me.Shock = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Txt_Shock_7 = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Txt_Shock_6 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_5 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_4 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_3 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_2 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_1 = New System.Windows.Forms.TextBox
        Me.Txt_Shock_0 = New System.Windows.Forms.TextBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Btn_Calc_NorShk = New System.Windows.Forms.Button
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Txt_Shock_16 = New System.Windows.Forms.TextBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Txt_Shock_12 = New System.Windows.Forms.TextBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.Txt_Shock_15 = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.Txt_Shock_14 = New System.Windows.Forms.TextBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Txt_Shock_13 = New System.Windows.Forms.TextBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Txt_Shock_11 = New System.Windows.Forms.TextBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.Txt_Shock_10 = New System.Windows.Forms.TextBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.Txt_Shock_9 = New System.Windows.Forms.TextBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Radio_Obl_Weak = New System.Windows.Forms.RadioButton
        Me.Radio_Obl_Strong = New System.Windows.Forms.RadioButton
        Me.Txt_Shock_8 = New System.Windows.Forms.TextBox
        Me.Btn_Calc_OblShk = New System.Windows.Forms.Button
        Me.Cmb_Shock_Theta = New System.Windows.Forms.ComboBox
        Me.Engine = New System.Windows.Forms.TabPage
        Me.GroupBox_EngineFan = New System.Windows.Forms.GroupBox
        Me.Txt_Fan_ExitVel = New System.Windows.Forms.TextBox
        Me.Txt_Fan_ExitMach = New System.Windows.Forms.TextBox
        Me.Txt_Fan_ExitTemp = New System.Windows.Forms.TextBox
        Me.Txt_Fan_Eff = New System.Windows.Forms.TextBox
        Me.Txt_Fan_PR = New System.Windows.Forms.TextBox
        Me.Txt_Fan_Mdot = New System.Windows.Forms.TextBox
        Me.Txt_Bypass_Ratio = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.GroupBox_Engine = New System.Windows.Forms.GroupBox
        Me.Btn_ShowEngineDiagram = New System.Windows.Forms.Button
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Txt_Eff_Mech = New System.Windows.Forms.MaskedTextBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Txt_Comp_ratio = New System.Windows.Forms.MaskedTextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Btn_EngineCalc = New System.Windows.Forms.Button
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.txt_To_5 = New System.Windows.Forms.MaskedTextBox
        Me.txt_To_4 = New System.Windows.Forms.MaskedTextBox
        Me.txt_To_3 = New System.Windows.Forms.MaskedTextBox
        Me.txt_To_2 = New System.Windows.Forms.MaskedTextBox
        Me.txt_Po_5 = New System.Windows.Forms.MaskedTextBox
        Me.txt_Po_4 = New System.Windows.Forms.MaskedTextBox
        Me.txt_Po_3 = New System.Windows.Forms.MaskedTextBox
        Me.txt_Po_2 = New System.Windows.Forms.MaskedTextBox
        Me.Txt_eff_Nozz = New System.Windows.Forms.MaskedTextBox
        Me.Txt_Eff_Turb = New System.Windows.Forms.MaskedTextBox
        Me.Txt_Eff_Comb = New System.Windows.Forms.MaskedTextBox
        Me.Txt_Eff_Comp = New System.Windows.Forms.MaskedTextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Nozzle = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Txt_Nozz_mdot = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Txt_ThroatArea_Input = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_Dia_Input = New System.Windows.Forms.TextBox
        Me.Btn_CalcExitArea = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Radio_NozzleArea = New System.Windows.Forms.RadioButton
        Me.Radio_EngCore = New System.Windows.Forms.RadioButton
        Me.Radio_NozzleMDot = New System.Windows.Forms.RadioButton
        Me.Radio_NozzleDia = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Txt_NPR = New System.Windows.Forms.ComboBox
        Me.Txt_StagTemp = New System.Windows.Forms.ComboBox
        Me.txt_StagPress = New System.Windows.Forms.TextBox
        Me.Lbl_choked = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txt_NPR_crit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txt_StagDens = New System.Windows.Forms.TextBox
        Me.txt_StagGamma = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.NozzGeo = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Txt_NozzCD = New System.Windows.Forms.TextBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.txt_Nozz_Mdotreal = New System.Windows.Forms.MaskedTextBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txt_Throat_Area = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txt_ExitArea = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.txt_Exit_Re = New System.Windows.Forms.MaskedTextBox
        Me.txt_Throat_Re = New System.Windows.Forms.MaskedTextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.txt_Throat_Dia = New System.Windows.Forms.MaskedTextBox
        Me.txt_ExitDia = New System.Windows.Forms.MaskedTextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txt_ExitRad = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_Throat_Rad = New System.Windows.Forms.TextBox
        Me.lblRad = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txt_Exit_Rec_Re = New System.Windows.Forms.TextBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.txt_Throat_Rec_Re = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.txt_Hyd_diaExit = New System.Windows.Forms.TextBox
        Me.txt_Hyd_diaStar = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.txt_HeightExit = New System.Windows.Forms.TextBox
        Me.txt_HeightStar = New System.Windows.Forms.TextBox
        Me.txt_WidthExit = New System.Windows.Forms.TextBox
        Me.Txt_ThroatRecAR = New System.Windows.Forms.TextBox
        Me.Txt_ExitRecAR = New System.Windows.Forms.TextBox
        Me.btn_CalcRec_AR = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.txt_WidthStar = New System.Windows.Forms.TextBox
        Me.Thrust = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.txt_JetEnginePower = New System.Windows.Forms.MaskedTextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.txt_Net_Thrust = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txt_Gross_Thrust = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.txt_Byp_Power = New System.Windows.Forms.MaskedTextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.txt_Byp_GrossT = New System.Windows.Forms.MaskedTextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.txt_Core_Plume_Power = New System.Windows.Forms.MaskedTextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.txt_IntakeMom = New System.Windows.Forms.MaskedTextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Notes = New System.Windows.Forms.TabPage
        Me.Txt_Notes = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Wing = New System.Windows.Forms.TabPage
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Txt_FuzJuncWidth = New System.Windows.Forms.TextBox
        Me.Txt_LE_Sweep = New System.Windows.Forms.TextBox
        Me.Txt_SemiSpan = New System.Windows.Forms.TextBox
        Me.Txt_TipChord = New System.Windows.Forms.TextBox
        Me.Txt_RootChord = New System.Windows.Forms.TextBox
        Me.Btn_Wing_Dia = New System.Windows.Forms.Button
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Txt_MachLENormal = New System.Windows.Forms.TextBox
        Me.Txt_Aratio = New System.Windows.Forms.TextBox
        Me.Txt_Re = New System.Windows.Forms.TextBox
        Me.Txt_MAC = New System.Windows.Forms.TextBox
        Me.Txt_WingAreaWet = New System.Windows.Forms.TextBox
        Me.Txt_WingAreaRef = New System.Windows.Forms.TextBox
        Me.Txt_WingSpan = New System.Windows.Forms.TextBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Btn_CalcWing = New System.Windows.Forms.Button
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportXMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProjectTitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PickListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShockClicker = New System.Windows.Forms.ToolStripMenuItem
        Me.EngineClicker = New System.Windows.Forms.ToolStripMenuItem
        Me.ThrustClicker = New System.Windows.Forms.ToolStripMenuItem
        Me.NotesClicker = New System.Windows.Forms.ToolStripMenuItem
        Me.WingClicker = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btn_Store_Thrust = New System.Windows.Forms.ToolStripButton
        Me.btn_Open_Plot = New System.Windows.Forms.ToolStripButton
        Me.Btn_Show_Stored = New System.Windows.Forms.ToolStripButton
        Me.txt_CounterCheck = New System.Windows.Forms.TextBox
        Me.Lbl_StorePts = New System.Windows.Forms.Label
        Me.btn_Reset_Counter = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.txt_Destination = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.txt_TempT = New System.Windows.Forms.MaskedTextBox
        Me.Lbl_TempT = New System.Windows.Forms.Label
        Throat_Exit = New System.Windows.Forms.TabPage
        Throat_Exit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Atmosphere.SuspendLayout()
        CType(Me.Trck_altitude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Flight.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Shock.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Engine.SuspendLayout()
        Me.GroupBox_EngineFan.SuspendLayout()
        Me.GroupBox_Engine.SuspendLayout()
        Me.Nozzle.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.NozzGeo.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Thrust.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Notes.SuspendLayout()
        Me.Wing.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Throat_Exit
        '
        Throat_Exit.Controls.Add(Me.GroupBox1)
        Throat_Exit.Location = New System.Drawing.Point(4, 22)
        Throat_Exit.Name = "Throat_Exit"
        Throat_Exit.Padding = New System.Windows.Forms.Padding(3)
        Throat_Exit.Size = New System.Drawing.Size(512, 537)
        Throat_Exit.TabIndex = 3
        Throat_Exit.Text = "Throat Exit"
        Throat_Exit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_Exit_gamma)
        Me.GroupBox1.Controls.Add(Me.txt_Throat_Gamma)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.Label125)
        Me.GroupBox1.Controls.Add(Me.txt_throat_Visc)
        Me.GroupBox1.Controls.Add(Me.txt_Exit_Visc)
        Me.GroupBox1.Controls.Add(Me.txt_ThroatU)
        Me.GroupBox1.Controls.Add(Me.txt_Throata)
        Me.GroupBox1.Controls.Add(Me.txt_ThroatDens)
        Me.GroupBox1.Controls.Add(Me.txt_ThroatTemp)
        Me.GroupBox1.Controls.Add(Me.txt_ThroatPress)
        Me.GroupBox1.Controls.Add(Me.txt_ThroatMach)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.Label121)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.txt_ExitU)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txt_Exita)
        Me.GroupBox1.Controls.Add(Me.txt_ExitDens)
        Me.GroupBox1.Controls.Add(Me.txt_ExitTemp)
        Me.GroupBox1.Controls.Add(Me.txt_ExitPress)
        Me.GroupBox1.Controls.Add(Me.txt_ExitMach)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(411, 340)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nozzle Conditions"
        '
        'txt_Exit_gamma
        '
        Me.txt_Exit_gamma.Location = New System.Drawing.Point(236, 179)
        Me.txt_Exit_gamma.Name = "txt_Exit_gamma"
        Me.txt_Exit_gamma.ReadOnly = True
        Me.txt_Exit_gamma.Size = New System.Drawing.Size(60, 20)
        Me.txt_Exit_gamma.TabIndex = 42
        '
        'txt_Throat_Gamma
        '
        Me.txt_Throat_Gamma.Location = New System.Drawing.Point(149, 179)
        Me.txt_Throat_Gamma.Name = "txt_Throat_Gamma"
        Me.txt_Throat_Gamma.ReadOnly = True
        Me.txt_Throat_Gamma.Size = New System.Drawing.Size(60, 20)
        Me.txt_Throat_Gamma.TabIndex = 41
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(17, 182)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 13)
        Me.Label42.TabIndex = 40
        Me.Label42.Text = "Gamma"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(317, 216)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(46, 13)
        Me.Label124.TabIndex = 39
        Me.Label124.Text = "kg / m s"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(17, 216)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(48, 13)
        Me.Label125.TabIndex = 38
        Me.Label125.Text = "Viscosity"
        '
        'txt_throat_Visc
        '
        Me.txt_throat_Visc.Location = New System.Drawing.Point(149, 213)
        Me.txt_throat_Visc.Name = "txt_throat_Visc"
        Me.txt_throat_Visc.ReadOnly = True
        Me.txt_throat_Visc.Size = New System.Drawing.Size(60, 20)
        Me.txt_throat_Visc.TabIndex = 37
        '
        'txt_Exit_Visc
        '
        Me.txt_Exit_Visc.Location = New System.Drawing.Point(236, 213)
        Me.txt_Exit_Visc.Name = "txt_Exit_Visc"
        Me.txt_Exit_Visc.ReadOnly = True
        Me.txt_Exit_Visc.Size = New System.Drawing.Size(60, 20)
        Me.txt_Exit_Visc.TabIndex = 36
        '
        'txt_ThroatU
        '
        Me.txt_ThroatU.Location = New System.Drawing.Point(149, 282)
        Me.txt_ThroatU.Name = "txt_ThroatU"
        Me.txt_ThroatU.ReadOnly = True
        Me.txt_ThroatU.Size = New System.Drawing.Size(60, 20)
        Me.txt_ThroatU.TabIndex = 35
        '
        'txt_Throata
        '
        Me.txt_Throata.Location = New System.Drawing.Point(149, 247)
        Me.txt_Throata.Name = "txt_Throata"
        Me.txt_Throata.ReadOnly = True
        Me.txt_Throata.Size = New System.Drawing.Size(60, 20)
        Me.txt_Throata.TabIndex = 34
        '
        'txt_ThroatDens
        '
        Me.txt_ThroatDens.Location = New System.Drawing.Point(149, 149)
        Me.txt_ThroatDens.Name = "txt_ThroatDens"
        Me.txt_ThroatDens.ReadOnly = True
        Me.txt_ThroatDens.Size = New System.Drawing.Size(60, 20)
        Me.txt_ThroatDens.TabIndex = 33
        '
        'txt_ThroatTemp
        '
        Me.txt_ThroatTemp.Location = New System.Drawing.Point(149, 114)
        Me.txt_ThroatTemp.Name = "txt_ThroatTemp"
        Me.txt_ThroatTemp.ReadOnly = True
        Me.txt_ThroatTemp.Size = New System.Drawing.Size(60, 20)
        Me.txt_ThroatTemp.TabIndex = 32
        '
        'txt_ThroatPress
        '
        Me.txt_ThroatPress.Location = New System.Drawing.Point(149, 82)
        Me.txt_ThroatPress.Name = "txt_ThroatPress"
        Me.txt_ThroatPress.ReadOnly = True
        Me.txt_ThroatPress.Size = New System.Drawing.Size(60, 20)
        Me.txt_ThroatPress.TabIndex = 31
        '
        'txt_ThroatMach
        '
        Me.txt_ThroatMach.Location = New System.Drawing.Point(149, 50)
        Me.txt_ThroatMach.Name = "txt_ThroatMach"
        Me.txt_ThroatMach.ReadOnly = True
        Me.txt_ThroatMach.Size = New System.Drawing.Size(60, 20)
        Me.txt_ThroatMach.TabIndex = 30
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(160, 16)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(38, 13)
        Me.Label122.TabIndex = 29
        Me.Label122.Text = "Throat"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(233, 16)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(99, 13)
        Me.Label121.TabIndex = 28
        Me.Label121.Text = "Fully Expanded Exit"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(317, 285)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 13)
        Me.Label58.TabIndex = 27
        Me.Label58.Text = "m / s"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(317, 250)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(31, 13)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "m / s"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(317, 152)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 13)
        Me.Label60.TabIndex = 25
        Me.Label60.Text = "kg / m ³"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(317, 117)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 13)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "Kelvin"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(317, 85)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(39, 13)
        Me.Label62.TabIndex = 23
        Me.Label62.Text = "Pascal"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(17, 285)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 13)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Velocity"
        '
        'txt_ExitU
        '
        Me.txt_ExitU.Location = New System.Drawing.Point(236, 282)
        Me.txt_ExitU.Name = "txt_ExitU"
        Me.txt_ExitU.ReadOnly = True
        Me.txt_ExitU.Size = New System.Drawing.Size(60, 20)
        Me.txt_ExitU.TabIndex = 10
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(17, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Sound Speed"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(17, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Density"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 117)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "Temperature"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(17, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "Pressure"
        '
        'txt_Exita
        '
        Me.txt_Exita.Location = New System.Drawing.Point(236, 247)
        Me.txt_Exita.Name = "txt_Exita"
        Me.txt_Exita.ReadOnly = True
        Me.txt_Exita.Size = New System.Drawing.Size(60, 20)
        Me.txt_Exita.TabIndex = 5
        '
        'txt_ExitDens
        '
        Me.txt_ExitDens.Location = New System.Drawing.Point(236, 149)
        Me.txt_ExitDens.Name = "txt_ExitDens"
        Me.txt_ExitDens.ReadOnly = True
        Me.txt_ExitDens.Size = New System.Drawing.Size(60, 20)
        Me.txt_ExitDens.TabIndex = 4
        '
        'txt_ExitTemp
        '
        Me.txt_ExitTemp.Location = New System.Drawing.Point(236, 114)
        Me.txt_ExitTemp.Name = "txt_ExitTemp"
        Me.txt_ExitTemp.ReadOnly = True
        Me.txt_ExitTemp.Size = New System.Drawing.Size(60, 20)
        Me.txt_ExitTemp.TabIndex = 3
        '
        'txt_ExitPress
        '
        Me.txt_ExitPress.Location = New System.Drawing.Point(236, 82)
        Me.txt_ExitPress.Name = "txt_ExitPress"
        Me.txt_ExitPress.ReadOnly = True
        Me.txt_ExitPress.Size = New System.Drawing.Size(60, 20)
        Me.txt_ExitPress.TabIndex = 2
        '
        'txt_ExitMach
        '
        Me.txt_ExitMach.Location = New System.Drawing.Point(236, 50)
        Me.txt_ExitMach.Name = "txt_ExitMach"
        Me.txt_ExitMach.ReadOnly = True
        Me.txt_ExitMach.Size = New System.Drawing.Size(60, 20)
        Me.txt_ExitMach.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Mach Number"
        '
        'Amb_Po
        '
        Me.Amb_Po.AutoSize = True
        Me.Amb_Po.Location = New System.Drawing.Point(12, 118)
        Me.Amb_Po.Name = "Amb_Po"
        Me.Amb_Po.Size = New System.Drawing.Size(48, 13)
        Me.Amb_Po.TabIndex = 1
        Me.Amb_Po.Text = "Pressure"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 161)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Temperature"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Density"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Atmosphere)
        Me.TabControl1.Controls.Add(Me.Flight)
        Me.TabControl1.Controls.Add(Me.Engine)
        Me.TabControl1.Controls.Add(Me.Nozzle)
        Me.TabControl1.Controls.Add(Me.NozzGeo)
        Me.TabControl1.Controls.Add(Throat_Exit)
        Me.TabControl1.Controls.Add(Me.Thrust)
        Me.TabControl1.Controls.Add(Me.Shock)
        Me.TabControl1.Controls.Add(Me.Wing)
        Me.TabControl1.Controls.Add(Me.Notes)
        Me.TabControl1.Location = New System.Drawing.Point(2, 52)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 563)
        Me.TabControl1.TabIndex = 1
        '
        'Atmosphere
        '
        Me.Atmosphere.Controls.Add(Me.Trck_altitude)
        Me.Atmosphere.Controls.Add(Me.GroupBox8)
        Me.Atmosphere.Controls.Add(Me.GroupBox7)
        Me.Atmosphere.Location = New System.Drawing.Point(4, 22)
        Me.Atmosphere.Name = "Atmosphere"
        Me.Atmosphere.Padding = New System.Windows.Forms.Padding(3)
        Me.Atmosphere.Size = New System.Drawing.Size(512, 537)
        Me.Atmosphere.TabIndex = 0
        Me.Atmosphere.Text = "Atmosphere"
        Me.Atmosphere.UseVisualStyleBackColor = True
        '
        'Trck_altitude
        '
        Me.Trck_altitude.Location = New System.Drawing.Point(435, 29)
        Me.Trck_altitude.Name = "Trck_altitude"
        Me.Trck_altitude.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Trck_altitude.Size = New System.Drawing.Size(45, 416)
        Me.Trck_altitude.TabIndex = 44
        Me.Trck_altitude.TickFrequency = 1000
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Txt_Altitude)
        Me.GroupBox8.Controls.Add(Me.Lbl_J)
        Me.GroupBox8.Controls.Add(Me.Txt_Alt_Enthalpy)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_Prandtl)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_SoundSpeed)
        Me.GroupBox8.Controls.Add(Me.Lbl_Feet)
        Me.GroupBox8.Controls.Add(Me.txt_AltFeet)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_Viscosity)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_Dens)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_Temp)
        Me.GroupBox8.Controls.Add(Me.txt_Alt_Press)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Location = New System.Drawing.Point(196, 15)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(299, 448)
        Me.GroupBox8.TabIndex = 49
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Altitude"
        '
        'Txt_Altitude
        '
        Me.Txt_Altitude.FormattingEnabled = True
        Me.Txt_Altitude.Location = New System.Drawing.Point(10, 76)
        Me.Txt_Altitude.MaxLength = 10
        Me.Txt_Altitude.Name = "Txt_Altitude"
        Me.Txt_Altitude.Size = New System.Drawing.Size(83, 21)
        Me.Txt_Altitude.TabIndex = 47
        '
        'Lbl_J
        '
        Me.Lbl_J.AutoSize = True
        Me.Lbl_J.Location = New System.Drawing.Point(83, 359)
        Me.Lbl_J.Name = "Lbl_J"
        Me.Lbl_J.Size = New System.Drawing.Size(12, 13)
        Me.Lbl_J.TabIndex = 46
        Me.Lbl_J.Text = "J"
        Me.Lbl_J.Visible = False
        '
        'Txt_Alt_Enthalpy
        '
        Me.Txt_Alt_Enthalpy.Location = New System.Drawing.Point(10, 355)
        Me.Txt_Alt_Enthalpy.Name = "Txt_Alt_Enthalpy"
        Me.Txt_Alt_Enthalpy.ReadOnly = True
        Me.Txt_Alt_Enthalpy.Size = New System.Drawing.Size(59, 20)
        Me.Txt_Alt_Enthalpy.TabIndex = 45
        Me.Txt_Alt_Enthalpy.TabStop = False
        Me.Txt_Alt_Enthalpy.Visible = False
        '
        'txt_Alt_Prandtl
        '
        Me.txt_Alt_Prandtl.Location = New System.Drawing.Point(10, 390)
        Me.txt_Alt_Prandtl.Name = "txt_Alt_Prandtl"
        Me.txt_Alt_Prandtl.ReadOnly = True
        Me.txt_Alt_Prandtl.Size = New System.Drawing.Size(59, 20)
        Me.txt_Alt_Prandtl.TabIndex = 42
        Me.txt_Alt_Prandtl.TabStop = False
        Me.txt_Alt_Prandtl.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(83, 324)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 13)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "m / s"
        '
        'txt_Alt_SoundSpeed
        '
        Me.txt_Alt_SoundSpeed.Location = New System.Drawing.Point(10, 320)
        Me.txt_Alt_SoundSpeed.Name = "txt_Alt_SoundSpeed"
        Me.txt_Alt_SoundSpeed.ReadOnly = True
        Me.txt_Alt_SoundSpeed.Size = New System.Drawing.Size(59, 20)
        Me.txt_Alt_SoundSpeed.TabIndex = 38
        Me.txt_Alt_SoundSpeed.TabStop = False
        '
        'Lbl_Feet
        '
        Me.Lbl_Feet.AutoSize = True
        Me.Lbl_Feet.Location = New System.Drawing.Point(204, 80)
        Me.Lbl_Feet.Name = "Lbl_Feet"
        Me.Lbl_Feet.Size = New System.Drawing.Size(13, 13)
        Me.Lbl_Feet.TabIndex = 35
        Me.Lbl_Feet.Text = "ft"
        Me.Lbl_Feet.Visible = False
        '
        'txt_AltFeet
        '
        Me.txt_AltFeet.Location = New System.Drawing.Point(140, 77)
        Me.txt_AltFeet.Name = "txt_AltFeet"
        Me.txt_AltFeet.ReadOnly = True
        Me.txt_AltFeet.Size = New System.Drawing.Size(58, 20)
        Me.txt_AltFeet.TabIndex = 34
        Me.txt_AltFeet.TabStop = False
        Me.txt_AltFeet.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(83, 201)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(46, 13)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "kg / m s"
        '
        'txt_Alt_Viscosity
        '
        Me.txt_Alt_Viscosity.Location = New System.Drawing.Point(10, 198)
        Me.txt_Alt_Viscosity.Name = "txt_Alt_Viscosity"
        Me.txt_Alt_Viscosity.ReadOnly = True
        Me.txt_Alt_Viscosity.Size = New System.Drawing.Size(58, 20)
        Me.txt_Alt_Viscosity.TabIndex = 31
        Me.txt_Alt_Viscosity.TabStop = False
        '
        'txt_Alt_Dens
        '
        Me.txt_Alt_Dens.Location = New System.Drawing.Point(10, 279)
        Me.txt_Alt_Dens.Name = "txt_Alt_Dens"
        Me.txt_Alt_Dens.ReadOnly = True
        Me.txt_Alt_Dens.Size = New System.Drawing.Size(58, 20)
        Me.txt_Alt_Dens.TabIndex = 28
        Me.txt_Alt_Dens.TabStop = False
        '
        'txt_Alt_Temp
        '
        Me.txt_Alt_Temp.Location = New System.Drawing.Point(10, 159)
        Me.txt_Alt_Temp.Name = "txt_Alt_Temp"
        Me.txt_Alt_Temp.ReadOnly = True
        Me.txt_Alt_Temp.Size = New System.Drawing.Size(58, 20)
        Me.txt_Alt_Temp.TabIndex = 27
        Me.txt_Alt_Temp.TabStop = False
        '
        'txt_Alt_Press
        '
        Me.txt_Alt_Press.Location = New System.Drawing.Point(10, 119)
        Me.txt_Alt_Press.Name = "txt_Alt_Press"
        Me.txt_Alt_Press.ReadOnly = True
        Me.txt_Alt_Press.Size = New System.Drawing.Size(58, 20)
        Me.txt_Alt_Press.TabIndex = 26
        Me.txt_Alt_Press.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(104, 79)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(15, 13)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "m"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(83, 283)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "kg / m ³"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(83, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Kelvin"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(83, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Pascal"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Txt_SL_Viscosity)
        Me.GroupBox7.Controls.Add(Me.Txt_SL_Temp)
        Me.GroupBox7.Controls.Add(Me.Txt_SL_Press)
        Me.GroupBox7.Controls.Add(Me.Lbl_Enthalpy)
        Me.GroupBox7.Controls.Add(Me.Lbl_Prandtl)
        Me.GroupBox7.Controls.Add(Me.txt_SL_Prandtl)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.txt_SL_SoundSpeed)
        Me.GroupBox7.Controls.Add(Me.Label91)
        Me.GroupBox7.Controls.Add(Me.txt_SL_Altitude)
        Me.GroupBox7.Controls.Add(Me.btn_useISA)
        Me.GroupBox7.Controls.Add(Me.txt_SL_Dens)
        Me.GroupBox7.Controls.Add(Me.btn_Calc_SL_Dens)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Amb_Po)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Location = New System.Drawing.Point(13, 15)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(170, 448)
        Me.GroupBox7.TabIndex = 48
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Sea Level"
        '
        'Txt_SL_Viscosity
        '
        Me.Txt_SL_Viscosity.Location = New System.Drawing.Point(96, 197)
        Me.Txt_SL_Viscosity.MaxLength = 10
        Me.Txt_SL_Viscosity.Name = "Txt_SL_Viscosity"
        Me.Txt_SL_Viscosity.Size = New System.Drawing.Size(59, 20)
        Me.Txt_SL_Viscosity.TabIndex = 50
        '
        'Txt_SL_Temp
        '
        Me.Txt_SL_Temp.Location = New System.Drawing.Point(97, 158)
        Me.Txt_SL_Temp.MaxLength = 10
        Me.Txt_SL_Temp.Name = "Txt_SL_Temp"
        Me.Txt_SL_Temp.Size = New System.Drawing.Size(59, 20)
        Me.Txt_SL_Temp.TabIndex = 49
        '
        'Txt_SL_Press
        '
        Me.Txt_SL_Press.Location = New System.Drawing.Point(97, 115)
        Me.Txt_SL_Press.MaxLength = 10
        Me.Txt_SL_Press.Name = "Txt_SL_Press"
        Me.Txt_SL_Press.Size = New System.Drawing.Size(59, 20)
        Me.Txt_SL_Press.TabIndex = 48
        '
        'Lbl_Enthalpy
        '
        Me.Lbl_Enthalpy.AutoSize = True
        Me.Lbl_Enthalpy.Location = New System.Drawing.Point(12, 358)
        Me.Lbl_Enthalpy.Name = "Lbl_Enthalpy"
        Me.Lbl_Enthalpy.Size = New System.Drawing.Size(57, 13)
        Me.Lbl_Enthalpy.TabIndex = 44
        Me.Lbl_Enthalpy.Text = "d Enthalpy"
        Me.Lbl_Enthalpy.Visible = False
        '
        'Lbl_Prandtl
        '
        Me.Lbl_Prandtl.AutoSize = True
        Me.Lbl_Prandtl.Location = New System.Drawing.Point(12, 393)
        Me.Lbl_Prandtl.Name = "Lbl_Prandtl"
        Me.Lbl_Prandtl.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_Prandtl.TabIndex = 41
        Me.Lbl_Prandtl.Text = "Prandtl Number"
        Me.Lbl_Prandtl.Visible = False
        '
        'txt_SL_Prandtl
        '
        Me.txt_SL_Prandtl.Location = New System.Drawing.Point(97, 390)
        Me.txt_SL_Prandtl.Name = "txt_SL_Prandtl"
        Me.txt_SL_Prandtl.ReadOnly = True
        Me.txt_SL_Prandtl.Size = New System.Drawing.Size(59, 20)
        Me.txt_SL_Prandtl.TabIndex = 40
        Me.txt_SL_Prandtl.TabStop = False
        Me.txt_SL_Prandtl.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 323)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Sound Speed"
        '
        'txt_SL_SoundSpeed
        '
        Me.txt_SL_SoundSpeed.Location = New System.Drawing.Point(97, 320)
        Me.txt_SL_SoundSpeed.Name = "txt_SL_SoundSpeed"
        Me.txt_SL_SoundSpeed.ReadOnly = True
        Me.txt_SL_SoundSpeed.Size = New System.Drawing.Size(59, 20)
        Me.txt_SL_SoundSpeed.TabIndex = 36
        Me.txt_SL_SoundSpeed.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(12, 200)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(48, 13)
        Me.Label91.TabIndex = 32
        Me.Label91.Text = "Viscosity"
        '
        'txt_SL_Altitude
        '
        Me.txt_SL_Altitude.Location = New System.Drawing.Point(96, 76)
        Me.txt_SL_Altitude.Name = "txt_SL_Altitude"
        Me.txt_SL_Altitude.ReadOnly = True
        Me.txt_SL_Altitude.Size = New System.Drawing.Size(58, 20)
        Me.txt_SL_Altitude.TabIndex = 29
        Me.txt_SL_Altitude.TabStop = False
        Me.txt_SL_Altitude.Text = "0"
        '
        'btn_useISA
        '
        Me.btn_useISA.Location = New System.Drawing.Point(15, 41)
        Me.btn_useISA.Name = "btn_useISA"
        Me.btn_useISA.Size = New System.Drawing.Size(54, 23)
        Me.btn_useISA.TabIndex = 1
        Me.btn_useISA.Text = "Use ISA"
        Me.btn_useISA.UseVisualStyleBackColor = True
        '
        'txt_SL_Dens
        '
        Me.txt_SL_Dens.Location = New System.Drawing.Point(97, 279)
        Me.txt_SL_Dens.Name = "txt_SL_Dens"
        Me.txt_SL_Dens.ReadOnly = True
        Me.txt_SL_Dens.Size = New System.Drawing.Size(59, 20)
        Me.txt_SL_Dens.TabIndex = 24
        Me.txt_SL_Dens.TabStop = False
        '
        'btn_Calc_SL_Dens
        '
        Me.btn_Calc_SL_Dens.Location = New System.Drawing.Point(97, 238)
        Me.btn_Calc_SL_Dens.Name = "btn_Calc_SL_Dens"
        Me.btn_Calc_SL_Dens.Size = New System.Drawing.Size(59, 19)
        Me.btn_Calc_SL_Dens.TabIndex = 5
        Me.btn_Calc_SL_Dens.Text = "Calc"
        Me.btn_Calc_SL_Dens.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 79)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 13)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "Altitude"
        '
        'Flight
        '
        Me.Flight.Controls.Add(Me.GroupBox2)
        Me.Flight.Controls.Add(Me.GroupBox9)
        Me.Flight.Location = New System.Drawing.Point(4, 22)
        Me.Flight.Name = "Flight"
        Me.Flight.Size = New System.Drawing.Size(512, 537)
        Me.Flight.TabIndex = 5
        Me.Flight.Text = "Flight"
        Me.Flight.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Txt_Intake_Rec)
        Me.GroupBox2.Controls.Add(Me.Txt_IntakeVel)
        Me.GroupBox2.Controls.Add(Me.Txt_IMF)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.txt_CAP_Area)
        Me.GroupBox2.Controls.Add(Me.lbl_Intake_VEL)
        Me.GroupBox2.Controls.Add(Me.Label140)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 294)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(466, 148)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Intake"
        '
        'Txt_Intake_Rec
        '
        Me.Txt_Intake_Rec.AcceptsReturn = True
        Me.Txt_Intake_Rec.Location = New System.Drawing.Point(136, 115)
        Me.Txt_Intake_Rec.MaxLength = 10
        Me.Txt_Intake_Rec.Name = "Txt_Intake_Rec"
        Me.Txt_Intake_Rec.Size = New System.Drawing.Size(53, 20)
        Me.Txt_Intake_Rec.TabIndex = 51
        '
        'Txt_IntakeVel
        '
        Me.Txt_IntakeVel.AcceptsReturn = True
        Me.Txt_IntakeVel.Location = New System.Drawing.Point(136, 85)
        Me.Txt_IntakeVel.MaxLength = 10
        Me.Txt_IntakeVel.Name = "Txt_IntakeVel"
        Me.Txt_IntakeVel.Size = New System.Drawing.Size(53, 20)
        Me.Txt_IntakeVel.TabIndex = 50
        Me.Txt_IntakeVel.Visible = False
        '
        'Txt_IMF
        '
        Me.Txt_IMF.Location = New System.Drawing.Point(136, 19)
        Me.Txt_IMF.MaxLength = 10
        Me.Txt_IMF.Name = "Txt_IMF"
        Me.Txt_IMF.Size = New System.Drawing.Size(53, 20)
        Me.Txt_IMF.TabIndex = 49
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(224, 92)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(31, 13)
        Me.Label81.TabIndex = 45
        Me.Label81.Text = "m / s"
        Me.Label81.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(224, 57)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(21, 13)
        Me.Label76.TabIndex = 44
        Me.Label76.Text = "m ²"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(224, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(35, 13)
        Me.Label77.TabIndex = 43
        Me.Label77.Text = "kg / s"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(9, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(116, 13)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "Intake Mass Flow Rate"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(9, 57)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 13)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = "Streamtube Area"
        '
        'txt_CAP_Area
        '
        Me.txt_CAP_Area.Location = New System.Drawing.Point(136, 54)
        Me.txt_CAP_Area.Name = "txt_CAP_Area"
        Me.txt_CAP_Area.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_CAP_Area.ReadOnly = True
        Me.txt_CAP_Area.Size = New System.Drawing.Size(53, 20)
        Me.txt_CAP_Area.TabIndex = 40
        Me.txt_CAP_Area.TabStop = False
        Me.txt_CAP_Area.ValidatingType = GetType(Integer)
        '
        'lbl_Intake_VEL
        '
        Me.lbl_Intake_VEL.AutoSize = True
        Me.lbl_Intake_VEL.Location = New System.Drawing.Point(9, 92)
        Me.lbl_Intake_VEL.Name = "lbl_Intake_VEL"
        Me.lbl_Intake_VEL.Size = New System.Drawing.Size(77, 13)
        Me.lbl_Intake_VEL.TabIndex = 39
        Me.lbl_Intake_VEL.Text = "Intake Velocity"
        Me.lbl_Intake_VEL.Visible = False
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(9, 118)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(86, 13)
        Me.Label140.TabIndex = 30
        Me.Label140.Text = "Intake Recovery"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label146)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.txt_EAS)
        Me.GroupBox9.Controls.Add(Me.Txt_Flight_Mach)
        Me.GroupBox9.Controls.Add(Me.Lbl_knots)
        Me.GroupBox9.Controls.Add(Me.Txt_Flight_VEL)
        Me.GroupBox9.Controls.Add(Me.Panel1)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.Label79)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.txt_Fl_RAM_Rho)
        Me.GroupBox9.Controls.Add(Me.txt_KNOT)
        Me.GroupBox9.Controls.Add(Me.Lbl_KMH)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.txt_kmPERHour)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.txt_Fl_RAM_To)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.txt_Fl_RAM_Po)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(466, 272)
        Me.GroupBox9.TabIndex = 50
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Flight Conditions"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(9, 120)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(28, 13)
        Me.Label146.TabIndex = 52
        Me.Label146.Text = "EAS"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(224, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(31, 13)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "m / s"
        '
        'txt_EAS
        '
        Me.txt_EAS.Location = New System.Drawing.Point(136, 117)
        Me.txt_EAS.Name = "txt_EAS"
        Me.txt_EAS.ReadOnly = True
        Me.txt_EAS.Size = New System.Drawing.Size(53, 20)
        Me.txt_EAS.TabIndex = 50
        Me.txt_EAS.TabStop = False
        '
        'Txt_Flight_Mach
        '
        Me.Txt_Flight_Mach.Enabled = False
        Me.Txt_Flight_Mach.FormattingEnabled = True
        Me.Txt_Flight_Mach.Location = New System.Drawing.Point(136, 74)
        Me.Txt_Flight_Mach.MaxLength = 10
        Me.Txt_Flight_Mach.Name = "Txt_Flight_Mach"
        Me.Txt_Flight_Mach.Size = New System.Drawing.Size(83, 21)
        Me.Txt_Flight_Mach.TabIndex = 49
        '
        'Lbl_knots
        '
        Me.Lbl_knots.AutoSize = True
        Me.Lbl_knots.Location = New System.Drawing.Point(408, 45)
        Me.Lbl_knots.Name = "Lbl_knots"
        Me.Lbl_knots.Size = New System.Drawing.Size(33, 13)
        Me.Lbl_knots.TabIndex = 23
        Me.Lbl_knots.Text = "knots"
        Me.Lbl_knots.Visible = False
        '
        'Txt_Flight_VEL
        '
        Me.Txt_Flight_VEL.FormattingEnabled = True
        Me.Txt_Flight_VEL.Location = New System.Drawing.Point(136, 41)
        Me.Txt_Flight_VEL.MaxLength = 10
        Me.Txt_Flight_VEL.Name = "Txt_Flight_VEL"
        Me.Txt_Flight_VEL.Size = New System.Drawing.Size(83, 21)
        Me.Txt_Flight_VEL.TabIndex = 48
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Radio_FLMach)
        Me.Panel1.Controls.Add(Me.Radio_FLVelocity)
        Me.Panel1.Location = New System.Drawing.Point(5, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(106, 65)
        Me.Panel1.TabIndex = 39
        '
        'Radio_FLMach
        '
        Me.Radio_FLMach.AutoSize = True
        Me.Radio_FLMach.Location = New System.Drawing.Point(12, 46)
        Me.Radio_FLMach.Name = "Radio_FLMach"
        Me.Radio_FLMach.Size = New System.Drawing.Size(80, 17)
        Me.Radio_FLMach.TabIndex = 39
        Me.Radio_FLMach.Text = "Flight Mach"
        Me.Radio_FLMach.UseVisualStyleBackColor = True
        '
        'Radio_FLVelocity
        '
        Me.Radio_FLVelocity.AutoSize = True
        Me.Radio_FLVelocity.Location = New System.Drawing.Point(12, 10)
        Me.Radio_FLVelocity.Name = "Radio_FLVelocity"
        Me.Radio_FLVelocity.Size = New System.Drawing.Size(90, 17)
        Me.Radio_FLVelocity.TabIndex = 38
        Me.Radio_FLVelocity.Text = "Flight Velocity"
        Me.Radio_FLVelocity.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(224, 230)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(44, 13)
        Me.Label78.TabIndex = 32
        Me.Label78.Text = "kg / m ³"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(224, 194)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(36, 13)
        Me.Label79.TabIndex = 31
        Me.Label79.Text = "Kelvin"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(224, 159)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(39, 13)
        Me.Label80.TabIndex = 30
        Me.Label80.Text = "Pascal"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 230)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 13)
        Me.Label47.TabIndex = 25
        Me.Label47.Text = "RAM Total Density"
        '
        'txt_Fl_RAM_Rho
        '
        Me.txt_Fl_RAM_Rho.Location = New System.Drawing.Point(136, 227)
        Me.txt_Fl_RAM_Rho.Name = "txt_Fl_RAM_Rho"
        Me.txt_Fl_RAM_Rho.ReadOnly = True
        Me.txt_Fl_RAM_Rho.Size = New System.Drawing.Size(53, 20)
        Me.txt_Fl_RAM_Rho.TabIndex = 24
        Me.txt_Fl_RAM_Rho.TabStop = False
        '
        'txt_KNOT
        '
        Me.txt_KNOT.Location = New System.Drawing.Point(356, 42)
        Me.txt_KNOT.Name = "txt_KNOT"
        Me.txt_KNOT.ReadOnly = True
        Me.txt_KNOT.Size = New System.Drawing.Size(46, 20)
        Me.txt_KNOT.TabIndex = 22
        Me.txt_KNOT.TabStop = False
        Me.txt_KNOT.Visible = False
        '
        'Lbl_KMH
        '
        Me.Lbl_KMH.AutoSize = True
        Me.Lbl_KMH.Location = New System.Drawing.Point(318, 45)
        Me.Lbl_KMH.Name = "Lbl_KMH"
        Me.Lbl_KMH.Size = New System.Drawing.Size(32, 13)
        Me.Lbl_KMH.TabIndex = 21
        Me.Lbl_KMH.Text = "km/h"
        Me.Lbl_KMH.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(224, 44)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(25, 13)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "m/s"
        '
        'txt_kmPERHour
        '
        Me.txt_kmPERHour.Location = New System.Drawing.Point(266, 42)
        Me.txt_kmPERHour.Name = "txt_kmPERHour"
        Me.txt_kmPERHour.ReadOnly = True
        Me.txt_kmPERHour.Size = New System.Drawing.Size(46, 20)
        Me.txt_kmPERHour.TabIndex = 19
        Me.txt_kmPERHour.TabStop = False
        Me.txt_kmPERHour.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(121, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "RAM Total Temperature"
        '
        'txt_Fl_RAM_To
        '
        Me.txt_Fl_RAM_To.Location = New System.Drawing.Point(136, 191)
        Me.txt_Fl_RAM_To.Name = "txt_Fl_RAM_To"
        Me.txt_Fl_RAM_To.ReadOnly = True
        Me.txt_Fl_RAM_To.Size = New System.Drawing.Size(53, 20)
        Me.txt_Fl_RAM_To.TabIndex = 17
        Me.txt_Fl_RAM_To.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "RAM Total Pressure"
        '
        'txt_Fl_RAM_Po
        '
        Me.txt_Fl_RAM_Po.Location = New System.Drawing.Point(136, 156)
        Me.txt_Fl_RAM_Po.Name = "txt_Fl_RAM_Po"
        Me.txt_Fl_RAM_Po.ReadOnly = True
        Me.txt_Fl_RAM_Po.Size = New System.Drawing.Size(72, 20)
        Me.txt_Fl_RAM_Po.TabIndex = 15
        Me.txt_Fl_RAM_Po.TabStop = False
        '
        'Shock
        '
        Me.Shock.Controls.Add(Me.GroupBox16)
        Me.Shock.Controls.Add(Me.GroupBox14)
        Me.Shock.Location = New System.Drawing.Point(4, 22)
        Me.Shock.Name = "Shock"
        Me.Shock.Padding = New System.Windows.Forms.Padding(3)
        Me.Shock.Size = New System.Drawing.Size(512, 537)
        Me.Shock.TabIndex = 9
        Me.Shock.Text = "Shock"
        Me.Shock.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_7)
        Me.GroupBox16.Controls.Add(Me.Label163)
        Me.GroupBox16.Controls.Add(Me.Label162)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_6)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_5)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_4)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_3)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_2)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_1)
        Me.GroupBox16.Controls.Add(Me.Txt_Shock_0)
        Me.GroupBox16.Controls.Add(Me.Label161)
        Me.GroupBox16.Controls.Add(Me.Label160)
        Me.GroupBox16.Controls.Add(Me.Label159)
        Me.GroupBox16.Controls.Add(Me.Label158)
        Me.GroupBox16.Controls.Add(Me.Label151)
        Me.GroupBox16.Controls.Add(Me.Label152)
        Me.GroupBox16.Controls.Add(Me.Label153)
        Me.GroupBox16.Controls.Add(Me.Btn_Calc_NorShk)
        Me.GroupBox16.Location = New System.Drawing.Point(18, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(477, 249)
        Me.GroupBox16.TabIndex = 53
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Normal"
        '
        'Txt_Shock_7
        '
        Me.Txt_Shock_7.Location = New System.Drawing.Point(353, 113)
        Me.Txt_Shock_7.MaxLength = 10
        Me.Txt_Shock_7.Name = "Txt_Shock_7"
        Me.Txt_Shock_7.ReadOnly = True
        Me.Txt_Shock_7.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_7.TabIndex = 79
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(361, 62)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(34, 13)
        Me.Label163.TabIndex = 78
        Me.Label163.Text = "Static"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(256, 62)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(58, 13)
        Me.Label162.TabIndex = 77
        Me.Label162.Text = "Stagnation"
        '
        'Txt_Shock_6
        '
        Me.Txt_Shock_6.Location = New System.Drawing.Point(353, 145)
        Me.Txt_Shock_6.MaxLength = 10
        Me.Txt_Shock_6.Name = "Txt_Shock_6"
        Me.Txt_Shock_6.ReadOnly = True
        Me.Txt_Shock_6.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_6.TabIndex = 76
        '
        'Txt_Shock_5
        '
        Me.Txt_Shock_5.Location = New System.Drawing.Point(353, 78)
        Me.Txt_Shock_5.MaxLength = 10
        Me.Txt_Shock_5.Name = "Txt_Shock_5"
        Me.Txt_Shock_5.ReadOnly = True
        Me.Txt_Shock_5.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_5.TabIndex = 75
        '
        'Txt_Shock_4
        '
        Me.Txt_Shock_4.Location = New System.Drawing.Point(259, 113)
        Me.Txt_Shock_4.MaxLength = 10
        Me.Txt_Shock_4.Name = "Txt_Shock_4"
        Me.Txt_Shock_4.ReadOnly = True
        Me.Txt_Shock_4.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_4.TabIndex = 74
        '
        'Txt_Shock_3
        '
        Me.Txt_Shock_3.Location = New System.Drawing.Point(259, 145)
        Me.Txt_Shock_3.MaxLength = 10
        Me.Txt_Shock_3.Name = "Txt_Shock_3"
        Me.Txt_Shock_3.ReadOnly = True
        Me.Txt_Shock_3.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_3.TabIndex = 73
        '
        'Txt_Shock_2
        '
        Me.Txt_Shock_2.Location = New System.Drawing.Point(259, 78)
        Me.Txt_Shock_2.MaxLength = 10
        Me.Txt_Shock_2.Name = "Txt_Shock_2"
        Me.Txt_Shock_2.ReadOnly = True
        Me.Txt_Shock_2.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_2.TabIndex = 72
        '
        'Txt_Shock_1
        '
        Me.Txt_Shock_1.Location = New System.Drawing.Point(353, 19)
        Me.Txt_Shock_1.MaxLength = 10
        Me.Txt_Shock_1.Name = "Txt_Shock_1"
        Me.Txt_Shock_1.ReadOnly = True
        Me.Txt_Shock_1.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_1.TabIndex = 71
        Me.Txt_Shock_1.Visible = False
        '
        'Txt_Shock_0
        '
        Me.Txt_Shock_0.Location = New System.Drawing.Point(258, 19)
        Me.Txt_Shock_0.MaxLength = 10
        Me.Txt_Shock_0.Name = "Txt_Shock_0"
        Me.Txt_Shock_0.ReadOnly = True
        Me.Txt_Shock_0.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_0.TabIndex = 70
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(169, 22)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(34, 13)
        Me.Label161.TabIndex = 66
        Me.Label161.Text = "Mach"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(169, 116)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(67, 13)
        Me.Label160.TabIndex = 64
        Me.Label160.Text = "Temperature"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(169, 151)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(42, 13)
        Me.Label159.TabIndex = 63
        Me.Label159.Text = "Density"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(169, 81)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(48, 13)
        Me.Label158.TabIndex = 62
        Me.Label158.Text = "Pressure"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(413, 148)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(44, 13)
        Me.Label151.TabIndex = 61
        Me.Label151.Text = "kg / m ³"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(413, 119)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(36, 13)
        Me.Label152.TabIndex = 60
        Me.Label152.Text = "Kelvin"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(413, 81)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(39, 13)
        Me.Label153.TabIndex = 59
        Me.Label153.Text = "Pascal"
        '
        'Btn_Calc_NorShk
        '
        Me.Btn_Calc_NorShk.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Calc_NorShk.Location = New System.Drawing.Point(233, 205)
        Me.Btn_Calc_NorShk.Name = "Btn_Calc_NorShk"
        Me.Btn_Calc_NorShk.Size = New System.Drawing.Size(64, 20)
        Me.Btn_Calc_NorShk.TabIndex = 55
        Me.Btn_Calc_NorShk.Text = "Calc"
        Me.Btn_Calc_NorShk.UseVisualStyleBackColor = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label175)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_16)
        Me.GroupBox14.Controls.Add(Me.Label174)
        Me.GroupBox14.Controls.Add(Me.Label173)
        Me.GroupBox14.Controls.Add(Me.Label164)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_12)
        Me.GroupBox14.Controls.Add(Me.Label165)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_15)
        Me.GroupBox14.Controls.Add(Me.Label166)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_14)
        Me.GroupBox14.Controls.Add(Me.Label167)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_13)
        Me.GroupBox14.Controls.Add(Me.Label168)
        Me.GroupBox14.Controls.Add(Me.Label169)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_11)
        Me.GroupBox14.Controls.Add(Me.Label170)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_10)
        Me.GroupBox14.Controls.Add(Me.Label171)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_9)
        Me.GroupBox14.Controls.Add(Me.Label172)
        Me.GroupBox14.Controls.Add(Me.Panel3)
        Me.GroupBox14.Controls.Add(Me.Txt_Shock_8)
        Me.GroupBox14.Controls.Add(Me.Btn_Calc_OblShk)
        Me.GroupBox14.Controls.Add(Me.Cmb_Shock_Theta)
        Me.GroupBox14.Location = New System.Drawing.Point(18, 261)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(477, 248)
        Me.GroupBox14.TabIndex = 52
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Oblique"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(22, 105)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(88, 13)
        Me.Label175.TabIndex = 94
        Me.Label175.Text = "Max Ramp Angle"
        '
        'Txt_Shock_16
        '
        Me.Txt_Shock_16.Location = New System.Drawing.Point(25, 121)
        Me.Txt_Shock_16.MaxLength = 10
        Me.Txt_Shock_16.Name = "Txt_Shock_16"
        Me.Txt_Shock_16.ReadOnly = True
        Me.Txt_Shock_16.Size = New System.Drawing.Size(83, 20)
        Me.Txt_Shock_16.TabIndex = 93
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(22, 192)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(66, 13)
        Me.Label174.TabIndex = 92
        Me.Label174.Text = "Wave Angle"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(22, 151)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(65, 13)
        Me.Label173.TabIndex = 91
        Me.Label173.Text = "Ramp Angle"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(361, 64)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(34, 13)
        Me.Label164.TabIndex = 88
        Me.Label164.Text = "Static"
        '
        'Txt_Shock_12
        '
        Me.Txt_Shock_12.Location = New System.Drawing.Point(259, 21)
        Me.Txt_Shock_12.MaxLength = 10
        Me.Txt_Shock_12.Name = "Txt_Shock_12"
        Me.Txt_Shock_12.ReadOnly = True
        Me.Txt_Shock_12.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_12.TabIndex = 90
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(256, 64)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(58, 13)
        Me.Label165.TabIndex = 87
        Me.Label165.Text = "Stagnation"
        '
        'Txt_Shock_15
        '
        Me.Txt_Shock_15.Location = New System.Drawing.Point(353, 150)
        Me.Txt_Shock_15.MaxLength = 10
        Me.Txt_Shock_15.Name = "Txt_Shock_15"
        Me.Txt_Shock_15.ReadOnly = True
        Me.Txt_Shock_15.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_15.TabIndex = 89
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(169, 24)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(34, 13)
        Me.Label166.TabIndex = 86
        Me.Label166.Text = "Mach"
        '
        'Txt_Shock_14
        '
        Me.Txt_Shock_14.Location = New System.Drawing.Point(353, 113)
        Me.Txt_Shock_14.MaxLength = 10
        Me.Txt_Shock_14.Name = "Txt_Shock_14"
        Me.Txt_Shock_14.ReadOnly = True
        Me.Txt_Shock_14.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_14.TabIndex = 88
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(169, 118)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(67, 13)
        Me.Label167.TabIndex = 85
        Me.Label167.Text = "Temperature"
        '
        'Txt_Shock_13
        '
        Me.Txt_Shock_13.Location = New System.Drawing.Point(353, 80)
        Me.Txt_Shock_13.MaxLength = 10
        Me.Txt_Shock_13.Name = "Txt_Shock_13"
        Me.Txt_Shock_13.ReadOnly = True
        Me.Txt_Shock_13.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_13.TabIndex = 87
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(169, 153)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(42, 13)
        Me.Label168.TabIndex = 84
        Me.Label168.Text = "Density"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(169, 83)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(48, 13)
        Me.Label169.TabIndex = 83
        Me.Label169.Text = "Pressure"
        '
        'Txt_Shock_11
        '
        Me.Txt_Shock_11.Location = New System.Drawing.Point(258, 150)
        Me.Txt_Shock_11.MaxLength = 10
        Me.Txt_Shock_11.Name = "Txt_Shock_11"
        Me.Txt_Shock_11.ReadOnly = True
        Me.Txt_Shock_11.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_11.TabIndex = 86
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(413, 150)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(44, 13)
        Me.Label170.TabIndex = 82
        Me.Label170.Text = "kg / m ³"
        '
        'Txt_Shock_10
        '
        Me.Txt_Shock_10.Location = New System.Drawing.Point(258, 113)
        Me.Txt_Shock_10.MaxLength = 10
        Me.Txt_Shock_10.Name = "Txt_Shock_10"
        Me.Txt_Shock_10.ReadOnly = True
        Me.Txt_Shock_10.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_10.TabIndex = 85
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(413, 121)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(36, 13)
        Me.Label171.TabIndex = 81
        Me.Label171.Text = "Kelvin"
        '
        'Txt_Shock_9
        '
        Me.Txt_Shock_9.Location = New System.Drawing.Point(259, 80)
        Me.Txt_Shock_9.MaxLength = 10
        Me.Txt_Shock_9.Name = "Txt_Shock_9"
        Me.Txt_Shock_9.ReadOnly = True
        Me.Txt_Shock_9.Size = New System.Drawing.Size(54, 20)
        Me.Txt_Shock_9.TabIndex = 84
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(413, 83)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(39, 13)
        Me.Label172.TabIndex = 80
        Me.Label172.Text = "Pascal"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Radio_Obl_Weak)
        Me.Panel3.Controls.Add(Me.Radio_Obl_Strong)
        Me.Panel3.Location = New System.Drawing.Point(25, 34)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(100, 66)
        Me.Panel3.TabIndex = 83
        '
        'Radio_Obl_Weak
        '
        Me.Radio_Obl_Weak.AutoSize = True
        Me.Radio_Obl_Weak.Checked = True
        Me.Radio_Obl_Weak.Location = New System.Drawing.Point(24, 13)
        Me.Radio_Obl_Weak.Name = "Radio_Obl_Weak"
        Me.Radio_Obl_Weak.Size = New System.Drawing.Size(54, 17)
        Me.Radio_Obl_Weak.TabIndex = 81
        Me.Radio_Obl_Weak.TabStop = True
        Me.Radio_Obl_Weak.Text = "Weak"
        Me.Radio_Obl_Weak.UseVisualStyleBackColor = True
        '
        'Radio_Obl_Strong
        '
        Me.Radio_Obl_Strong.AutoSize = True
        Me.Radio_Obl_Strong.Location = New System.Drawing.Point(24, 36)
        Me.Radio_Obl_Strong.Name = "Radio_Obl_Strong"
        Me.Radio_Obl_Strong.Size = New System.Drawing.Size(56, 17)
        Me.Radio_Obl_Strong.TabIndex = 82
        Me.Radio_Obl_Strong.Text = "Strong"
        Me.Radio_Obl_Strong.UseVisualStyleBackColor = True
        '
        'Txt_Shock_8
        '
        Me.Txt_Shock_8.Location = New System.Drawing.Point(25, 208)
        Me.Txt_Shock_8.MaxLength = 10
        Me.Txt_Shock_8.Name = "Txt_Shock_8"
        Me.Txt_Shock_8.ReadOnly = True
        Me.Txt_Shock_8.Size = New System.Drawing.Size(83, 20)
        Me.Txt_Shock_8.TabIndex = 80
        '
        'Btn_Calc_OblShk
        '
        Me.Btn_Calc_OblShk.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Calc_OblShk.Location = New System.Drawing.Point(233, 207)
        Me.Btn_Calc_OblShk.Name = "Btn_Calc_OblShk"
        Me.Btn_Calc_OblShk.Size = New System.Drawing.Size(64, 20)
        Me.Btn_Calc_OblShk.TabIndex = 54
        Me.Btn_Calc_OblShk.Text = "Calc"
        Me.Btn_Calc_OblShk.UseVisualStyleBackColor = False
        '
        'Cmb_Shock_Theta
        '
        Me.Cmb_Shock_Theta.FormattingEnabled = True
        Me.Cmb_Shock_Theta.Location = New System.Drawing.Point(25, 167)
        Me.Cmb_Shock_Theta.MaxLength = 10
        Me.Cmb_Shock_Theta.Name = "Cmb_Shock_Theta"
        Me.Cmb_Shock_Theta.Size = New System.Drawing.Size(83, 21)
        Me.Cmb_Shock_Theta.TabIndex = 51
        '
        'Engine
        '
        Me.Engine.Controls.Add(Me.GroupBox_EngineFan)
        Me.Engine.Controls.Add(Me.GroupBox_Engine)
        Me.Engine.Location = New System.Drawing.Point(4, 22)
        Me.Engine.Name = "Engine"
        Me.Engine.Size = New System.Drawing.Size(512, 537)
        Me.Engine.TabIndex = 8
        Me.Engine.Text = "Engine"
        Me.Engine.UseVisualStyleBackColor = True
        '
        'GroupBox_EngineFan
        '
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_ExitVel)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_ExitMach)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_ExitTemp)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_Eff)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_PR)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Fan_Mdot)
        Me.GroupBox_EngineFan.Controls.Add(Me.Txt_Bypass_Ratio)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label111)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label157)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label156)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label155)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label154)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label149)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label114)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label115)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label113)
        Me.GroupBox_EngineFan.Controls.Add(Me.Label112)
        Me.GroupBox_EngineFan.Location = New System.Drawing.Point(20, 20)
        Me.GroupBox_EngineFan.Name = "GroupBox_EngineFan"
        Me.GroupBox_EngineFan.Size = New System.Drawing.Size(453, 164)
        Me.GroupBox_EngineFan.TabIndex = 34
        Me.GroupBox_EngineFan.TabStop = False
        Me.GroupBox_EngineFan.Text = "Fan"
        '
        'Txt_Fan_ExitVel
        '
        Me.Txt_Fan_ExitVel.Location = New System.Drawing.Point(322, 114)
        Me.Txt_Fan_ExitVel.MaxLength = 10
        Me.Txt_Fan_ExitVel.Name = "Txt_Fan_ExitVel"
        Me.Txt_Fan_ExitVel.ReadOnly = True
        Me.Txt_Fan_ExitVel.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_ExitVel.TabIndex = 67
        '
        'Txt_Fan_ExitMach
        '
        Me.Txt_Fan_ExitMach.Location = New System.Drawing.Point(322, 86)
        Me.Txt_Fan_ExitMach.MaxLength = 10
        Me.Txt_Fan_ExitMach.Name = "Txt_Fan_ExitMach"
        Me.Txt_Fan_ExitMach.ReadOnly = True
        Me.Txt_Fan_ExitMach.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_ExitMach.TabIndex = 66
        '
        'Txt_Fan_ExitTemp
        '
        Me.Txt_Fan_ExitTemp.Location = New System.Drawing.Point(322, 60)
        Me.Txt_Fan_ExitTemp.MaxLength = 10
        Me.Txt_Fan_ExitTemp.Name = "Txt_Fan_ExitTemp"
        Me.Txt_Fan_ExitTemp.ReadOnly = True
        Me.Txt_Fan_ExitTemp.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_ExitTemp.TabIndex = 65
        '
        'Txt_Fan_Eff
        '
        Me.Txt_Fan_Eff.Location = New System.Drawing.Point(121, 118)
        Me.Txt_Fan_Eff.MaxLength = 10
        Me.Txt_Fan_Eff.Name = "Txt_Fan_Eff"
        Me.Txt_Fan_Eff.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_Eff.TabIndex = 64
        '
        'Txt_Fan_PR
        '
        Me.Txt_Fan_PR.Location = New System.Drawing.Point(121, 87)
        Me.Txt_Fan_PR.MaxLength = 10
        Me.Txt_Fan_PR.Name = "Txt_Fan_PR"
        Me.Txt_Fan_PR.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_PR.TabIndex = 63
        '
        'Txt_Fan_Mdot
        '
        Me.Txt_Fan_Mdot.Location = New System.Drawing.Point(121, 57)
        Me.Txt_Fan_Mdot.MaxLength = 10
        Me.Txt_Fan_Mdot.Name = "Txt_Fan_Mdot"
        Me.Txt_Fan_Mdot.ReadOnly = True
        Me.Txt_Fan_Mdot.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Fan_Mdot.TabIndex = 62
        '
        'Txt_Bypass_Ratio
        '
        Me.Txt_Bypass_Ratio.Location = New System.Drawing.Point(121, 19)
        Me.Txt_Bypass_Ratio.MaxLength = 5
        Me.Txt_Bypass_Ratio.Name = "Txt_Bypass_Ratio"
        Me.Txt_Bypass_Ratio.Size = New System.Drawing.Size(34, 20)
        Me.Txt_Bypass_Ratio.TabIndex = 61
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(8, 22)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(69, 13)
        Me.Label111.TabIndex = 60
        Me.Label111.Text = "Bypass Ratio"
        Me.Label111.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(398, 64)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(36, 13)
        Me.Label157.TabIndex = 41
        Me.Label157.Text = "Kelvin"
        Me.Label157.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(241, 64)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(75, 13)
        Me.Label156.TabIndex = 54
        Me.Label156.Text = "Fan Exit Temp"
        Me.Label156.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(241, 90)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(75, 13)
        Me.Label155.TabIndex = 52
        Me.Label155.Text = "Fan Exit Mach"
        Me.Label155.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(8, 121)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(74, 13)
        Me.Label154.TabIndex = 50
        Me.Label154.Text = "Fan Efficiency"
        Me.Label154.Visible = False
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(8, 90)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(97, 13)
        Me.Label149.TabIndex = 41
        Me.Label149.Text = "Fan Pressure Ratio"
        Me.Label149.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(8, 60)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(104, 13)
        Me.Label114.TabIndex = 31
        Me.Label114.Text = "Fan Mass Flow Rate"
        Me.Label114.Visible = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(185, 61)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(35, 13)
        Me.Label115.TabIndex = 30
        Me.Label115.Text = "kg / s"
        Me.Label115.Visible = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(231, 117)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(85, 13)
        Me.Label113.TabIndex = 28
        Me.Label113.Text = "Fan Exit Velocity"
        Me.Label113.Visible = False
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(403, 114)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(31, 13)
        Me.Label112.TabIndex = 28
        Me.Label112.Text = "m / s"
        Me.Label112.Visible = False
        '
        'GroupBox_Engine
        '
        Me.GroupBox_Engine.Controls.Add(Me.Btn_ShowEngineDiagram)
        Me.GroupBox_Engine.Controls.Add(Me.Label150)
        Me.GroupBox_Engine.Controls.Add(Me.Label145)
        Me.GroupBox_Engine.Controls.Add(Me.Label144)
        Me.GroupBox_Engine.Controls.Add(Me.Label143)
        Me.GroupBox_Engine.Controls.Add(Me.Label108)
        Me.GroupBox_Engine.Controls.Add(Me.Label106)
        Me.GroupBox_Engine.Controls.Add(Me.Label46)
        Me.GroupBox_Engine.Controls.Add(Me.Label45)
        Me.GroupBox_Engine.Controls.Add(Me.Label43)
        Me.GroupBox_Engine.Controls.Add(Me.Label141)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_Eff_Mech)
        Me.GroupBox_Engine.Controls.Add(Me.Label139)
        Me.GroupBox_Engine.Controls.Add(Me.Label138)
        Me.GroupBox_Engine.Controls.Add(Me.Label137)
        Me.GroupBox_Engine.Controls.Add(Me.Label136)
        Me.GroupBox_Engine.Controls.Add(Me.Label135)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_Comp_ratio)
        Me.GroupBox_Engine.Controls.Add(Me.Label133)
        Me.GroupBox_Engine.Controls.Add(Me.Label132)
        Me.GroupBox_Engine.Controls.Add(Me.Label131)
        Me.GroupBox_Engine.Controls.Add(Me.Label130)
        Me.GroupBox_Engine.Controls.Add(Me.Btn_EngineCalc)
        Me.GroupBox_Engine.Controls.Add(Me.Label129)
        Me.GroupBox_Engine.Controls.Add(Me.Label128)
        Me.GroupBox_Engine.Controls.Add(Me.txt_To_5)
        Me.GroupBox_Engine.Controls.Add(Me.txt_To_4)
        Me.GroupBox_Engine.Controls.Add(Me.txt_To_3)
        Me.GroupBox_Engine.Controls.Add(Me.txt_To_2)
        Me.GroupBox_Engine.Controls.Add(Me.txt_Po_5)
        Me.GroupBox_Engine.Controls.Add(Me.txt_Po_4)
        Me.GroupBox_Engine.Controls.Add(Me.txt_Po_3)
        Me.GroupBox_Engine.Controls.Add(Me.txt_Po_2)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_eff_Nozz)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_Eff_Turb)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_Eff_Comb)
        Me.GroupBox_Engine.Controls.Add(Me.Txt_Eff_Comp)
        Me.GroupBox_Engine.Controls.Add(Me.Label127)
        Me.GroupBox_Engine.Location = New System.Drawing.Point(20, 203)
        Me.GroupBox_Engine.Name = "GroupBox_Engine"
        Me.GroupBox_Engine.Size = New System.Drawing.Size(453, 293)
        Me.GroupBox_Engine.TabIndex = 33
        Me.GroupBox_Engine.TabStop = False
        Me.GroupBox_Engine.Text = "Core"
        '
        'Btn_ShowEngineDiagram
        '
        Me.Btn_ShowEngineDiagram.Location = New System.Drawing.Point(361, 18)
        Me.Btn_ShowEngineDiagram.Name = "Btn_ShowEngineDiagram"
        Me.Btn_ShowEngineDiagram.Size = New System.Drawing.Size(68, 20)
        Me.Btn_ShowEngineDiagram.TabIndex = 42
        Me.Btn_ShowEngineDiagram.Text = "Show"
        Me.Btn_ShowEngineDiagram.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(174, 202)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(13, 13)
        Me.Label150.TabIndex = 41
        Me.Label150.Text = "5"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(275, 202)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(39, 13)
        Me.Label145.TabIndex = 40
        Me.Label145.Text = "Pascal"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(275, 166)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(39, 13)
        Me.Label144.TabIndex = 39
        Me.Label144.Text = "Pascal"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(273, 130)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(39, 13)
        Me.Label143.TabIndex = 38
        Me.Label143.Text = "Pascal"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(273, 94)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(39, 13)
        Me.Label108.TabIndex = 37
        Me.Label108.Text = "Pascal"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(394, 199)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(36, 13)
        Me.Label106.TabIndex = 36
        Me.Label106.Text = "Kelvin"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(394, 166)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(36, 13)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "Kelvin"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(394, 130)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(36, 13)
        Me.Label45.TabIndex = 34
        Me.Label45.Text = "Kelvin"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(394, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 13)
        Me.Label43.TabIndex = 33
        Me.Label43.Text = "Kelvin"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(20, 257)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(62, 13)
        Me.Label141.TabIndex = 32
        Me.Label141.Text = "Mechanical"
        '
        'Txt_Eff_Mech
        '
        Me.Txt_Eff_Mech.Location = New System.Drawing.Point(97, 254)
        Me.Txt_Eff_Mech.Name = "Txt_Eff_Mech"
        Me.Txt_Eff_Mech.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Eff_Mech.TabIndex = 31
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(20, 22)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(159, 13)
        Me.Label139.TabIndex = 29
        Me.Label139.Text = "Core Compressor Pressure Ratio"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(20, 214)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(39, 13)
        Me.Label138.TabIndex = 28
        Me.Label138.Text = "Nozzle"
        Me.Label138.Visible = False
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(20, 181)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(43, 13)
        Me.Label137.TabIndex = 27
        Me.Label137.Text = "Turbine"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(20, 141)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(57, 13)
        Me.Label136.TabIndex = 26
        Me.Label136.Text = "Combustor"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(20, 105)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(62, 13)
        Me.Label135.TabIndex = 25
        Me.Label135.Text = "Compressor"
        '
        'Txt_Comp_ratio
        '
        Me.Txt_Comp_ratio.Location = New System.Drawing.Point(208, 19)
        Me.Txt_Comp_ratio.Name = "Txt_Comp_ratio"
        Me.Txt_Comp_ratio.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Comp_ratio.TabIndex = 24
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(174, 166)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(13, 13)
        Me.Label133.TabIndex = 22
        Me.Label133.Text = "4"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(174, 130)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(13, 13)
        Me.Label132.TabIndex = 21
        Me.Label132.Text = "3"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(174, 94)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(13, 13)
        Me.Label131.TabIndex = 20
        Me.Label131.Text = "2"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(174, 58)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(13, 13)
        Me.Label130.TabIndex = 19
        Me.Label130.Text = "1"
        '
        'Btn_EngineCalc
        '
        Me.Btn_EngineCalc.Location = New System.Drawing.Point(330, 265)
        Me.Btn_EngineCalc.Name = "Btn_EngineCalc"
        Me.Btn_EngineCalc.Size = New System.Drawing.Size(58, 22)
        Me.Btn_EngineCalc.TabIndex = 2
        Me.Btn_EngineCalc.Text = "Calc"
        Me.Btn_EngineCalc.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(327, 68)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(67, 13)
        Me.Label129.TabIndex = 18
        Me.Label129.Text = "Temperature"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(208, 68)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(48, 13)
        Me.Label128.TabIndex = 17
        Me.Label128.Text = "Pressure"
        '
        'txt_To_5
        '
        Me.txt_To_5.Location = New System.Drawing.Point(330, 199)
        Me.txt_To_5.Name = "txt_To_5"
        Me.txt_To_5.ReadOnly = True
        Me.txt_To_5.Size = New System.Drawing.Size(58, 20)
        Me.txt_To_5.TabIndex = 15
        '
        'txt_To_4
        '
        Me.txt_To_4.Location = New System.Drawing.Point(330, 163)
        Me.txt_To_4.Name = "txt_To_4"
        Me.txt_To_4.Size = New System.Drawing.Size(58, 20)
        Me.txt_To_4.TabIndex = 14
        '
        'txt_To_3
        '
        Me.txt_To_3.Location = New System.Drawing.Point(330, 127)
        Me.txt_To_3.Name = "txt_To_3"
        Me.txt_To_3.ReadOnly = True
        Me.txt_To_3.Size = New System.Drawing.Size(58, 20)
        Me.txt_To_3.TabIndex = 13
        '
        'txt_To_2
        '
        Me.txt_To_2.Location = New System.Drawing.Point(330, 91)
        Me.txt_To_2.Name = "txt_To_2"
        Me.txt_To_2.ReadOnly = True
        Me.txt_To_2.Size = New System.Drawing.Size(58, 20)
        Me.txt_To_2.TabIndex = 12
        '
        'txt_Po_5
        '
        Me.txt_Po_5.Location = New System.Drawing.Point(211, 199)
        Me.txt_Po_5.Name = "txt_Po_5"
        Me.txt_Po_5.ReadOnly = True
        Me.txt_Po_5.Size = New System.Drawing.Size(58, 20)
        Me.txt_Po_5.TabIndex = 10
        '
        'txt_Po_4
        '
        Me.txt_Po_4.Location = New System.Drawing.Point(211, 163)
        Me.txt_Po_4.Name = "txt_Po_4"
        Me.txt_Po_4.ReadOnly = True
        Me.txt_Po_4.Size = New System.Drawing.Size(58, 20)
        Me.txt_Po_4.TabIndex = 9
        '
        'txt_Po_3
        '
        Me.txt_Po_3.Location = New System.Drawing.Point(211, 127)
        Me.txt_Po_3.Name = "txt_Po_3"
        Me.txt_Po_3.ReadOnly = True
        Me.txt_Po_3.Size = New System.Drawing.Size(58, 20)
        Me.txt_Po_3.TabIndex = 8
        '
        'txt_Po_2
        '
        Me.txt_Po_2.Location = New System.Drawing.Point(211, 91)
        Me.txt_Po_2.Name = "txt_Po_2"
        Me.txt_Po_2.ReadOnly = True
        Me.txt_Po_2.Size = New System.Drawing.Size(58, 20)
        Me.txt_Po_2.TabIndex = 7
        '
        'Txt_eff_Nozz
        '
        Me.Txt_eff_Nozz.Location = New System.Drawing.Point(97, 211)
        Me.Txt_eff_Nozz.Name = "Txt_eff_Nozz"
        Me.Txt_eff_Nozz.Size = New System.Drawing.Size(58, 20)
        Me.Txt_eff_Nozz.TabIndex = 6
        Me.Txt_eff_Nozz.Visible = False
        '
        'Txt_Eff_Turb
        '
        Me.Txt_Eff_Turb.Location = New System.Drawing.Point(97, 174)
        Me.Txt_Eff_Turb.Name = "Txt_Eff_Turb"
        Me.Txt_Eff_Turb.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Eff_Turb.TabIndex = 5
        '
        'Txt_Eff_Comb
        '
        Me.Txt_Eff_Comb.Location = New System.Drawing.Point(97, 138)
        Me.Txt_Eff_Comb.Name = "Txt_Eff_Comb"
        Me.Txt_Eff_Comb.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Eff_Comb.TabIndex = 4
        '
        'Txt_Eff_Comp
        '
        Me.Txt_Eff_Comp.Location = New System.Drawing.Point(97, 102)
        Me.Txt_Eff_Comp.Name = "Txt_Eff_Comp"
        Me.Txt_Eff_Comp.Size = New System.Drawing.Size(58, 20)
        Me.Txt_Eff_Comp.TabIndex = 3
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(117, 68)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(19, 20)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "h"
        '
        'Nozzle
        '
        Me.Nozzle.Controls.Add(Me.GroupBox6)
        Me.Nozzle.Controls.Add(Me.GroupBox5)
        Me.Nozzle.Location = New System.Drawing.Point(4, 22)
        Me.Nozzle.Name = "Nozzle"
        Me.Nozzle.Padding = New System.Windows.Forms.Padding(3)
        Me.Nozzle.Size = New System.Drawing.Size(512, 537)
        Me.Nozzle.TabIndex = 2
        Me.Nozzle.Text = "Nozzle"
        Me.Nozzle.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Txt_Nozz_mdot)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.Txt_ThroatArea_Input)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.txt_Dia_Input)
        Me.GroupBox6.Controls.Add(Me.Btn_CalcExitArea)
        Me.GroupBox6.Controls.Add(Me.Panel2)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Location = New System.Drawing.Point(22, 274)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(411, 216)
        Me.GroupBox6.TabIndex = 27
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Specify Calculation Method"
        '
        'Txt_Nozz_mdot
        '
        Me.Txt_Nozz_mdot.FormattingEnabled = True
        Me.Txt_Nozz_mdot.Location = New System.Drawing.Point(188, 55)
        Me.Txt_Nozz_mdot.MaxLength = 10
        Me.Txt_Nozz_mdot.Name = "Txt_Nozz_mdot"
        Me.Txt_Nozz_mdot.Size = New System.Drawing.Size(83, 21)
        Me.Txt_Nozz_mdot.TabIndex = 54
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(278, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "m ²"
        '
        'Txt_ThroatArea_Input
        '
        Me.Txt_ThroatArea_Input.Location = New System.Drawing.Point(188, 120)
        Me.Txt_ThroatArea_Input.MaxLength = 10
        Me.Txt_ThroatArea_Input.Name = "Txt_ThroatArea_Input"
        Me.Txt_ThroatArea_Input.ReadOnly = True
        Me.Txt_ThroatArea_Input.Size = New System.Drawing.Size(64, 20)
        Me.Txt_ThroatArea_Input.TabIndex = 30
        Me.Txt_ThroatArea_Input.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(278, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "m"
        '
        'txt_Dia_Input
        '
        Me.txt_Dia_Input.Location = New System.Drawing.Point(188, 88)
        Me.txt_Dia_Input.MaxLength = 10
        Me.txt_Dia_Input.Name = "txt_Dia_Input"
        Me.txt_Dia_Input.ReadOnly = True
        Me.txt_Dia_Input.Size = New System.Drawing.Size(64, 20)
        Me.txt_Dia_Input.TabIndex = 17
        Me.txt_Dia_Input.TabStop = False
        '
        'Btn_CalcExitArea
        '
        Me.Btn_CalcExitArea.BackColor = System.Drawing.Color.Transparent
        Me.Btn_CalcExitArea.Location = New System.Drawing.Point(184, 190)
        Me.Btn_CalcExitArea.Name = "Btn_CalcExitArea"
        Me.Btn_CalcExitArea.Size = New System.Drawing.Size(64, 20)
        Me.Btn_CalcExitArea.TabIndex = 53
        Me.Btn_CalcExitArea.Text = "Calc"
        Me.Btn_CalcExitArea.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Radio_NozzleArea)
        Me.Panel2.Controls.Add(Me.Radio_EngCore)
        Me.Panel2.Controls.Add(Me.Radio_NozzleMDot)
        Me.Panel2.Controls.Add(Me.Radio_NozzleDia)
        Me.Panel2.Location = New System.Drawing.Point(39, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(128, 164)
        Me.Panel2.TabIndex = 2
        '
        'Radio_NozzleArea
        '
        Me.Radio_NozzleArea.AutoSize = True
        Me.Radio_NozzleArea.Location = New System.Drawing.Point(14, 99)
        Me.Radio_NozzleArea.Name = "Radio_NozzleArea"
        Me.Radio_NozzleArea.Size = New System.Drawing.Size(81, 17)
        Me.Radio_NozzleArea.TabIndex = 3
        Me.Radio_NozzleArea.TabStop = True
        Me.Radio_NozzleArea.Text = "Throat Area"
        Me.Radio_NozzleArea.UseVisualStyleBackColor = True
        '
        'Radio_EngCore
        '
        Me.Radio_EngCore.AutoSize = True
        Me.Radio_EngCore.Location = New System.Drawing.Point(14, 130)
        Me.Radio_EngCore.Name = "Radio_EngCore"
        Me.Radio_EngCore.Size = New System.Drawing.Size(83, 17)
        Me.Radio_EngCore.TabIndex = 2
        Me.Radio_EngCore.TabStop = True
        Me.Radio_EngCore.Text = "Engine Core"
        Me.Radio_EngCore.UseVisualStyleBackColor = True
        '
        'Radio_NozzleMDot
        '
        Me.Radio_NozzleMDot.AutoSize = True
        Me.Radio_NozzleMDot.Checked = True
        Me.Radio_NozzleMDot.Location = New System.Drawing.Point(14, 37)
        Me.Radio_NozzleMDot.Name = "Radio_NozzleMDot"
        Me.Radio_NozzleMDot.Size = New System.Drawing.Size(110, 17)
        Me.Radio_NozzleMDot.TabIndex = 0
        Me.Radio_NozzleMDot.TabStop = True
        Me.Radio_NozzleMDot.Text = "Nozzle Mass Flow"
        Me.Radio_NozzleMDot.UseVisualStyleBackColor = True
        '
        'Radio_NozzleDia
        '
        Me.Radio_NozzleDia.AutoSize = True
        Me.Radio_NozzleDia.Location = New System.Drawing.Point(14, 68)
        Me.Radio_NozzleDia.Name = "Radio_NozzleDia"
        Me.Radio_NozzleDia.Size = New System.Drawing.Size(101, 17)
        Me.Radio_NozzleDia.TabIndex = 1
        Me.Radio_NozzleDia.TabStop = True
        Me.Radio_NozzleDia.Text = "Throat Diameter"
        Me.Radio_NozzleDia.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(276, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "kg / s"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Txt_NPR)
        Me.GroupBox5.Controls.Add(Me.Txt_StagTemp)
        Me.GroupBox5.Controls.Add(Me.txt_StagPress)
        Me.GroupBox5.Controls.Add(Me.Lbl_choked)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.txt_NPR_crit)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.txt_StagDens)
        Me.GroupBox5.Controls.Add(Me.txt_StagGamma)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Location = New System.Drawing.Point(20, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(413, 249)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Stagnation Conditions"
        '
        'Txt_NPR
        '
        Me.Txt_NPR.FormattingEnabled = True
        Me.Txt_NPR.Location = New System.Drawing.Point(188, 134)
        Me.Txt_NPR.MaxLength = 10
        Me.Txt_NPR.Name = "Txt_NPR"
        Me.Txt_NPR.Size = New System.Drawing.Size(83, 21)
        Me.Txt_NPR.TabIndex = 51
        '
        'Txt_StagTemp
        '
        Me.Txt_StagTemp.FormattingEnabled = True
        Me.Txt_StagTemp.Location = New System.Drawing.Point(188, 30)
        Me.Txt_StagTemp.MaxLength = 10
        Me.Txt_StagTemp.Name = "Txt_StagTemp"
        Me.Txt_StagTemp.Size = New System.Drawing.Size(83, 21)
        Me.Txt_StagTemp.TabIndex = 50
        '
        'txt_StagPress
        '
        Me.txt_StagPress.Location = New System.Drawing.Point(188, 169)
        Me.txt_StagPress.Name = "txt_StagPress"
        Me.txt_StagPress.ReadOnly = True
        Me.txt_StagPress.Size = New System.Drawing.Size(64, 20)
        Me.txt_StagPress.TabIndex = 9
        Me.txt_StagPress.TabStop = False
        '
        'Lbl_choked
        '
        Me.Lbl_choked.AutoSize = True
        Me.Lbl_choked.Location = New System.Drawing.Point(278, 137)
        Me.Lbl_choked.Name = "Lbl_choked"
        Me.Lbl_choked.Size = New System.Drawing.Size(57, 13)
        Me.Lbl_choked.TabIndex = 25
        Me.Lbl_choked.Text = "Unchoked"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(36, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Stagnation Pressure"
        '
        'txt_NPR_crit
        '
        Me.txt_NPR_crit.Location = New System.Drawing.Point(188, 99)
        Me.txt_NPR_crit.Name = "txt_NPR_crit"
        Me.txt_NPR_crit.ReadOnly = True
        Me.txt_NPR_crit.Size = New System.Drawing.Size(35, 20)
        Me.txt_NPR_crit.TabIndex = 24
        Me.txt_NPR_crit.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(278, 172)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Pascal"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(36, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "NPR crit"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(36, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Stagnation Temperature"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(278, 209)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "kg / m ³"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(278, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Kelvin"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(36, 209)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Stagnation Density"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(36, 65)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Gamma"
        '
        'txt_StagDens
        '
        Me.txt_StagDens.Location = New System.Drawing.Point(188, 206)
        Me.txt_StagDens.Name = "txt_StagDens"
        Me.txt_StagDens.ReadOnly = True
        Me.txt_StagDens.Size = New System.Drawing.Size(64, 20)
        Me.txt_StagDens.TabIndex = 11
        Me.txt_StagDens.TabStop = False
        '
        'txt_StagGamma
        '
        Me.txt_StagGamma.Location = New System.Drawing.Point(188, 62)
        Me.txt_StagGamma.Name = "txt_StagGamma"
        Me.txt_StagGamma.ReadOnly = True
        Me.txt_StagGamma.Size = New System.Drawing.Size(35, 20)
        Me.txt_StagGamma.TabIndex = 12
        Me.txt_StagGamma.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(36, 137)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(111, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Nozzle Pressure Ratio"
        '
        'NozzGeo
        '
        Me.NozzGeo.Controls.Add(Me.GroupBox15)
        Me.NozzGeo.Controls.Add(Me.GroupBox4)
        Me.NozzGeo.Controls.Add(Me.GroupBox3)
        Me.NozzGeo.Location = New System.Drawing.Point(4, 22)
        Me.NozzGeo.Name = "NozzGeo"
        Me.NozzGeo.Padding = New System.Windows.Forms.Padding(3)
        Me.NozzGeo.Size = New System.Drawing.Size(512, 537)
        Me.NozzGeo.TabIndex = 1
        Me.NozzGeo.Text = "NozzGeo"
        Me.NozzGeo.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Txt_NozzCD)
        Me.GroupBox15.Controls.Add(Me.Label148)
        Me.GroupBox15.Controls.Add(Me.txt_Nozz_Mdotreal)
        Me.GroupBox15.Controls.Add(Me.Label147)
        Me.GroupBox15.Location = New System.Drawing.Point(21, 13)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(385, 100)
        Me.GroupBox15.TabIndex = 37
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Real Mass Flow"
        '
        'Txt_NozzCD
        '
        Me.Txt_NozzCD.Location = New System.Drawing.Point(240, 19)
        Me.Txt_NozzCD.MaxLength = 5
        Me.Txt_NozzCD.Name = "Txt_NozzCD"
        Me.Txt_NozzCD.Size = New System.Drawing.Size(64, 20)
        Me.Txt_NozzCD.TabIndex = 47
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(20, 60)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(82, 13)
        Me.Label148.TabIndex = 46
        Me.Label148.Text = "Real Mass Flow"
        '
        'txt_Nozz_Mdotreal
        '
        Me.txt_Nozz_Mdotreal.Location = New System.Drawing.Point(240, 57)
        Me.txt_Nozz_Mdotreal.Name = "txt_Nozz_Mdotreal"
        Me.txt_Nozz_Mdotreal.ReadOnly = True
        Me.txt_Nozz_Mdotreal.Size = New System.Drawing.Size(64, 20)
        Me.txt_Nozz_Mdotreal.TabIndex = 45
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(20, 22)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(147, 13)
        Me.Label147.TabIndex = 44
        Me.Label147.Text = "Nozzle Discharge Co-Efficient"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.txt_Throat_Area)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.txt_ExitArea)
        Me.GroupBox4.Controls.Add(Me.Label126)
        Me.GroupBox4.Controls.Add(Me.txt_Exit_Re)
        Me.GroupBox4.Controls.Add(Me.txt_Throat_Re)
        Me.GroupBox4.Controls.Add(Me.Label93)
        Me.GroupBox4.Controls.Add(Me.txt_Throat_Dia)
        Me.GroupBox4.Controls.Add(Me.txt_ExitDia)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.txt_ExitRad)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.txt_Throat_Rad)
        Me.GroupBox4.Controls.Add(Me.lblRad)
        Me.GroupBox4.Location = New System.Drawing.Point(22, 119)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(385, 184)
        Me.GroupBox4.TabIndex = 36
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Round Nozzle Geometry"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(317, 117)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "m ²"
        '
        'txt_Throat_Area
        '
        Me.txt_Throat_Area.Location = New System.Drawing.Point(125, 114)
        Me.txt_Throat_Area.Name = "txt_Throat_Area"
        Me.txt_Throat_Area.ReadOnly = True
        Me.txt_Throat_Area.Size = New System.Drawing.Size(64, 20)
        Me.txt_Throat_Area.TabIndex = 38
        Me.txt_Throat_Area.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(28, 117)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Area (A)"
        '
        'txt_ExitArea
        '
        Me.txt_ExitArea.Location = New System.Drawing.Point(239, 114)
        Me.txt_ExitArea.Name = "txt_ExitArea"
        Me.txt_ExitArea.ReadOnly = True
        Me.txt_ExitArea.Size = New System.Drawing.Size(64, 20)
        Me.txt_ExitArea.TabIndex = 39
        Me.txt_ExitArea.TabStop = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(28, 150)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(47, 13)
        Me.Label126.TabIndex = 37
        Me.Label126.Text = "Duct Re"
        '
        'txt_Exit_Re
        '
        Me.txt_Exit_Re.Location = New System.Drawing.Point(239, 147)
        Me.txt_Exit_Re.Name = "txt_Exit_Re"
        Me.txt_Exit_Re.ReadOnly = True
        Me.txt_Exit_Re.Size = New System.Drawing.Size(64, 20)
        Me.txt_Exit_Re.TabIndex = 30
        '
        'txt_Throat_Re
        '
        Me.txt_Throat_Re.Location = New System.Drawing.Point(125, 147)
        Me.txt_Throat_Re.Name = "txt_Throat_Re"
        Me.txt_Throat_Re.ReadOnly = True
        Me.txt_Throat_Re.Size = New System.Drawing.Size(64, 20)
        Me.txt_Throat_Re.TabIndex = 29
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(317, 85)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(15, 13)
        Me.Label93.TabIndex = 28
        Me.Label93.Text = "m"
        '
        'txt_Throat_Dia
        '
        Me.txt_Throat_Dia.Location = New System.Drawing.Point(125, 82)
        Me.txt_Throat_Dia.Name = "txt_Throat_Dia"
        Me.txt_Throat_Dia.ReadOnly = True
        Me.txt_Throat_Dia.Size = New System.Drawing.Size(64, 20)
        Me.txt_Throat_Dia.TabIndex = 19
        '
        'txt_ExitDia
        '
        Me.txt_ExitDia.Location = New System.Drawing.Point(239, 83)
        Me.txt_ExitDia.Name = "txt_ExitDia"
        Me.txt_ExitDia.ReadOnly = True
        Me.txt_ExitDia.Size = New System.Drawing.Size(64, 20)
        Me.txt_ExitDia.TabIndex = 20
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(28, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "Diameter"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(28, 49)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "Radius"
        '
        'txt_ExitRad
        '
        Me.txt_ExitRad.Location = New System.Drawing.Point(239, 46)
        Me.txt_ExitRad.Name = "txt_ExitRad"
        Me.txt_ExitRad.ReadOnly = True
        Me.txt_ExitRad.Size = New System.Drawing.Size(64, 20)
        Me.txt_ExitRad.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(236, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(73, 13)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Divergent Exit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(317, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "m"
        '
        'txt_Throat_Rad
        '
        Me.txt_Throat_Rad.Location = New System.Drawing.Point(125, 46)
        Me.txt_Throat_Rad.Name = "txt_Throat_Rad"
        Me.txt_Throat_Rad.ReadOnly = True
        Me.txt_Throat_Rad.Size = New System.Drawing.Size(64, 20)
        Me.txt_Throat_Rad.TabIndex = 17
        '
        'lblRad
        '
        Me.lblRad.AutoSize = True
        Me.lblRad.Location = New System.Drawing.Point(128, 13)
        Me.lblRad.Name = "lblRad"
        Me.lblRad.Size = New System.Drawing.Size(38, 13)
        Me.lblRad.TabIndex = 0
        Me.lblRad.Text = "Throat"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txt_Exit_Rec_Re)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.txt_Throat_Rec_Re)
        Me.GroupBox3.Controls.Add(Me.Label110)
        Me.GroupBox3.Controls.Add(Me.Label109)
        Me.GroupBox3.Controls.Add(Me.txt_Hyd_diaExit)
        Me.GroupBox3.Controls.Add(Me.txt_Hyd_diaStar)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.txt_HeightExit)
        Me.GroupBox3.Controls.Add(Me.txt_HeightStar)
        Me.GroupBox3.Controls.Add(Me.txt_WidthExit)
        Me.GroupBox3.Controls.Add(Me.Txt_ThroatRecAR)
        Me.GroupBox3.Controls.Add(Me.Txt_ExitRecAR)
        Me.GroupBox3.Controls.Add(Me.btn_CalcRec_AR)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.txt_WidthStar)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 309)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(385, 209)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rectangular Nozzle Geometry"
        '
        'txt_Exit_Rec_Re
        '
        Me.txt_Exit_Rec_Re.Location = New System.Drawing.Point(239, 174)
        Me.txt_Exit_Rec_Re.Name = "txt_Exit_Rec_Re"
        Me.txt_Exit_Rec_Re.ReadOnly = True
        Me.txt_Exit_Rec_Re.Size = New System.Drawing.Size(53, 20)
        Me.txt_Exit_Rec_Re.TabIndex = 37
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(28, 177)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(47, 13)
        Me.Label123.TabIndex = 36
        Me.Label123.Text = "Duct Re"
        '
        'txt_Throat_Rec_Re
        '
        Me.txt_Throat_Rec_Re.Location = New System.Drawing.Point(124, 174)
        Me.txt_Throat_Rec_Re.Name = "txt_Throat_Rec_Re"
        Me.txt_Throat_Rec_Re.ReadOnly = True
        Me.txt_Throat_Rec_Re.Size = New System.Drawing.Size(53, 20)
        Me.txt_Throat_Rec_Re.TabIndex = 35
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(28, 142)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(65, 13)
        Me.Label110.TabIndex = 34
        Me.Label110.Text = "Hydraulic  Ø"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(317, 142)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(15, 13)
        Me.Label109.TabIndex = 33
        Me.Label109.Text = "m"
        '
        'txt_Hyd_diaExit
        '
        Me.txt_Hyd_diaExit.Location = New System.Drawing.Point(239, 139)
        Me.txt_Hyd_diaExit.Name = "txt_Hyd_diaExit"
        Me.txt_Hyd_diaExit.ReadOnly = True
        Me.txt_Hyd_diaExit.Size = New System.Drawing.Size(53, 20)
        Me.txt_Hyd_diaExit.TabIndex = 32
        '
        'txt_Hyd_diaStar
        '
        Me.txt_Hyd_diaStar.Location = New System.Drawing.Point(124, 139)
        Me.txt_Hyd_diaStar.Name = "txt_Hyd_diaStar"
        Me.txt_Hyd_diaStar.ReadOnly = True
        Me.txt_Hyd_diaStar.Size = New System.Drawing.Size(53, 20)
        Me.txt_Hyd_diaStar.TabIndex = 31
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(317, 68)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(15, 13)
        Me.Label95.TabIndex = 30
        Me.Label95.Text = "m"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(317, 105)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(15, 13)
        Me.Label94.TabIndex = 29
        Me.Label94.Text = "m"
        '
        'txt_HeightExit
        '
        Me.txt_HeightExit.Location = New System.Drawing.Point(239, 65)
        Me.txt_HeightExit.Name = "txt_HeightExit"
        Me.txt_HeightExit.ReadOnly = True
        Me.txt_HeightExit.Size = New System.Drawing.Size(53, 20)
        Me.txt_HeightExit.TabIndex = 27
        '
        'txt_HeightStar
        '
        Me.txt_HeightStar.Location = New System.Drawing.Point(124, 65)
        Me.txt_HeightStar.Name = "txt_HeightStar"
        Me.txt_HeightStar.ReadOnly = True
        Me.txt_HeightStar.Size = New System.Drawing.Size(53, 20)
        Me.txt_HeightStar.TabIndex = 26
        '
        'txt_WidthExit
        '
        Me.txt_WidthExit.Location = New System.Drawing.Point(239, 102)
        Me.txt_WidthExit.Name = "txt_WidthExit"
        Me.txt_WidthExit.ReadOnly = True
        Me.txt_WidthExit.Size = New System.Drawing.Size(53, 20)
        Me.txt_WidthExit.TabIndex = 25
        '
        'Txt_ThroatRecAR
        '
        Me.Txt_ThroatRecAR.Location = New System.Drawing.Point(124, 28)
        Me.Txt_ThroatRecAR.MaxLength = 10
        Me.Txt_ThroatRecAR.Name = "Txt_ThroatRecAR"
        Me.Txt_ThroatRecAR.Size = New System.Drawing.Size(53, 20)
        Me.Txt_ThroatRecAR.TabIndex = 21
        Me.Txt_ThroatRecAR.Text = "1"
        '
        'Txt_ExitRecAR
        '
        Me.Txt_ExitRecAR.Location = New System.Drawing.Point(239, 28)
        Me.Txt_ExitRecAR.MaxLength = 10
        Me.Txt_ExitRecAR.Name = "Txt_ExitRecAR"
        Me.Txt_ExitRecAR.Size = New System.Drawing.Size(53, 20)
        Me.Txt_ExitRecAR.TabIndex = 22
        Me.Txt_ExitRecAR.Text = "1"
        '
        'btn_CalcRec_AR
        '
        Me.btn_CalcRec_AR.Location = New System.Drawing.Point(320, 25)
        Me.btn_CalcRec_AR.Name = "btn_CalcRec_AR"
        Me.btn_CalcRec_AR.Size = New System.Drawing.Size(42, 23)
        Me.btn_CalcRec_AR.TabIndex = 23
        Me.btn_CalcRec_AR.Text = "Calc"
        Me.btn_CalcRec_AR.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(28, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Height"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(28, 31)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(68, 13)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "Aspect Ratio"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(28, 105)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 13)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "Width"
        '
        'txt_WidthStar
        '
        Me.txt_WidthStar.Location = New System.Drawing.Point(124, 102)
        Me.txt_WidthStar.Name = "txt_WidthStar"
        Me.txt_WidthStar.ReadOnly = True
        Me.txt_WidthStar.Size = New System.Drawing.Size(53, 20)
        Me.txt_WidthStar.TabIndex = 24
        '
        'Thrust
        '
        Me.Thrust.Controls.Add(Me.GroupBox13)
        Me.Thrust.Controls.Add(Me.GroupBox12)
        Me.Thrust.Location = New System.Drawing.Point(4, 22)
        Me.Thrust.Name = "Thrust"
        Me.Thrust.Padding = New System.Windows.Forms.Padding(3)
        Me.Thrust.Size = New System.Drawing.Size(512, 537)
        Me.Thrust.TabIndex = 4
        Me.Thrust.Text = "Thrust"
        Me.Thrust.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Controls.Add(Me.Label142)
        Me.GroupBox13.Controls.Add(Me.txt_JetEnginePower)
        Me.GroupBox13.Controls.Add(Me.Label54)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.txt_Net_Thrust)
        Me.GroupBox13.Location = New System.Drawing.Point(17, 285)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(420, 145)
        Me.GroupBox13.TabIndex = 24
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Net Values"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(288, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "W"
        Me.Label17.Visible = False
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(66, 80)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(73, 13)
        Me.Label142.TabIndex = 20
        Me.Label142.Text = "Engine Power"
        Me.Label142.Visible = False
        '
        'txt_JetEnginePower
        '
        Me.txt_JetEnginePower.Location = New System.Drawing.Point(195, 77)
        Me.txt_JetEnginePower.Name = "txt_JetEnginePower"
        Me.txt_JetEnginePower.ReadOnly = True
        Me.txt_JetEnginePower.Size = New System.Drawing.Size(76, 20)
        Me.txt_JetEnginePower.TabIndex = 19
        Me.txt_JetEnginePower.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(288, 41)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(15, 13)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "N"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(66, 41)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(57, 13)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = "Net Thrust"
        '
        'txt_Net_Thrust
        '
        Me.txt_Net_Thrust.Location = New System.Drawing.Point(195, 38)
        Me.txt_Net_Thrust.Name = "txt_Net_Thrust"
        Me.txt_Net_Thrust.ReadOnly = True
        Me.txt_Net_Thrust.Size = New System.Drawing.Size(76, 20)
        Me.txt_Net_Thrust.TabIndex = 6
        Me.txt_Net_Thrust.Text = "0"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txt_Gross_Thrust)
        Me.GroupBox12.Controls.Add(Me.Label116)
        Me.GroupBox12.Controls.Add(Me.Label117)
        Me.GroupBox12.Controls.Add(Me.txt_Byp_Power)
        Me.GroupBox12.Controls.Add(Me.Label118)
        Me.GroupBox12.Controls.Add(Me.Label119)
        Me.GroupBox12.Controls.Add(Me.txt_Byp_GrossT)
        Me.GroupBox12.Controls.Add(Me.Label105)
        Me.GroupBox12.Controls.Add(Me.Label104)
        Me.GroupBox12.Controls.Add(Me.txt_Core_Plume_Power)
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.Label52)
        Me.GroupBox12.Controls.Add(Me.Label51)
        Me.GroupBox12.Controls.Add(Me.txt_IntakeMom)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Location = New System.Drawing.Point(15, 21)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(423, 258)
        Me.GroupBox12.TabIndex = 23
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Component Values"
        '
        'txt_Gross_Thrust
        '
        Me.txt_Gross_Thrust.CausesValidation = False
        Me.txt_Gross_Thrust.Location = New System.Drawing.Point(197, 105)
        Me.txt_Gross_Thrust.Name = "txt_Gross_Thrust"
        Me.txt_Gross_Thrust.ReadOnly = True
        Me.txt_Gross_Thrust.Size = New System.Drawing.Size(76, 20)
        Me.txt_Gross_Thrust.TabIndex = 22
        Me.txt_Gross_Thrust.Text = "0"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(290, 216)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(18, 13)
        Me.Label116.TabIndex = 18
        Me.Label116.Text = "W"
        Me.Label116.Visible = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(68, 216)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(109, 13)
        Me.Label117.TabIndex = 17
        Me.Label117.Text = "Bypass  Plume Power"
        Me.Label117.Visible = False
        '
        'txt_Byp_Power
        '
        Me.txt_Byp_Power.Location = New System.Drawing.Point(197, 213)
        Me.txt_Byp_Power.Name = "txt_Byp_Power"
        Me.txt_Byp_Power.ReadOnly = True
        Me.txt_Byp_Power.Size = New System.Drawing.Size(76, 20)
        Me.txt_Byp_Power.TabIndex = 16
        Me.txt_Byp_Power.Visible = False
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(290, 181)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(15, 13)
        Me.Label118.TabIndex = 15
        Me.Label118.Text = "N"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(68, 181)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(104, 13)
        Me.Label119.TabIndex = 14
        Me.Label119.Text = "Bypass Gross Thrust"
        '
        'txt_Byp_GrossT
        '
        Me.txt_Byp_GrossT.Location = New System.Drawing.Point(197, 178)
        Me.txt_Byp_GrossT.Name = "txt_Byp_GrossT"
        Me.txt_Byp_GrossT.ReadOnly = True
        Me.txt_Byp_GrossT.Size = New System.Drawing.Size(76, 20)
        Me.txt_Byp_GrossT.TabIndex = 13
        Me.txt_Byp_GrossT.Text = "0"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(290, 143)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(18, 13)
        Me.Label105.TabIndex = 12
        Me.Label105.Text = "W"
        Me.Label105.Visible = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(68, 143)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(94, 13)
        Me.Label104.TabIndex = 11
        Me.Label104.Text = "Core Plume Power"
        Me.Label104.Visible = False
        '
        'txt_Core_Plume_Power
        '
        Me.txt_Core_Plume_Power.Location = New System.Drawing.Point(197, 140)
        Me.txt_Core_Plume_Power.Name = "txt_Core_Plume_Power"
        Me.txt_Core_Plume_Power.ReadOnly = True
        Me.txt_Core_Plume_Power.Size = New System.Drawing.Size(76, 20)
        Me.txt_Core_Plume_Power.TabIndex = 10
        Me.txt_Core_Plume_Power.Visible = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(290, 42)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 13)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "N"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(290, 108)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(15, 13)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "N"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(68, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 13)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Intake Momentum"
        '
        'txt_IntakeMom
        '
        Me.txt_IntakeMom.Location = New System.Drawing.Point(197, 39)
        Me.txt_IntakeMom.Name = "txt_IntakeMom"
        Me.txt_IntakeMom.ReadOnly = True
        Me.txt_IntakeMom.Size = New System.Drawing.Size(76, 20)
        Me.txt_IntakeMom.TabIndex = 2
        Me.txt_IntakeMom.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(68, 108)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(92, 13)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Core Gross Thrust"
        '
        'Notes
        '
        Me.Notes.Controls.Add(Me.Txt_Notes)
        Me.Notes.Controls.Add(Me.Label56)
        Me.Notes.Location = New System.Drawing.Point(4, 22)
        Me.Notes.Name = "Notes"
        Me.Notes.Size = New System.Drawing.Size(512, 537)
        Me.Notes.TabIndex = 6
        Me.Notes.Text = "Notes"
        Me.Notes.UseVisualStyleBackColor = True
        '
        'Txt_Notes
        '
        Me.Txt_Notes.Location = New System.Drawing.Point(13, 43)
        Me.Txt_Notes.MaxLength = 1020
        Me.Txt_Notes.Multiline = True
        Me.Txt_Notes.Name = "Txt_Notes"
        Me.Txt_Notes.Size = New System.Drawing.Size(388, 212)
        Me.Txt_Notes.TabIndex = 2
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 15)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 13)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Notes"
        '
        'Wing
        '
        Me.Wing.Controls.Add(Me.GroupBox11)
        Me.Wing.Controls.Add(Me.GroupBox10)
        Me.Wing.Location = New System.Drawing.Point(4, 22)
        Me.Wing.Name = "Wing"
        Me.Wing.Size = New System.Drawing.Size(512, 537)
        Me.Wing.TabIndex = 7
        Me.Wing.Text = "Wing"
        Me.Wing.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Txt_FuzJuncWidth)
        Me.GroupBox11.Controls.Add(Me.Txt_LE_Sweep)
        Me.GroupBox11.Controls.Add(Me.Txt_SemiSpan)
        Me.GroupBox11.Controls.Add(Me.Txt_TipChord)
        Me.GroupBox11.Controls.Add(Me.Txt_RootChord)
        Me.GroupBox11.Controls.Add(Me.Btn_Wing_Dia)
        Me.GroupBox11.Controls.Add(Me.Label100)
        Me.GroupBox11.Controls.Add(Me.Label99)
        Me.GroupBox11.Controls.Add(Me.Label98)
        Me.GroupBox11.Controls.Add(Me.Label97)
        Me.GroupBox11.Controls.Add(Me.Label96)
        Me.GroupBox11.Controls.Add(Me.Label90)
        Me.GroupBox11.Controls.Add(Me.Label86)
        Me.GroupBox11.Controls.Add(Me.Label84)
        Me.GroupBox11.Controls.Add(Me.Label83)
        Me.GroupBox11.Controls.Add(Me.Label82)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(426, 135)
        Me.GroupBox11.TabIndex = 35
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Wing Values"
        '
        'Txt_FuzJuncWidth
        '
        Me.Txt_FuzJuncWidth.Location = New System.Drawing.Point(299, 66)
        Me.Txt_FuzJuncWidth.MaxLength = 10
        Me.Txt_FuzJuncWidth.Name = "Txt_FuzJuncWidth"
        Me.Txt_FuzJuncWidth.Size = New System.Drawing.Size(58, 20)
        Me.Txt_FuzJuncWidth.TabIndex = 33
        '
        'Txt_LE_Sweep
        '
        Me.Txt_LE_Sweep.Location = New System.Drawing.Point(299, 32)
        Me.Txt_LE_Sweep.MaxLength = 10
        Me.Txt_LE_Sweep.Name = "Txt_LE_Sweep"
        Me.Txt_LE_Sweep.Size = New System.Drawing.Size(58, 20)
        Me.Txt_LE_Sweep.TabIndex = 32
        '
        'Txt_SemiSpan
        '
        Me.Txt_SemiSpan.Location = New System.Drawing.Point(96, 103)
        Me.Txt_SemiSpan.MaxLength = 10
        Me.Txt_SemiSpan.Name = "Txt_SemiSpan"
        Me.Txt_SemiSpan.Size = New System.Drawing.Size(58, 20)
        Me.Txt_SemiSpan.TabIndex = 31
        '
        'Txt_TipChord
        '
        Me.Txt_TipChord.Location = New System.Drawing.Point(96, 68)
        Me.Txt_TipChord.MaxLength = 10
        Me.Txt_TipChord.Name = "Txt_TipChord"
        Me.Txt_TipChord.Size = New System.Drawing.Size(58, 20)
        Me.Txt_TipChord.TabIndex = 30
        '
        'Txt_RootChord
        '
        Me.Txt_RootChord.Location = New System.Drawing.Point(96, 32)
        Me.Txt_RootChord.MaxLength = 10
        Me.Txt_RootChord.Name = "Txt_RootChord"
        Me.Txt_RootChord.Size = New System.Drawing.Size(58, 20)
        Me.Txt_RootChord.TabIndex = 29
        '
        'Btn_Wing_Dia
        '
        Me.Btn_Wing_Dia.Location = New System.Drawing.Point(299, 107)
        Me.Btn_Wing_Dia.Name = "Btn_Wing_Dia"
        Me.Btn_Wing_Dia.Size = New System.Drawing.Size(104, 23)
        Me.Btn_Wing_Dia.TabIndex = 28
        Me.Btn_Wing_Dia.Text = "Wing Diagram"
        Me.Btn_Wing_Dia.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(360, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(47, 13)
        Me.Label100.TabIndex = 23
        Me.Label100.Text = "Degrees"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(363, 69)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(15, 13)
        Me.Label99.TabIndex = 22
        Me.Label99.Text = "m"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(160, 110)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 13)
        Me.Label98.TabIndex = 21
        Me.Label98.Text = "m"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(160, 72)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(15, 13)
        Me.Label97.TabIndex = 20
        Me.Label97.Text = "m"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(160, 35)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(15, 13)
        Me.Label96.TabIndex = 19
        Me.Label96.Text = "m"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(183, 35)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(56, 13)
        Me.Label90.TabIndex = 18
        Me.Label90.Text = "LE Sweep"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(183, 68)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(110, 13)
        Me.Label86.TabIndex = 9
        Me.Label86.Text = "Fuselage Junct Width"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(11, 110)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(58, 13)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "Semi Span"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(11, 72)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(53, 13)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "Tip Chord"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(11, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(61, 13)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Root Chord"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Txt_MachLENormal)
        Me.GroupBox10.Controls.Add(Me.Txt_Aratio)
        Me.GroupBox10.Controls.Add(Me.Txt_Re)
        Me.GroupBox10.Controls.Add(Me.Txt_MAC)
        Me.GroupBox10.Controls.Add(Me.Txt_WingAreaWet)
        Me.GroupBox10.Controls.Add(Me.Txt_WingAreaRef)
        Me.GroupBox10.Controls.Add(Me.Txt_WingSpan)
        Me.GroupBox10.Controls.Add(Me.Label134)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.Label120)
        Me.GroupBox10.Controls.Add(Me.Label107)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.Btn_CalcWing)
        Me.GroupBox10.Controls.Add(Me.Label89)
        Me.GroupBox10.Controls.Add(Me.Label88)
        Me.GroupBox10.Controls.Add(Me.Label87)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 154)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(427, 307)
        Me.GroupBox10.TabIndex = 34
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Wing Results"
        '
        'Txt_MachLENormal
        '
        Me.Txt_MachLENormal.Location = New System.Drawing.Point(228, 272)
        Me.Txt_MachLENormal.MaxLength = 10
        Me.Txt_MachLENormal.Name = "Txt_MachLENormal"
        Me.Txt_MachLENormal.ReadOnly = True
        Me.Txt_MachLENormal.Size = New System.Drawing.Size(75, 20)
        Me.Txt_MachLENormal.TabIndex = 40
        '
        'Txt_Aratio
        '
        Me.Txt_Aratio.Location = New System.Drawing.Point(228, 236)
        Me.Txt_Aratio.MaxLength = 10
        Me.Txt_Aratio.Name = "Txt_Aratio"
        Me.Txt_Aratio.ReadOnly = True
        Me.Txt_Aratio.Size = New System.Drawing.Size(75, 20)
        Me.Txt_Aratio.TabIndex = 39
        '
        'Txt_Re
        '
        Me.Txt_Re.Location = New System.Drawing.Point(228, 201)
        Me.Txt_Re.MaxLength = 10
        Me.Txt_Re.Name = "Txt_Re"
        Me.Txt_Re.ReadOnly = True
        Me.Txt_Re.Size = New System.Drawing.Size(75, 20)
        Me.Txt_Re.TabIndex = 38
        '
        'Txt_MAC
        '
        Me.Txt_MAC.Location = New System.Drawing.Point(228, 166)
        Me.Txt_MAC.MaxLength = 10
        Me.Txt_MAC.Name = "Txt_MAC"
        Me.Txt_MAC.ReadOnly = True
        Me.Txt_MAC.Size = New System.Drawing.Size(75, 20)
        Me.Txt_MAC.TabIndex = 37
        '
        'Txt_WingAreaWet
        '
        Me.Txt_WingAreaWet.Location = New System.Drawing.Point(228, 129)
        Me.Txt_WingAreaWet.MaxLength = 10
        Me.Txt_WingAreaWet.Name = "Txt_WingAreaWet"
        Me.Txt_WingAreaWet.ReadOnly = True
        Me.Txt_WingAreaWet.Size = New System.Drawing.Size(75, 20)
        Me.Txt_WingAreaWet.TabIndex = 36
        '
        'Txt_WingAreaRef
        '
        Me.Txt_WingAreaRef.Location = New System.Drawing.Point(228, 94)
        Me.Txt_WingAreaRef.MaxLength = 10
        Me.Txt_WingAreaRef.Name = "Txt_WingAreaRef"
        Me.Txt_WingAreaRef.ReadOnly = True
        Me.Txt_WingAreaRef.Size = New System.Drawing.Size(75, 20)
        Me.Txt_WingAreaRef.TabIndex = 35
        '
        'Txt_WingSpan
        '
        Me.Txt_WingSpan.Location = New System.Drawing.Point(228, 53)
        Me.Txt_WingSpan.MaxLength = 10
        Me.Txt_WingSpan.Name = "Txt_WingSpan"
        Me.Txt_WingSpan.ReadOnly = True
        Me.Txt_WingSpan.Size = New System.Drawing.Size(75, 20)
        Me.Txt_WingSpan.TabIndex = 34
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(128, 275)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(96, 13)
        Me.Label134.TabIndex = 33
        Me.Label134.Text = "Mach normal to LE"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(309, 132)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 13)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "m ²"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(125, 135)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(98, 13)
        Me.Label120.TabIndex = 30
        Me.Label120.Text = "Wing Area (wetted)"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(128, 239)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(68, 13)
        Me.Label107.TabIndex = 28
        Me.Label107.Text = "Aspect Ratio"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(309, 169)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(15, 13)
        Me.Label103.TabIndex = 26
        Me.Label103.Text = "m"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(309, 94)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(21, 13)
        Me.Label102.TabIndex = 25
        Me.Label102.Text = "m ²"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(309, 56)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(15, 13)
        Me.Label101.TabIndex = 24
        Me.Label101.Text = "m"
        '
        'Btn_CalcWing
        '
        Me.Btn_CalcWing.Location = New System.Drawing.Point(196, 19)
        Me.Btn_CalcWing.Name = "Btn_CalcWing"
        Me.Btn_CalcWing.Size = New System.Drawing.Size(56, 23)
        Me.Btn_CalcWing.TabIndex = 5
        Me.Btn_CalcWing.Text = "Calc"
        Me.Btn_CalcWing.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(128, 204)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(21, 13)
        Me.Label89.TabIndex = 15
        Me.Label89.Text = "Re"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(128, 169)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 13)
        Me.Label88.TabIndex = 13
        Me.Label88.Text = "MAC"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(125, 97)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(78, 13)
        Me.Label87.TabIndex = 11
        Me.Label87.Text = "Wing Area (ref)"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(125, 59)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(57, 13)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "WingSpan"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.ViewToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(534, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExportXMLToolStripMenuItem, Me.ResetToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExportXMLToolStripMenuItem
        '
        Me.ExportXMLToolStripMenuItem.Name = "ExportXMLToolStripMenuItem"
        Me.ExportXMLToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExportXMLToolStripMenuItem.Text = "Export XML"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ResetToolStripMenuItem.Text = "Reset Values"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(135, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectTitleToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.PickListsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ProjectTitleToolStripMenuItem
        '
        Me.ProjectTitleToolStripMenuItem.Name = "ProjectTitleToolStripMenuItem"
        Me.ProjectTitleToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ProjectTitleToolStripMenuItem.Text = "Project Title"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.OptionsToolStripMenuItem.Text = "Constants"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(136, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'PickListsToolStripMenuItem
        '
        Me.PickListsToolStripMenuItem.Name = "PickListsToolStripMenuItem"
        Me.PickListsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PickListsToolStripMenuItem.Text = "Pick Lists"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EngineClicker, Me.ThrustClicker, Me.ShockClicker, Me.WingClicker, Me.NotesClicker})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'ShockClicker
        '
        Me.ShockClicker.CheckOnClick = True
        Me.ShockClicker.Name = "ShockClicker"
        Me.ShockClicker.Size = New System.Drawing.Size(110, 22)
        Me.ShockClicker.Text = "Shock"
        '
        'EngineClicker
        '
        Me.EngineClicker.CheckOnClick = True
        Me.EngineClicker.Name = "EngineClicker"
        Me.EngineClicker.Size = New System.Drawing.Size(110, 22)
        Me.EngineClicker.Text = "Engine"
        '
        'ThrustClicker
        '
        Me.ThrustClicker.CheckOnClick = True
        Me.ThrustClicker.Name = "ThrustClicker"
        Me.ThrustClicker.Size = New System.Drawing.Size(110, 22)
        Me.ThrustClicker.Text = "Thrust"
        '
        'NotesClicker
        '
        Me.NotesClicker.CheckOnClick = True
        Me.NotesClicker.Name = "NotesClicker"
        Me.NotesClicker.Size = New System.Drawing.Size(110, 22)
        Me.NotesClicker.Text = "Notes"
        '
        'WingClicker
        '
        Me.WingClicker.CheckOnClick = True
        Me.WingClicker.Name = "WingClicker"
        Me.WingClicker.Size = New System.Drawing.Size(110, 22)
        Me.WingClicker.Text = "Wing"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineHelpToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(242, 194)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(35, 13)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "kg / s"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(242, 126)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 13)
        Me.Label63.TabIndex = 15
        Me.Label63.Text = "kg / m ³"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(242, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(39, 13)
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Pascal"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(242, 307)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(21, 13)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "m ²"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(242, 266)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(21, 13)
        Me.Label66.TabIndex = 21
        Me.Label66.Text = "m ²"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(15, 266)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 13)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Area (A*)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(167, 266)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 15
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(15, 304)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(65, 13)
        Me.Label68.TabIndex = 18
        Me.Label68.Text = "Exit Area (A)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(167, 304)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2.TabIndex = 16
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(15, 123)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(96, 13)
        Me.Label69.TabIndex = 14
        Me.Label69.Text = "Stagnation Density"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(167, 123)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.TabStop = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(15, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(111, 13)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "Nozzle Pressure Ratio"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(167, 17)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(64, 20)
        Me.TextBox4.TabIndex = 8
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(15, 194)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(83, 13)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "Mass Flow Rate"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(167, 191)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(64, 20)
        Me.TextBox5.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(167, 230)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 21)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "Calc"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(167, 156)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(35, 20)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.Text = "1.3"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(15, 161)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(99, 13)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "Combusted Gamma"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(242, 86)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(36, 13)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Kelvin"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(15, 89)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(121, 13)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = "Stagnation Temperature"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(167, 86)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(64, 20)
        Me.TextBox7.TabIndex = 10
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(15, 52)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(102, 13)
        Me.Label75.TabIndex = 1
        Me.Label75.Text = "Stagnation Pressure"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(167, 52)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(64, 20)
        Me.TextBox8.TabIndex = 9
        Me.TextBox8.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Store_Thrust, Me.btn_Open_Plot, Me.Btn_Show_Stored})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(534, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_Store_Thrust
        '
        Me.btn_Store_Thrust.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Store_Thrust.Image = CType(resources.GetObject("btn_Store_Thrust.Image"), System.Drawing.Image)
        Me.btn_Store_Thrust.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Store_Thrust.Name = "btn_Store_Thrust"
        Me.btn_Store_Thrust.Size = New System.Drawing.Size(23, 22)
        Me.btn_Store_Thrust.Text = "ToolStripButton1"
        Me.btn_Store_Thrust.ToolTipText = "Store the Current Thrust Value"
        '
        'btn_Open_Plot
        '
        Me.btn_Open_Plot.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Open_Plot.Image = CType(resources.GetObject("btn_Open_Plot.Image"), System.Drawing.Image)
        Me.btn_Open_Plot.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Open_Plot.Name = "btn_Open_Plot"
        Me.btn_Open_Plot.Size = New System.Drawing.Size(23, 22)
        Me.btn_Open_Plot.Text = "ToolStripButton1"
        Me.btn_Open_Plot.ToolTipText = "Plot Results"
        '
        'Btn_Show_Stored
        '
        Me.Btn_Show_Stored.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Btn_Show_Stored.Image = CType(resources.GetObject("Btn_Show_Stored.Image"), System.Drawing.Image)
        Me.Btn_Show_Stored.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_Show_Stored.Name = "Btn_Show_Stored"
        Me.Btn_Show_Stored.Size = New System.Drawing.Size(23, 22)
        Me.Btn_Show_Stored.Text = "ToolStripButton1"
        Me.Btn_Show_Stored.ToolTipText = "Show Stored Thrust Values"
        '
        'txt_CounterCheck
        '
        Me.txt_CounterCheck.Location = New System.Drawing.Point(66, 626)
        Me.txt_CounterCheck.Name = "txt_CounterCheck"
        Me.txt_CounterCheck.Size = New System.Drawing.Size(36, 20)
        Me.txt_CounterCheck.TabIndex = 13
        Me.txt_CounterCheck.Visible = False
        '
        'Lbl_StorePts
        '
        Me.Lbl_StorePts.AutoSize = True
        Me.Lbl_StorePts.Location = New System.Drawing.Point(10, 629)
        Me.Lbl_StorePts.Name = "Lbl_StorePts"
        Me.Lbl_StorePts.Size = New System.Drawing.Size(50, 13)
        Me.Lbl_StorePts.TabIndex = 14
        Me.Lbl_StorePts.Text = "Store Pts"
        Me.Lbl_StorePts.Visible = False
        '
        'btn_Reset_Counter
        '
        Me.btn_Reset_Counter.Location = New System.Drawing.Point(108, 621)
        Me.btn_Reset_Counter.Name = "btn_Reset_Counter"
        Me.btn_Reset_Counter.Size = New System.Drawing.Size(64, 25)
        Me.btn_Reset_Counter.TabIndex = 15
        Me.btn_Reset_Counter.Text = "Reset"
        Me.btn_Reset_Counter.UseVisualStyleBackColor = True
        Me.btn_Reset_Counter.Visible = False
        '
        'txt_Destination
        '
        Me.txt_Destination.Location = New System.Drawing.Point(196, 653)
        Me.txt_Destination.Name = "txt_Destination"
        Me.txt_Destination.ReadOnly = True
        Me.txt_Destination.Size = New System.Drawing.Size(315, 20)
        Me.txt_Destination.TabIndex = 17
        Me.txt_Destination.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txt_TempT
        '
        Me.txt_TempT.Location = New System.Drawing.Point(65, 653)
        Me.txt_TempT.Name = "txt_TempT"
        Me.txt_TempT.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_TempT.ReadOnly = True
        Me.txt_TempT.Size = New System.Drawing.Size(58, 20)
        Me.txt_TempT.TabIndex = 43
        Me.txt_TempT.Visible = False
        '
        'Lbl_TempT
        '
        Me.Lbl_TempT.AutoSize = True
        Me.Lbl_TempT.Location = New System.Drawing.Point(9, 656)
        Me.Lbl_TempT.Name = "Lbl_TempT"
        Me.Lbl_TempT.Size = New System.Drawing.Size(44, 13)
        Me.Lbl_TempT.TabIndex = 43
        Me.Lbl_TempT.Text = "Temp T"
        Me.Lbl_TempT.Visible = False
        '
        'Aero_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 691)
        Me.Controls.Add(Me.Lbl_TempT)
        Me.Controls.Add(Me.txt_TempT)
        Me.Controls.Add(Me.txt_Destination)
        Me.Controls.Add(Me.btn_Reset_Counter)
        Me.Controls.Add(Me.Lbl_StorePts)
        Me.Controls.Add(Me.txt_CounterCheck)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(550, 740)
        Me.MinimumSize = New System.Drawing.Size(550, 660)
        Me.Name = "Aero_1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aero 0.9"
        Throat_Exit.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Atmosphere.ResumeLayout(False)
        Me.Atmosphere.PerformLayout()
        CType(Me.Trck_altitude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Flight.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Shock.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Engine.ResumeLayout(False)
        Me.GroupBox_EngineFan.ResumeLayout(False)
        Me.GroupBox_EngineFan.PerformLayout()
        Me.GroupBox_Engine.ResumeLayout(False)
        Me.GroupBox_Engine.PerformLayout()
        Me.Nozzle.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.NozzGeo.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Thrust.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Notes.ResumeLayout(False)
        Me.Notes.PerformLayout()
        Me.Wing.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
