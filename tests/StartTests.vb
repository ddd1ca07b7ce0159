''' <summary>
''' Checks the main form as Ui.Program shows or resets it: the sea-level pressure and temperature
''' boxes, the five tab captions in their order, and a title starting with "Aero ".
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormStartsWithSeaLevelValuesAndFiveTabs()
        Ui.Run(Sub()
                   Dim main = Ui.Program()
                   Assert.Equal("101325", main.Txt_SL_Press.Text)
                   Assert.Equal("288.15", main.Txt_SL_Temp.Text)
                   Assert.Equal({"Atmosphere", "Flight", "Nozzle", "NozzGeo", "Throat Exit"},
                                main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
                   Assert.StartsWith("Aero ", main.Text)
               End Sub)
    End Sub
End Class
