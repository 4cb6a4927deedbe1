''' <summary>
''' Checks that one full name with a title and a suffix parses as valid into its given, other,
''' family, prefix and suffix parts.
''' </summary>
Public Class NameTests

    <Fact>
    Public Sub FullNameIsSplitIntoItsParts()
        Dim n = New FullNameParser().Parse("Dr. John Quincy Public Jr.")
        Assert.True(n.Valid)
        Assert.Equal("John", n.Given)
        Assert.Equal("Quincy", n.Other)
        Assert.Equal("Public", n.Family)
        ' Prefix and suffix are matched only by their start, so the test passes whether the parser
        ' keeps or drops the trailing period.
        Assert.StartsWith("Dr", n.Prefix)
        Assert.StartsWith("Jr", n.Suffix)
    End Sub

End Class
