Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' 基金之港口資訊
    Public Sub LoadPortInfo()
        Dim a As Integer
        Dim oPortBiz As cPortBiz
        Dim oPortInfo As cPortInfo
        Dim oSaveSlot As cSaveSlot

        ' Reads the selection from lstPortInfo into the shared idxPortInfo field and fills the
        ' whole port page from the current save slot (idxSaveSlot). Every jump button that sets
        ' lstPortInfo.SelectedIndex reaches this method through the list's SelectedIndexChanged
        ' handler.
        idxPortInfo = lstPortInfo.SelectedIndex
        oSaveSlot = mKouKai2.oSaveSlot(idxSaveSlot)
        oPortInfo = oSaveSlot.oPortInfo(idxPortInfo)
        txtPortInfoIdD.Text = CStr(idxPortInfo)
        ' The same index is shown in decimal and as uppercase hex padded to two digits, e.g. port
        ' 26 shows "26" and "1A"; indexes above 255 would show three hex digits.
        txtPortInfoIdH.Text = String.Format("{0:X2}", idxPortInfo)
        txtPortInfoNameS.Text = oPortInfo.sName
        txtPortInfoNameB.Text = Byte2HexStr(oPortInfo.nName)
        ' Assigning X and Y fires nudPortInfoX_ValueChanged and nudPortInfoY_ValueChanged, which
        ' recompute txtPortInfoLatLong from both values, so no direct update is made here. A value
        ' outside the spinner's Minimum..Maximum range makes NumericUpDown throw.
        nudPortInfoX.Value = oPortInfo.nXY(0)
        nudPortInfoY.Value = oPortInfo.nXY(1)
        txtPortInfoRev2.Text = Byte2HexStr(oPortInfo.nStat)

        ' A port index at or past the end of oPortBiz hides the whole business tab. The hidden
        ' controls keep the values of the last port that had business data, and idxShipYard is not
        ' recalculated on that branch.
        If (idxPortInfo < oSaveSlot.oPortBiz.Length()) Then
            '假定當所稱港口數量過多時，之後的港口不會有Biz資料
            tabPortBiz.Visible = True
            oPortBiz = oSaveSlot.oPortBiz(idxPortInfo)
            nudPortBizBizLv.Value = oPortBiz.nBizLv
            nudPortBizBizInv.Value = oPortBiz.nBizInv
            nudPortBizIndLv.Value = oPortBiz.nIndLv
            nudPortBizIndInv.Value = oPortBiz.nIndInv
            ' Only column 1 of each existing row is written, so lvPortBizSupp must already hold at
            ' least as many rows as nSupport has entries. The number is turned into text by
            ' implicit conversion; lvPortBizGoodsCatePrice and lvPortBizShop below follow the same
            ' pattern.
            For a = 0 To oPortBiz.nSupport.Length - 1
                lvPortBizSupp.Items(a).SubItems(1).Text = oPortBiz.nSupport(a)
            Next
            For a = 0 To oPortBiz.nGoodsCatePrice.Length - 1
                lvPortBizGoodsCatePrice.Items(a).SubItems(1).Text = oPortBiz.nGoodsCatePrice(a)
            Next
            nudPortBizSLPPrice.Value = oPortBiz.nSLPPrice
            txtPortBizRev1.Text = Byte2HexStr(oPortBiz.nRev1)
            ' The combo item index is the stored id plus one, e.g. nSLPId 4 selects item 5, which
            ' leaves item 0 for an id of -1.
            cboPortBizSLPId.SelectedIndex = oPortBiz.nSLPId + 1
            ' The spinner shows ten times the stored value, e.g. a stored 3 is shown as 30.
            nudPortBizSLPMinBizLv.Value = cPortBiz.nScale * oPortBiz.nSLPMinBizLv
            txtPortBizRev2.Text = Byte2HexStr(oPortBiz.nRev2)
            For a = 0 To oPortBiz.nShopItem.Length - 1
                ' A shop id of zero or less leaves the slot blank. A positive id is used directly
                ' as an index into oItemType, e.g. id 12 shows oItemType(12).sName.
                If (oPortBiz.nShopItem(a) > 0) Then
                    lvPortBizShop.Items(a).SubItems(1).Text = oSaveSlot.oItemType(oPortBiz.nShopItem(a)).sName
                Else
                    lvPortBizShop.Items(a).SubItems(1).Text = ""
                End If
            Next
            ' Style and drink values are used unchanged as combo indexes, so each must lie within
            ' its combo's item count.
            cboPortBizBizStyle.SelectedIndex = oPortBiz.nBizStyle
            cboPortBizIndStyle.SelectedIndex = oPortBiz.nIndStyle
            nudPortBizLaunchDay.Value = oPortBiz.nLaunchDay
            cboPortBizDrink.SelectedIndex = oPortBiz.nDrink

            ' 重新計算idxShipYard
            idxShipYard = -1
            ' This is a linear search for the first shipyard whose nPort equals this port; if
            ' several shipyards name the same port, only the first is used. When none matches,
            ' idxShipYard stays -1 and the shipyard list and its hex box are hidden.
            For a = 0 To oSaveSlot.oShipyard.Length - 1
                If (idxPortInfo = oSaveSlot.oShipyard(a).nPort) Then
                    idxShipYard = a
                    Exit For
                End If
            Next
            If (idxShipYard >= 0) Then
                Dim oShipyard As cShipyard
                lvShipYard.Visible = True
                txtShipYardRev.Visible = True
                oShipyard = oSaveSlot.oShipyard(idxShipYard)
                For a = 0 To oShipyard.nShip.Length - 1
                    If (oShipyard.nShip(a) >= 0) Then
                        ' Shipyard ship ids are offset by 40 into oShipCfg, e.g. id 2 shows the
                        ' name of oShipCfg(42). A negative id marks an empty slot and is shown
                        ' blank. The item text is written, not a subitem, so each row's first
                        ' column holds the ship name.
                        lvShipYard.Items(a).Text = oSaveSlot.oShipCfg(40 + oShipyard.nShip(a)).sName
                    Else
                        lvShipYard.Items(a).Text = ""
                    End If
                Next
                txtShipYardRev.Text = Byte2HexStr(oShipyard.nRev)
            Else
                lvShipYard.Visible = False
                txtShipYardRev.Visible = False
            End If
        Else
            tabPortBiz.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' This fires for user clicks and for code that sets lstPortInfo.SelectedIndex, so every jump
    ''' to a port reloads the full page.
    ''' </summary>
    Private Sub lstPortInfo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstPortInfo.SelectedIndexChanged
        LoadPortInfo()
    End Sub

    ' 編輯艦隊之資料
    Private Sub nudFleetX0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetX0.ValueChanged
        ' Each coordinate handler recomputes the lat/long text from both spinners of its pair
        ' through GetLatLong, so editing either X or Y keeps the text in step. Fleets 0 to 2, the
        ' port page and the discovery page each have their own pair.
        txtFleetLatLong0.Text = GetLatLong(nudFleetX0.Value, nudFleetY0.Value)
    End Sub
    Private Sub nudFleetY0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetY0.ValueChanged
        txtFleetLatLong0.Text = GetLatLong(nudFleetX0.Value, nudFleetY0.Value)
    End Sub
    Private Sub nudFleetX1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetX1.ValueChanged
        txtFleetLatLong1.Text = GetLatLong(nudFleetX1.Value, nudFleetY1.Value)
    End Sub
    Private Sub nudFleetY1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetY1.ValueChanged
        txtFleetLatLong1.Text = GetLatLong(nudFleetX1.Value, nudFleetY1.Value)
    End Sub
    Private Sub nudFleetX2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetX2.ValueChanged
        txtFleetLatLong2.Text = GetLatLong(nudFleetX2.Value, nudFleetY2.Value)
    End Sub
    Private Sub nudFleetY2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFleetY2.ValueChanged
        txtFleetLatLong2.Text = GetLatLong(nudFleetX2.Value, nudFleetY2.Value)
    End Sub
    Private Sub nudPortInfoX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudPortInfoX.ValueChanged
        txtPortInfoLatLong.Text = GetLatLong(nudPortInfoX.Value, nudPortInfoY.Value)
    End Sub
    Private Sub nudPortInfoY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudPortInfoY.ValueChanged
        txtPortInfoLatLong.Text = GetLatLong(nudPortInfoX.Value, nudPortInfoY.Value)
    End Sub

    Public Sub LoadFinding()
        Dim oFinding As cFinding
        ' Position, rank, type and flags come from the save slot's oFinding, but the name, hex
        ' name and description come from mKouKai2.oColony at the same index. The two tables are
        ' therefore addressed in parallel, and oColony must have at least as many entries as
        ' oFinding.
        idxFinding = lstFinding.SelectedIndex
        oFinding = mKouKai2.oSaveSlot(idxSaveSlot).oFinding(idxFinding)
        txtFindingIdD.Text = CStr(idxFinding)
        txtFindingIdH.Text = String.Format("{0:X2}", idxFinding)
        txtFindingNameS.Text = mKouKai2.oColony(idxFinding).sName
        txtFindingNameB.Text = Byte2HexStr(mKouKai2.oColony(idxFinding).nName)
        nudFindingX.Value = oFinding.nXY(0)
        nudFindingY.Value = oFinding.nXY(1)
        ' The text is also set directly here, as well as by the X/Y ValueChanged handlers, so it
        ' is filled even when the new coordinates equal the previous ones and no ValueChanged
        ' event fires.
        txtFindingLatLong.Text = GetLatLong(nudFindingX.Value, nudFindingY.Value)
        txtFindingRev1.Text = Byte2HexStr(oFinding.nRev1)
        ' Setting the rank fires nudFindingRank_ValueChanged, which refreshes the importance
        ' label, fame and reward for the new value.
        nudFindingRank.Value = oFinding.nRank
        cboFindingType.SelectedIndex = oFinding.[Type]
        ' Any non-zero flag value shows as checked.
        chkFindingHidden.Checked = (oFinding.Hidden <> 0)
        chkFindingFound.Checked = (oFinding.Found <> 0)
        chkFindingBest.Checked = (oFinding.Best <> 0)
        chkFindingReport.Checked = (oFinding.Report <> 0)
        chkFindingRev2.Checked = (oFinding.Rev2 <> 0)
        txtFindingDesc.Text = mKouKai2.oColony(idxFinding).sDesc
    End Sub
    Private Sub lstFinding_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFinding.SelectedIndexChanged
        LoadFinding()
    End Sub
    Private Sub nudFindingRank_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFindingRank.ValueChanged
        ' Importance, fame and reward are derived only from the spinner value through cFinding's
        ' shared helpers, so they follow edits at once without rereading the record.
        lblFindingImp.Text = "重要" & cFinding.GetImp(nudFindingRank.Value)
        txtFindingFame.Text = cFinding.GetFame(nudFindingRank.Value)
        txtFindingReward.Text = cFinding.GetReward(nudFindingRank.Value)
    End Sub
    Private Sub nudFindingX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFindingX.ValueChanged
        txtFindingLatLong.Text = GetLatLong(nudFindingX.Value, nudFindingY.Value)
    End Sub
    Private Sub nudFindingY_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudFindingY.ValueChanged
        txtFindingLatLong.Text = GetLatLong(nudFindingX.Value, nudFindingY.Value)

    End Sub
    ' 道具之分類
    Public Sub LoadItemType()
        Dim oSaveSlot As cSaveSlot
        Dim oItemType As cItemType
        ' The item page follows the same pattern as the port page. The list selection is stored in
        ' the shared idxItemType field, and that index addresses both the save slot's oItemType
        ' and the separate sItemDesc array.
        idxItemType = lstItemType.SelectedIndex
        oSaveSlot = mKouKai2.oSaveSlot(idxSaveSlot)
        oItemType = oSaveSlot.oItemType(idxItemType)
        txtItemTypeIdD.Text = CStr(idxItemType)
        txtItemTypeIdH.Text = String.Format("{0:X2}", idxItemType)
        txtItemTypeNameS.Text = oItemType.sName
        txtItemTypeNameB.Text = Byte2HexStr(oItemType.nName)
        nudItemTypePic.Value = oItemType.nPic
        ' The price spinner shows 100 times the stored value, e.g. a stored 25 is shown as 2500.
        nudItemTypePrice.Value = cItemType.nScalePrice * oItemType.nPrice
        nudItemTypeValue.Value = oItemType.nValue
        txtItemTypeRev.Text = Byte2HexStr(oItemType.Rev)
        cboItemTypeCate.SelectedIndex = oItemType.Cate
        ' The description is taken from sItemDesc, not from the save slot, so it is the same for
        ' every slot.
        txtItemTypeDesc.Text = sItemDesc(idxItemType)
    End Sub
    Private Sub lstItemType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstItemType.SelectedIndexChanged
        LoadItemType()
    End Sub
    Private Sub mnuMenuDat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMenuDat.Click
        ' Each text-file menu entry opens frmText modally and passes a file name and the byte
        ' offset at which its strings start. Both fields must be set before ShowDialog, because
        ' frmText reads them in its Load handler.
        Dim frmNew As New frmText
        frmNew.sFile = "menu.dat"
        frmNew.nStart = &H7C
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuMessageDat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuMessageDat.Click
        Dim frmNew As New frmText
        frmNew.sFile = "message.dat"
        frmNew.nStart = &H7FC
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuNameTbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNameTbl.Click
        Dim frmNew As New frmText
        frmNew.sFile = "name.tbl"
        ' name.tbl is read from its first byte.
        frmNew.nStart = 0
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr0Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr0Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr0.mes"
        frmNew.nStart = &H300
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr1Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr1Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr1.mes"
        frmNew.nStart = &H1260
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr2Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr2Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr2.mes"
        frmNew.nStart = &HE54
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr3Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr3Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr3.mes"
        frmNew.nStart = &H850
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr4Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr4Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr4.mes"
        frmNew.nStart = &H3A8
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr5Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr5Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr5.mes"
        frmNew.nStart = &H518
        frmNew.ShowDialog()
    End Sub
    Private Sub mnuSnr6Mes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSnr6Mes.Click
        Dim frmNew As New frmText
        frmNew.sFile = "snr6.mes"
        frmNew.nStart = &HE78
        frmNew.ShowDialog()
    End Sub
    ' 基金之庫存道具
    Private Sub lvItemHold_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvItemHold.SelectedIndexChanged
        Dim oSaveSlot As cSaveSlot
        oSaveSlot = mKouKai2.oSaveSlot(idxSaveSlot)
        ' AndAlso short-circuits, so SelectedIndices(0) is read only when there is a selection. A
        ' negative held id, or no selection, leaves the item list unchanged. Otherwise the held id
        ' becomes the item list index, which reloads the item page through LoadItemType; the tab
        ' is not switched.
        If ((lvItemHold.SelectedIndices.Count > 0) AndAlso _
            (oSaveSlot.nItemHold(lvItemHold.SelectedIndices(0)) >= 0)) Then
            lstItemType.SelectedIndex = oSaveSlot.nItemHold(lvItemHold.SelectedIndices(0))
        End If
    End Sub

    ' 跳躍
    Private Sub btnFleetSailor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFleetSailor.Click
        ' The jump buttons share one pattern. Combos whose item 0 is a placeholder subtract one to
        ' get the list index and do nothing while item 0 is selected; e.g. combo item 3 selects
        ' sailor 2. Setting the list index fires that list's handler, which reloads its page, and
        ' only then is the tab brought forward.
        If (cboFleetSailor.SelectedIndex > 0) Then
            lstSailor.SelectedIndex = cboFleetSailor.SelectedIndex - 1
            tabMain.SelectTab(tpSailor)
        End If
    End Sub
    Private Sub btnFleetPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFleetPort.Click
        ' Unlike the guarded jumps, this combo index is used as the port index unchanged, e.g.
        ' item 5 selects port 5. The same holds for the role-support, girl and country port buttons.
        lstPortInfo.SelectedIndex = cboFleetPort.SelectedIndex
        tabMain.SelectTab(tpPort)
    End Sub
    Private Sub btnCounPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCounPort.Click
        lstPortInfo.SelectedIndex = cboCounPort.SelectedIndex
        tabMain.SelectTab(tpPort)
    End Sub
    Private Sub btnSlotPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSlotPort.Click
        If (cboSlotPort.SelectedIndex > 0) Then
            lstPortInfo.SelectedIndex = cboSlotPort.SelectedIndex - 1
            tabMain.SelectTab(tpPort)
        End If
    End Sub
    Private Sub btnSailorPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSailorPort.Click
        If (cboSailorPort.SelectedIndex > 0) Then
            lstPortInfo.SelectedIndex = cboSailorPort.SelectedIndex - 1
            tabMain.SelectTab(tpPort)
        End If
    End Sub
    Private Sub btnSailorFleet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSailorFleet.Click
        If (cboSailorFleet.SelectedIndex > 0) Then
            lstFleet.SelectedIndex = cboSailorFleet.SelectedIndex - 1
            tabMain.SelectTab(tpFleet)
        End If
    End Sub
    Private Sub btnRoleSuppPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRoleSuppPort.Click
        lstPortInfo.SelectedIndex = cboRoleSuppPort.SelectedIndex
        tabMain.SelectTab(tpPort)
    End Sub
    Private Sub btnGirlPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGirlPort.Click
        lstPortInfo.SelectedIndex = cboGirlPort.SelectedIndex
        tabMain.SelectTab(tpPort)
    End Sub
    Private Sub btnMemberSailor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberSailor.Click
        If (cboMemberSailor.SelectedIndex > 0) Then
            lstSailor.SelectedIndex = cboMemberSailor.SelectedIndex - 1
            tabMain.SelectTab(tpSailor)
        End If
    End Sub
    Private Sub btnShipCfgType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShipCfgType.Click
        If (cboShipCfgType.SelectedIndex > 0) Then
            lstShipType.SelectedIndex = cboShipCfgType.SelectedIndex - 1
            tabMain.SelectTab(tpShipType)
        End If
    End Sub

    Public Sub LoadCoun()
        Dim a As Integer
        Dim oCountry As cCountry
        ' The selection is stored in the shared idxCoun field and addresses the save slot's
        ' oCountry array.
        idxCoun = lstCoun.SelectedIndex
        oCountry = mKouKai2.oSaveSlot(idxSaveSlot).oCountry(idxCoun)
        txtCounIdD.Text = CStr(idxCoun)
        txtCounIdH.Text = String.Format("{0:X2}", idxCoun)
        ' Nation names come from mKouKai2.sSystem at an offset of 85, e.g. nation 2 reads
        ' sSystem(87).
        txtCounNameS.Text = mKouKai2.sSystem(85 + idxCoun)
        nudCounGain.Value = oCountry.nGain
        txtCounRev01.Text = Byte2HexStr(oCountry.nRev01)
        ' The nDest value is used directly as the port combo index.
        cboCounPort.SelectedIndex = oCountry.nDest
        txtCounRev02.Text = Byte2HexStr(oCountry.nRev02)
        ' One list row is filled per nRelation entry. nPolicy and nRev03 are read at the same
        ' index, so they need at least as many entries, and lvCounInfo needs at least as many
        ' rows.
        For a = 0 To oCountry.nRelation.Length - 1
            ' Relation is shown 30 below the stored value, e.g. a stored 45 shows 15 and a stored
            ' 10 shows -20.
            lvCounInfo.Items(a).SubItems(1).Text = oCountry.nRelation(a) - 30
            lvCounInfo.Items(a).SubItems(2).Text = oCountry.nPolicy(a)
            lvCounInfo.Items(a).SubItems(3).Text = oCountry.nRev03(a)
        Next

    End Sub
    Private Sub lstCoun_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstCoun.SelectedIndexChanged
        LoadCoun()
    End Sub
    Private Sub btnFleetCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFleetCfg.Click
        If (cboShipFleetCfg.SelectedIndex > 0) Then
            lstShipCfg.SelectedIndex = cboShipFleetCfg.SelectedIndex - 1
            tabMain.SelectTab(tpShipCfg)
        End If
    End Sub
    Private Sub btnShipBkupCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShipBkupCfg.Click
        If (cboShipBkupCfg.SelectedIndex > 0) Then
            lstShipCfg.SelectedIndex = cboShipBkupCfg.SelectedIndex - 1
            tabMain.SelectTab(tpShipCfg)
        End If
    End Sub

    Private Sub btnFleetItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFleetItem.Click
        If (cboFleetItem.SelectedIndex > 0) Then
            lstItemType.SelectedIndex = cboFleetItem.SelectedIndex - 1
            tabMain.SelectTab(tpItem)
        End If
    End Sub

End Class
