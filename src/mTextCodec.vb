''' <summary>
''' The game's own text code. A byte below &amp;H80 is that ASCII character, a byte of &amp;H80 or
''' more starts a two-byte code (high byte first), and a 0 byte ends the text. The two-byte codes
''' are looked up in the code table koeicht.txt, which LoadCodePage keeps for both directions.
''' </summary>
Module mTextCodec
    Private oCodeChar As New Dictionary(Of Integer, String)
    Private oCharCode As New Dictionary(Of String, Integer)

#Region " Load "
    ''' <summary>
    ''' Reads the code table, a text file in code page v_nCodePage with one code a line: four hex
    ''' digits, one space, the character, e.g. "8A41 海". The first line of a character wins when
    ''' Encode looks it up.
    ''' </summary>
    Public Sub LoadCodePage(ByVal v_sFile As String, ByVal v_nCodePage As Integer)
        oCodeChar.Clear()
        oCharCode.Clear()
        For Each sLine As String In IO.File.ReadAllLines(v_sFile, System.Text.Encoding.GetEncoding(v_nCodePage))
            If sLine.Length > 5 Then
                Dim nCode As Integer = Convert.ToInt32(sLine.Substring(0, 4), 16)
                Dim sChar As String = sLine.Substring(5)
                oCodeChar(nCode) = sChar
                If Not oCharCode.ContainsKey(sChar) Then oCharCode.Add(sChar, nCode)
            End If
        Next
    End Sub
#End Region

#Region " Convert "
    ''' <summary>
    ''' Decodes v_nLen bytes from v_nStart, or up to the end of the array when v_nLen is 0, and
    ''' stops at the first 0 byte. A code the table lacks, or a lead byte with no byte after it,
    ''' gives "?". v_oTable is the code table to use; Nothing means the one LoadCodePage read.
    ''' </summary>
    Public Function Decode(ByVal v_nBuf() As Byte, ByVal v_nStart As Integer, ByVal v_nLen As Integer, ByVal v_oTable As Dictionary(Of Integer, String)) As String
        Dim sText As New System.Text.StringBuilder
        Dim nEnd As Integer = v_nBuf.Length
        Dim nIdx As Integer = v_nStart
        If v_oTable Is Nothing Then v_oTable = oCodeChar
        If v_nLen > 0 Then nEnd = Math.Min(nEnd, v_nStart + v_nLen)
        Do While nIdx < nEnd
            If v_nBuf(nIdx) = 0 Then Exit Do
            If v_nBuf(nIdx) < &H80 Then
                sText.Append(ChrW(v_nBuf(nIdx)))
                nIdx += 1
            Else
                Dim sChar As String = Nothing
                If nIdx + 1 < nEnd AndAlso v_oTable.TryGetValue(v_nBuf(nIdx) * &H100 + v_nBuf(nIdx + 1), sChar) Then
                    sText.Append(sChar)
                Else
                    sText.Append("?")
                End If
                nIdx += 2
            End If
        Loop
        Return sText.ToString
    End Function

    ''' <summary>
    ''' The inverse of Decode, with no 0 at the end. A character the table lacks becomes "?"
    ''' (&amp;H3F).
    ''' </summary>
    Public Function Encode(ByVal v_s As String) As Byte()
        Dim nBuf As New List(Of Byte)
        Dim nCode As Integer
        For Each sChar As Char In v_s
            If AscW(sChar) < &H80 Then
                nBuf.Add(CByte(AscW(sChar)))
            ElseIf oCharCode.TryGetValue(sChar, nCode) Then
                nBuf.Add(CByte(nCode >> 8))
                nBuf.Add(CByte(nCode And &HFF))
            Else
                nBuf.Add(&H3F)
            End If
        Next
        Return nBuf.ToArray
    End Function
#End Region
End Module
