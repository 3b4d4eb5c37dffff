''' <summary>
''' The game's text code through the 漢字編碼 tool (frmTransit), then the rules that the pages rest
''' on, on a code table that the test loads: 8A41 海, 8A42 港.
''' </summary>
Public Class tTextCodec
    Public Sub New()
        Dim sFile As String = IO.Path.GetTempFileName
        IO.File.WriteAllLines(sFile, {"8A41 海", "8A42 港"}, System.Text.Encoding.GetEncoding(936))
        mTextCodec.LoadCodePage(sFile, 936)
        IO.File.Delete(sFile)
    End Sub

    <Fact>
    Public Sub CodeToolConvertsBothWays()
        Using oTransit As New frmTransit
            oTransit.Show()
            oTransit.txtChar.Text = "海A港"
            oTransit.btn2Code.PerformClick()
            Assert.Equal("8A 41 41 8A 42", oTransit.txtCode.Text)
            oTransit.txtChar.Text = ""
            oTransit.btn2Char.PerformClick()
            Assert.Equal("海A港", oTransit.txtChar.Text)
            oTransit.txtChar.Text = ""
            oTransit.btn2Code.PerformClick()
            Assert.Equal("", oTransit.txtCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DecodeStopsAtZeroAndMarksWhatItCannotRead()
        Dim nBuf() As Byte = {&H8A, &H41, &H41, &H8A, &H42, 0, &H31}
        Assert.Equal("海A港", Decode(nBuf, 0, 0, Nothing))
        Assert.Equal("1", Decode(nBuf, 6, 0, Nothing))
        Assert.Equal("A?", Decode(nBuf, 2, 2, Nothing))
        Assert.Equal("?A", Decode({&H8A, &H43, &H41}, 0, 0, Nothing))
        Assert.Equal("A?", Decode({&H41, &H8A}, 0, 0, Nothing))
    End Sub

    <Fact>
    Public Sub EncodeMarksWhatTheTableLacks()
        Assert.Equal(New Byte() {&H8A, &H42, &H3F, &H31}, Encode("港洋1"))
    End Sub
End Class
