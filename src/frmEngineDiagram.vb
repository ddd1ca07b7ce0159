''' <summary>
''' Shows the engine station diagram when the form loads: a Switches(1) value of 1 selects the
''' turbofan image, and every other value selects the turbojet image.
''' </summary>
Public Class frmEngineDiagram

    Private Sub frmEngineDiagram_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Switches(1) = 0 Then
            Picbx_EngineStations.Image = My.Resources.Turbojet_Stations
        ElseIf Switches(1) = 1 Then
            Picbx_EngineStations.Image = My.Resources.Turbofan_Stations
        Else
            Picbx_EngineStations.Image = My.Resources.Turbojet_Stations
        End If
    End Sub
End Class
