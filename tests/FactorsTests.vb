''' <summary>
''' Checks factor strings for 0, 1, a prime, a repeated factor and 1286, the total the sum-panel
''' test also expects.
''' </summary>
Public Class FactorsTests
    <Fact>
    Public Sub FactorsString()
        Assert.Equal("0", New Factors(0).FactorsString)
        Assert.Equal("1", New Factors(1).FactorsString)
        Assert.Equal("373", New Factors(373).FactorsString)
        Assert.Equal("2 x 2 x 2 x 47", New Factors(376).FactorsString)
        Assert.Equal("2 x 643", New Factors(1286).FactorsString)
    End Sub
End Class
