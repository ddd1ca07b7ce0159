''' <summary>
''' Holds the program's shared state as Public module fields, so every module reads and writes the
''' same values without passing them. The formula modules write FL_Mach, FL_Vel, FL_RAM_Po,
''' FL_RAM_To, P_EXIT and the rectangular dimensions here. Decimal fields start at 0 unless they
''' have an initializer. Lists and DataTables created with New start empty, while the arrays and
''' KfT_Table start as Nothing. Display format strings are built once from the decimal-place
''' settings.
''' </summary>
Module mdl_Public
#Region "Objects"
    Public ProjectTitle As String
    Public CurrentVersion As String
#End Region
#Region "Declarations"
#Region "Constants"
    ''' <summary>
    ''' Single precision carries pi to only about seven significant digits.
    ''' </summary>
    Public c_Pi As Single = 3.1415927
#End Region
#Region "Default parameters and SL conditions"
    ''' <summary>
    ''' Starts at 0.98; as a Public field, any module may overwrite it.
    ''' </summary>
    Public NozzCD As Decimal = 0.98
    Public Gamma_gen, Cp, Cv, Altitude As Decimal
    Public Atmos_BI_std, Atmos_BI As Integer
    Public k As Decimal
    Public sl_cp, sl_cv As Decimal ' SL values for Cp and Cv
    Public SL_Gamma As Decimal ' The ratio of Cp to Cv
    Public SL_k As Decimal
    Public SL_Press, SL_Temp As Decimal
    Public SL_SoundSpeed As Decimal
#End Region
#Region "Flight conditions"
    ''' <summary>
    ''' Func_Alt_FLVel writes FL_Vel and Func_Alt_FLMach writes FL_Mach, each derived from the other
    ''' through the local speed of sound.
    ''' </summary>
    Public FL_Vel As Decimal ' velocity
    Public IMF As Decimal ' Inlet mass flow
    Public FL_Mach As Decimal ' Mach
    Public FL_EAS As Decimal ' Equivalent Airspeed
    ''' <summary>
    ''' Written by Func_Fl_RAM_Po and Func_Fl_RAM_To. Func_RAM_Rho reads both, and a FL_RAM_To of 0
    ''' makes it return 0.
    ''' </summary>
    Public FL_RAM_Po As Decimal
    Public FL_RAM_To As Decimal
    Public FL_RAM_DensO As Decimal
#End Region
#Region "Engine Conditions"
    Public CAP_Area As Decimal
    Public EngCore_mdot As Decimal
    Public v_16 As Decimal
    Public Fan_mdot As Decimal
    Public Byp_Ratio As Decimal
#End Region
#Region "Exit conditions"
#Region "Lapse Exit conditions"
    ''' <summary>
    ''' The intake functions take parameters named Alt_Temp_Final and Alt_Press_Final, which shadow
    ''' these fields inside those functions. Those functions therefore use whatever value is passed
    ''' in, not these fields.
    ''' </summary>
    Public Alt_Temp_Final As Decimal
    Public Alt_Press_Final As Decimal
    Public Alt_Press As Decimal
    Public Alt_Dens As Decimal
    Public Alt_Gamma As Decimal
    Public Alt_Prandtl As Decimal
    Public Alt_delta_Enthalpy As Decimal
#End Region
#Region "Nozzle Exit conditions"
    Public NPR As Decimal ' Nozzle pressure ratio
    Public StagTemp As Decimal
    Public StagPress As Decimal
    Public StagGamma As Decimal
    Public Nozz_Mdot As Decimal
    Public NPRcrit As Decimal
    Public Nozz_MdotReal As Decimal
#End Region
#Region "Throat conditions"
    Public ThroatPress As Decimal
    Public ThroatArea As Decimal
    Public ThroatMach As Decimal
    Public ThroatDens As Decimal
    Public ThroatTemp As Decimal
    Public ThroatU As Decimal
    Public ThroatGamma As Decimal
    Public Throat_viscosity As Decimal
    Public Throata As Decimal
    Public Throat_Re As Decimal
    Public ThroatDia As Decimal
#End Region
#Region "Exit conditions"
    ''' <summary>
    ''' Set by Func_ExitCond_P_EX as the stagnation pressure divided by the isentropic pressure
    ''' ratio.
    ''' </summary>
    Public P_EXIT As Decimal ' exit pressure
    Public ExitArea As Decimal ' exit area
#End Region
#End Region
#Region "Jet Thrusters"
    Public Intake_Mom As Decimal
    Public Gross_T As Decimal ' gross thrust
    Public Net_Thr As Decimal ' Net thrust
    Public Plume_Temp As Decimal ' Exit plume temperature 
    Public Plume_Delta_T As Decimal ' Plume temperature rise
    Public Core_Plume_Power As Decimal ' Exit plume power 
    Public Byp_GrossT As Decimal
    Public Byp_Power As Decimal
    Public Jet_Engine_Power As Decimal
#End Region
#Region "Drag and Shocks"
#End Region
#End Region
#Region "Sizing"
#Region "Recangular geometry"
    ''' <summary>
    ''' Written by the rectangular geometry functions. WidthStar and WidthExit need HeightStar and
    ''' HeightExit to be set first.
    ''' </summary>
    Public WidthStar As Decimal
    Public HeightStar As Decimal
    Public WidthExit As Decimal
    Public HeightExit As Decimal
#End Region
#End Region
#Region "Atmosphere Models"
#Region "Earth atmosphere models"
#Region "1976 US Standard Atmosphere models"
#End Region
#End Region
#End Region
#Region "Calculated changes to conditions"
#Region "SL flow conditions"
    ''' <summary>
    ''' Only code inside this module can raise this event; other code can only attach handlers,
    ''' which receive a String.
    ''' </summary>
    Public Event CalcSLDens(ByVal text As String)
#End Region
#End Region
#Region "Sensitivity studies"
#End Region
#Region "Temperature dependent properties"
    Public Temp_T As Decimal
#Region "Tables"
#Region "Fantabs"
#End Region
#Region "Flow & Gas dynamics tables"
    ''' <summary>
    ''' These arrays and KfT_Table are declared without New, so they are Nothing until assigned, and
    ''' indexing them before that throws NullReferenceException.
    ''' </summary>
    Public FantabTextBoxes() As Windows.Forms.TextBox
    Public Fantablabels() As Windows.Forms.Label
    Public Gamma_fT As Decimal ' Ratio of Cp to Cv at Temperature T
    Public CpfT As Decimal ' Specific heat at constant pressure at Temperature T
    Public CvfT As Decimal ' Specific heat at constant volume at Temperature T
    Public kft As Decimal ' Thermal conductivity at Temperature T
    Public KfT_Table As DataTable
    Public CaptureLabel As String
#Region "Nozzle table variables"
    Public TempIsentropic As Decimal
    Public TempDeltaIsentropic As Decimal
    Public TempDeltaActual As Decimal
    Public eff_polytropic As Decimal ' Polytropic effficiency
#End Region
#End Region
#End Region
#End Region
#Region "Format Style"
    ''' <summary>
    ''' Each setting is a count of decimal places; the matching string below turns it into a
    ''' fixed-point format.
    ''' </summary>
    Public Press_DP_Set As Integer = 1
    Public Temp_DP_Set As Integer = 2
    Public Dens_DP_Set As Integer = 3
    Public Visc_DP_Set As Integer = 7
    Public Gamma_DP_Set As Integer = 3
    Public Vel_DP_Set As Integer = 1
    Public Mach_DP_Set As Integer = 2
    Public mdot_DP_Set As Integer = 2
    Public NPR_DP_Set As Integer = 2
    Public Metres_DP_Set As Integer = 3
    Public Area_DP_Set As Integer = 5
    Public Alt_Feet_DP_Set As Integer = 2
    Public GasConst_DP_Set As Integer = 2
    Public Lapse_DP_Set As Integer = 6
    Public Force_DP_Set As Integer = 1
    Public Momentum_DP_Set As Integer = 2
    Public Power_DP_Set As Integer = 2
    Public Re_DP_Set As Integer = 0
    Public Aratio_DP_Set As Integer = 1
    Public Degrees_DP_Set As Integer = 1
    Public Ratio_DP_Set As Integer = 3
    Public Eff_DP_set As Integer = 2

    ''' <summary>
    ''' Field initializers run once, in declaration order, so the _Set values above are read when
    ''' these strings are built. Changing a _Set value later leaves its string unchanged until the
    ''' string is rebuilt. Example: Press_DP_Set 1 gives "F1", so 101325.46 formats as 101325.5;
    ''' Re_DP_Set 0 gives "F0", which shows no decimals.
    ''' </summary>
    Public Press_DP As String = "F" & Press_DP_Set.ToString
    Public Temp_DP As String = "F" & Temp_DP_Set.ToString
    Public Dens_DP As String = "F" & Dens_DP_Set.ToString
    Public Visc_DP As String = "F" & Visc_DP_Set.ToString
    Public Gamma_DP As String = "F" & Gamma_DP_Set.ToString
    Public Vel_DP As String = "F" & Vel_DP_Set.ToString
    Public Mach_DP As String = "F" & Mach_DP_Set.ToString
    Public mdot_DP As String = "F" & mdot_DP_Set.ToString
    Public NPR_DP As String = "F" & NPR_DP_Set.ToString
    Public Metres_DP As String = "F" & Metres_DP_Set.ToString
    Public Area_DP As String = "F" & Area_DP_Set.ToString
    Public Alt_Feet_DP As String = "F" & Alt_Feet_DP_Set.ToString
    Public GasConst_DP As String = "F" & GasConst_DP_Set.ToString
    Public Lapse_DP As String = "F" & Lapse_DP_Set.ToString
    Public Force_DP As String = "F" & Force_DP_Set.ToString
    Public Momentum_DP As String = "F" & Momentum_DP_Set.ToString
    Public Power_DP As String = "F" & Power_DP_Set.ToString
    Public Re_DP As String = "F" & Re_DP_Set.ToString
    Public ARatio_DP As String = "F" & Aratio_DP_Set.ToString
    Public Degrees_DP As String = "F" & Degrees_DP_Set.ToString
    Public Ratio_DP As String = "F" & Ratio_DP_Set.ToString
    Public Eff_DP As String = "F" & Eff_DP_set.ToString
#End Region
#Region "Lists"
#Region "Gamma table iterator"
    Public Gamma_iter As New List(Of Decimal)
#End Region
#Region "Save names"
    Public List_Save_Headers As New List(Of String)
    Public List_Save_Headers_Wing As New List(Of String)
    Public List_Save_Headers_Notes As New List(Of String)
    Public List_Save_Headers_Lists As New List(Of String)
    Public List_Save_Headers_Shock As New List(Of String)
#End Region
#Region "Constants"
    ''' <summary>
    ''' Starts empty. The formula modules read Constants(0) as the gas constant R, so an entry must
    ''' be added before any of them run, or indexing throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Constants As New List(Of Decimal)
#End Region
#End Region
#Region "Data tables"
#Region "Atmosphere"
#Region "Lapse table"
    ''' <summary>
    ''' Created with New, so these tables exist but have no columns or rows until code adds them.
    ''' </summary>
    Public Lapsetable_Std As New DataTable
    Public Lapsetable As New DataTable

#End Region
#Region "Atmosphere geopotential tables"
    Public Altitude_Geo_ints_std As New List(Of Decimal)
    Public Altitude_Geo_ints As New List(Of Decimal)
    Public Atmos_ints_Table_std As New DataTable
    Public Atmos_ints_Table As New DataTable
#End Region
#Region "Day model"
    Public Atmos_Days As New List(Of String)
    Public Atmos_DaysSLT As New List(Of Decimal)
#End Region
#End Region
#Region "Data"
    Public DataSLConditions As New List(Of Decimal)
    Public DataFlight As New List(Of Decimal)
    Public DataShocks As New List(Of Decimal)
    Public DataShocks2 As New List(Of Decimal)
    Public DataOblShocks As New List(Of Decimal)
    Public DataOblShocks2 As New List(Of Decimal)
    Public DataIntakeDft As New List(Of Decimal)
    Public DataIntake As New List(Of Decimal)
    Public DataEngineDft As New List(Of Decimal)
    Public DataEngine As New List(Of Decimal)
    Public DatanozzleDft As New List(Of Decimal)
    Public DataNozzle As New List(Of Decimal)
    Public DataGeometry As New List(Of Decimal)
    Public DataThroatCond As New List(Of Decimal)
    Public DataExitCond As New List(Of Decimal)
    Public DataWing As New List(Of Decimal)
#End Region
#End Region
#Region "Saving solutions"
#End Region
#Region "Limits"
    Public Limits As New List(Of Decimal)
#End Region
#Region "Counter"
    ''' <summary>
    ''' A single shared count that starts at 0; every caller increments and reads the same value.
    ''' </summary>
    Public Counter As Integer = 0
    Public ThrustList As New List(Of Decimal)
#End Region
#Region "Plotting"
    Public List_PlotNames As New List(Of String)
    Public List_Picklist As New List(Of String)
#Region "Plot tables"
    Public Altitudelist As New List(Of Decimal)
    Public FlightVelList As New List(Of Decimal)
    Public FlightMachList As New List(Of Decimal)
    Public StagTempList As New List(Of Decimal)
    Public NPRList As New List(Of Decimal)
    Public NozzMdotList As New List(Of Decimal)
    Public ShkRampList As New List(Of Decimal)
    Public Resultstable As New DataTable
    Public Resultstable_columns As New List(Of String)
#Region "Chart"
    ''' <summary>
    ''' Default chart scale: an X maximum of 10 with an interval of 1 gives 10 steps, and a Y
    ''' maximum of 2000 with an interval of 250 gives 8.
    ''' </summary>
    Public cht_XAxis_interval As Double = 1
    Public cht_YAxis_interval As Double = 250
    Public cht_Xmax As Double = 10
    Public cht_Ymax As Double = 2000
    ''' <summary>
    ''' Default axis choices, held as text labels.
    ''' </summary>
    Public PlotX As String = "NPR"
    Public PlotY As String = "Net Thrust"
#End Region
#End Region
#End Region
#Region "Logic"
    ''' <summary>
    ''' Start empty; reading any index before items are added throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Switches As New List(Of Integer)
    Public Tabstate As New List(Of Integer)
#End Region

End Module
