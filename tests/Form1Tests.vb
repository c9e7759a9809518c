''' <summary>
''' Showing Form1 must fill Txt with the exact probable-prime count, and fill Txt2 with a positive,
''' comma-grouped tests-per-second rate.
''' </summary>
Public Class Form1Tests
    <Fact>
    Sub LoadShowsCountAndRate()
        Using F As New Form1()
            F.Show()
            Assert.Equal("23,056 Probable primes found.", F.Txt.Text)
            Assert.Matches("^[1-9][0-9,]* tests per second\.$", F.Txt2.Text)
        End Using
    End Sub
End Class
