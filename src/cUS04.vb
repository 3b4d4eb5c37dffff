Public Class cUS04
    Public nRev(9) As Byte
    ''' <summary>
    ''' Keeps the 10-byte record as raw bytes without interpreting any of it.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nRev = v_br.ReadBytes(nRev.Length)
    End Sub
End Class
