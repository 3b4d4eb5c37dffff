Public Class cShipCfg
    Public nName(14) As Byte
    Public nType As SByte
    Public nRev As Byte
    Public nSpcGun As Byte
    Public nSpcCrew As UInt16
    Public nSpcOth As UInt16
    Public sName As String
    ''' <summary>
    ''' Reads a 22-byte record: 15 name bytes, then 1+1+1+2+2 bytes of numbers. sName is decoded
    ''' from the raw nName bytes only after the numeric fields are read.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nName = v_br.ReadBytes(nName.Length)
        nType = v_br.ReadSByte
        nRev = v_br.ReadByte
        nSpcGun = v_br.ReadByte
        nSpcCrew = v_br.ReadUInt16
        nSpcOth = v_br.ReadUInt16
        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
    End Sub
End Class
