''' <summary>
''' Holds one save slot. ReadHeader and ReadDetail fill it from a reader, and Label needs both to
''' have run, because it indexes oPortInfo, whose records only ReadDetail creates.
''' </summary>
Public Class cSaveSlot
    ''' <summary>
    ''' The arrays are declared with their count less one, since a VB bound is the last index;
    ''' oPortInfo holds nPortNormCount plus nPortSuppCount records.
    ''' </summary>
    Public Const nRoleLeadCount As Integer = 6
    Public Const nSailorCount As Integer = 120
    Public Const nRoleSuppCount As Integer = 20
    Public Const nGirlCount As Integer = 30
    Public Const nMemberCount As Integer = 30
    Public Const nItemHoldCount As Integer = 20
    Public Const nFleetCount As Integer = 70
    Public Const nShipBkupCount As Integer = 30
    Public Const nShipTypeCount As Integer = 25
    Public Const nPortNormCount As Integer = 100
    Public Const nPortSuppCount As Integer = 30
    Public Const nShipyardCount As Integer = 3
    Public Const nFindingCount As Integer = 100
    Public Const nItemTypeCount As Integer = 100
    Public Const nSalaryScale As Integer = 10
    Public nHdrRev1 As Byte
    ''' <summary>
    ''' These are twelve raw date bytes; sDate is their text, decoded with the system's default ANSI
    ''' code page.
    ''' </summary>
    Public nHdrDate(11) As Byte
    ''' <summary>
    ''' The value is signed so that -1 can mark the case Label tests for; any other value is used as
    ''' an index into oPortInfo.
    ''' </summary>
    Public nHdrPort As SByte
    Public nHdrRev2 As Byte
    Public sDate As String
    Public nRev01(5) As Byte
    Public nDtm(3) As Byte
    Public nDtlPort As SByte
    Public nRev02(8) As Byte
    Public nPortPlayerXY(1) As UInt16
    Public nRev07(299) As Byte
    Public nMapMask(539) As Byte
    Public nRev03(11) As Byte
    Public nMapFame As UInt16
    Public nRev04(149) As Byte
    Public oUS04(20) As cUS04
    Public oCountry(6) As cCountry
    Public oRoleLead(nRoleLeadCount - 1) As cRoleLead
    Public nCash As Int32
    Public nBankH As Int16
    Public nBankL As SByte
    Public nPlayer As Byte
    Public oSailor(nSailorCount - 1) As cSailor
    Public oRoleSupp(nRoleSuppCount - 1) As cRoleSupp
    Public oGirl(nGirlCount - 1) As cGirl
    Public nRev05(2) As Byte
    Public nMember(nMemberCount - 1) As SByte
    Public nSalary(nMemberCount - 1) As Byte
    Public nItemHold(nItemHoldCount - 1) As SByte
    Public nRev06(10) As Byte
    Public oFleet(nFleetCount - 1) As cFleet
    Public oShipLoad(39) As cShipLoad
    Public oShipInfoBkup(nShipBkupCount - 1) As cShipInfo
    Public oShipCfg(64) As cShipCfg
    Public oShipType(nShipTypeCount - 1) As cShipType
    Public oPortInfo(nPortNormCount + nPortSuppCount - 1) As cPortInfo
    Public oUS02(12) As cUS02
    Public oShipyard(nShipyardCount - 1) As cShipyard
    Public oPortBiz(nPortNormCount - 1) As cPortBiz
    Public oFinding(nFindingCount - 1) As cFinding
    Public oItemType(nItemTypeCount - 1) As cItemType
    Public oLog(47) As cLog
    Public sPos As String
    ''' <summary>
    ''' Reads 15 bytes in file order: one byte, twelve date bytes, one signed port byte, then one
    ''' more byte. The reader must already be positioned at the header.
    ''' </summary>
    Public Sub ReadHeader(ByVal v_br As IO.BinaryReader)
        nHdrRev1 = v_br.ReadByte
        nHdrDate = v_br.ReadBytes(nHdrDate.Length)
        nHdrPort = v_br.ReadSByte
        nHdrRev2 = v_br.ReadByte
        sDate = System.Text.Encoding.Default.GetString(nHdrDate)
    End Sub
    ''' <summary>
    ''' Expects the reader at the start of the detail block. Every field is read in file order with
    ''' a fixed size, so reordering any read or changing any array bound shifts all later fields.
    ''' Each call creates fresh records. oPortBiz is read before oUS02, the reverse of their
    ''' declaration order.
    ''' </summary>
    Public Sub ReadDetail(ByVal v_br As IO.BinaryReader)
        nRev01 = v_br.ReadBytes(nRev01.Length)
        nDtm = v_br.ReadBytes(nDtm.Length)
        nDtlPort = v_br.ReadSByte
        nRev02 = v_br.ReadBytes(nRev02.Length)
        For j As Integer = 0 To nPortPlayerXY.Length - 1
            nPortPlayerXY(j) = v_br.ReadUInt16
        Next
        nRev07 = v_br.ReadBytes(nRev07.Length)
        nMapMask = v_br.ReadBytes(nMapMask.Length)
        nRev03 = v_br.ReadBytes(nRev03.Length)
        nMapFame = v_br.ReadUInt16
        nRev04 = v_br.ReadBytes(nRev04.Length)
        For j As Integer = 0 To oUS04.Length - 1
            oUS04(j) = New cUS04
            oUS04(j).Read(v_br)
        Next
        For j As Integer = 0 To oCountry.Length - 1
            oCountry(j) = New cCountry
            oCountry(j).Read(v_br)
        Next
        For j As Integer = 0 To oRoleLead.Length - 1
            oRoleLead(j) = New cRoleLead
            oRoleLead(j).Read(v_br)
        Next
        ' The bank balance is stored in two parts, nBankH and nBankL, which the Bank property
        ' combines.
        nCash = v_br.ReadInt32
        nBankH = v_br.ReadInt16
        nBankL = v_br.ReadSByte
        nPlayer = v_br.ReadByte
        For j As Integer = 0 To oSailor.Length - 1
            oSailor(j) = New cSailor
            oSailor(j).Read(v_br)
        Next
        For j As Integer = 0 To oRoleSupp.Length - 1
            oRoleSupp(j) = New cRoleSupp
            oRoleSupp(j).Read(v_br)
        Next
        For j As Integer = 0 To oGirl.Length - 1
            oGirl(j) = New cGirl
            oGirl(j).Read(v_br)
        Next
        nRev05 = v_br.ReadBytes(nRev05.Length)
        For j As Integer = 0 To nMember.Length - 1
            nMember(j) = v_br.ReadSByte
        Next
        nSalary = v_br.ReadBytes(nSalary.Length)
        For j As Integer = 0 To nItemHold.Length - 1
            nItemHold(j) = v_br.ReadSByte
        Next
        nRev06 = v_br.ReadBytes(nRev06.Length)
        For j As Integer = 0 To oFleet.Length - 1
            oFleet(j) = New cFleet
            oFleet(j).Read(v_br)
        Next
        For j As Integer = 0 To oShipLoad.Length - 1
            oShipLoad(j) = New cShipLoad
            oShipLoad(j).Read(v_br)
        Next
        For j As Integer = 0 To oShipInfoBkup.Length - 1
            oShipInfoBkup(j) = New cShipInfo
            oShipInfoBkup(j).Read(v_br)
        Next
        For j As Integer = 0 To oShipCfg.Length - 1
            oShipCfg(j) = New cShipCfg
            oShipCfg(j).Read(v_br)
        Next
        For j As Integer = 0 To oShipType.Length - 1
            oShipType(j) = New cShipType
            oShipType(j).Read(v_br)
        Next
        For j As Integer = 0 To oPortInfo.Length - 1
            oPortInfo(j) = New cPortInfo
            oPortInfo(j).Read(v_br)
        Next
        For j As Integer = 0 To oPortBiz.Length - 1
            oPortBiz(j) = New cPortBiz
            oPortBiz(j).Read(v_br)
        Next
        For j As Integer = 0 To oUS02.Length - 1
            oUS02(j) = New cUS02
            oUS02(j).Read(v_br)
        Next
        For j As Integer = 0 To oShipyard.Length - 1
            oShipyard(j) = New cShipyard
            oShipyard(j).Read(v_br)
        Next
        For j As Integer = 0 To oFinding.Length - 1
            oFinding(j) = New cFinding
            oFinding(j).Read(v_br)
        Next
        For j As Integer = 0 To oItemType.Length - 1
            oItemType(j) = New cItemType
            oItemType(j).Read(v_br)
        Next
        For j As Integer = 0 To oLog.Length - 1
            oLog(j) = New cLog
            oLog(j).Read(v_br)
        Next
        ' Stores the offset where reading stopped, as hex text without a prefix; for example,
        ' position 12345 gives "3039".
        sPos = Hex(v_br.BaseStream.Position)
    End Sub
    ''' <summary>
    ''' Builds "yyyy.mm.dd" from sDate by putting the third slash-separated part first as the year,
    ''' so "5/3/1522" gives "1522.03.05". sDate needs at least three numeric parts, or Split and
    ''' CInt fail.
    ''' </summary>
    Public ReadOnly Property Label() As String
        Get
            Dim s As String
            Dim sd() As String
            sd = Split(sDate, "/")
            s = String.Format("{2:d4}.{1:d2}.{0:d2}", _
            CInt(sd(0)), CInt(sd(1)), CInt(sd(2)))
            ' A value of -1 appends fixed text in place of a port name. Any other value must lie
            ' between 0 and 129, and ReadDetail must already have filled oPortInfo.
            If (nHdrPort = -1) Then
                s = s & " 海上"
            Else
                s = s & " " & oPortInfo(nHdrPort).sName
            End If
            Return s
        End Get
    End Property
    Public ReadOnly Property Bank() As Integer
        Get
            ' nBankH widens to Integer before the multiply, so no Int16 overflow occurs. nBankL is
            ' signed, so parts 12 and 34 give 1234, while 12 and -5 give 1195.
            Return nBankH * 100 + nBankL
        End Get
    End Property
End Class
