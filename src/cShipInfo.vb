Public Class cShipInfo
    Public nCrew As UInt16
    Public nDurLeft As Byte
    Public nDurMax As Byte
    Public nTurn As Byte
    Public nDrive As Byte
    Public nGunQty As Byte
    Public nCfg As SByte
    Public nGunInfo As Byte
    ''' <summary>
    ''' Reads a fixed 9-byte record in field order: one UInt16 followed by seven single bytes.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nCrew = v_br.ReadUInt16
        nDurLeft = v_br.ReadByte
        nDurMax = v_br.ReadByte
        nTurn = v_br.ReadByte
        nDrive = v_br.ReadByte
        nGunQty = v_br.ReadByte
        nCfg = v_br.ReadSByte
        nGunInfo = v_br.ReadByte
    End Sub
    ''' <summary>
    ''' Returns the low four bits of nGunInfo, so the result runs from 0 to 15; for example,
    ''' &amp;H13 gives 3.
    ''' </summary>
    Public ReadOnly Property GunType() As Byte
        Get
            Return nGunInfo And &HF
        End Get
    End Property
    ''' <summary>
    ''' Tests bit 4 of nGunInfo, which is separate from GunType: &amp;H13 gives True, and &amp;H0F
    ''' gives False.
    ''' </summary>
    Public ReadOnly Property WithGun() As Boolean
        Get
            Return (nGunInfo And &H10) <> 0
        End Get
    End Property
End Class
