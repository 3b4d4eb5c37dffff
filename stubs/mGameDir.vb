''' <summary>
''' Stand-in for the game's own files, which can't be had here. Writes a small game folder into the
''' directory it is given: koukai2.dat (ten save slots), the text tables menu.dat, message.dat,
''' name.tbl, item.dat and colony.dat, the scripts snr0.mes … snr6.mes, and koeicht.txt, a code
''' table (code page 936) for just the characters that its strings use. The layout is the one that
''' DKK2E reads; the values are made up, differ from slot to slot and reach the cases that the
''' viewer branches on.
''' </summary>
Public Module mGameDir
    Private oCode As New Dictionary(Of Char, Integer)
    Private bwOut As IO.BinaryWriter

    Public Sub Main(ByVal v_sArgs() As String)
        Write(v_sArgs(0))
    End Sub

    ''' <summary>
    ''' Writes the whole stand-in folder into v_sDir.
    ''' </summary>
    Public Sub Write(ByVal v_sDir As String)
        Dim sDir As String = IO.Path.GetFullPath(v_sDir) & IO.Path.DirectorySeparatorChar
        Dim sSystem As New List(Of String)
        Dim sKind() As String = {"商品", "類別", "酒", "火砲", "職業", "國", "技能", "能力", "順位", "未用", "雕像", "發現", "物品類"}
        Dim nCount() As Integer = {46, 10, 14, 8, 7, 7, 5, 7, 10, 6, 11, 8, 14}
        Dim sCountry() As String = {"葡萄牙", "西班牙", "土耳其", "英格蘭", "義大利", "荷蘭", "海盜"}
        Dim sMsg(&H18D) As String
        Dim nSnrStart() As Integer = {&H300, &H1260, &HE54, &H850, &H3A8, &H518, &HE78}

        For nIdx As Integer = 0 To sKind.Length - 1
            sSystem.AddRange(Numbered(sKind(nIdx), nCount(nIdx)))
        Next
        For nIdx As Integer = 0 To sCountry.Length - 1
            sSystem(&H55 + nIdx) = sCountry(nIdx)
        Next
        WriteStr(sDir & "menu.dat", &H7C, sSystem.ToArray)
        For nIdx As Integer = 0 To sMsg.Length - 1
            Select Case nIdx
                Case 50 To 55
                    sMsg(nIdx) = "主角說明" & nIdx - 49
                Case 168 To 192
                    sMsg(nIdx) = "船型說明" & nIdx - 167
                Case &H181 To &H18D
                    sMsg(nIdx) = "商業風格" & nIdx - &H180
                Case Else
                    sMsg(nIdx) = "訊息" & nIdx
            End Select
        Next
        WriteStr(sDir & "message.dat", &H7FC, sMsg)
        WriteStr(sDir & "name.tbl", 0, Numbered("爵位", 12))
        WriteStr(sDir & "item.dat", 0, Numbered("物品說明", 100))
        For nIdx As Integer = 0 To nSnrStart.Length - 1
            WriteStr(sDir & "snr" & nIdx & ".mes", nSnrStart(nIdx), Numbered("劇情" & nIdx & "之", 20))
        Next
        Using bw As New IO.BinaryWriter(IO.File.Create(sDir & "colony.dat"))
            bwOut = bw
            For nIdx As Integer = 1 To 100
                T("發現物" & nIdx, 16)
                T("發現物說明" & nIdx, 161)
            Next
        End Using
        Using bw As New IO.BinaryWriter(IO.File.Create(sDir & "koukai2.dat"))
            bwOut = bw
            For nSlot As Integer = 0 To 9
                B(0)
                T(String.Format("{0}/3/{1}", 5 + nSlot, 1522 + nSlot).PadRight(12), 12)
                B(SlotPort(nSlot), 0)
            Next
            B(&H5A)
            For nSlot As Integer = 0 To 9
                WriteSlot(nSlot)
            Next
        End Using

        Dim sTable As New List(Of String)
        For Each oPair As KeyValuePair(Of Char, Integer) In oCode
            sTable.Add(String.Format("{0:X4} {1}", oPair.Value, oPair.Key))
        Next
        IO.File.WriteAllLines(sDir & "koeicht.txt", sTable, System.Text.Encoding.GetEncoding(936))
    End Sub

#Region " Save "
    ''' <summary>
    ''' Slot 9 is at sea; the others are in port 0, 3, 6 ….
    ''' </summary>
    Private Function SlotPort(ByVal v_nSlot As Integer) As Integer
        Return If(v_nSlot = 9, -1, v_nSlot * 3)
    End Function

    ''' <summary>
    ''' One slot's details, in the order of cSaveSlot.ReadDetail.
    ''' </summary>
    Private Sub WriteSlot(ByVal s As Integer)
        Dim i, k As Integer
        Z(6)
        B(21 + s, 2, 4 + s, 30 + s, SlotPort(s))
        Z(9)
        U(2106 - s * 6, 312 + s * 6)
        Z(300 + 540 + 12)
        U(1000 + s)
        Z(150 + 21 * 10)
        For i = 0 To 6                                      ' countries
            U(100 * i + s)
            Z(2)
            B(i * 5 + s)
            Z(6)
            For k = 0 To 6
                B(24 + i + k + s)
            Next
            For k = 0 To 6
                B(i + k)
            Next
            Z(7)
        Next
        For i = 0 To 5                                      ' leads
            U(500 * i + s, 300 + i, 200 + s)
            For k = 0 To 6
                B(96 + i + k + s)
            Next
            B((i + s) Mod 12)
        Next
        bwOut.Write(10000 * (s + 1))
        bwOut.Write(CShort(50 + s))
        B(s - 5, s Mod 6)
        For i = 0 To 119                                    ' sailors
            T("水手" & i, 13)
            T("家" & i Mod 5, 13)
            B(i, 255 - i)
            For k = 0 To 6
                B(40 + (i + k + s) Mod 60)
            Next
            B(50 + i Mod 50, i Mod 10, (i + s) Mod 10)
            U(100 * i + s, 50 * i)
            B(20 + i Mod 40, 60 + i Mod 40, If(i < 70, i, -1), If(i Mod 3 = 0, -1, i), i Mod 7, 0, i Mod 32, &H10 + i Mod 7)
        Next
        For i = 0 To 19                                     ' supporters
            T("出資人" & i, 18)
            B(i, i + 1, If(i Mod 2 = 0, &H10, 0) + i Mod 8, i * 6)
        Next
        For i = 0 To 29                                     ' girls, every other one on a mission
            T("女神" & i, 13)
            B(16 + i, i * 4, 50 + i + s)
            If i Mod 2 = 0 Then B((i Mod 3) * 16 + i Mod 7, 10 + i) Else B(-1, 0)
            B(i * 5 Mod 128)
        Next
        Z(3)
        For i = 0 To 29                                     ' mates, every other one empty
            B(If(i Mod 2 = 0, i * 4, -1))
        Next
        For i = 0 To 29
            B(i * 5 + s)
        Next
        For i = 0 To 19                                     ' held items, every other one empty
            B(If(i Mod 2 = 0, i * 5 + s, -1))
        Next
        Z(11)
        For i = 0 To 69                                     ' fleets of five ships
            U(i * 30, 200 + i * 10, 1000 + i, 400 + s, 2100, 600)
            Z(16)
            B(i * 7 Mod 130, If(i Mod 2 = 0, i, -1))
            Z(12)
            B(If(i < 60, i, -1))
            For k = 0 To 9
                Ship(If(k < 5, (i + k) Mod 40, -1), k + s)
            Next
        Next
        For i = 0 To 39                                     ' loads: fleet ships, then backup ships
            U(3000 + i * 10, 2000 + i, 100 + i, 50 + i + s)
            B(i, 100 - i, 0, 0)
            U(10 * i, 20, 30, 0, 0)
            B(i Mod 46, (i + 1) Mod 46, -1, -1, -1)
            B(If(i Mod 10 >= 5, 255, If(i < 10, i, &H80 + i)), i, i Mod 11)
        Next
        For i = 0 To 29                                     ' backup ships
            Ship(If(i Mod 2 = 0, i Mod 40, -1), i + s)
        Next
        For i = 0 To 64                                     ' set-ups, then the 25 ship types' names
            T(If(i < 40, "船" & i, "船型" & i - 40), 15)
            B(If(i < 40, If(i Mod 5 = 4, -1, i Mod 25), i - 40), 0, 10 + i)
            U(100 + i + s, 200 + i)
        Next
        For i = 0 To 24                                     ' ship types
            B(i, 30 + i, 10 + i, 10 + i, i * 4, 5 + i)
            U(100 * i + s)
            B(i, 0)
            U(1000 + i * 10)
        Next
        For i = 0 To 129                                    ' ports
            U(i * 16, 150 + i * 5)
            T("港口" & i, 17)
            B(&H10 + If(i Mod 2 = 0, &H40, 0))
        Next
        For i = 0 To 99                                     ' port business
            U(100 + i * 9, 1000 + i * 10 + s, 50 + i * 9, 2000 + i)
            For k = 0 To 5
                B(k * 10 + i Mod 10)
            Next
            For k = 0 To 9
                B(100 + k * 5 + s)
            Next
            B(80 + i, 0, If(i Mod 3 = 0, -1, i Mod 46), i Mod 20 - 5, 0)
            B(i Mod 50 + 1, 0, -1, 99 - i Mod 50)
            B(i Mod 13, i Mod 11, i Mod 30 - 10, i Mod 14)
        Next
        Z(13 * 128)
        For i = 0 To 2                                      ' shipyards in ports 0, 2 and 4
            For k = 0 To 4
                B(If(k < 3, (i * 5 + k + s) Mod 25, -1))
            Next
            B(i * 2, 0, 0)
        Next
        For i = 0 To 99                                     ' discoveries
            U(i * 21, 100 + i * 8)
            B(0, (i + s) Mod 101, i Mod 8 + (i * 16 And &HF0))
        Next
        For i = 0 To 99                                     ' item types
            T("物品" & i, 15)
            B(i)
            U(10 + i * 5)
            B(i, i Mod 14 + (i Mod 3) * 16)
        Next
        Z(48 * 16)
    End Sub

    ''' <summary>
    ''' A ship of set-up v_nCfg (-1: none); ships with an even v_n carry guns.
    ''' </summary>
    Private Sub Ship(ByVal v_nCfg As Integer, ByVal v_n As Integer)
        U(50 + 10 * v_n)
        B(30 + v_n, 40 + v_n, 20 + v_n Mod 10, 30 + v_n Mod 10, v_n * 2, v_nCfg, v_n Mod 8 + If(v_n Mod 2 = 0, &H10, 0))
    End Sub
#End Region

#Region " Write "
    Private Function Numbered(ByVal v_sName As String, ByVal v_nCount As Integer) As String()
        Dim sText(v_nCount - 1) As String
        For nIdx As Integer = 0 To v_nCount - 1
            sText(nIdx) = v_sName & (nIdx + 1)
        Next
        Return sText
    End Function

    ''' <summary>
    ''' The game's bytes for v_s. A character gets the next free two-byte code the first time it is
    ''' met; its trail byte runs from &amp;H40 to &amp;HFD, so it is never 0.
    ''' </summary>
    Private Function Bytes(ByVal v_s As String) As Byte()
        Dim nBuf As New List(Of Byte)
        Dim nCode As Integer
        For Each sChar As Char In v_s
            If AscW(sChar) < &H80 Then
                nBuf.Add(CByte(AscW(sChar)))
            Else
                If Not oCode.TryGetValue(sChar, nCode) Then
                    nCode = (&H81 + oCode.Count \ 190) * &H100 + &H40 + oCode.Count Mod 190
                    oCode.Add(sChar, nCode)
                End If
                nBuf.Add(CByte(nCode >> 8))
                nBuf.Add(CByte(nCode And &HFF))
            End If
        Next
        Return nBuf.ToArray
    End Function

    ''' <summary>
    ''' A text table: v_nStart zero bytes, then each string and its 0.
    ''' </summary>
    Private Sub WriteStr(ByVal v_sFile As String, ByVal v_nStart As Integer, ByVal v_sText() As String)
        Using bw As New IO.BinaryWriter(IO.File.Create(v_sFile))
            bwOut = bw
            Z(v_nStart)
            For Each sText As String In v_sText
                bwOut.Write(Bytes(sText))
                B(0)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' v_s in a field of v_nLen bytes, padded with zeros.
    ''' </summary>
    Private Sub T(ByVal v_s As String, ByVal v_nLen As Integer)
        Dim nBuf() As Byte = Bytes(v_s)
        ReDim Preserve nBuf(v_nLen - 1)
        bwOut.Write(nBuf)
    End Sub

    Private Sub B(ByVal ParamArray v_n() As Integer)
        For Each n As Integer In v_n
            bwOut.Write(CByte(n And &HFF))
        Next
    End Sub

    Private Sub U(ByVal ParamArray v_n() As Integer)
        For Each n As Integer In v_n
            bwOut.Write(CUShort(n And &HFFFF))
        Next
    End Sub

    Private Sub Z(ByVal v_nLen As Integer)
        bwOut.Write(New Byte(v_nLen - 1) {})
    End Sub
#End Region
End Module
