Public Class cShipyard
    Public Const nShipCount As Integer = 5
    Public nShip(nShipCount - 1) As SByte
    Public nPort As Byte
    Public nRev(1) As Byte
    ''' <summary>
    ''' Reads 8 bytes: five signed nShip entries, one port byte, then two nRev bytes.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        For j As Integer = 0 To nShip.Length - 1
            nShip(j) = v_br.ReadSByte
        Next
        nPort = v_br.ReadByte
        nRev = v_br.ReadBytes(nRev.Length)
    End Sub
End Class
