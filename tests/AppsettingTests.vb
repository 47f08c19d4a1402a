Imports FICON_TYPEe_Data_Editer_GROM_JC75
Imports Xunit

''' <summary>
''' Checks the TPS defaults against their ranges and pins two sensor constants.
''' </summary>
Public Class AppsettingTests
    <Fact>
    Public Sub TpsDefaultsAndSensorConstantsKeepTheirStatedRules()
        Assert.InRange(INIT_TPS_LOW, TPS_LOW_UNDER, TPS_LOW_UPPER)
        Assert.InRange(INIT_TPS_HIGH, TPS_HI_UNDER, TPS_HI_UPPER)
        Assert.True(TPS_LOW_UPPER < TPS_HI_UNDER)
        Assert.Equal(CSng(TPS_HI_UPPER), Vmax)
        ' The ! suffix makes 273.15 a Single literal.
        Assert.Equal(273.15!, T0)
    End Sub
End Class
