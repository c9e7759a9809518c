''' <summary>
''' Checks that MR_Primer returns 1 for a pass and 0 for a failure at a given base, with 2047
''' passing base 2 yet failing base 3. Also checks that TrialDivide gives 0 for one large input and
''' nonzero for another.
''' </summary>
Public Class MR_TestTests
    <Theory>
    <InlineData(2UL, 1)>
    <InlineData(10000000000000000051UL, 1)>
    <InlineData(10000000000000000049UL, 0)>
    <InlineData(10000000000000000000UL, 0)>
    Sub MillerRabinBase2(Number As ULong, Expected As Integer)
        Assert.Equal(Expected, MR_Primer(Number, 2))
    End Sub

    <Fact>
    Sub StrongPseudoprimeToBase2FailsBase3()
        Assert.Equal(1, MR_Primer(2047, 2))
        Assert.Equal(0, MR_Primer(2047, 3))
    End Sub

    <Fact>
    Sub TrialDivideFindsSmallFactors()
        Assert.Equal(0, TrialDivide(10000000000000000011UL))
        Assert.NotEqual(0, TrialDivide(10000000000000000051UL))
    End Sub
End Class
