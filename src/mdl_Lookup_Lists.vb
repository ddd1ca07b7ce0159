Module mdl_Lookup_Lists

    ''' <summary>
    ''' Each Add appends and nothing here clears the lists, so running this twice doubles every
    ''' entry.
    ''' </summary>
    Sub Populate_Lists()

        ' Positions differ from List_Picklist, which leaves out Net Thrust, Throat Area and Throat
        ' Diameter. For example, "Nozzle Stagnation Temp" is index 6 here but 5 there, so an index
        ' from one list does not name the same entry in the other.
        List_PlotNames.Add("Label")
        List_PlotNames.Add("Altitude")
        List_PlotNames.Add("Flight Velocity")
        List_PlotNames.Add("Flight Mach")
        List_PlotNames.Add("NPR")
        List_PlotNames.Add("Net Thrust")
        List_PlotNames.Add("Nozzle Stagnation Temp")
        List_PlotNames.Add("Nozzle Mass Flow")
        List_PlotNames.Add("Throat Area")
        List_PlotNames.Add("Throat Diameter")
        List_PlotNames.Add("Shock Ramp Angle")

        List_Picklist.Add("Label")
        List_Picklist.Add("Altitude")
        List_Picklist.Add("Flight Velocity")
        List_Picklist.Add("Flight Mach")
        List_Picklist.Add("NPR")
        List_Picklist.Add("Nozzle Stagnation Temp")
        List_Picklist.Add("Nozzle Mass Flow")
        List_Picklist.Add("Shock Ramp Angle")

        ' The IndexID notes count positions from 0 (TABS). Adding or removing a line shifts every
        ' later index. Leading and trailing spaces are part of each string.
        List_Save_Headers.Add("TABS")
        List_Save_Headers.Add("CONSTANTS")
        List_Save_Headers.Add("        GasConstant") 'IndexID 2    
        List_Save_Headers.Add("        Cp")          'IndexID 3 
        List_Save_Headers.Add("        Cv")          'IndexID 4
        List_Save_Headers.Add("        Gamma")       'IndexID 5
        List_Save_Headers.Add("        ZeroC")       'IndexID 6
        List_Save_Headers.Add("        Flight Mach Limit   ")     'IndexID 7
        List_Save_Headers.Add("        LapseRate") 'IndexID 8
        List_Save_Headers.Add("        Tropopause Altitude") ' IndexID 9
        List_Save_Headers.Add("        Gravity")                  'IndexID 10
        List_Save_Headers.Add("SEA LEVEL CONDITIONS")             ' IndexID 11
        List_Save_Headers.Add("        Pressure")                  'IndexID 12
        List_Save_Headers.Add("        Temperature")               'IndexID 13
        List_Save_Headers.Add("        Density")                   'IndexID 14
        List_Save_Headers.Add("        Viscosity")                 'IndexID 15
        List_Save_Headers.Add("        SoundSpeed")
        List_Save_Headers.Add("        ALTITUDECONDITIONS")
        List_Save_Headers.Add("        Altitude")
        ' Pressure, Temperature, Density, Viscosity and SoundSpeed repeat the SEA LEVEL CONDITIONS
        ' headings, so a text search such as IndexOf finds the sea-level entry first. Only the
        ' position tells the two apart.
        List_Save_Headers.Add("        Pressure")
        List_Save_Headers.Add("        Temperature")
        List_Save_Headers.Add("        Density")
        List_Save_Headers.Add("        Viscosity")
        List_Save_Headers.Add("        SoundSpeed")
        List_Save_Headers.Add("FLIGHT")
        List_Save_Headers.Add("        FlightVelocity")
        List_Save_Headers.Add("        FlightMach")
        List_Save_Headers.Add("        RAM Total Pressure     ")
        List_Save_Headers.Add("        RAM Total Temperature     ")
        List_Save_Headers.Add("        RAM Total Density     ")
        List_Save_Headers.Add("        Intake Mass Flow     ")
        List_Save_Headers.Add("        CaptureArea")
        List_Save_Headers.Add("        IntakeVelocity")
        List_Save_Headers.Add("        BypassRatio")
        List_Save_Headers.Add("ENGINE")
        List_Save_Headers.Add("       Compressor Pressure Ratio")
        List_Save_Headers.Add("        IntakeEfficiency")
        List_Save_Headers.Add("        CompressorEfficiency")
        List_Save_Headers.Add("        CombustorEfficiency")
        List_Save_Headers.Add("        TurbineEfficiency")
        List_Save_Headers.Add("        NozzleEfficiency")
        List_Save_Headers.Add("        MechanicalEfficiency")
        List_Save_Headers.Add("        Po1")
        List_Save_Headers.Add("        To 1")
        List_Save_Headers.Add("        Po2")
        List_Save_Headers.Add("        To 2")
        List_Save_Headers.Add("        Po3")
        List_Save_Headers.Add("        To 3")
        List_Save_Headers.Add("        Po4")
        List_Save_Headers.Add("        To 4")
        List_Save_Headers.Add("NOZZLE")
        List_Save_Headers.Add("        Nozzle Pressure Ratio     ")
        List_Save_Headers.Add("        StagnationPressure")
        List_Save_Headers.Add("        StagnationTemperature")
        List_Save_Headers.Add("        StagnationDensity")
        List_Save_Headers.Add("        CombustedGamma")
        List_Save_Headers.Add("        Nozzle Mass Flow Rate    ")
        List_Save_Headers.Add("        ThroatArea")
        List_Save_Headers.Add("        Exit Area     ")
        List_Save_Headers.Add("GEOMETRY")
        List_Save_Headers.Add("        Nozzle CD")
        List_Save_Headers.Add("        Nozzle Mass Flow Real")
        List_Save_Headers.Add("        ThroatRadius")
        List_Save_Headers.Add("        ThroatDiameter")
        List_Save_Headers.Add("        Throat Duct Reynolds   ")
        List_Save_Headers.Add("        Exit Radius    ")
        List_Save_Headers.Add("        Exit Diameter    ")
        List_Save_Headers.Add("        Exit Duct Reynolds   ")
        List_Save_Headers.Add("        Throat Aspect Ratio    ")
        List_Save_Headers.Add("        Exit Aspect Ratio    ")
        List_Save_Headers.Add("        Rectangular Throat Height     ")
        List_Save_Headers.Add("        Rectangular Throat Width    ")
        List_Save_Headers.Add("        Rectangular Exit Height     ")
        List_Save_Headers.Add("        Rectangular Exit Width    ")
        List_Save_Headers.Add("        Rectangular Hydraulic Throat Diameter")
        List_Save_Headers.Add("        Rectangular Hydraulic Exit Diameter")
        List_Save_Headers.Add("        Rectangular Throat Reynolds")
        List_Save_Headers.Add("        Rectangular Exit Reynolds")
        List_Save_Headers.Add("THROAT CONDITIONS")
        List_Save_Headers.Add("        Throat Mach Number     ")
        List_Save_Headers.Add("        ThroatPressure")
        List_Save_Headers.Add("        ThroatTemperature")
        List_Save_Headers.Add("        ThroatDensity")
        List_Save_Headers.Add("        ThroatViscosity")
        List_Save_Headers.Add("        Throat Sound Speed     ")
        List_Save_Headers.Add("        ThroatVelocity")
        List_Save_Headers.Add("EXIT CONDITIONS")
        List_Save_Headers.Add("        Exit Mach Number    ")
        List_Save_Headers.Add("        Exit Pressure     ")
        List_Save_Headers.Add("        Exit Temperature     ")
        List_Save_Headers.Add("        Exit Density     ")
        List_Save_Headers.Add("        Exit Viscosity   ")
        List_Save_Headers.Add("        Exit Sound Speed     ")
        List_Save_Headers.Add("        Exit Velocity     ")
        List_Save_Headers.Add("        Fan Mass Flow     ")
        List_Save_Headers.Add("        Fan Exit Velocity     ")
        List_Save_Headers.Add("        THRUST")
        List_Save_Headers.Add("        IntakeMomentum")
        List_Save_Headers.Add("        Core Gross Thrust     ")
        List_Save_Headers.Add("        CorePower")
        List_Save_Headers.Add("        Bypass Gross Thrust     ")
        List_Save_Headers.Add("        BypassPower")
        List_Save_Headers.Add("        NetThrust")

        List_Save_Headers_Shock.Add("NRM Mach2")
        List_Save_Headers_Shock.Add("NRM Gamma")
        List_Save_Headers_Shock.Add("NRM P02")
        List_Save_Headers_Shock.Add("NRM Rho02")
        List_Save_Headers_Shock.Add("NRM T02")
        List_Save_Headers_Shock.Add("NRM Ps2")
        List_Save_Headers_Shock.Add("NRM Rhos2")
        List_Save_Headers_Shock.Add("NRM Ts2")
        List_Save_Headers_Shock.Add("OBL Ramp Angle")
        List_Save_Headers_Shock.Add("OBL Wave Angle")
        List_Save_Headers_Shock.Add("OBL Mach 2")
        List_Save_Headers_Shock.Add("OBL P02")
        List_Save_Headers_Shock.Add("OBL Rho02")
        List_Save_Headers_Shock.Add("OBL T02")
        List_Save_Headers_Shock.Add("OBL Ps2")
        List_Save_Headers_Shock.Add("OBL Rhos2")
        List_Save_Headers_Shock.Add("OBL Ts2")

        List_Save_Headers_Wing.Add("WING")
        List_Save_Headers_Wing.Add("        RootChord")
        List_Save_Headers_Wing.Add("        TipChord")
        List_Save_Headers_Wing.Add("        SemiSpan")
        List_Save_Headers_Wing.Add("        LESweep")
        List_Save_Headers_Wing.Add("        Fuselage Junction Width    ")
        List_Save_Headers_Wing.Add("        WingSpan")
        List_Save_Headers_Wing.Add("        Reference Wing Area    ")
        List_Save_Headers_Wing.Add("        Wetted Wing Area    ")
        List_Save_Headers_Wing.Add("        MAC")
        List_Save_Headers_Wing.Add("        ReynoldsNumber")
        List_Save_Headers_Wing.Add("        AspectRatio")
        List_Save_Headers_Wing.Add("        LESweep_Radians")
        List_Save_Headers_Wing.Add("        LESweepChord")
        List_Save_Headers_Wing.Add("        MainChord")
        List_Save_Headers_Wing.Add("        TESweepChord")
        List_Save_Headers_Wing.Add("        TaperRatio")
        List_Save_Headers_Wing.Add("        MachLENormal")

        List_Save_Headers_Notes.Add("NOTES")

        With List_Save_Headers_Lists
            ' LISTS and LISTEND bracket the six list names.
            .Add("LISTS")
            .Add("        Altitudelist")
            .Add("        FlightVelList")
            .Add("        FlightMachList")
            .Add("        StagTempList")
            .Add("        NPRList")
            .Add("        NozzMdotList")
            .Add("LISTEND")
        End With

    End Sub

    ''' <summary>
    ''' Positions carry meaning: 287.06 is index 0, 273.15 is index 1 and the Limits value is index
    ''' 2. Adding or removing a line shifts every later index.
    ''' </summary>
    Sub PopulateDftContants()

        'Constants
        Constants.Add(287.06)
        Constants.Add(273.15) ' K        'Absolute Zero / Zero C Temperature
        ' Copies Limits(2), the third Limits entry (5 with the defaults), so PopulateLimits must
        ' run before this routine.
        Constants.Add(Limits(2)) '         no units, flight mach limit dft value, for plotting change to proper units if needed (/sec or ...)
        Constants.Add(1) 'Lapse rate, shown on the Constants form
        Constants.Add(1) 'Tropopause altitude, shown on the Constants form
        Constants.Add(980665.0E-5)       'Gravity m/s^2
        Constants.Add(1052721.0E-23) 'Cp polynomial, T^6 coefficient
        Constants.Add(-1201619.0E-19) 'Cp polynomial, T^5 coefficient
        Constants.Add(5445124.0E-16) 'Cp polynomial, T^4 coefficient
        Constants.Add(-1224811.0E-12) 'Cp polynomial, T^3 coefficient
        Constants.Add(1349796.0E-9) 'Cp polynomial, T^2 coefficient
        Constants.Add(-4719632.0E-7) 'Cp polynomial, T coefficient
        Constants.Add(1052398.0E-3) 'Cp polynomial, constant term (J/kg K)
        Constants.Add(241.0E-4) 'Thermal conductivity at zero C (W/m K), power law and Sutherland
        Constants.Add(81.0E-2) 'Thermal conductivity power-law exponent
        Constants.Add(194) 'Sutherland constant for thermal conductivity (K)
        Constants.Add(65667738617.0E-25) 'Thermal conductivity polynomial, T^3 coefficient
        Constants.Add(-33866729811.0E-21) 'Thermal conductivity polynomial, T^2 coefficient
        Constants.Add(94262187084.0E-18) 'Thermal conductivity polynomial, T coefficient
        Constants.Add(75055646319.0E-17) 'Thermal conductivity polynomial, constant term

    End Sub

    ''' <summary>
    ''' Entries are read by position. Limits(2) feeds PopulateDftContants, so inserting an Add
    ''' before the Flight Mach limit shifts the value copied there.
    ''' </summary>
    Sub PopulateLimits()

        With Limits
            ' Reads whatever Lapsetable holds when this runs, so one of the Populate_*_Lapse
            ' routines must fill it first; with no rows, Rows(-1) throws. ItemArray(1) is the
            ' second value of the last row: 86000.0 after Populate_Stan_Lapse, or 30000 after the
            ' Cold, Hot or Tropical routine. The value is taken once, so a later change of day
            ' does not alter this entry here.
            .Add(Lapsetable.Rows(Lapsetable.Rows.Count - 1).ItemArray(1)) 'Altitude limit (m): H of the last row of the lapse table
            .Add(5000) 'Flight velocity limit (m/s) for pick lists
            .Add(5)       'Flight Mach limit
            .Add(1000) 'Intake mass flow limit (kg/s)
            .Add(5000) 'Stagnation temperature limit (K)
            .Add(200) 'NPR limit
            .Add(1000) 'Nozzle mass flow limit (kg/s)
            .Add(10.0) 'Nozzle throat diameter limit (m)
            .Add(89.9) 'Wing leading edge sweep limit (degrees)
            .Add(1000.0) 'Rectangular nozzle aspect ratio limit
            .Add(4500.0) 'Gas constant limit (J/kg K)
            .Add(20.0) 'Gravity limit (m/s^2)
            .Add(110000.0) 'Sea level pressure limit (Pa)
            .Add(1000) 'Sea level temperature limit (K)
            .Add(1) 'Sea level viscosity limit (kg/m s)
            .Add(78.5) 'Nozzle throat area limit (m^2)
            .Add(100) 'Compressor pressure ratio limit
            .Add(30) 'Oblique shock ramp angle limit (degrees); supersonic flight replaces it with the maximum for its Mach
        End With

    End Sub

    Sub PopulateTabState()

        'populate tabstate 
        Tabstate.Add(0) 'Engine
        Tabstate.Add(0) 'Thrust
        Tabstate.Add(0) 'Shock
        Tabstate.Add(0) 'Wing
        Tabstate.Add(0) 'Notes

    End Sub

    Sub PopulateSwitches()

        'Populate switches
        Switches.Add(0) 'nozzle input: 0 mass flow, 1 diameter, 2 area, 3 engine core
        Switches.Add(0) 'engine: 0 turbojet, 1 turbofan
        Switches.Add(0) 'flight input: 0 velocity, 1 Mach
        Switches.Add(0) 'atmosphere day, an index into Atmos_Days
        Switches.Add(0) 'thermal conductivity: 0 power law, 1 Sutherland, 2 polynomial
        Switches.Add(0) 'oblique shock solution: 0 weak, 1 strong

    End Sub

    Sub Populate_Lapsetable_Std()

        ' Columns.Add throws on a name already in the table, and nothing here clears it, so this
        ' routine can run only once.
        Lapsetable_Std.Columns.Add("I")
        Lapsetable_Std.Columns.Add("H")
        Lapsetable_Std.Columns.Add("L")
        Lapsetable_Std.Columns.Add("z")
        With Lapsetable_Std
            .Rows.Add(1, 0, -0.0065, 0)
            .Rows.Add(2, 11019.07, 0, 11000)
            .Rows.Add(3, 20063.13, 0.001, 20000)
            .Rows.Add(4, 32161.91, 0.0028, 32000)
            .Rows.Add(5, 47350.1, 0, 47000)
            .Rows.Add(6, 51412.49, -0.0028, 51000)
            .Rows.Add(7, 71801.99, -0.002, 71000)
            .Rows.Add(8, 86000.0, 0, 84852)
        End With

    End Sub

    Sub Populate_Stan_Lapse()
        ' DataTable.Clear removes rows but keeps columns, so each call replaces the previous day's
        ' rows instead of appending to them. Each Rows.Add passes four values in column order, so
        ' Lapsetable needs at least four columns before any of these routines run.
        Lapsetable.Clear()
        With Lapsetable
            ' Same eight rows as Lapsetable_Std, value for value. Editing one table leaves the
            ' other unchanged.
            .Rows.Add(1, 0, -0.0065, 0)
            .Rows.Add(2, 11019.07, 0, 11000)
            .Rows.Add(3, 20063.13, 0.001, 20000)
            .Rows.Add(4, 32161.91, 0.0028, 32000)
            .Rows.Add(5, 47350.1, 0, 47000)
            .Rows.Add(6, 51412.49, -0.0028, 51000)
            .Rows.Add(7, 71801.99, -0.002, 71000)
            .Rows.Add(8, 86000.0, 0, 84852)
        End With

    End Sub

    Sub Populate_Cold_Lapse()
        Lapsetable.Clear()
        With Lapsetable
            ' Row counts differ by day: nine here, eight for Standard, four for Hot and Tropical.
            ' A fixed row count covers only one of them.
            .Rows.Add(1, 0, 0.025, 0)
            .Rows.Add(2, 1000, 0, 999.84)
            .Rows.Add(3, 3000, -0.006, 2998.58)
            .Rows.Add(4, 9500, 0, 9485.82)
            .Rows.Add(5, 13000, -0.00888, 12973.47)
            .Rows.Add(6, 15500, 0, 15462.3)
            .Rows.Add(7, 18500, 0.0046, 18446.31)
            .Rows.Add(8, 22500, -0.000775, 22420.64)
            .Rows.Add(9, 30000, 0, 29859.08)
        End With
    End Sub
    Sub Populate_Hot_Lapse()
        Lapsetable.Clear()
        With Lapsetable
            .Rows.Add(1, 0, -0.007, 0)
            .Rows.Add(2, 12000, 0.0008, 11977.39)
            .Rows.Add(3, 20500, 0.0014, 20434.1)
            .Rows.Add(4, 30000, 0, 29859.08)
        End With
    End Sub
    Sub Populate_Trop_Lapse()
        Lapsetable.Clear()
        With Lapsetable
            .Rows.Add(1, 0, -0.007, 0)
            .Rows.Add(2, 16000, 0.0038, 15959.83)
            .Rows.Add(3, 21000, 0.00248, 20930.85)
            .Rows.Add(4, 30000, 0, 29859.08)
        End With
    End Sub

    Sub Populate_dft_AtmosTempsints_std()

        With Atmos_ints_Table_std
            ' Rows.Add(1, 1) needs the table to have at least two columns already, because none
            ' are added here. There are nine rows, the same count as the Cold Day table.
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
        End With

    End Sub

    Sub Populate_dft_AtmosTempsints()

        With Atmos_ints_Table
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
            .Rows.Add(1, 1)
        End With

    End Sub

    'Not even going to file because dft will always be standard atmosphere lapse geo selection
    Sub Populate_Alt_Geo_std()

        With Altitude_Geo_ints_std
            ' Nine entries of 1 make indexes 0 to 8 assignable, because a list indexer past Count
            ' throws.
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
        End With

    End Sub

    Sub Populate_Alt_Geo()

        With Altitude_Geo_ints
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
            .Add(1)
        End With

    End Sub

    Sub Populate_MainDflts()

        'Ambient Pressure DFT 
        With DataSLConditions
            ' Three entries at indexes 0 to 2. The 288.15 at index 1 equals the Standard entry in
            ' Atmos_DaysSLT.
            .Add(101325)
            .Add(288.15)
            .Add(0.0000178)
            'Viscosity cell(4) was changed from kg/s to N-s/M^2 per wiki 12-10-2016 because the coef of vis for the validation constants are set for this system not kg/(m-s)
        End With

        'Intake
        DataIntakeDft.Add(0.93)

        'Sets the imported and designated dft values for the engine initial settings
        With DataEngineDft
            ' Seven defaults read by position, indexes 0 to 6.
            .Add(8)
            .Add(1200)
            .Add(0.98)
            .Add(0.87)
            .Add(0.98)
            .Add(0.9)
            .Add(0.99)
        End With


        'Nozzle
        DatanozzleDft.Add(0.98)


    End Sub

    Sub Populate_AtmosDays()

        'Populate lists for combo boxes picklists and have to be populated before form loads
        With Atmos_Days
            ' Atmos_Days and Atmos_DaysSLT are parallel by index: entry i of each describes the
            ' same day. Both lists must keep the same order and four entries each.
            .Add("Standard")
            .Add("Cold Day")
            .Add("Hot Day")
            .Add("Tropical Day")
        End With

        'Populate Temp datasets (Day SLT <-> tempsurface boundary value temperatures)
        With Atmos_DaysSLT
            .Add(288.15)  'Standard atmosphere lapse rate SLN 
            .Add(222.1)   'Cold Day
            .Add(312.6)   'Hot Day
            .Add(305.27)  'Tropical Day
        End With

    End Sub

    Sub Populate_DataShocks()

        'adds values to the normal shock data group that will accept output from shocks
        With DataShocks
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
        End With
        'adds values to the oblique shock data group that will accept output from shocks
        With DataOblShocks
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
            .Add(0)
        End With

    End Sub

End Module
