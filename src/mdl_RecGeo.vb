' Sizes rectangular throat and exit sections from an area and a width-to-height aspect ratio,
' storing the heights and widths in the public fields.
Imports System.Windows.Forms
Module mdl_RecGeo
#Region "Geometry: Rectangular"
    Public Function Func_RecGeoHeight(ByRef ThroatRecAR As Decimal, ByRef AreaStar As Decimal) As Decimal
        ' Height is sqrt(area / ratio). For example, area 2 and ratio 2 give height 1, and the
        ' width function, which reads HeightStar, then gives 2, so width × height returns the
        ' area.
        HeightStar = (AreaStar / ThroatRecAR) ^ 0.5
        Return HeightStar
    End Function
    Public Function Func_RecGeoWidth(ByRef ThroatRecAR As Decimal) As Decimal
        WidthStar = (ThroatRecAR * HeightStar)
        Return WidthStar
    End Function
    Public Function Func_RecGeoExitHeight(ByRef ExitRecAR As Decimal, ByRef ExitArea As Decimal) As Decimal
        HeightExit = (ExitArea / ExitRecAR) ^ 0.5
        Return HeightExit
    End Function
    Public Function Func_RecGeoExitWidth(ByRef ExitRecAR As Decimal) As Decimal
        WidthExit = (ExitRecAR * HeightExit)
        Return WidthExit
    End Function

#End Region

End Module
