''' <summary>
''' Checks two code-mapping functions against fixed tables and a random-number helper against its
''' digit rules. AssertCodes serves both mapping tests, with zero and a negative code among the
''' unlisted inputs.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub AlertCodesGiveTheirValuesAndUnlistedCodesGiveMinusOne()
        AssertCodes(AddressOf ComputeAlertCode,
                    New Dictionary(Of Integer, Integer) From {
                        {15, -5}, {26, 10}, {24, -27}, {25, -23}, {21, -25}, {20, -14}, {17, -32}, {19, -26}, {23, -24}},
                    {0, 16, 18, 22, 27, -15})
    End Sub

    <Fact>
    Public Sub StatusCodesGiveTheirValuesAndUnlistedCodesGiveMinusOne()
        AssertCodes(AddressOf ComputeStatusCode,
                    New Dictionary(Of Integer, Integer) From {{37, -49}, {43, -63}, {44, -58}, {49, -19}, {51, -29}, {53, -53}},
                    {0, 38, 45, 50, 52, -37})
    End Sub

    ''' <summary>
    ''' Each listed key must give its value, then every unlisted code must give -1; for example, the
    ''' alert test requires compute(16) = -1.
    ''' </summary>
    Private Shared Sub AssertCodes(compute As Func(Of Integer, Integer), listed As Dictionary(Of Integer, Integer), unlisted As Integer())
        For Each pair In listed
            Assert.Equal(pair.Value, compute(pair.Key))
        Next
        For Each code In unlisted
            Assert.Equal(-1, compute(code))
        Next
    End Sub

    <Fact>
    Public Sub RandomNumbersGiveALeadingOneThenDigitsFromZeroToEight()
        Assert.Equal(1L, RandomNumbers(0))
        Dim seenEight As Boolean = False
        For run As Integer = 1 To 200
            Dim digits As String = RandomNumbers(18).ToString()
            ' Eighteen requested digits plus the leading 1 make 19 characters; even 1 followed by
            ' eighteen 8s stays below Long.MaxValue.
            Assert.Equal(19, digits.Length)
            Assert.Equal("1"c, digits(0))
            Assert.DoesNotContain("9", digits)
            ' Across 200 runs an 8 must appear after the leading digit, showing that the range
            ' reaches eight.
            seenEight = seenEight OrElse digits.Substring(1).Contains("8")
        Next
        Assert.True(seenEight)
    End Sub

End Class
