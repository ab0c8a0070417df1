''' <summary>
''' Pins the numbers behind the Compression.ZipMode names and checks which small numbers
''' Options.Mode defines.
''' </summary>
Public Class Tests
    <Fact>
    Sub ZipModeNumbersReadBack()
        ' Each name's position is its numeric value, 0 through 5.
        Assert.Equal({"LegacyZip", "Plain", "LegacyZipAndAes", "ZipAndAes", "RawZip", "RawZipAndAes"},
                     Enumerable.Range(0, 6).Select(Function(n) CType(n, Compression.ZipMode).ToString()))
    End Sub

    <Fact>
    Sub UnsetModeMatchesNoMember()
        ' 0 matches no Options.Mode member, while 1 and 2 do.
        Assert.Equal({False, True, True}, {0, 1, 2}.Select(Function(n) [Enum].IsDefined(GetType(Options.Mode), n)))
    End Sub
End Class
