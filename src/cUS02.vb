Public Class cUS02
    Public nRev(127) As Byte
    ''' <summary>
    ''' Keeps the 128-byte record as raw bytes without interpreting any of it.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nRev = v_br.ReadBytes(nRev.Length)
    End Sub
End Class
