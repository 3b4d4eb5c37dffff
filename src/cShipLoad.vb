Public Class cShipLoad
    Public Const nGoodsTypeCount As Integer = 5
    Public Const nScaleWF As Integer = 10
    Public nWater As UInt16
    Public nFood As UInt16
    Public nStuff As UInt16
    Public nAmmo As UInt16
    Public nObs As Byte
    Public nSteer As Byte
    Public nRev(1) As Byte
    Public nGoodsQty(nGoodsTypeCount - 1) As UInt16
    Public nGoodsType(nGoodsTypeCount - 1) As SByte
    Public nOwner As Byte
    Public nState As Byte
    Public nStatue As Byte
    ''' <summary>
    ''' Reads a 30-byte record: four UInt16 values, two single bytes, two nRev bytes, all five
    ''' quantities, then all five types, then three trailing bytes. Because the quantities and types
    ''' come as two blocks, nGoodsQty(j) and nGoodsType(j) form a parallel pair for each slot j.
    ''' </summary>
    Public Sub Read(ByVal v_br As IO.BinaryReader)
        nWater = v_br.ReadUInt16
        nFood = v_br.ReadUInt16
        nStuff = v_br.ReadUInt16
        nAmmo = v_br.ReadUInt16
        nObs = v_br.ReadByte
        nSteer = v_br.ReadByte
        nRev = v_br.ReadBytes(nRev.Length)
        For j As Integer = 0 To nGoodsQty.Length - 1
            nGoodsQty(j) = v_br.ReadUInt16
        Next
        For j As Integer = 0 To nGoodsType.Length - 1
            nGoodsType(j) = v_br.ReadSByte
        Next
        nOwner = v_br.ReadByte
        nState = v_br.ReadByte
        nStatue = v_br.ReadByte
    End Sub
    ''' <summary>
    ''' Tests the top bit of nOwner, which is separate from OwnerId: &amp;H85 gives True, and
    ''' &amp;H05 gives False.
    ''' </summary>
    Public ReadOnly Property IsBkup() As Boolean
        Get
            Return (nOwner And &H80) <> 0
        End Get
    End Property
    ''' <summary>
    ''' Returns the low seven bits of nOwner, a value from 0 to 127, with the IsBkup bit stripped;
    ''' both &amp;H85 and &amp;H05 give 5.
    ''' </summary>
    Public ReadOnly Property OwnerId() As Byte
        Get
            Return nOwner And &H7F
        End Get
    End Property
End Class
