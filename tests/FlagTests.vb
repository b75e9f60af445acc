Public Class FlagTests

    <Fact>
    Public Sub ListedCodeGivesItsFlag()
        ' The image loaded for "ita" must measure 16 by 11 pixels.
        Assert.Equal(New Drawing.Size(16, 11), New resources.resources().CaricaBandiera("ita").Size)
    End Sub

    <Fact>
    Public Sub AnyOtherCodeGivesTheBlankFlag()
        ' Nothing, an empty string, an unknown code and a code with a trailing space must each
        ' still return an image.
        For Each code In {Nothing, "", "xyz", "ita "}
            Assert.NotNull(New resources.resources().CaricaBandiera(code))
        Next
    End Sub

End Class
