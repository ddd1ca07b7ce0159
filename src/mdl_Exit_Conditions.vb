' Applies isentropic nozzle relations. Func_ExitMach derives the exit Mach number from NPR and
' gamma and stores it in the private ExitMach, which the pressure, density and temperature
' functions read. Func_ExitCond_a_EX reads T_EXIT and Func_ExitCond_U_EX reads a_EXIT, so the
' calls must run in this order: Mach, then temperature, then sound speed, then velocity.
Imports System.Windows.Forms
Module mdl_Exit_Conditions
    Private ExitMach, First, PressRATIO_EX, DensRATIO_EX, TempRATIO_EX, T_EXIT, D_EXIT, a_EXIT, U_EXIT As Decimal
#Region "Mach"
    Public Function Func_ExitMach(ByRef ExitGamma As Decimal, ByRef NPR As Decimal) As Decimal
        ' Worked example: gamma 1.4 and NPR 2 give First ≈ 0.219 and ExitMach ≈ 1.05. NPR below 1
        ' makes First negative, so it has no real square root, and a gamma of 1 makes 2/(ExitGamma
        ' - 1) divide by zero.
        First = (NPR ^ ((ExitGamma - 1) / ExitGamma)) - 1
        ExitMach = ((2 / (ExitGamma - 1)) * First) ^ 0.5
        Return ExitMach
    End Function
#End Region
#Region "Flow properties"
    Public Function Func_ExitCond_P_EX(ByRef ExitGamma As Decimal, ByRef StagPress As Decimal) As Decimal
        PressRATIO_EX = ((1 + (((ExitGamma - 1) / 2) * (ExitMach ^ 2))) ^ (ExitGamma / (ExitGamma - 1)))
        P_EXIT = StagPress / PressRATIO_EX
        Return P_EXIT
    End Function
    Public Function Func_ExitCond_D_EX(ByRef ExitGamma As Decimal, ByRef StagDens As Decimal) As Decimal
        DensRATIO_EX = ((1 + (((ExitGamma - 1) / 2) * (ExitMach ^ 2))) ^ (1 / (ExitGamma - 1)))
        D_EXIT = StagDens / DensRATIO_EX
        Return D_EXIT
    End Function
    Public Function Func_ExitCond_T_EX(ByRef ExitGamma As Decimal, ByRef StagTemp As Decimal) As Decimal
        TempRATIO_EX = (1 + (((ExitGamma - 1) / 2) * (ExitMach ^ 2)))
        T_EXIT = StagTemp / TempRATIO_EX
        Return T_EXIT
    End Function
    Public Function Func_ExitCond_a_EX(ByRef ExitGamma As Decimal) As Decimal
        a_EXIT = ((ExitGamma * Constants(0) * T_EXIT)) ^ 0.5
        Return a_EXIT
    End Function
    Public Function Func_ExitCond_U_EX(ByRef ExitGamma As Decimal) As Decimal
        U_EXIT = (ExitMach * a_EXIT)
        Return U_EXIT
    End Function
#End Region
End Module
