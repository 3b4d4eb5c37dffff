Public Class cColony
    ''' <summary>
    ''' nColonyCount is 100, the number of colony records. Read handles exactly one record, and
    ''' nothing in this class uses the count.
    ''' </summary>
    Public Const nColonyCount As Integer = 100

    Public nName(15) As Byte
    Public nDesc(160) As Byte
    Public sName As String
    Public sDesc As String

    ''' <summary>
    ''' Reads the raw bytes first and decodes them afterwards, so the byte arrays keep what the file
    ''' held and the strings come from them. BinaryReader.ReadBytes returns a shorter array at end
    ''' of stream instead of throwing, so a truncated file leaves the arrays shorter than declared.
    ''' </summary>
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nName = v_br.ReadBytes(nName.Length)
        nDesc = v_br.ReadBytes(nDesc.Length)

        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
        sDesc = mTextCodec.Decode(nDesc, 0, 0, Nothing)
    End Sub
End Class

''' <summary>
''' One nation record of 32 bytes. The hex comments on the fields are byte offsets inside the
''' record, and Read must keep this order because each read moves the stream forward.
''' </summary>
Public Class cCountry
    ''' <summary>
    ''' Two bytes, little-endian, as BinaryReader always reads them.
    ''' </summary>
    Public nGain As UInt16	'0000
    Public nRev01(1) As Byte		'0002
    Public nDest As SByte		'0004
    Public nRev02(5) As Byte		'0005
    Public nRelation(6) As Byte		'000b
    Public nPolicy(6) As Byte	'0012
    Public nRev03(6) As Byte		'0019

#Region " Read "
    ''' <summary>
    ''' The reads follow the declared offsets: 2 + 2 + 1 + 6 + 7 + 7 + 7 = 32 bytes.
    ''' </summary>
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nGain = v_br.ReadUInt16
        nRev01 = v_br.ReadBytes(nRev01.Length)
        nDest = v_br.ReadSByte
        nRev02 = v_br.ReadBytes(nRev02.Length)
        nRelation = v_br.ReadBytes(nRelation.Length)
        nPolicy = v_br.ReadBytes(nPolicy.Length)
        nRev03 = v_br.ReadBytes(nRev03.Length)
    End Sub
#End Region


End Class

''' <summary>
''' A discovery record of 7 bytes: two 16-bit coordinates, then a spare byte, a rank and a status
''' byte whose bits the Access properties expose.
''' </summary>
Public Class cFinding
    Public nXY(1) As UInt16
    Public nRev1 As Byte
    Public nRank As Byte
    Public nStat As Byte
#Region " Access "
    ''' <summary>
    ''' The flag properties return the masked byte, not 0 or 1. A set Hidden bit gives 128 and a set
    ''' Found bit gives 64, so callers must test against zero.
    ''' </summary>
    Public ReadOnly Property Type() As Byte
        Get
            ' Low nibble of nStat. With nStat = &HC3, Hidden and Found are set and Type is 3.
            Return nStat And &HF
        End Get
    End Property

    Public ReadOnly Property Hidden() As Byte
        Get
            Return nStat And &H80
        End Get
    End Property

    Public ReadOnly Property Found() As Byte
        Get
            Return nStat And &H40
        End Get
    End Property

    Public ReadOnly Property Best() As Byte
        Get
            Return nStat And &H20
        End Get
    End Property

    Public ReadOnly Property Report() As Byte
        Get
            Return nStat And &H10
        End Get
    End Property

    Public ReadOnly Property Rev2() As Byte
        Get
            Return nStat And &H4
        End Get
    End Property
#End Region

#Region " Util "
    ''' <summary>
    ''' Grades a rank: 0 to 23 and anything above 100 fall to "D", 24–49 give "C", 50–73 give "B",
    ''' 74–99 give "A", and exactly 100 gives "*".
    ''' </summary>
    Public Shared Function GetImp(ByVal v_Rank As Byte) As String
        Select Case v_Rank
            Case 24 To 49
                Return "C"
            Case 50 To 73
                Return "B"
            Case 74 To 99
                Return "A"
            Case 100
                Return "*"
            Case Else
                Return "D"
        End Select
    End Function

    ''' <summary>
    ''' Fame is eight per rank point, so rank 50 gives 400. Rank 100 is a special case worth 1500
    ''' instead of 800.
    ''' </summary>
    Public Shared Function GetFame(ByVal v_Rank As Byte) As Integer
        If v_Rank = 100 Then Return 1500
        Return 8 * v_Rank
    End Function

    ''' <summary>
    ''' Reward is 250 per rank point, so rank 40 gives 10000. Rank 100 jumps to 100000 instead of
    ''' 25000.
    ''' </summary>
    Public Shared Function GetReward(ByVal v_Rank As Byte) As Integer
        If v_Rank = 100 Then Return 100000
        Return 250 * v_Rank
    End Function
#End Region

#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        For i As Integer = 0 To nXY.Length - 1
            nXY(i) = v_br.ReadUInt16
        Next
        nRev1 = v_br.ReadByte
        nRank = v_br.ReadByte
        nStat = v_br.ReadByte
    End Sub
#End Region

End Class

''' <summary>
''' A fleet record: six 16-bit values, 16 spare bytes, destination, item and sailor bytes, then ten
''' ship records read in sequence.
''' </summary>
Public Class cFleet

    Public Const nShipInFleetCount As Integer = 10

    Public nXY(5) As UInt16
    Public nRev01(15) As Byte
    Public nDestPort As Byte
    Public nItem As SByte
    Public nRev02(11) As Byte
    Public nSailor As SByte
    Public oShipInfo(nShipInFleetCount - 1) As cShipInfo

#Region " Read "
    ''' <summary>
    ''' The fleet's own fields take 43 bytes (12 + 16 + 1 + 1 + 12 + 1), so the first ship record
    ''' starts 43 bytes into the fleet.
    ''' </summary>
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        For i As Integer = 0 To nXY.Length - 1
            nXY(i) = v_br.ReadUInt16
        Next
        nRev01 = v_br.ReadBytes(nRev01.Length)
        nDestPort = v_br.ReadByte
        nItem = v_br.ReadSByte
        nRev02 = v_br.ReadBytes(nRev02.Length)
        nSailor = v_br.ReadSByte
        ' Each call allocates new cShipInfo objects, so reading again replaces the earlier ships
        ' instead of updating them.
        For i As Integer = 0 To oShipInfo.Length - 1
            oShipInfo(i) = New cShipInfo
            oShipInfo(i).Read(v_br)
        Next
    End Sub
#End Region
End Class

''' <summary>
''' A companion record of 19 bytes: a 13-byte name, five single-byte values and a character byte
''' whose bits the Access properties split.
''' </summary>
Public Class cGirl
    Public nName(12) As Byte
    Public nAge As Byte
    Public nPort As Byte
    Public nHeart As Byte
    Public nMissTarget As SByte
    Public nMissDays As SByte
    Public nChar As Byte
    Public sName As String
#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nName = v_br.ReadBytes(nName.Length)
        nAge = v_br.ReadByte
        nPort = v_br.ReadByte
        nHeart = v_br.ReadByte
        nMissTarget = v_br.ReadSByte
        nMissDays = v_br.ReadSByte
        nChar = v_br.ReadByte
        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
    End Sub
#End Region

#Region " Access "
    ''' <summary>
    ''' nMissTarget packs two values: the low nibble here and the high nibble in MissFleet.
    ''' </summary>
    Public ReadOnly Property MissCountry() As Integer
        Get
            Return nMissTarget And &HF
        End Get
    End Property

    ''' <summary>
    ''' nMissTarget is an SByte, so the shift is arithmetic. &amp;H25 gives 2, but a stored &amp;HFF
    ''' (-1) gives -1 here while MissCountry gives 15.
    ''' </summary>
    Public ReadOnly Property MissFleet() As Integer
        Get
            Return nMissTarget >> 4
        End Get
    End Property

    ''' <summary>
    ''' The masked value is converted to Boolean, so any nonzero bit reads as True.
    ''' </summary>
    Public ReadOnly Property Talk() As Boolean
        Get
            Return nChar And &H2
        End Get
    End Property

    Public ReadOnly Property Zest() As Boolean
        Get
            Return nChar And &H1
        End Get
    End Property

    Public ReadOnly Property Boss() As Boolean
        Get
            Return nChar And &H40
        End Get
    End Property

    ''' <summary>
    ''' Shift binds tighter than And, so this takes bits 2 to 5. For nChar = &amp;H3D, &amp;H3D
    ''' &gt;&gt; 2 is &amp;HF, which masks to 15; Zest is also set in that example.
    ''' </summary>
    Public ReadOnly Property Favor() As Byte
        Get
            Return nChar >> 2 And &HF
        End Get
    End Property
#End Region
End Class

''' <summary>
''' An item type record of 20 bytes: a 15-byte name, a picture byte, a 16-bit price, a value byte
''' and a category byte split into two nibbles.
''' </summary>
Public Class cItemType
    Public Const nScalePrice As Integer = 100
    Public nName(14) As Byte
    Public nPic As Byte
    Public nPrice As UInt16
    Public nValue As Byte
    Public nCategory As Byte
    Public sName As String

#Region " Access "
    ''' <summary>
    ''' Low nibble of nCategory. nCategory = &amp;H35 gives Cate 5 and Rev 3.
    ''' </summary>
    Public ReadOnly Property Cate() As Byte
        Get
            Return nCategory And &HF
        End Get
    End Property

    Public ReadOnly Property Rev() As Byte
        Get
            Return nCategory >> 4
        End Get
    End Property
#End Region

#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nName = v_br.ReadBytes(nName.Length)
        nPic = v_br.ReadByte
        nPrice = v_br.ReadUInt16
        nValue = v_br.ReadByte
        nCategory = v_br.ReadByte

        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
    End Sub

#End Region

End Class

''' <summary>
''' A log entry of 16 bytes: four 16-bit fields followed by eight spare bytes.
''' </summary>
Public Class cLog
    Public nDate As UInt16
    Public nType As UInt16
    Public nPara1 As UInt16
    Public nPara2 As UInt16
    Public nRev01(7) As Byte
#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nDate = v_br.ReadUInt16
        nType = v_br.ReadUInt16
        nPara1 = v_br.ReadUInt16
        nPara2 = v_br.ReadUInt16
        nRev01 = v_br.ReadBytes(nRev01.Length)
    End Sub
#End Region

End Class

''' <summary>
''' A port business record of 37 bytes: four 16-bit level and investment values, then byte arrays
''' and single bytes in the order Read uses.
''' </summary>
Public Class cPortBiz
    ''' <summary>
    ''' nScale is 10; nothing in this class applies it.
    ''' </summary>
    Public Const nScale As Integer = 10

    Public nBizLv As UInt16
    Public nBizInv As UInt16
    Public nIndLv As UInt16
    Public nIndInv As UInt16
    Public nSupport(5) As Byte
    Public nGoodsCatePrice(9) As Byte
    Public nSLPPrice As Byte
    Public nRev1 As Byte
    Public nSLPId As SByte
    Public nSLPMinBizLv As SByte
    Public nRev2 As Byte
    Public nShopItem(3) As SByte
    Public nBizStyle As Byte
    Public nIndStyle As Byte
    Public nLaunchDay As SByte
    Public nDrink As Byte
#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nBizLv = v_br.ReadUInt16
        nBizInv = v_br.ReadUInt16
        nIndLv = v_br.ReadUInt16
        nIndInv = v_br.ReadUInt16
        nSupport = v_br.ReadBytes(nSupport.Length)
        nGoodsCatePrice = v_br.ReadBytes(nGoodsCatePrice.Length)
        nSLPPrice = v_br.ReadByte
        nRev1 = v_br.ReadByte
        nSLPId = v_br.ReadSByte
        nSLPMinBizLv = v_br.ReadSByte
        nRev2 = v_br.ReadByte
        ' The shop slots are read one SByte at a time, since ReadBytes yields unsigned Byte values
        ' and these slots are signed.
        For i As Integer = 0 To nShopItem.Length - 1
            nShopItem(i) = v_br.ReadSByte
        Next
        nBizStyle = v_br.ReadByte
        nIndStyle = v_br.ReadByte
        nLaunchDay = v_br.ReadSByte
        nDrink = v_br.ReadByte
    End Sub
#End Region

End Class

''' <summary>
''' A port record of 22 bytes: two 16-bit coordinates, a 17-byte name and a status byte.
''' </summary>
Public Class cPortInfo
    Public nXY(1) As UInt16
    Public nName(16) As Byte
    Public nStat As Byte
    Public sName As String

#Region " Access "
    ''' <summary>
    ''' Found is bit &amp;H10 of nStat and Visited is &amp;H40, so both can be set at once, as in
    ''' &amp;H50.
    ''' </summary>
    Public ReadOnly Property Found() As Boolean
        Get
            Return (nStat And &H10) <> 0
        End Get
    End Property

    Public ReadOnly Property Visited() As Boolean
        Get
            Return (nStat And &H40) <> 0
        End Get
    End Property

#End Region
#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        For i As Integer = 0 To nXY.Length - 1
            nXY(i) = v_br.ReadUInt16
        Next
        nName = v_br.ReadBytes(nName.Length)
        nStat = v_br.ReadByte

        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
    End Sub
#End Region

End Class

''' <summary>
''' A lead character record of 14 bytes: three 16-bit fame values, seven feat bytes and a peerage
''' byte.
''' </summary>
Public Class cRoleLead
    Public nFame(2) As UInt16
    Public nFeat(6) As Byte
    Public nPeerage As Byte
#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        For i As Integer = 0 To nFame.Length - 1
            nFame(i) = v_br.ReadUInt16
        Next
        nFeat = v_br.ReadBytes(nFeat.Length)
        nPeerage = v_br.ReadByte
    End Sub
#End Region

End Class

''' <summary>
''' A supporter record of 22 bytes: an 18-byte name, two picture bytes, a state byte and a port
''' byte.
''' </summary>
Public Class cRoleSupp
    Public nName(17) As Byte
    Public nPic(1) As Byte
    Public nState As Byte
    Public nPort As Byte
    Public sName As String
#Region " Access "
    Public ReadOnly Property Contract() As Boolean
        Get
            Return (nState And &H10) <> 0
        End Get
    End Property

    ''' <summary>
    ''' Rank is the low nibble of nState, with Contract at bit &amp;H10 just above it. nState =
    ''' &amp;H13 gives Contract True and Rank 3.
    ''' </summary>
    Public ReadOnly Property Rank() As Byte
        Get
            Return nState And &HF
        End Get
    End Property

#End Region

#Region " Read "
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nName = v_br.ReadBytes(nName.Length)
        nPic = v_br.ReadBytes(nPic.Length)
        nState = v_br.ReadByte
        nPort = v_br.ReadByte

        sName = mTextCodec.Decode(nName, 0, 0, Nothing)
    End Sub

#End Region

End Class

''' <summary>
''' A sailor record of 50 bytes: two 13-byte name fields, picture bytes, seven attributes, ranks,
''' two signed 16-bit experience counts and eight single bytes.
''' </summary>
Public Class cSailor
    Public nFName(12) As Byte
    Public nLName(12) As Byte
    Public nPic(1) As Byte
    Public nAttr(6) As Byte
    Public nLuck As Byte
    Public nSailRank As Byte
    Public nCombatRank As Byte
    Public nSailExp As Short
    Public nCombatExp As Short
    Public nAge As Byte
    Public nHeart As Byte
    Public nFleet As SByte
    Public nPort As SByte
    Public nJob As Byte
    Public nRev As Byte
    Public nSkill As Byte
    Public nNation As Byte
    Public sFName As String
    Public sLName As String

#Region " Access "
    ''' <summary>
    ''' Joins the decoded first and last names with a middle dot, so an empty last name still leaves
    ''' the dot.
    ''' </summary>
    Public ReadOnly Property Name() As String
        Get
            Return sFName & "·" & sLName
        End Get
    End Property

    ''' <summary>
    ''' A default property, so a sailor can be indexed directly. Index 0 maps to bit &amp;H10 and
    ''' index 4 to bit &amp;H1, and indices outside 0–4 return False without error.
    ''' </summary>
    Default Public ReadOnly Property Skill(ByVal nIndex As Integer) As Boolean
        Get
            Select Case nIndex
                Case 0
                    Return nSkill And &H10
                Case 1
                    Return nSkill And &H8
                Case 2
                    Return nSkill And &H4
                Case 3
                    Return nSkill And &H2
                Case 4
                    Return nSkill And &H1
                Case Else
                    Return False
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Nation is the low nibble of nNation and Rev2 the high nibble, so nNation = &amp;H21 gives
    ''' Nation 1 and Rev2 2.
    ''' </summary>
    Public ReadOnly Property Nation() As Byte
        Get
            Return nNation And &HF
        End Get
    End Property

    Public ReadOnly Property Rev2() As Byte
        Get
            Return nNation >> 4
        End Get
    End Property
#End Region

#Region " Read "
    ''' <summary>
    ''' Both names are decoded only after all 50 bytes are read. If a read fails partway, the
    ''' strings keep the values from the previous call.
    ''' </summary>
    Public Sub Read(ByVal v_br As System.IO.BinaryReader)
        nFName = v_br.ReadBytes(nFName.Length)
        nLName = v_br.ReadBytes(nLName.Length)
        nPic = v_br.ReadBytes(nPic.Length)
        nAttr = v_br.ReadBytes(nAttr.Length)
        nLuck = v_br.ReadByte
        nSailRank = v_br.ReadByte
        nCombatRank = v_br.ReadByte
        nSailExp = v_br.ReadInt16
        nCombatExp = v_br.ReadInt16
        nAge = v_br.ReadByte
        nHeart = v_br.ReadByte
        nFleet = v_br.ReadSByte
        nPort = v_br.ReadSByte
        nJob = v_br.ReadByte
        nRev = v_br.ReadByte
        nSkill = v_br.ReadByte
        nNation = v_br.ReadByte

        sFName = mTextCodec.Decode(nFName, 0, 0, Nothing)
        sLName = mTextCodec.Decode(nLName, 0, 0, Nothing)
    End Sub
#End Region

End Class
