'   The rules and error paths of the library that the jobs rest on.
Public Class LibraryTests

    Public Sub New()
        StandIn.Start()
    End Sub

    Private Function Strings(ByVal Method As StructuresAndEnums.RandomizationMethods) As String()
        ' The time of day on the date is dropped, because the rnd parameter carries only
        ' yyyy-MM-dd, so this sends date.2026-12-01.
        Dim Generator As New StringGenerator With {.Quantity = 10, .StringLength = 20, .RandomizationMethod = Method, .RandomizationIdentifier = "ABC123", .RandomizationDate = #12/1/2026 3:00:00 PM#}
        Return Generator.GetStrings()
    End Function

    Private Function Integers(ByVal Method As StructuresAndEnums.RandomizationMethods) As Integer()
        ' Twenty values drawn from 1 to 1,000,000 make it vanishingly unlikely that two Random
        ' answers match by chance.
        Dim Generator As New IntegerGenerator With {.Quantity = 20, .Range = New StructuresAndEnums.ValueRange(1, 1000000), .RandomizationMethod = Method, .RandomizationIdentifier = "ABC123", .RandomizationDate = #12/1/2026 3:00:00 PM#}
        Return Generator.GetIntegers()
    End Function

    <Fact>
    Public Sub IdentifierAndDateRepeatTheirAnswerAndRandomDoesNot()
        For Each Method As StructuresAndEnums.RandomizationMethods In {StructuresAndEnums.RandomizationMethods.IdentifierBased, StructuresAndEnums.RandomizationMethods.DateBased}
            Assert.Equal(Strings(Method), Strings(Method))
            Assert.Equal(Integers(Method), Integers(Method))
        Next
        ' id.ABC123 and date.2026-12-01 hash to different seeds, so their answers differ.
        Assert.NotEqual(Strings(StructuresAndEnums.RandomizationMethods.IdentifierBased), Strings(StructuresAndEnums.RandomizationMethods.DateBased))
        Assert.NotEqual(Strings(StructuresAndEnums.RandomizationMethods.Random), Strings(StructuresAndEnums.RandomizationMethods.Random))
        Assert.NotEqual(Integers(StructuresAndEnums.RandomizationMethods.Random), Integers(StructuresAndEnums.RandomizationMethods.Random))
    End Sub

    <Fact>
    Public Sub UniqueStringsAreDistinct()
        Dim Generator As New StringGenerator With {.Quantity = 10, .AllowUppercaseAlpha = False, .AllowLowercaseAlpha = False, .EnsureUnique = True}
        ' Ten unique strings drawn only from digits must be the ten digits once each; sorting puts
        ' them in the order of the expected sequence.
        Assert.Equal("0123456789".Select(Function(Digit) Digit.ToString()), Generator.GetStrings().OrderBy(Function(Value) Value))
    End Sub

    <Fact>
    Public Sub SettersRefuseValuesOutOfRange()
        Dim Strings As New StringGenerator(), Integers As New IntegerGenerator()
        Assert.Equal("The minimum allowed string length is 1 character.", Assert.Throws(Of Exception)(Sub() Strings.StringLength = 0).Message)
        Assert.Equal("The maximum allowed string length is 20 characters.", Assert.Throws(Of Exception)(Sub() Strings.StringLength = 21).Message)
        Assert.Equal("The minimum allowed quantity is 1.", Assert.Throws(Of Exception)(Sub() Strings.Quantity = 0).Message)
        Assert.Equal("The minimum allowed quantity is 1.", Assert.Throws(Of Exception)(Sub() Integers.Quantity = 0).Message)
    End Sub

    <Fact>
    Public Sub RefusedRequestsRaiseTheServiceText()
        Assert.StartsWith("Error:", Assert.Throws(Of Exception)(Sub() Call New StringGenerator With {.AllowNumbers = False, .AllowUppercaseAlpha = False, .AllowLowercaseAlpha = False}.GetStrings()).Message)
        Assert.StartsWith("Error:", Assert.Throws(Of Exception)(Sub() Call New IntegerGenerator With {.Range = New StructuresAndEnums.ValueRange(7, 6)}.GetIntegers()).Message)
        Assert.StartsWith("Error:", Assert.Throws(Of Exception)(Sub() Call New SequenceGenerator With {.Range = New StructuresAndEnums.ValueRange(7, 6)}.GetSequence()).Message)
        Assert.StartsWith("Error:", Assert.Throws(Of Exception)(Sub() Call New QuotaChecker With {.IPAddress = "10.1.2"}.GetRemainingBits()).Message)
    End Sub

    <Fact>
    Public Sub QuotaFallsAfterAGeneratorsAnswer()
        ' The integer request spends 20 × log2(1,000,000) ≈ 398.6 bits, charged as 399, from the
        ' same loopback address. The quota reads themselves spend nothing, so only that request
        ' can lower the count.
        Dim Before As Integer = New QuotaChecker().GetRemainingBits()
        Integers(StructuresAndEnums.RandomizationMethods.Random)
        Assert.True(New QuotaChecker().GetRemainingBits() < Before)
    End Sub

End Class
