Option Strict Off
Option Explicit On

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Fills the editor form from the in-memory save slots. Choosing a slot from the menu sets
	''' idxSaveSlot and rebuilds every list and combo box from that slot's arrays, then reselects
	''' the remembered entry of each list. Each list's selection handler calls a matching Load
	''' routine, which copies the chosen index into its shared idx field and pushes that record's
	''' fields into the detail controls. Records that point to other records by index are shown
	''' through combo boxes that LoadSlot fills, so those combos must be filled before any record is
	''' loaded. A stored reference of -1 means none, so combos that begin with a blank or at-sea
	''' entry are selected at the stored value plus one.
	''' </summary>
	Public Sub LoadSlot()
		' Every slot menu check is cleared before the current one is set, so exactly one is
		' checked for slots 0 to 9 and none for any other idxSaveSlot value.
		mnuSlot0.Checked = False
		mnuSlot1.Checked = False
		mnuSlot2.Checked = False
		mnuSlot3.Checked = False
		mnuSlot4.Checked = False
		mnuSlot5.Checked = False
		mnuSlot6.Checked = False
		mnuSlot7.Checked = False
		mnuSlot8.Checked = False
		mnuSlot9.Checked = False
		
		Select Case idxSaveSlot
			Case 0
				mnuSlot0.Checked = True
			Case 1
				mnuSlot1.Checked = True
			Case 2
				mnuSlot2.Checked = True
			Case 3
				mnuSlot3.Checked = True
			Case 4
				mnuSlot4.Checked = True
			Case 5
				mnuSlot5.Checked = True
			Case 6
				mnuSlot6.Checked = True
			Case 7
				mnuSlot7.Checked = True
			Case 8
				mnuSlot8.Checked = True
			Case 9
				mnuSlot9.Checked = True
		End Select
		
		' Every list below is rebuilt from the chosen slot and replaces whatever the previous slot
		' left in it.
		With oSaveSlot(idxSaveSlot)
			
			Dim i As Integer
			
			cboSlotPort.Items.Clear()
			cboSailorPort.Items.Clear()
			cboRoleSuppPort.Items.Clear()
			cboGirlPort.Items.Clear()
			cboFleetPort.Items.Clear()
			cboShipLoadPort.Items.Clear()
			lstPortInfo.Items.Clear()
			cboCounPort.Items.Clear()
			
			' Only the slot and sailor port combos get this leading at-sea entry. Their stored
			' port numbers are therefore shown at value plus one, while the other port combos use
			' the stored value directly.
			cboSlotPort.Items.Add("海上")
			cboSailorPort.Items.Add("海上")
			For i = 0 To .oPortInfo.Length - 1
				cboSlotPort.Items.Add(.oPortInfo(i).sName)
				cboSailorPort.Items.Add(.oPortInfo(i).sName)
				cboRoleSuppPort.Items.Add(.oPortInfo(i).sName)
				cboGirlPort.Items.Add(.oPortInfo(i).sName)
				cboFleetPort.Items.Add(.oPortInfo(i).sName)
				cboShipLoadPort.Items.Add(.oPortInfo(i).sName)
				lstPortInfo.Items.Add(.oPortInfo(i).sName)
				cboCounPort.Items.Add(.oPortInfo(i).sName)
			Next 
			
			lstRoleLead.Items.Clear()
			' The loop length comes from oRoleLead but the text comes from the first entries of
			' oSailor, so oSailor must hold at least as many entries as oRoleLead.
			For i = 0 To .oRoleLead.Length - 1
				lstRoleLead.Items.Add(.oSailor(i).Name)
			Next 
			
			lstSailor.Items.Clear()
			cboMemberSailor.Items.Clear()
			cboFleetSailor.Items.Clear()
			cboShipLoadSailor.Items.Clear()
			
			' The blank first entry stands for a stored sailor index of -1. cboShipLoadSailor gets
			' no blank, so its entries line up with oSailor indexes directly.
			cboMemberSailor.Items.Add("")
			cboFleetSailor.Items.Add("")
			For i = 0 To .oSailor.Length - 1
				lstSailor.Items.Add(.oSailor(i).Name)
				cboMemberSailor.Items.Add(.oSailor(i).Name)
				cboFleetSailor.Items.Add(.oSailor(i).Name)
				cboShipLoadSailor.Items.Add(.oSailor(i).Name)
			Next 
			
			lstRoleSupp.Items.Clear()
			For i = 0 To .oRoleSupp.Length - 1
				lstRoleSupp.Items.Add(.oRoleSupp(i).sName)
			Next 
			
			lstGirl.Items.Clear()
			For i = 0 To .oGirl.Length - 1
				lstGirl.Items.Add(.oGirl(i).sName)
			Next 
			
			lstMember.Items.Clear()
			For i = 0 To .nMember.Length - 1
				' A member slot holding -1 is empty and is shown as a blank line; any other value
				' indexes oSailor.
				If .nMember(i) >= 0 Then
					lstMember.Items.Add(.oSailor(.nMember(i)).Name)
				Else
					lstMember.Items.Add("")
				End If
			Next 
			
			lstFleet.Items.Clear()
			For i = 0 To .oFleet.Length - 1
				' Fleet names come from GetFleetName by fleet index, the same call LoadFleet uses
				' for its name box.
				lstFleet.Items.Add(GetFleetName(i))
			Next 
			
			cboShipFleetCfg.Items.Clear()
			cboShipBkupCfg.Items.Clear()
			
			' The blank entries let a ship's nCfg of -1 select index 0; an nCfg of 3 selects index
			' 4, which is the name of oShipCfg(3).
			cboShipFleetCfg.Items.Add("")
			cboShipBkupCfg.Items.Add("")
			
			lstShipCfg.Items.Clear()
			For i = 0 To .oShipCfg.Length - 1
				cboShipFleetCfg.Items.Add(.oShipCfg(i).sName)
				cboShipBkupCfg.Items.Add(.oShipCfg(i).sName)
				lstShipCfg.Items.Add(.oShipCfg(i).sName)
			Next 
			
			cboGoodsType0.Items.Clear()
			cboGoodsType1.Items.Clear()
			cboGoodsType2.Items.Clear()
			cboGoodsType3.Items.Clear()
			cboGoodsType4.Items.Clear()
			
			cboGoodsType0.Items.Add("")
			cboGoodsType1.Items.Add("")
			cboGoodsType2.Items.Add("")
			cboGoodsType3.Items.Add("")
			cboGoodsType4.Items.Add("")
			' The goods combos hold a blank plus sSystem entries 0 through 45, so a goods type of
			' -1 shows blank and type k shows sSystem(k).
			For i = 0 To 45
				cboGoodsType0.Items.Add(sSystem(i))
				cboGoodsType1.Items.Add(sSystem(i))
				cboGoodsType2.Items.Add(sSystem(i))
				cboGoodsType3.Items.Add(sSystem(i))
				cboGoodsType4.Items.Add(sSystem(i))
			Next 
			
			cboStatue.Items.Clear()
			' cboStatue holds sSystem entries 120 to 130 with no blank, so a stored nStatue of 0
			' shows sSystem(120).
			For i = 120 To 130
				cboStatue.Items.Add(sSystem(i))
			Next 
			
			cboShipCfgType.Items.Clear()
			lstShipType.Items.Clear()
			
			cboShipCfgType.Items.Add("")
			
			' Ship types are the configurations after the first oShipLoad.Length entries. With 20
			' load records, type 0 is named by oShipCfg(20), and LoadShipType reads oShipType at
			' the same list position.
			For i = .oShipLoad.Length To .oShipCfg.Length - 1
				cboShipCfgType.Items.Add(.oShipCfg(i).sName)
				lstShipType.Items.Add(.oShipCfg(i).sName)
			Next 
			lstShipBkup.Items.Clear()
			For i = 0 To .oShipInfoBkup.Length - 1
				' Backup ship names are read from cboShipBkupCfg, so that combo must already be
				' filled, as it is above; an nCfg of -1 yields the blank entry.
				lstShipBkup.Items.Add(cboShipBkupCfg.Items.Item(.oShipInfoBkup(i).nCfg+1))
			Next 
			
			lstItemType.Items.Clear()
			cboFleetItem.Items.Clear()
			
			cboFleetItem.Items.Add("")
			For i = 0 To .oItemType.Length - 1
				lstItemType.Items.Add(.oItemType(i).sName)
				cboFleetItem.Items.Add(.oItemType(i).sName)
			Next 
			
			' nDtm holds year, month, day and time as zero-based combo indexes.
			cboYear.SelectedIndex = .nDtm(0)
			cboMonth.SelectedIndex = .nDtm(1)
			cboDay.SelectedIndex = .nDtm(2)
			cboTime.SelectedIndex = .nDtm(3)
			
			' An nDtlPort of -1 means at sea and selects the leading entry.
			cboSlotPort.SelectedIndex = .nDtlPort + 1
			
			nudPortX.Value = .nPortPlayerXY(0)
			nudPortY.Value = .nPortPlayerXY(1)
			nudMapFame.Value = .nMapFame
			nudCash.Value = .nCash
			nudBank.Value = .Bank
			
			' Setting each selection raises that list's change handler, which loads the record
			' into the detail controls. The remembered indexes from the last viewed slot are
			' reused, so each must still fit within the new slot's list length; a value of -1
			' leaves the list unselected.
			lstRoleLead.SelectedIndex = .nPlayer
			lstSailor.SelectedIndex = idxSailor
			lstRoleSupp.SelectedIndex = idxRoleSupp
			lstGirl.SelectedIndex = idxGirl
			lstMember.SelectedIndex = idxMember
			' Selecting a fleet runs LoadFleet, which rebuilds lstShipFleet and reselects
			' idxShipFleet.
			lstFleet.SelectedIndex = idxFleet
			' The ship-load list has to be rebuilt before its selection is set, or idxShipLoad
			' would point into an empty list.
			LoadShipLoadLst()
			lstShipLoad.SelectedIndex = idxShipLoad
			lstShipCfg.SelectedIndex = idxShipCfg
			lstShipBkup.SelectedIndex = idxShipBkup
			lstShipType.SelectedIndex = idxShipType
			lstPortInfo.SelectedIndex = idxPortInfo
			
			' lstFinding and lstCoun keep their items from one slot to the next, so reselecting the
			' same entry raises no change event: their pages are then loaded directly.
			If lstFinding.SelectedIndex = idxFinding Then LoadFinding() Else lstFinding.SelectedIndex = idxFinding
			lstItemType.SelectedIndex = idxItemType
			
			' lvItemHold must already have at least as many rows as nItemHold has entries. A hold
			' of -1 is shown blank; any other value names an oItemType entry.
			For i = 0 To .nItemHold.Length - 1
				If .nItemHold(i) >= 0 Then
					lvItemHold.Items(i).Text = .oItemType(.nItemHold(i)).sName
				Else
					lvItemHold.Items(i).Text = ""
				End If
			Next 
			If lstCoun.SelectedIndex = idxCoun Then LoadCoun() Else lstCoun.SelectedIndex = idxCoun
		End With
	End Sub
	
	''' <summary>
	''' Each slot menu item only records its slot number and then reloads the whole form through
	''' LoadSlot.
	''' </summary>
	Private Sub mnuSlot0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot0.Click
		idxSaveSlot = 0
		LoadSlot()
	End Sub
	Private Sub mnuSlot1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot1.Click
		idxSaveSlot = 1
		LoadSlot()
	End Sub
	Private Sub mnuSlot2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot2.Click
		idxSaveSlot = 2
		LoadSlot()
	End Sub
	Private Sub mnuSlot3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot3.Click
		idxSaveSlot = 3
		LoadSlot()
	End Sub
	Private Sub mnuSlot4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot4.Click
		idxSaveSlot = 4
		LoadSlot()
	End Sub
	Private Sub mnuSlot5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot5.Click
		idxSaveSlot = 5
		LoadSlot()
	End Sub
	Private Sub mnuSlot6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot6.Click
		idxSaveSlot = 6
		LoadSlot()
	End Sub
	Private Sub mnuSlot7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot7.Click
		idxSaveSlot = 7
		LoadSlot()
	End Sub
	Private Sub mnuSlot8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot8.Click
		idxSaveSlot = 8
		LoadSlot()
	End Sub
	Private Sub mnuSlot9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSlot9.Click
		idxSaveSlot = 9
		LoadSlot()
	End Sub
	
	Public Sub LoadRoleLead()
		Dim i As Integer
		
		' The list's current selection is used directly and is not stored in a shared index, so an
		' entry must be selected to index oRoleLead.
		With oSaveSlot(idxSaveSlot).oRoleLead(lstRoleLead.SelectedIndex)
			nudFame0.Value = .nFame(0)
			nudFame1.Value = .nFame(1)
			nudFame2.Value = .nFame(2)
			
			For i = 0 To .nFeat.Length - 1
				' Feat values are stored offset by 100, so a stored 112 shows 12 and a stored 95
				' shows -5. lvRoleLeadFeat needs a row for every nFeat entry.
				lvRoleLeadFeat.Items(i).SubItems(1).Text = CStr(.nFeat(i) - 100)
			Next 
			
			cboPeerage.SelectedIndex = .nPeerage
			
			' The description is the sMsg entry at 50 plus the role-lead position.
			txtRoleLeadDesc.Text = sMsg(50 + lstRoleLead.SelectedIndex)
		End With
	End Sub
	
	Private Sub lstRoleLead_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRoleLead.SelectedIndexChanged
		LoadRoleLead()
	End Sub
	
	Public Sub LoadSailor()
		' Storing the selection in idxSailor first lets LoadSlot restore the same sailor after a
		' slot change.
		idxSailor = lstSailor.SelectedIndex
		With oSaveSlot(idxSaveSlot).oSailor(idxSailor)
			txtSailorIdD.Text = CStr(idxSailor)
			' Shows the index as two hex digits, so 26 shows 1A.
			txtSailorIdH.Text = Format(idxSailor, "X2")
			txtFNameS.Text = .sFName
			txtLNameS.Text = .sLName
			' The raw name bytes are shown through Byte2HexStr next to the decoded text.
			txtFNameB.Text = Byte2HexStr(.nFName)
			txtLNameB.Text = Byte2HexStr(.nLName)
			
			nudPic0.Value = .nPic(0)
			nudPic1.Value = .nPic(1)
			nudAttr0.Value = .nAttr(0)
			nudAttr1.Value = .nAttr(1)
			nudAttr2.Value = .nAttr(2)
			nudAttr3.Value = .nAttr(3)
			nudAttr4.Value = .nAttr(4)
			nudAttr5.Value = .nAttr(5)
			nudAttr6.Value = .nAttr(6)
			
			nudLuck.Value = .nLuck
			' Ranks are stored from zero and shown from one, so a stored 0 shows 1.
			nudSailRank.Value = .nSailRank + 1
			nudCombatRank.Value = .nCombatRank + 1
			nudSailExp.Value = .nSailExp
			nudCombatExp.Value = .nCombatExp
			nudSailorAge.Value = .nAge
			
			' Fleet and port are -1 when absent and map to the leading blank or at-sea entry,
			' while the job indexes cboJob directly.
			cboSailorFleet.SelectedIndex = .nFleet + 1
			cboSailorPort.SelectedIndex = .nPort + 1
			cboJob.SelectedIndex = .nJob
			
			txtSailorRev1.Text = Byte2HexStr(.nRev)
			
			chkSkill0.Checked = .Skill(0)
			chkSkill1.Checked = .Skill(1)
			chkSkill2.Checked = .Skill(2)
			chkSkill3.Checked = .Skill(3)
			chkSkill4.Checked = .Skill(4)
			
			txtSailorRev2.Text = .Rev2
			
			cboSailorCoun.SelectedIndex=.Nation
		End With
	End Sub
	
	Private Sub lstSailor_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstSailor.SelectedIndexChanged
		LoadSailor()
	End Sub
	
	
	Public Sub LoadRoleSupp()
		idxRoleSupp = lstRoleSupp.SelectedIndex
		With oSaveSlot(idxSaveSlot).oRoleSupp(idxRoleSupp)
			txtRoleSuppIdD.Text = CStr(idxRoleSupp)
			txtRoleSuppIdH.Text = String.Format("{0:X2}", idxRoleSupp)
			txtRoleSuppNameS.Text = .sName
			txtRoleSuppNameB.Text = Byte2HexStr(.nName)
			
			nudRoleSuppPic0.Value = .nPic(0)
			nudRoleSuppPic1.Value = .nPic(1)
			
			chkRoleSuppContract.Checked = .Contract
			
			nudRoleSuppRank.Value = .Rank
			
			txtRoleSuppRev.Text = Byte2HexStr(.nState)
			
			' cboRoleSuppPort has no leading entry, so nPort selects the port directly, unlike
			' cboSailorPort.
			cboRoleSuppPort.SelectedIndex = .nPort
		End With
	End Sub
	
	Private Sub lstRoleSupp_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstRoleSupp.SelectedIndexChanged
		LoadRoleSupp()
	End Sub
	Public Sub LoadGirl()
		idxGirl = lstGirl.SelectedIndex
		With oSaveSlot(idxSaveSlot).oGirl(idxGirl)
			txtGirlIdD.Text = CStr(idxGirl)
			txtGirlIdH.Text = String.Format("{0:X2}", idxGirl)
			txtGirlNameS.Text = .sName
			txtGirlNameB.Text = Byte2HexStr(.nName)
			nudGirlAge.Value = .nAge
			cboGirlPort.SelectedIndex = .nPort
			
			nudGirlHeart.Value = .nHeart
			' An nMissTarget of -1 means no mission. The mission controls are then cleared and
			' nudDays is reset to zero rather than keeping the previous companion's values.
			If .nMissTarget = -1 Then
				chkMiss.Checked = False
				cboGirlCoun.SelectedIndex = -1
				cboGirlFleet.SelectedIndex = -1
				nudDays.Value = 0
			Else
				chkMiss.Checked = True
				' The country must be set before the fleet, because a country change rebuilds
				' cboGirlFleet's items and would drop any fleet selection made earlier.
				cboGirlCoun.SelectedIndex = .MissCountry
				cboGirlFleet.SelectedIndex = .MissFleet
				nudDays.Value = .nMissDays
			End If
			
			chkBoss.Checked = .Boss
			cboFavor.SelectedIndex = .Favor
			chkTalk.Checked = .Talk
			chkZest.Checked = .Zest
		End With
	End Sub
	
	Private Sub lstGirl_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstGirl.SelectedIndexChanged
		LoadGirl()
	End Sub
	
	Private Sub cboGirlCoun_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboGirlCoun.SelectedIndexChanged
		' The three fleet choices are rebuilt on every country change. Positions 0 to 5, and also
		' -1 when the country is cleared, get the first set and anything higher gets the second,
		' so MissFleet is read against the set that matches MissCountry.
		cboGirlFleet.Items.Clear()
		If cboGirlCoun.SelectedIndex < 6 Then
			cboGirlFleet.Items.Add("商船")
			cboGirlFleet.Items.Add("警備艦隊")
			cboGirlFleet.Items.Add("外洋艦隊")
		Else
			cboGirlFleet.Items.Add("加勒比海盜")
			cboGirlFleet.Items.Add("北非海盜")
			cboGirlFleet.Items.Add("私掠船隊")
		End If
	End Sub
	
	Public Sub LoadMember()
		idxMember = lstMember.SelectedIndex

		With oSaveSlot(idxSaveSlot)
			txtMemberIdD.Text = CStr(idxMember)
			txtMemberIdH.Text = String.Format("{0:X2}", idxMember)
			
			' A member slot of -1 selects the blank first entry of cboMemberSailor.
			cboMemberSailor.SelectedIndex = .nMember(idxMember) + 1
			' Salary is stored in tens, so a stored 25 shows as 250.
			nudPay.Value = cSaveSlot.nSalaryScale * .nSalary(idxMember)
		End With
	End Sub
	
	Private Sub lstMember_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstMember.SelectedIndexChanged
		LoadMember()
	End Sub
	
	Public Sub LoadFleet()
		idxFleet = lstFleet.SelectedIndex
		
		With oSaveSlot(idxSaveSlot).oFleet(idxFleet)
			txtFleetIdD.Text = CStr(idxFleet)
			txtFleetIdH.Text = String.Format("{0:X2}", idxFleet)
			txtFleetName.Text = GetFleetName(idxFleet)
			
			' nXY holds three coordinate pairs at positions 0/1, 2/3 and 4/5. Each latitude and
			' longitude text is computed from the values just placed in the spin boxes.
			nudFleetX0.Value = .nXY(0)
			nudFleetY0.Value = .nXY(1)
			txtFleetLatLong0.Text = GetLatLong(nudFleetX0.Value, nudFleetY0.Value)
			nudFleetX1.Value = .nXY(2)
			nudFleetY1.Value = .nXY(3)
			txtFleetLatLong1.Text = GetLatLong(nudFleetX1.Value, nudFleetY1.Value)
			nudFleetX2.Value = .nXY(4)
			nudFleetY2.Value = .nXY(5)
			txtFleetLatLong2.Text = GetLatLong(nudFleetX2.Value, nudFleetY2.Value)
			
			txtFleetRev01.Text = Byte2HexStr(.nRev01)
			' cboFleetPort has no at-sea entry, so nDestPort is used as stored. Item and sailor
			' are -1 when absent and shift by one onto the blank entries.
			cboFleetPort.SelectedIndex = .nDestPort
			cboFleetItem.SelectedIndex = .nItem + 1
			cboFleetSailor.SelectedIndex = .nSailor + 1
			txtFleetRev02.Text = Byte2HexStr(.nRev02)
			
			' The fleet's ship list is rebuilt on every fleet change and named through
			' cboShipFleetCfg at nCfg plus one. Reselecting idxShipFleet then loads that ship, so
			' the index must fit the new fleet's ship count.
			lstShipFleet.Items.Clear()
			Dim i As Integer
			For i = 0 To .oShipInfo.Length - 1
				lstShipFleet.Items.Add(cboShipFleetCfg.Items(.oShipInfo(i).nCfg+1))
			Next 
			lstShipFleet.SelectedIndex = idxShipFleet
		End With
	End Sub
	
	Private Sub lstFleet_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstFleet.SelectedIndexChanged
		LoadFleet()
	End Sub
	
	Public Sub LoadShipFleet()
		idxShipFleet = lstShipFleet.SelectedIndex
		
		With oSaveSlot(idxSaveSlot).oFleet(idxFleet).oShipInfo(idxShipFleet)
			' The order combo mirrors the ship's position within the fleet.
			cboShipFleetOdr.SelectedIndex  = idxShipFleet
			nudShipFleetCrew.Value = .nCrew
			nudShipFleetDurLeft.Value = .nDurLeft
			nudShipFleetDurMax.Value = .nDurMax
			nudShipFleetTurn.Value = .nTurn
			nudShipFleetDrive.Value = .nDrive
			nudShipFleetGunQty.Value = .nGunQty
			cboShipFleetCfg.SelectedIndex = .nCfg + 1
			cboShipFleetGunType.SelectedIndex = .GunType
			chkShipFleetWithGun.Checked = .WithGun
			
		End With
	End Sub
	
	Private Sub lstShipFleet_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstShipFleet.SelectedIndexChanged
		LoadShipFleet()
	End Sub
	
	Public Sub LoadShipCfg()
		idxShipCfg = lstShipCfg.SelectedIndex
		With oSaveSlot(idxSaveSlot).oShipCfg(idxShipCfg)
			txtShipCfgIdD.Text = CStr(idxShipCfg)
			txtShipCfgIdH.Text = String.Format("{0:X2}", idxShipCfg)
			
			txtShipCfgNameS.Text = .sName
			txtShipCfgNameB.Text = Byte2HexStr(.nName)
			' An nType of -1 selects the blank entry; type k selects the name of
			' oShipCfg(oShipLoad.Length + k), which matches the type list built in LoadSlot.
			cboShipCfgType.SelectedIndex = .nType + 1
			txtShipCfgRev.Text = Byte2HexStr(.nRev)
			nudShipCfgSpcGun.Value = .nSpcGun
			nudShipCfgSpcCrew.Value = .nSpcCrew
			nudShipCfgSpcOth.Value = .nSpcOth
		End With
	End Sub
	
	Private Sub lstShipCfg_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstShipCfg.SelectedIndexChanged
		LoadShipCfg()
	End Sub
	
	Public Sub LoadShipLoadLst()
		Dim i As Integer
		Dim fleet() As cShipInfo
		Dim cfg() As cShipCfg
		cfg = oSaveSlot(idxSaveSlot).oShipCfg
		lstShipLoad.Items.Clear()
		
		' The first block of entries comes from the player's fleet, found through the player's
		' sailor record, so that sailor's nFleet must be a valid fleet index.
		fleet = oSaveSlot(idxSaveSlot).oFleet(oSaveSlot(idxSaveSlot).oSailor(oSaveSlot(idxSaveSlot).nPlayer).nFleet).oShipInfo
		For i = 0 To fleet.Length - 1
			' Ships whose nCfg is below zero still get a blank line, which keeps list positions
			' aligned with oShipLoad.
			If fleet(i).nCfg >= 0 Then
				lstShipLoad.Items.Add(cfg(fleet(i).nCfg).sName)
			Else
				lstShipLoad.Items.Add("")
			End If
		Next 
		
		' Backup ships follow the fleet ships. With 5 fleet ships, list position 7 shows backup
		' ship 2, and LoadShipLoad reads oShipLoad(7) for it.
		fleet = oSaveSlot(idxSaveSlot).oShipInfoBkup
		For i = 0 To fleet.Length - 1
			If fleet(i).nCfg >= 0 Then
				lstShipLoad.Items.Add(cfg(fleet(i).nCfg).sName)
			Else
				lstShipLoad.Items.Add("")
			End If
		Next 
	End Sub
	
	Public Sub LoadShipLoad()
		idxShipLoad = lstShipLoad.SelectedIndex
		With oSaveSlot(idxSaveSlot).oShipLoad(idxShipLoad)
			txtShipLoadIdD.Text = CStr(idxShipLoad)
			txtShipLoadIdH.Text = String.Format("{0:X2}", idxShipLoad)
			' The name is taken from the list rather than from the record, so it reflects the
			' pairing built by LoadShipLoadLst.
			txtShipLoadName.Text = lstShipLoad.Items(idxShipLoad)
			' An owner byte of 255 marks an unused load record.
			If .nOwner = 255 Then
				chkShipLoadValid.Checked = False
			Else
				chkShipLoadValid.Checked = True
			End If
			chkBkup.Checked = .IsBkup
			' Only one owner combo is shown at a time: ports for backup ships and sailors
			' otherwise. OwnerId is applied to the visible combo only, so the hidden one keeps its
			' earlier selection.
			cboShipLoadSailor.Visible = Not chkBkup.Checked
			cboShipLoadPort.Visible = chkBkup.Checked
			
			If .IsBkup Then
				cboShipLoadPort.SelectedIndex = .OwnerId
			Else
				cboShipLoadSailor.SelectedIndex = .OwnerId
			End If
			
			' Water and food are stored at ten times the displayed amount, so a stored 350 shows
			' 35.
			nudWater.Value = .nWater / cShipLoad.nScaleWF
			nudFood.Value = .nFood / cShipLoad.nScaleWF
			nudStuff.Value = .nStuff
			nudAmmo.Value = .nAmmo
			nudObs.Value = .nObs
			nudSteer.Value = .nSteer
			
			' A goods type of -1 selects the blank entry.
			cboGoodsType0.SelectedIndex = .nGoodsType(0) + 1
			cboGoodsType1.SelectedIndex = .nGoodsType(1) + 1
			cboGoodsType2.SelectedIndex = .nGoodsType(2) + 1
			cboGoodsType3.SelectedIndex = .nGoodsType(3) + 1
			cboGoodsType4.SelectedIndex = .nGoodsType(4) + 1
			nudGoodsQty0.Value = .nGoodsQty(0)
			nudGoodsQty1.Value = .nGoodsQty(1)
			nudGoodsQty2.Value = .nGoodsQty(2)
			nudGoodsQty3.Value = .nGoodsQty(3)
			nudGoodsQty4.Value = .nGoodsQty(4)
			
			cboStatue.SelectedIndex = .nStatue
			nudState.Value = .nState
			txtShipLoadRev.Text = Byte2HexStr(.nRev)
		End With
	End Sub
	
	Private Sub lstShipLoad_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstShipLoad.SelectedIndexChanged
		LoadShipLoad()
	End Sub
	
	Private Sub chkBkup_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBkup.CheckedChanged
		' Keeps the owner combo visibility in step when the backup box is toggled, using the same
		' rule LoadShipLoad applies after loading.
		cboShipLoadSailor.Visible = Not chkBkup.Checked
		cboShipLoadPort.Visible = chkBkup.Checked
	End Sub
	
	Public Sub LoadShipBkup()
		' Mirrors LoadShipFleet for ships in oShipInfoBkup, with the same nCfg plus one mapping
		' onto cboShipBkupCfg.
		idxShipBkup = lstShipBkup.SelectedIndex
		With oSaveSlot(idxSaveSlot).oShipInfoBkup(idxShipBkup)
			txtShipBkupIdD.Text = CStr(idxShipBkup)
			txtShipBkupIdH.Text = String.Format("{0:X2}", idxShipBkup)
			nudShipBkupCrew.Value = .nCrew
			nudShipBkupDurLeft.Value = .nDurLeft
			nudShipBkupDurMax.Value = .nDurMax
			nudShipBkupTurn.Value = .nTurn
			nudShipBkupDrive.Value = .nDrive
			nudShipBkupGunQty.Value = .nGunQty
			cboShipBkupCfg.SelectedIndex = .nCfg + 1
			cboShipBkupGunType.SelectedIndex = .GunType
			chkShipBkupWithGun.Checked = .WithGun
		End With
	End Sub
	
	Private Sub lstShipBkup_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstShipBkup.SelectedIndexChanged
		LoadShipBkup()
	End Sub
	
	Public Sub LoadShipType()
		idxShipType = lstShipType.SelectedIndex
		With oSaveSlot(idxSaveSlot).oShipType(idxShipType)
			txtShipTypeIdD.Text = CStr(idxShipType)
			txtShipTypeIdH.Text = String.Format("{0:X2}", idxShipType)
			txtShipTypeName.Text = lstShipType.Items(idxShipType)
			' Minimum level, crew space and standard price are stored divided by ten and
			' multiplied back for display, so a stored 12 shows 120.
			nudShipTypeMinInd.Value = cShipType.nScale * .nMinIndLv
			nudShipTypeStdDur.Value = .nStdDur
			nudShipTypeMaxTurn.Value = .nMaxTurn
			nudShipTypeMaxDrive.Value = .nMaxDrive
			nudShipTypeSpcCrew.Value = cShipType.nScale * .nMaxSpcCrew
			nudShipTypeMinCrew.Value = .nMinCrew
			nudShipTypeSpcTtl.Value = .nMaxSpcTtl
			nudShipTypeSpcGun.Value = .nMaxSpcGun
			txtShipTypeRev.Text = Byte2HexStr(.nRev)
			nudShipTypeStdPrice.Value = cShipType.nScale * .nStdPrice
			' The description is the sMsg entry at 168 plus the type position.
			txtShipTypeDesc.Text = sMsg(168 + idxShipType)
		End With
	End Sub
	
	Private Sub lstShipType_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstShipType.SelectedIndexChanged
		LoadShipType()
	End Sub

End Class
