''' <summary>
''' The viewer's jobs through frmMain as the program starts it, over the stand-in game folder.
''' Slot 0 is the one shown at the start.
''' </summary>
Public Class tMain
#Region " Start and slots "
    <Fact>
    Public Sub StartShowsTheSlotsAndTheFirstSlotsLead()
        Using oMain As frmMain = NewMain()
            ' mGameDir writes slot 0's header as a 0 byte, "5/3/1522" padded to 12 bytes and port
            ' 0. Slot 9's header is "14/3/1531" with port byte SlotPort(9) = -1, which the menu
            ' shows as 海上.
            Assert.Equal("[01] 1522.03.05 港口0", oMain.mnuSlot0.Text)
            Assert.Equal("[10] 1531.03.14 海上", oMain.mnuSlot9.Text)
            Assert.True(oMain.mnuSlot0.Checked)
            Assert.Equal("1522年", oMain.cboYear.Text)
            Assert.Equal("10:00 AM", oMain.cboTime.Text)
            Assert.Equal("港口0", oMain.cboSlotPort.Text)
            ' WriteSlot stores cash as the 32-bit value 10000 * (s + 1), which is 10000 for slot 0
            ' and 100000 for slot 9.
            Assert.Equal(10000D, oMain.nudCash.Value)
            Assert.Equal(4995D, oMain.nudBank.Value)
            Assert.Equal(0, oMain.lstRoleLead.SelectedIndex)
            Assert.Equal("水手0·家0", oMain.lstRoleLead.Text)
            ' Lead 0's record begins with the words 0, 300 and 200, so the second fame field reads
            ' 300.
            Assert.Equal(300D, oMain.nudFame1.Value)
            Assert.Equal("2", oMain.lvRoleLeadFeat.Items(6).SubItems(1).Text)
            Assert.Equal("爵位10", oMain.cboPeerage.Text)
            ' Lead 0's description is sMsg(50), the first of the lead descriptions 50–55.
            Assert.Equal("主角說明1", oMain.txtRoleLeadDesc.Text)
            ' Item 1 of the fleet list is GetFleetName(0) = sSystem(&H55) & "1".
            Assert.Equal("葡萄牙1", oMain.cboSailorFleet.Items(1))
        End Using
    End Sub

    <Fact>
    Public Sub OpenReadsTheChangedSaveAgain()
        Using oMain As frmMain = NewMain()
            ' The header holds ten slots of 1 + 12 + 2 bytes, so slot 0's date starts at byte 1,
            ' after its leading 0.
            Using fs As New IO.FileStream(Application.StartupPath & "/koukai2.dat", IO.FileMode.Open)
                fs.Position = 1
                fs.Write(Text.Encoding.ASCII.GetBytes("31/12/1599  "), 0, 12)
                ' Slot details start at 151, after the 150 header bytes and the nRev byte. Inside
                ' WriteSlot the cash comes after 6 + 5 + 9 + 4 + 852 + 2 + 360 bytes, then 224
                ' bytes for seven countries of 32 and 84 for six leads of 14, which puts it at
                ' 1546.
                fs.Position = 151 + 1546
                fs.Write(BitConverter.GetBytes(12345), 0, 4)
            End Using
            ' Opening koukai2.dat again rereads it, so both the menu text and the cash follow the
            ' bytes just written.
            oMain.mnuFileOpen.PerformClick()
            Assert.Equal("[01] 1599.12.31 港口0", oMain.mnuSlot0.Text)
            Assert.Equal(12345D, oMain.nudCash.Value)
        End Using
    End Sub

    <Fact>
    Public Sub ASlotFromTheMenuFillsEveryPage()
        Using oMain As frmMain = NewMain()
            ' For slot 9, WriteSlot gives cash 100000 and lead 3's first fame 500 * 3 + 9 = 1509.
            ' Sailor 0's first attribute is 40 + (0 + 0 + 9) Mod 60 = 49.
            oMain.mnuSlot9.PerformClick()
            Assert.True(oMain.mnuSlot9.Checked)
            Assert.False(oMain.mnuSlot0.Checked)
            Assert.Equal("海上", oMain.cboSlotPort.Text)
            Assert.Equal(100000D, oMain.nudCash.Value)
            Assert.Equal(5904D, oMain.nudBank.Value)
            Assert.Equal(3, oMain.lstRoleLead.SelectedIndex)
            Assert.Equal(1509D, oMain.nudFame0.Value)
            Assert.Equal(49D, oMain.nudAttr0.Value)
            ' the discovery and country lists keep their items, and their pages follow the slot too
            Assert.Equal(9D, oMain.nudFindingRank.Value)
            ' In slot 9, country 0's port byte is 0 * 5 + 9 = 9, and discovery 0's rank byte is (0
            ' + 9) Mod 101 = 9.
            Assert.Equal("港口9", oMain.cboCounPort.Text)
            Assert.Equal("3", oMain.lvCounInfo.Items(0).SubItems(1).Text)
            oMain.mnuSlot1.PerformClick()
            ' Slot 1 is in port SlotPort(1) = 3, and the port button on the lead page selects that
            ' port's entry.
            Assert.Equal("港口3", oMain.cboSlotPort.Text)
            Click(oMain, oMain.tpRoleLead, oMain.btnSlotPort)
            Assert.Same(oMain.tpPort, oMain.tabMain.SelectedTab)
            Assert.Equal(3, oMain.lstPortInfo.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub AtSeaThePortButtonStays()
        Using oMain As frmMain = NewMain()
            oMain.mnuSlot9.PerformClick()
            ' Slot 9's port byte is SlotPort(9) = -1, written as 255, so the button leaves the
            ' lead page selected.
            Click(oMain, oMain.tpRoleLead, oMain.btnSlotPort)
            Assert.Same(oMain.tpRoleLead, oMain.tabMain.SelectedTab)
        End Using
    End Sub
#End Region

#Region " People "
    <Fact>
    Public Sub SailorPageAndItsJumps()
        Using oMain As frmMain = NewMain()
            ' Sailor 4 has job and country bytes 4 and 4 (職業5, 義大利) and skill byte 4 Mod 32 = 4,
            ' which sets only bit 2. Its fleet byte is 4 and its port byte is 4.
            oMain.lstSailor.SelectedIndex = 4
            Assert.Equal("04", oMain.txtSailorIdH.Text)
            Assert.Equal("水手4", oMain.txtFNameS.Text)
            Assert.Equal("家4", oMain.txtLNameS.Text)
            ' Bytes gives each newly met character the next code, so 水 and 手 get &H8173 and
            ' &H8174, numbered by the count of characters met before them. "4" is ASCII &H34, and
            ' T pads the 13-byte field with zeros.
            Assert.Equal("81 73 81 74 34 00 00 00 00 00 00 00 00", oMain.txtFNameB.Text)
            Assert.Equal(44D, oMain.nudAttr0.Value)
            Assert.Equal("職業5", oMain.cboJob.Text)
            Assert.Equal("義大利", oMain.cboSailorCoun.Text)
            Assert.Equal({False, False, True, False, False}, {oMain.chkSkill0.Checked, oMain.chkSkill1.Checked, oMain.chkSkill2.Checked, oMain.chkSkill3.Checked, oMain.chkSkill4.Checked})
            Click(oMain, oMain.tpSailor, oMain.btnSailorFleet)
            Assert.Same(oMain.tpFleet, oMain.tabMain.SelectedTab)
            ' Fleet 4 is named GetFleetName(4) = sSystem(&H55) & "5".
            Assert.Equal("葡萄牙5", oMain.txtFleetName.Text)
            Click(oMain, oMain.tpSailor, oMain.btnSailorPort)
            Assert.Equal("港口4", oMain.txtPortInfoNameS.Text)
            ' sailor 93 is at sea and in no fleet: neither button jumps
            oMain.lstSailor.SelectedIndex = 93
            ' Sailor 93 is past 69, so its fleet byte is -1. Since 93 Mod 3 = 0, its port byte is
            ' -1 too.
            Click(oMain, oMain.tpSailor, oMain.btnSailorPort)
            Click(oMain, oMain.tpSailor, oMain.btnSailorFleet)
            Assert.Same(oMain.tpSailor, oMain.tabMain.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub SupporterPageAndItsPort()
        Using oMain As frmMain = NewMain()
            ' Supporter 2's flag byte is &H10 + 2 = &H12, shown in hex as "12". Supporter 3 is
            ' odd, so its flag byte lacks &H10, and its port byte is 3 * 6 = 18.
            oMain.lstRoleSupp.SelectedIndex = 2
            Assert.Equal("出資人2", oMain.txtRoleSuppNameS.Text)
            Assert.True(oMain.chkRoleSuppContract.Checked)
            Assert.Equal(2D, oMain.nudRoleSuppRank.Value)
            Assert.Equal("12", oMain.txtRoleSuppRev.Text)
            oMain.lstRoleSupp.SelectedIndex = 3
            Assert.False(oMain.chkRoleSuppContract.Checked)
            Click(oMain, oMain.tpRoleSupp, oMain.btnRoleSuppPort)
            Assert.Same(oMain.tpPort, oMain.tabMain.SelectedTab)
            Assert.Equal(18, oMain.lstPortInfo.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub GirlPageWithAndWithoutAMission()
        Using oMain As frmMain = NewMain()
            ' Girl 2's mission byte is (2 Mod 3) * 16 + 2 Mod 7 = &H22, and its days byte is 10 +
            ' 2 = 12. The low nibble gives country 2, 土耳其. Girl 6's mission byte is 6, country 海盜,
            ' with a high nibble of 0.
            oMain.lstGirl.SelectedIndex = 2
            Assert.Equal("女神2", oMain.txtGirlNameS.Text)
            Assert.True(oMain.chkMiss.Checked)
            Assert.Equal("土耳其", oMain.cboGirlCoun.Text)
            Assert.Equal("外洋艦隊", oMain.cboGirlFleet.Text)
            Assert.Equal(12D, oMain.nudDays.Value)
            Assert.Equal("服飾", oMain.cboFavor.Text)
            Assert.True(oMain.chkTalk.Checked)
            Assert.False(oMain.chkZest.Checked)
            oMain.lstGirl.SelectedIndex = 6
            Assert.Equal("海盜", oMain.cboGirlCoun.Text)
            Assert.Equal("加勒比海盜", oMain.cboGirlFleet.Text)
            ' Odd girls are written with B(-1, 0), giving no mission, no country and 0 days. Girl
            ' 3's port byte is 3 * 4 = 12.
            oMain.lstGirl.SelectedIndex = 3
            Assert.False(oMain.chkMiss.Checked)
            Assert.Equal(-1, oMain.cboGirlCoun.SelectedIndex)
            Assert.Equal(0D, oMain.nudDays.Value)
            Click(oMain, oMain.tpGirl, oMain.btnGirlPort)
            Assert.Same(oMain.tpPort, oMain.tabMain.SelectedTab)
            Assert.Equal(12, oMain.lstPortInfo.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub MatePageAndItsSailor()
        Using oMain As frmMain = NewMain()
            ' Mate bytes are i * 4 for even i and -1 for odd i. Mate 1 is therefore blank and its
            ' button stays on the page. Mate 2 is sailor 8, named 水手8·家3 because 8 Mod 5 = 3.
            Assert.Equal("", oMain.lstMember.Items(1))
            oMain.lstMember.SelectedIndex = 1
            Assert.Equal(0, oMain.cboMemberSailor.SelectedIndex)
            Click(oMain, oMain.tpMember, oMain.btnMemberSailor)
            Assert.Same(oMain.tpMember, oMain.tabMain.SelectedTab)
            oMain.lstMember.SelectedIndex = 2
            Assert.Equal("水手8·家3", oMain.cboMemberSailor.Text)
            Assert.Equal(100D, oMain.nudPay.Value)
            Click(oMain, oMain.tpMember, oMain.btnMemberSailor)
            Assert.Same(oMain.tpSailor, oMain.tabMain.SelectedTab)
            Assert.Equal(8, oMain.lstSailor.SelectedIndex)
        End Using
    End Sub
#End Region

#Region " Ships "
    <Fact>
    Public Sub ShipTypePage()
        Using oMain As frmMain = NewMain()
            ' Ship type names are records 40–64 of the set-up table, so type 3 is record 43, 船型3.
            ' Its description is sMsg(168 + 3), written as 船型說明4.
            oMain.lstShipType.SelectedIndex = 3
            Assert.Equal("船型3", oMain.txtShipTypeName.Text)
            Assert.Equal(30D, oMain.nudShipTypeMinInd.Value)
            Assert.Equal(120D, oMain.nudShipTypeSpcCrew.Value)
            Assert.Equal(10300D, oMain.nudShipTypeStdPrice.Value)
            Assert.Equal("船型說明4", oMain.txtShipTypeDesc.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShipSetUpPageAndItsType()
        Using oMain As frmMain = NewMain()
            ' Set-ups with i Mod 5 = 4 have type -1, so set-up 4 shows no type and its button
            ' stays. Set-up 3 has type 3, gun byte 10 + 3 and crew word 100 + 3 + 0.
            oMain.lstShipCfg.SelectedIndex = 4
            Assert.Equal(0, oMain.cboShipCfgType.SelectedIndex)
            Click(oMain, oMain.tpShipCfg, oMain.btnShipCfgType)
            Assert.Same(oMain.tpShipCfg, oMain.tabMain.SelectedTab)
            oMain.lstShipCfg.SelectedIndex = 3
            Assert.Equal("船3", oMain.txtShipCfgNameS.Text)
            Assert.Equal("船型3", oMain.cboShipCfgType.Text)
            Assert.Equal(13D, oMain.nudShipCfgSpcGun.Value)
            Assert.Equal(103D, oMain.nudShipCfgSpcCrew.Value)
            Click(oMain, oMain.tpShipCfg, oMain.btnShipCfgType)
            Assert.Same(oMain.tpShipType, oMain.tabMain.SelectedTab)
            Assert.Equal("船型3", oMain.txtShipTypeName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FleetPageItsShipsAndItsJumps()
        Using oMain As frmMain = NewMain()
            ' Fleet 13's positions are (390, 330), giving 35N 65E, (1013, 400), giving 23N 168E,
            ' and the fixed (2100, 600), giving 10S 10W. Its port byte is 13 * 7 Mod 130 = 91, and
            ' odd fleets have item -1.
            oMain.lstFleet.SelectedIndex = 13
            Assert.Equal("西班牙4", oMain.txtFleetName.Text)
            Assert.Equal("35N 65E", oMain.txtFleetLatLong0.Text)
            Assert.Equal("23N 168E", oMain.txtFleetLatLong1.Text)
            Assert.Equal("10S 10W", oMain.txtFleetLatLong2.Text)
            Assert.Equal("港口91", oMain.cboFleetPort.Text)
            Assert.Equal(0, oMain.cboFleetItem.SelectedIndex)
            ' Ships 0–4 use set-ups (13 + k) Mod 40, and ships 5–9 have none and show blank.
            Assert.Equal({"船13", "船14", "船15", "船16", "船17", ""}, oMain.lstShipFleet.Items.Cast(Of String).Take(6))
            ' A ship's record uses v_n = k + s. Ship 1 is odd, so it lacks the &H10 gun flag. Ship
            ' 2 has crew 50 + 10 * 2 = 70, gun type 2 Mod 8 and the flag.
            oMain.lstShipFleet.SelectedIndex = 1
            Assert.False(oMain.chkShipFleetWithGun.Checked)
            oMain.lstShipFleet.SelectedIndex = 2
            Assert.Equal("順位3", oMain.cboShipFleetOdr.Text)
            Assert.Equal(70D, oMain.nudShipFleetCrew.Value)
            Assert.Equal("火砲3", oMain.cboShipFleetGunType.Text)
            Assert.True(oMain.chkShipFleetWithGun.Checked)
            Click(oMain, oMain.tpFleet, oMain.btnFleetItem)
            Assert.Same(oMain.tpFleet, oMain.tabMain.SelectedTab)
            ' The set-up button follows the selected ship 2, which uses set-up 15. Fleet 13's
            ' sailor byte is 13.
            Click(oMain, oMain.tpFleet, oMain.btnFleetCfg)
            Assert.Same(oMain.tpShipCfg, oMain.tabMain.SelectedTab)
            Assert.Equal("船15", oMain.txtShipCfgNameS.Text)
            Click(oMain, oMain.tpFleet, oMain.btnFleetSailor)
            Assert.Equal("水手13", oMain.txtFNameS.Text)
            Click(oMain, oMain.tpFleet, oMain.btnFleetPort)
            Assert.Equal("港口91", oMain.txtPortInfoNameS.Text)
            ' Fleet 12 is even, so its item byte is 12, and the item button now leaves the fleet
            ' page.
            oMain.lstFleet.SelectedIndex = 12
            Click(oMain, oMain.tpFleet, oMain.btnFleetItem)
            Assert.Same(oMain.tpItem, oMain.tabMain.SelectedTab)
            Assert.Equal("物品12", oMain.txtItemTypeNameS.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BackupShipPageAndItsSetUp()
        Using oMain As frmMain = NewMain()
            ' Odd backup ships have set-up -1 and an odd v_n without the gun flag. Ship 4 has
            ' set-up 4, crew 50 + 40 = 90 and gun type 4 Mod 8 = 4, shown as 火砲5.
            oMain.lstShipBkup.SelectedIndex = 3
            Assert.Equal(0, oMain.cboShipBkupCfg.SelectedIndex)
            Assert.False(oMain.chkShipBkupWithGun.Checked)
            oMain.lstShipBkup.SelectedIndex = 4
            Assert.Equal("船4", oMain.cboShipBkupCfg.Text)
            Assert.Equal(90D, oMain.nudShipBkupCrew.Value)
            Assert.Equal("火砲5", oMain.cboShipBkupGunType.Text)
            Assert.True(oMain.chkShipBkupWithGun.Checked)
            Click(oMain, oMain.tpShipBkup, oMain.btnShipBkupCfg)
            Assert.Same(oMain.tpShipCfg, oMain.tabMain.SelectedTab)
            Assert.Equal(4, oMain.lstShipCfg.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub ShipLoadPageForFleetBackupAndUnusedLoads()
        Using oMain As frmMain = NewMain()
            ' Each load's ship byte is 255 when i Mod 10 >= 5, otherwise i for i below 10 and &H80
            ' + i from 10 on. Loads 0–4 are fleet loads, 5–9 are unused and 12 is a backup.
            oMain.tabMain.SelectTab(oMain.tpShipLoad)
            Assert.Equal({"船0", "船4", "", "船0", "", "船2"}, {0, 4, 5, 10, 11, 12}.Select(Function(n) CStr(oMain.lstShipLoad.Items(n))))
            ' Load 2's first goods byte is 2 Mod 46, shown as 商品3. Load 12 shows as a backup, and
            ' load 7 carries 255 and shows as not valid.
            oMain.lstShipLoad.SelectedIndex = 2
            Assert.True(oMain.chkShipLoadValid.Checked)
            Assert.False(oMain.chkBkup.Checked)
            Assert.True(oMain.cboShipLoadSailor.Visible)
            Assert.Equal("水手2·家2", oMain.cboShipLoadSailor.Text)
            Assert.Equal(302D, oMain.nudWater.Value)
            Assert.Equal("商品3", oMain.cboGoodsType0.Text)
            Assert.Equal("雕像3", oMain.cboStatue.Text)
            oMain.lstShipLoad.SelectedIndex = 12
            Assert.Equal("船2", oMain.txtShipLoadName.Text)
            Assert.True(oMain.chkBkup.Checked)
            Assert.True(oMain.cboShipLoadPort.Visible)
            Assert.Equal("港口12", oMain.cboShipLoadPort.Text)
            oMain.lstShipLoad.SelectedIndex = 7
            Assert.False(oMain.chkShipLoadValid.Checked)
        End Using
    End Sub
#End Region

#Region " World "
    <Fact>
    Public Sub PortPageWithAndWithoutBusinessAndShipyard()
        Using oMain As frmMain = NewMain()
            ' Port 2's words (32, 160) give 63N 5E. Business records exist only for ports 0–99, so
            ' port 105 hides the business tabs.
            oMain.tabMain.SelectTab(oMain.tpPort)
            oMain.lstPortInfo.SelectedIndex = 2
            Assert.Equal("63N 5E", oMain.txtPortInfoLatLong.Text)
            Assert.True(oMain.tabPortBiz.Visible)
            ' Port 2's business level is 100 + 2 * 9 = 118, and its style byte 2 Mod 13 gives
            ' sMsg(&H183) = 商業風格3. The third supporter byte is 2 * 10 + 2 = 22, and the shop bytes
            ' are 3, 0, -1 and 99 - 2 = 97.
            Assert.Equal(118D, oMain.nudPortBizBizLv.Value)
            Assert.Equal("商業風格3", oMain.cboPortBizBizStyle.Text)
            Assert.Equal("酒3", oMain.cboPortBizDrink.Text)
            Assert.Equal("商品3", oMain.cboPortBizSLPId.Text)
            Assert.Equal("22", oMain.lvPortBizSupp.Items(2).SubItems(1).Text)
            Assert.Equal({"物品3", "", "", "物品97"}, oMain.lvPortBizShop.Items.Cast(Of ListViewItem).Select(Function(o) o.SubItems(1).Text))
            oMain.tabPortBiz.SelectTab(oMain.tpInd)
            ' Shipyard 1 sits in port 2, with types (5 + k) Mod 25 for three entries and -1 for
            ' two. Port 1 has no shipyard.
            Assert.True(oMain.lvShipYard.Visible)
            Assert.Equal({"船型5", "船型6", "船型7", "", ""}, oMain.lvShipYard.Items.Cast(Of ListViewItem).Select(Function(o) o.Text))
            oMain.lstPortInfo.SelectedIndex = 1
            Assert.False(oMain.lvShipYard.Visible)
            oMain.lstPortInfo.SelectedIndex = 105
            Assert.Equal("港口105", oMain.txtPortInfoNameS.Text)
            Assert.False(oMain.tabPortBiz.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DiscoveryPage()
        Using oMain As frmMain = NewMain()
            ' Discovery 5's words (105, 140) give 66N 17E. Its last byte is 5 + (80 And &HF0) =
            ' &H55, whose low bits 5 give 發現6.
            oMain.lstFinding.SelectedIndex = 5
            Assert.Equal("發現物6", oMain.txtFindingNameS.Text)
            Assert.Equal("發現物說明6", oMain.txtFindingDesc.Text)
            Assert.Equal("66N 17E", oMain.txtFindingLatLong.Text)
            Assert.Equal("重要D", oMain.lblFindingImp.Text)
            Assert.Equal("40", oMain.txtFindingFame.Text)
            Assert.Equal("1250", oMain.txtFindingReward.Text)
            Assert.Equal("發現6", oMain.cboFindingType.Text)
            Assert.Equal({False, True, False, True, True}, {oMain.chkFindingHidden.Checked, oMain.chkFindingFound.Checked, oMain.chkFindingBest.Checked, oMain.chkFindingReport.Checked, oMain.chkFindingRev2.Checked})
        End Using
    End Sub

    <Fact>
    Public Sub ItemPageAndTheHeldItems()
        Using oMain As frmMain = NewMain()
            oMain.tabMain.SelectTab(oMain.tpItem)
            ' Item 7's category byte is 7 Mod 14 + (7 Mod 3) * 16 = &H17, so 物品類8 comes from the
            ' low nibble and "01" from the high one. Its description is sItemDesc(7).
            oMain.lstItemType.SelectedIndex = 7
            Assert.Equal("物品7", oMain.txtItemTypeNameS.Text)
            Assert.Equal(4500D, oMain.nudItemTypePrice.Value)
            Assert.Equal("物品類8", oMain.cboItemTypeCate.Text)
            Assert.Equal("01", oMain.txtItemTypeRev.Text)
            Assert.Equal("物品說明8", oMain.txtItemTypeDesc.Text)
            ' Held item bytes are i * 5 for even i and -1 for odd i, giving 物品0, a blank and 物品10.
            ' Selecting the blank entry keeps item type 7.
            Assert.Equal({"物品0", "", "物品10"}, oMain.lvItemHold.Items.Cast(Of ListViewItem).Take(3).Select(Function(o) o.Text))
            oMain.lvItemHold.Items(1).Selected = True
            Assert.Equal(7, oMain.lstItemType.SelectedIndex)
            oMain.lvItemHold.Items(1).Selected = False
            oMain.lvItemHold.Items(2).Selected = True
            Assert.Equal("物品10", oMain.txtItemTypeNameS.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CountryPageAndItsPort()
        Using oMain As frmMain = NewMain()
            ' Country 2's gain word is 100 * 2 + 0 = 200, and its port byte is 2 * 5 = 10.
            oMain.lstCoun.SelectedIndex = 2
            Assert.Equal("土耳其", oMain.txtCounNameS.Text)
            Assert.Equal(200D, oMain.nudCounGain.Value)
            Assert.Equal("港口10", oMain.cboCounPort.Text)
            Assert.Equal({"-1", "5"}, {oMain.lvCounInfo.Items(3).SubItems(1).Text, oMain.lvCounInfo.Items(3).SubItems(2).Text})
            Click(oMain, oMain.tpCountry, oMain.btnCounPort)
            Assert.Same(oMain.tpPort, oMain.tabMain.SelectedTab)
            Assert.Equal("港口10", oMain.txtPortInfoNameS.Text)
        End Using
    End Sub
#End Region

#Region " Menus "
    <Fact>
    Public Sub SystemMenuShowsAGameTextFile()
        Using oMain As frmMain = NewMain()
            ' snr1.mes holds 20 strings from &H1260, 劇情1之1 through 劇情1之20. The dialog action here
            ' does nothing.
            Dim oText As frmText = OnDialog(Of frmText)(oMain.mnuSnr1Mes, Sub(o) Return)
            Assert.Equal(20, oText.txtTab.Lines.Length)
            Assert.Equal("劇情1之1", oText.txtTab.Lines(0))
        End Using
    End Sub

    <Fact>
    Public Sub Big5TableAroundACharacter()
        Using oMain As frmMain = NewMain()
            Dim sFound As String = Nothing
            Dim oBig5 As frmBIG5CP = OnDialog(Of frmBIG5CP)(oMain.mnuBIG5CP,
                Sub(o)
                    o.txtTarget.Text = "海"
                    o.btnSearch.PerformClick()
                    sFound = o.txtResult.Text
                    o.txtTarget.Text = ""
                    o.btnSearch.PerformClick()
                End Sub)
            Assert.StartsWith("海", sFound.Split({vbCrLf}, StringSplitOptions.None)(10))
            Assert.Equal("", oBig5.txtResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CodeToolThroughTheMenu()
        Using oMain As frmMain = NewMain()
            ' 港口3 encodes to four bytes for 港口 plus &H33, the same five bytes as port 3's name
            ' field in slot 0.
            Dim oTransit As frmTransit = OnDialog(Of frmTransit)(oMain.mnuTransit,
                Sub(o)
                    o.txtChar.Text = "港口3"
                    o.btn2Code.PerformClick()
                End Sub)
            Assert.Equal(Byte2HexStr(mKouKai2.oSaveSlot(0).oPortInfo(3).nName, 0, 5), oTransit.txtCode.Text)
        End Using
    End Sub
#End Region
End Class
