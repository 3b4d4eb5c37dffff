Public Class cShipType
    Public Const nScale As Integer = 10
    Public nMinIndLv As Byte
    Public nStdDur As Byte
    Public nMaxTurn As Byte
    Public nMaxDrive As Byte
    Public nMaxSpcCrew As Byte
    Public nMinCrew As Byte
    Public nMaxSpcTtl As UInt16
    Public nMaxSpcGun As Byte
    Public nRev As Byte
    Public nStdPrice As UInt16
    ''' <summary>
    ''' Reads a 12-byte record in field order: six single bytes, one UInt16, two single bytes, then
    ''' one UInt16. nScale is not applied here, so every value is kept exactly as stored.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nMinIndLv = v_br.ReadByte
        nStdDur = v_br.ReadByte
        nMaxTurn = v_br.ReadByte
        nMaxDrive = v_br.ReadByte
        nMaxSpcCrew = v_br.ReadByte
        nMinCrew = v_br.ReadByte
        nMaxSpcTtl = v_br.ReadUInt16
        nMaxSpcGun = v_br.ReadByte
        nRev = v_br.ReadByte
        nStdPrice = v_br.ReadUInt16
    End Sub
End Class
