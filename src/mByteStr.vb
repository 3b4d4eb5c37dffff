Module mByteStr
    Public Function Byte2HexStr(ByVal v_nByteArray() As Byte) As String
        Dim nIdx As Integer
        ' The output is uppercase two-digit hex pairs joined by single spaces, e.g. bytes 1 and
        ' 171 give "01 AB". Element 0 is read unconditionally, so an empty array throws.
        Byte2HexStr = String.Format("{0:X2}", v_nByteArray(0))
        For nIdx = 1 To v_nByteArray.Length - 1
            Byte2HexStr &= String.Format(" {0:X2}", v_nByteArray(nIdx))
        Next
    End Function
    Public Function Byte2HexStr(ByVal v_nByte As Byte) As String
        Byte2HexStr = String.Format("{0:X2}", v_nByte)
    End Function
    Public Function Byte2HexStr(ByVal v_nByteArray() As Byte, ByVal v_nStart As Integer, ByVal v_nLen As Integer) As String
        Dim nIdx As Integer
        Byte2HexStr = String.Format("{0:X2}", v_nByteArray(v_nStart))
        ' v_nLen bytes are formatted starting at v_nStart. A v_nLen of zero or less still outputs
        ' the byte at v_nStart.
        For nIdx = v_nStart + 1 To v_nStart + v_nLen - 1
            Byte2HexStr &= String.Format(" {0:X2}", v_nByteArray(nIdx))
        Next
    End Function


    Public Function HexStr2Byte(ByVal v_str As String) As Byte()
        Dim nIdx As Integer
        Dim sBuf() As String
        Dim nBuf() As Byte
        sBuf = v_str.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ReDim nBuf(sBuf.Length - 1)
        For nIdx = 0 To sBuf.Length - 1
            Try
                ' Input is split on spaces, and empty tokens are dropped, so an empty box gives no
                ' bytes. A token that fails to parse or exceeds 255 becomes FF, e.g. "01 ZZ 1A" gives
                ' 01 FF 1A.
                nBuf(nIdx) = CByte(CInt("&h" & sBuf(nIdx)))
            Catch ex As Exception
                nBuf(nIdx) = &HFF
            End Try
        Next
        Return nBuf
    End Function

End Module
