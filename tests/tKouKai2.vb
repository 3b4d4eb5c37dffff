''' <summary>
''' The rules that the pages rest on: the strings of the game's text tables, fleet names and map
''' positions.
''' </summary>
Public Class tKouKai2
    <Fact>
    Public Sub LoadStrKeepsEmptyAndUnterminatedStrings()
        Dim nFile() As Byte = {&H58, 0, &H41, 0, 0, &H42, &H43, 0, &H44, &H45}
        Using brTmp As New IO.BinaryReader(New IO.MemoryStream(nFile))
            Assert.Equal({"A", "", "BC", "D"}, LoadStr(brTmp, 2, 8))
        End Using
    End Sub

    <Fact>
    Public Sub GetLatLongInTheFourQuarters()
        Assert.Equal("38N 9W", GetLatLong(2106, 312))
        Assert.Equal("38N 10E", GetLatLong(60, 312))
        Assert.Equal("10S 10E", GetLatLong(60, 600))
        Assert.Equal("10S 9W", GetLatLong(2160 + 2106, 600))
    End Sub

    <Fact>
    Public Sub GetFleetNameCrossesIntoTheNextCountry()
        mKouKai2.sSystem = Enumerable.Range(0, &H99).Select(Function(n) "C" & Hex(n)).ToArray
        Assert.Equal("C5510", GetFleetName(9))
        Assert.Equal("C561", GetFleetName(10))
        Assert.Equal("C5B10", GetFleetName(&H45))
    End Sub
End Class
