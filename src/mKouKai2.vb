''' <summary>
''' The game's folder, the ten save slots of koukai2.dat and the game's text tables. The game's
''' own files could not be had when this module was written: the layout of the text tables below
''' (each file's start and the entries used) is what the program assumes, read from its callers.
''' </summary>
Module mKouKai2
    ''' <summary>
    ''' The game's folder, ending in a separator.
    ''' </summary>
    Public sPath As String
    Public oSaveSlot(9) As cSaveSlot
    ''' <summary>
    ''' The byte between the slot headers and the slot details of koukai2.dat.
    ''' </summary>
    Public nRev As Byte
    ''' <summary>
    ''' menu.dat from &amp;H7C: goods 0–&amp;H2D, goods categories &amp;H2E–&amp;H37, drinks
    ''' &amp;H38–&amp;H45, guns &amp;H46–&amp;H4D, jobs &amp;H4E–&amp;H54, countries &amp;H55–&amp;H5B,
    ''' skills &amp;H5C–&amp;H60, attributes &amp;H61–&amp;H67, ship orders &amp;H68–&amp;H71, statues
    ''' &amp;H78–&amp;H82, discovery kinds &amp;H83–&amp;H8A, item categories &amp;H8B–&amp;H98.
    ''' </summary>
    Public sSystem() As String
    ''' <summary>
    ''' message.dat from &amp;H7FC: lead descriptions 50–55, ship type descriptions 168–192,
    ''' business styles &amp;H181–&amp;H18D.
    ''' </summary>
    Public sMsg() As String
    ''' <summary>
    ''' name.tbl from its first byte: the titles.
    ''' </summary>
    Public sPeerage() As String
    ''' <summary>
    ''' item.dat from its first byte: one description for each item type.
    ''' </summary>
    Public sItemDesc() As String
    ''' <summary>
    ''' colony.dat: one record for each discovery.
    ''' </summary>
    Public oColony(cColony.nColonyCount - 1) As cColony

#Region " Read "
    ''' <summary>
    ''' Reads the strings stored from byte v_nStart through byte v_nEnd, each ending in a 0 byte,
    ''' in file order. Two 0 bytes in a row give an empty string, and a last string without its 0
    ''' counts too.
    ''' </summary>
    Public Function LoadStr(ByVal v_br As IO.BinaryReader, ByVal v_nStart As Integer, ByVal v_nEnd As Integer) As String()
        Dim nBuf() As Byte
        Dim sText As New List(Of String)
        Dim nFrom As Integer = 0
        v_br.BaseStream.Seek(v_nStart, IO.SeekOrigin.Begin)
        nBuf = v_br.ReadBytes(v_nEnd - v_nStart + 1)
        For nIdx As Integer = 0 To nBuf.Length - 1
            If nBuf(nIdx) = 0 Then
                sText.Add(mTextCodec.Decode(nBuf, nFrom, nIdx - nFrom, Nothing))
                nFrom = nIdx + 1
            End If
        Next
        If nFrom < nBuf.Length Then sText.Add(mTextCodec.Decode(nBuf, nFrom, nBuf.Length - nFrom, Nothing))
        Return sText.ToArray
    End Function

    ''' <summary>
    ''' The strings of one of the game's files in sPath, from v_nStart to its end.
    ''' </summary>
    Private Function LoadFileStr(ByVal v_sFile As String, ByVal v_nStart As Integer) As String()
        Using brTmp As New IO.BinaryReader(IO.File.OpenRead(sPath & v_sFile))
            Return LoadStr(brTmp, v_nStart, CInt(brTmp.BaseStream.Length - 1))
        End Using
    End Function

    ''' <summary>
    ''' Reads the game's text tables from sPath, each from the start that the 系統 menu uses.
    ''' </summary>
    Public Sub LoadSysStr()
        sSystem = LoadFileStr("menu.dat", &H7C)
        sMsg = LoadFileStr("message.dat", &H7FC)
        sPeerage = LoadFileStr("name.tbl", 0)
        sItemDesc = LoadFileStr("item.dat", 0)
        Using brTmp As New IO.BinaryReader(IO.File.OpenRead(sPath & "colony.dat"))
            For nIdx As Integer = 0 To oColony.Length - 1
                oColony(nIdx) = New cColony
                oColony(nIdx).Read(brTmp)
            Next
        End Using
    End Sub
#End Region

#Region " Util "
    ''' <summary>
    ''' Fleets 0 to &amp;H45 are ten to each of the seven countries in sSystem &amp;H55 to &amp;H5B;
    ''' a fleet is named by its country and its number in it, so fleet 13 is sSystem(&amp;H56) &amp; "4".
    ''' </summary>
    Public Function GetFleetName(ByVal v_nIdx As Integer) As String
        Return sSystem(&H55 + v_nIdx \ 10) & CStr(v_nIdx Mod 10 + 1)
    End Function

    ''' <summary>
    ''' The world map is 2160 by 1080 units, six to a degree. X runs east from the prime meridian
    ''' and wraps at 2160, Y runs south from the North Pole with the equator at 540. Gives whole
    ''' degrees, latitude first: (2106, 312) gives "38N 9W".
    ''' </summary>
    Public Function GetLatLong(ByVal v_nX As Decimal, ByVal v_nY As Decimal) As String
        Dim nX As Integer = CInt(v_nX) Mod 2160
        Dim nY As Integer = CInt(v_nY)
        Dim sLat As String = If(nY <= 540, (540 - nY) \ 6 & "N", (nY - 540) \ 6 & "S")
        Dim sLong As String = If(nX <= 1080, nX \ 6 & "E", (2160 - nX) \ 6 & "W")
        Return sLat & " " & sLong
    End Function
#End Region
End Module
