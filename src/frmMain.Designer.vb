Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlotX = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot0 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot4 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot5 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot7 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot8 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSlot9 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSystem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMenuDat = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMessageDat = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNameTbl = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr0Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr1Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr2Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr3Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr4Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr5Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSnr6Mes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBIG5CP = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransit = New System.Windows.Forms.ToolStripMenuItem
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tpRoleLead = New System.Windows.Forms.TabPage
        Me.btnSlotPort = New System.Windows.Forms.Button
        Me.nudPortY = New System.Windows.Forms.NumericUpDown
        Me.nudPortX = New System.Windows.Forms.NumericUpDown
        Me.Label124 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtRoleLeadDesc = New System.Windows.Forms.TextBox
        Me.lvRoleLeadFeat = New System.Windows.Forms.ListView
        Me.cboPeerage = New System.Windows.Forms.ComboBox
        Me.nudFame2 = New System.Windows.Forms.NumericUpDown
        Me.nudFame1 = New System.Windows.Forms.NumericUpDown
        Me.nudFame0 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lstRoleLead = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.nudMapFame = New System.Windows.Forms.NumericUpDown
        Me.nudBank = New System.Windows.Forms.NumericUpDown
        Me.nudCash = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboSlotPort = New System.Windows.Forms.ComboBox
        Me.cboTime = New System.Windows.Forms.ComboBox
        Me.cboDay = New System.Windows.Forms.ComboBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.tpSailor = New System.Windows.Forms.TabPage
        Me.btnSailorFleet = New System.Windows.Forms.Button
        Me.btnSailorPort = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtSailorIdH = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtSailorIdD = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtSailorRev2 = New System.Windows.Forms.TextBox
        Me.cboSailorFleet = New System.Windows.Forms.ComboBox
        Me.chkSkill4 = New System.Windows.Forms.CheckBox
        Me.chkSkill3 = New System.Windows.Forms.CheckBox
        Me.chkSkill2 = New System.Windows.Forms.CheckBox
        Me.chkSkill1 = New System.Windows.Forms.CheckBox
        Me.chkSkill0 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtSailorRev1 = New System.Windows.Forms.TextBox
        Me.cboSailorCoun = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboJob = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboSailorPort = New System.Windows.Forms.ComboBox
        Me.nudSailorHeart = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.nudSailorAge = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.nudCombatExp = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.nudCombatRank = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.nudSailExp = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.nudSailRank = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.nudLuck = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.nudAttr6 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr6 = New System.Windows.Forms.Label
        Me.nudAttr5 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr5 = New System.Windows.Forms.Label
        Me.nudAttr4 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr4 = New System.Windows.Forms.Label
        Me.nudAttr3 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr3 = New System.Windows.Forms.Label
        Me.nudAttr2 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr2 = New System.Windows.Forms.Label
        Me.nudAttr1 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr1 = New System.Windows.Forms.Label
        Me.nudAttr0 = New System.Windows.Forms.NumericUpDown
        Me.lblAttr0 = New System.Windows.Forms.Label
        Me.nudPic1 = New System.Windows.Forms.NumericUpDown
        Me.nudPic0 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtLNameB = New System.Windows.Forms.TextBox
        Me.txtFNameB = New System.Windows.Forms.TextBox
        Me.txtLNameS = New System.Windows.Forms.TextBox
        Me.txtFNameS = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lstSailor = New System.Windows.Forms.ListBox
        Me.tpRoleSupp = New System.Windows.Forms.TabPage
        Me.btnRoleSuppPort = New System.Windows.Forms.Button
        Me.nudRoleSuppRank = New System.Windows.Forms.NumericUpDown
        Me.Label177 = New System.Windows.Forms.Label
        Me.chkRoleSuppContract = New System.Windows.Forms.CheckBox
        Me.nudRoleSuppPic1 = New System.Windows.Forms.NumericUpDown
        Me.nudRoleSuppPic0 = New System.Windows.Forms.NumericUpDown
        Me.Label176 = New System.Windows.Forms.Label
        Me.cboRoleSuppPort = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtRoleSuppRev = New System.Windows.Forms.TextBox
        Me.txtRoleSuppIdH = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtRoleSuppIdD = New System.Windows.Forms.TextBox
        Me.txtRoleSuppNameB = New System.Windows.Forms.TextBox
        Me.txtRoleSuppNameS = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.lstRoleSupp = New System.Windows.Forms.ListBox
        Me.tpGirl = New System.Windows.Forms.TabPage
        Me.btnGirlPort = New System.Windows.Forms.Button
        Me.nudDays = New System.Windows.Forms.NumericUpDown
        Me.cboFavor = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.cboGirlFleet = New System.Windows.Forms.ComboBox
        Me.cboGirlCoun = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.chkMiss = New System.Windows.Forms.CheckBox
        Me.chkZest = New System.Windows.Forms.CheckBox
        Me.chkTalk = New System.Windows.Forms.CheckBox
        Me.chkBoss = New System.Windows.Forms.CheckBox
        Me.cboGirlPort = New System.Windows.Forms.ComboBox
        Me.nudGirlHeart = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.nudGirlAge = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtGirlIdH = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtGirlIdD = New System.Windows.Forms.TextBox
        Me.txtGirlNameB = New System.Windows.Forms.TextBox
        Me.txtGirlNameS = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.lstGirl = New System.Windows.Forms.ListBox
        Me.tpMember = New System.Windows.Forms.TabPage
        Me.cboMemberSailor = New System.Windows.Forms.ComboBox
        Me.btnMemberSailor = New System.Windows.Forms.Button
        Me.nudPay = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtMemberIdH = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtMemberIdD = New System.Windows.Forms.TextBox
        Me.lstMember = New System.Windows.Forms.ListBox
        Me.tpShipType = New System.Windows.Forms.TabPage
        Me.txtShipTypeDesc = New System.Windows.Forms.TextBox
        Me.txtShipTypeRev = New System.Windows.Forms.TextBox
        Me.nudShipTypeMinCrew = New System.Windows.Forms.NumericUpDown
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.nudShipTypeMaxDrive = New System.Windows.Forms.NumericUpDown
        Me.Label110 = New System.Windows.Forms.Label
        Me.nudShipTypeSpcTtl = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.nudShipTypeMaxTurn = New System.Windows.Forms.NumericUpDown
        Me.Label108 = New System.Windows.Forms.Label
        Me.nudShipTypeSpcGun = New System.Windows.Forms.NumericUpDown
        Me.Label109 = New System.Windows.Forms.Label
        Me.nudShipTypeStdDur = New System.Windows.Forms.NumericUpDown
        Me.Label106 = New System.Windows.Forms.Label
        Me.nudShipTypeSpcCrew = New System.Windows.Forms.NumericUpDown
        Me.Label107 = New System.Windows.Forms.Label
        Me.nudShipTypeMinInd = New System.Windows.Forms.NumericUpDown
        Me.Label104 = New System.Windows.Forms.Label
        Me.nudShipTypeStdPrice = New System.Windows.Forms.NumericUpDown
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.txtShipTypeIdH = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.txtShipTypeIdD = New System.Windows.Forms.TextBox
        Me.txtShipTypeName = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.lstShipType = New System.Windows.Forms.ListBox
        Me.tpShipCfg = New System.Windows.Forms.TabPage
        Me.btnShipCfgType = New System.Windows.Forms.Button
        Me.txtShipCfgRev = New System.Windows.Forms.TextBox
        Me.cboShipCfgType = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.nudShipCfgSpcOth = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.nudShipCfgSpcCrew = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.nudShipCfgSpcGun = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtShipCfgNameB = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtShipCfgNameS = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtShipCfgIdH = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtShipCfgIdD = New System.Windows.Forms.TextBox
        Me.lstShipCfg = New System.Windows.Forms.ListBox
        Me.tpFleet = New System.Windows.Forms.TabPage
        Me.btnFleetItem = New System.Windows.Forms.Button
        Me.cboFleetItem = New System.Windows.Forms.ComboBox
        Me.btnFleetCfg = New System.Windows.Forms.Button
        Me.btnFleetPort = New System.Windows.Forms.Button
        Me.btnFleetSailor = New System.Windows.Forms.Button
        Me.txtFleetRev02 = New System.Windows.Forms.TextBox
        Me.cboFleetSailor = New System.Windows.Forms.ComboBox
        Me.cboFleetPort = New System.Windows.Forms.ComboBox
        Me.txtFleetRev01 = New System.Windows.Forms.TextBox
        Me.chkShipFleetWithGun = New System.Windows.Forms.CheckBox
        Me.cboShipFleetOdr = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.cboShipFleetGunType = New System.Windows.Forms.ComboBox
        Me.cboShipFleetCfg = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.nudShipFleetGunQty = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.nudShipFleetDrive = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.nudShipFleetTurn = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.nudShipFleetDurMax = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.nudShipFleetDurLeft = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.nudShipFleetCrew = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.lstShipFleet = New System.Windows.Forms.ListBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtFleetName = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtFleetIdH = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtFleetIdD = New System.Windows.Forms.TextBox
        Me.lstFleet = New System.Windows.Forms.ListBox
        Me.txtFleetLatLong2 = New System.Windows.Forms.TextBox
        Me.nudFleetY2 = New System.Windows.Forms.NumericUpDown
        Me.nudFleetX2 = New System.Windows.Forms.NumericUpDown
        Me.Label121 = New System.Windows.Forms.Label
        Me.txtFleetLatLong1 = New System.Windows.Forms.TextBox
        Me.nudFleetY1 = New System.Windows.Forms.NumericUpDown
        Me.nudFleetX1 = New System.Windows.Forms.NumericUpDown
        Me.Label120 = New System.Windows.Forms.Label
        Me.txtFleetLatLong0 = New System.Windows.Forms.TextBox
        Me.nudFleetY0 = New System.Windows.Forms.NumericUpDown
        Me.nudFleetX0 = New System.Windows.Forms.NumericUpDown
        Me.Label119 = New System.Windows.Forms.Label
        Me.tpShipBkup = New System.Windows.Forms.TabPage
        Me.btnShipBkupCfg = New System.Windows.Forms.Button
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtShipBkupIdH = New System.Windows.Forms.TextBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.txtShipBkupIdD = New System.Windows.Forms.TextBox
        Me.lstShipBkup = New System.Windows.Forms.ListBox
        Me.chkShipBkupWithGun = New System.Windows.Forms.CheckBox
        Me.cboShipBkupGunType = New System.Windows.Forms.ComboBox
        Me.cboShipBkupCfg = New System.Windows.Forms.ComboBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.nudShipBkupGunQty = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.nudShipBkupDrive = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.nudShipBkupTurn = New System.Windows.Forms.NumericUpDown
        Me.Label96 = New System.Windows.Forms.Label
        Me.nudShipBkupDurMax = New System.Windows.Forms.NumericUpDown
        Me.Label97 = New System.Windows.Forms.Label
        Me.nudShipBkupDurLeft = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.nudShipBkupCrew = New System.Windows.Forms.NumericUpDown
        Me.Label99 = New System.Windows.Forms.Label
        Me.tpShipLoad = New System.Windows.Forms.TabPage
        Me.cboShipLoadPort = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.cboShipLoadSailor = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.chkBkup = New System.Windows.Forms.CheckBox
        Me.chkShipLoadValid = New System.Windows.Forms.CheckBox
        Me.cboStatue = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.nudState = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.nudObs = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtShipLoadRev = New System.Windows.Forms.TextBox
        Me.cboGoodsType4 = New System.Windows.Forms.ComboBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.nudGoodsQty4 = New System.Windows.Forms.NumericUpDown
        Me.Label86 = New System.Windows.Forms.Label
        Me.cboGoodsType3 = New System.Windows.Forms.ComboBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.cboGoodsType2 = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.cboGoodsType1 = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cboGoodsType0 = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.nudGoodsQty3 = New System.Windows.Forms.NumericUpDown
        Me.Label80 = New System.Windows.Forms.Label
        Me.nudGoodsQty2 = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.nudGoodsQty1 = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.nudGoodsQty0 = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.nudSteer = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.nudAmmo = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.nudFood = New System.Windows.Forms.NumericUpDown
        Me.Label74 = New System.Windows.Forms.Label
        Me.nudStuff = New System.Windows.Forms.NumericUpDown
        Me.Label71 = New System.Windows.Forms.Label
        Me.nudWater = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtShipLoadName = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtShipLoadIdH = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtShipLoadIdD = New System.Windows.Forms.TextBox
        Me.lstShipLoad = New System.Windows.Forms.ListBox
        Me.tpPort = New System.Windows.Forms.TabPage
        Me.tabPortBiz = New System.Windows.Forms.TabControl
        Me.tpGen = New System.Windows.Forms.TabPage
        Me.cboPortBizDrink = New System.Windows.Forms.ComboBox
        Me.lvPortBizShop = New System.Windows.Forms.ListView
        Me.lvPortBizSupp = New System.Windows.Forms.ListView
        Me.tpBiz = New System.Windows.Forms.TabPage
        Me.Label137 = New System.Windows.Forms.Label
        Me.txtPortBizRev2 = New System.Windows.Forms.TextBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.txtPortBizRev1 = New System.Windows.Forms.TextBox
        Me.nudPortBizSLPPrice = New System.Windows.Forms.NumericUpDown
        Me.Label133 = New System.Windows.Forms.Label
        Me.nudPortBizSLPMinBizLv = New System.Windows.Forms.NumericUpDown
        Me.Label134 = New System.Windows.Forms.Label
        Me.cboPortBizSLPId = New System.Windows.Forms.ComboBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.lvPortBizGoodsCatePrice = New System.Windows.Forms.ListView
        Me.nudPortBizBizLv = New System.Windows.Forms.NumericUpDown
        Me.Label128 = New System.Windows.Forms.Label
        Me.nudPortBizBizInv = New System.Windows.Forms.NumericUpDown
        Me.Label129 = New System.Windows.Forms.Label
        Me.cboPortBizBizStyle = New System.Windows.Forms.ComboBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.tpInd = New System.Windows.Forms.TabPage
        Me.txtShipYardRev = New System.Windows.Forms.TextBox
        Me.lvShipYard = New System.Windows.Forms.ListView
        Me.nudPortBizLaunchDay = New System.Windows.Forms.NumericUpDown
        Me.Label138 = New System.Windows.Forms.Label
        Me.nudPortBizIndLv = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.nudPortBizIndInv = New System.Windows.Forms.NumericUpDown
        Me.Label131 = New System.Windows.Forms.Label
        Me.cboPortBizIndStyle = New System.Windows.Forms.ComboBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.txtPortInfoLatLong = New System.Windows.Forms.TextBox
        Me.nudPortInfoY = New System.Windows.Forms.NumericUpDown
        Me.txtPortInfoRev2 = New System.Windows.Forms.TextBox
        Me.nudPortInfoX = New System.Windows.Forms.NumericUpDown
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtPortInfoIdH = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.txtPortInfoIdD = New System.Windows.Forms.TextBox
        Me.txtPortInfoNameB = New System.Windows.Forms.TextBox
        Me.txtPortInfoNameS = New System.Windows.Forms.TextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.lstPortInfo = New System.Windows.Forms.ListBox
        Me.tpFinding = New System.Windows.Forms.TabPage
        Me.txtFindingDesc = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.txtFindingRev1 = New System.Windows.Forms.TextBox
        Me.chkFindingRev2 = New System.Windows.Forms.CheckBox
        Me.chkFindingReport = New System.Windows.Forms.CheckBox
        Me.chkFindingBest = New System.Windows.Forms.CheckBox
        Me.chkFindingFound = New System.Windows.Forms.CheckBox
        Me.chkFindingHidden = New System.Windows.Forms.CheckBox
        Me.txtFindingLatLong = New System.Windows.Forms.TextBox
        Me.nudFindingY = New System.Windows.Forms.NumericUpDown
        Me.nudFindingX = New System.Windows.Forms.NumericUpDown
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.txtFindingReward = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.txtFindingFame = New System.Windows.Forms.TextBox
        Me.cboFindingType = New System.Windows.Forms.ComboBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.nudFindingRank = New System.Windows.Forms.NumericUpDown
        Me.lblFindingImp = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.txtFindingNameB = New System.Windows.Forms.TextBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.txtFindingNameS = New System.Windows.Forms.TextBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.txtFindingIdH = New System.Windows.Forms.TextBox
        Me.Label151 = New System.Windows.Forms.Label
        Me.txtFindingIdD = New System.Windows.Forms.TextBox
        Me.lstFinding = New System.Windows.Forms.ListBox
        Me.tpItem = New System.Windows.Forms.TabPage
        Me.txtItemTypeDesc = New System.Windows.Forms.TextBox
        Me.lvItemHold = New System.Windows.Forms.ListView
        Me.txtItemTypeRev = New System.Windows.Forms.TextBox
        Me.nudItemTypePic = New System.Windows.Forms.NumericUpDown
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.nudItemTypeValue = New System.Windows.Forms.NumericUpDown
        Me.Label172 = New System.Windows.Forms.Label
        Me.nudItemTypePrice = New System.Windows.Forms.NumericUpDown
        Me.Label173 = New System.Windows.Forms.Label
        Me.cboItemTypeCate = New System.Windows.Forms.ComboBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.txtItemTypeNameB = New System.Windows.Forms.TextBox
        Me.Label169 = New System.Windows.Forms.Label
        Me.txtItemTypeNameS = New System.Windows.Forms.TextBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.txtItemTypeIdH = New System.Windows.Forms.TextBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.txtItemTypeIdD = New System.Windows.Forms.TextBox
        Me.lstItemType = New System.Windows.Forms.ListBox
        Me.tpCountry = New System.Windows.Forms.TabPage
        Me.txtCounRev02 = New System.Windows.Forms.TextBox
        Me.txtCounRev01 = New System.Windows.Forms.TextBox
        Me.lvCounInfo = New System.Windows.Forms.ListView
        Me.nudCounGain = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.btnCounPort = New System.Windows.Forms.Button
        Me.cboCounPort = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtCounIdH = New System.Windows.Forms.TextBox
        Me.txtCounIdD = New System.Windows.Forms.TextBox
        Me.txtCounNameS = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lstCoun = New System.Windows.Forms.ListBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label145 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label146 = New System.Windows.Forms.Label
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label147 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ssbMain = New System.Windows.Forms.StatusStrip
        Me.sslAbout = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuMain.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tpRoleLead.SuspendLayout()
        CType(Me.nudPortY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.nudFame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFame0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMapFame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSailor.SuspendLayout()
        CType(Me.nudSailorHeart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSailorAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCombatExp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCombatRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSailExp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSailRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLuck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAttr0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpRoleSupp.SuspendLayout()
        CType(Me.nudRoleSuppRank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRoleSuppPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRoleSuppPic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGirl.SuspendLayout()
        CType(Me.nudDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGirlHeart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGirlAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMember.SuspendLayout()
        CType(Me.nudPay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpShipType.SuspendLayout()
        CType(Me.nudShipTypeMinCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeMaxDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeSpcTtl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeMaxTurn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeSpcGun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeStdDur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeSpcCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeMinInd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipTypeStdPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpShipCfg.SuspendLayout()
        CType(Me.nudShipCfgSpcOth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipCfgSpcCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipCfgSpcGun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFleet.SuspendLayout()
        CType(Me.nudShipFleetGunQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipFleetDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipFleetTurn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipFleetDurMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipFleetDurLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipFleetCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetY2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetY1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetY0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFleetX0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpShipBkup.SuspendLayout()
        CType(Me.nudShipBkupGunQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipBkupDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipBkupTurn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipBkupDurMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipBkupDurLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudShipBkupCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpShipLoad.SuspendLayout()
        CType(Me.nudState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudObs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGoodsQty4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGoodsQty3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGoodsQty2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGoodsQty1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGoodsQty0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudSteer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAmmo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudWater, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPort.SuspendLayout()
        Me.tabPortBiz.SuspendLayout()
        Me.tpGen.SuspendLayout()
        Me.tpBiz.SuspendLayout()
        CType(Me.nudPortBizSLPPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortBizSLPMinBizLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortBizBizLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortBizBizInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpInd.SuspendLayout()
        CType(Me.nudPortBizLaunchDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortBizIndLv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortBizIndInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortInfoY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPortInfoX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFinding.SuspendLayout()
        CType(Me.nudFindingY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFindingX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFindingRank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpItem.SuspendLayout()
        CType(Me.nudItemTypePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudItemTypeValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudItemTypePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpCountry.SuspendLayout()
        CType(Me.nudCounGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ssbMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuSlotX, Me.mnuSystem, Me.mnuTools})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(592, 24)
        Me.mnuMain.TabIndex = 0
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileOpen, Me.mnuFileSave})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(43, 20)
        Me.mnuFile.Text = "文件"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.Size = New System.Drawing.Size(98, 22)
        Me.mnuFileOpen.Text = "打開"
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Size = New System.Drawing.Size(98, 22)
        Me.mnuFileSave.Text = "保存"
        Me.mnuFileSave.Visible = False
        '
        'mnuSlotX
        '
        Me.mnuSlotX.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSlot0, Me.mnuSlot1, Me.mnuSlot2, Me.mnuSlot3, Me.mnuSlot4, Me.mnuSlot5, Me.mnuSlot6, Me.mnuSlot7, Me.mnuSlot8, Me.mnuSlot9})
        Me.mnuSlotX.Name = "mnuSlotX"
        Me.mnuSlotX.Size = New System.Drawing.Size(43, 20)
        Me.mnuSlotX.Text = "進度"
        '
        'mnuSlot0
        '
        Me.mnuSlot0.Name = "mnuSlot0"
        Me.mnuSlot0.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot0.Text = "0"
        '
        'mnuSlot1
        '
        Me.mnuSlot1.Name = "mnuSlot1"
        Me.mnuSlot1.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot1.Text = "1"
        '
        'mnuSlot2
        '
        Me.mnuSlot2.Name = "mnuSlot2"
        Me.mnuSlot2.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot2.Text = "2"
        '
        'mnuSlot3
        '
        Me.mnuSlot3.Name = "mnuSlot3"
        Me.mnuSlot3.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot3.Text = "3"
        '
        'mnuSlot4
        '
        Me.mnuSlot4.Name = "mnuSlot4"
        Me.mnuSlot4.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot4.Text = "4"
        '
        'mnuSlot5
        '
        Me.mnuSlot5.Name = "mnuSlot5"
        Me.mnuSlot5.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot5.Text = "5"
        '
        'mnuSlot6
        '
        Me.mnuSlot6.Name = "mnuSlot6"
        Me.mnuSlot6.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot6.Text = "6"
        '
        'mnuSlot7
        '
        Me.mnuSlot7.Name = "mnuSlot7"
        Me.mnuSlot7.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot7.Text = "7"
        '
        'mnuSlot8
        '
        Me.mnuSlot8.Name = "mnuSlot8"
        Me.mnuSlot8.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot8.Text = "8"
        '
        'mnuSlot9
        '
        Me.mnuSlot9.Name = "mnuSlot9"
        Me.mnuSlot9.Size = New System.Drawing.Size(80, 22)
        Me.mnuSlot9.Text = "9"
        '
        'mnuSystem
        '
        Me.mnuSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMenuDat, Me.mnuMessageDat, Me.mnuNameTbl, Me.mnuSnr0Mes, Me.mnuSnr1Mes, Me.mnuSnr2Mes, Me.mnuSnr3Mes, Me.mnuSnr4Mes, Me.mnuSnr5Mes, Me.mnuSnr6Mes})
        Me.mnuSystem.Name = "mnuSystem"
        Me.mnuSystem.Size = New System.Drawing.Size(43, 20)
        Me.mnuSystem.Text = "系統"
        '
        'mnuMenuDat
        '
        Me.mnuMenuDat.Name = "mnuMenuDat"
        Me.mnuMenuDat.Size = New System.Drawing.Size(136, 22)
        Me.mnuMenuDat.Text = "menu.dat"
        '
        'mnuMessageDat
        '
        Me.mnuMessageDat.Name = "mnuMessageDat"
        Me.mnuMessageDat.Size = New System.Drawing.Size(136, 22)
        Me.mnuMessageDat.Text = "message.dat"
        '
        'mnuNameTbl
        '
        Me.mnuNameTbl.Name = "mnuNameTbl"
        Me.mnuNameTbl.Size = New System.Drawing.Size(136, 22)
        Me.mnuNameTbl.Text = "name.tbl"
        '
        'mnuSnr0Mes
        '
        Me.mnuSnr0Mes.Name = "mnuSnr0Mes"
        Me.mnuSnr0Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr0Mes.Text = "snr0.mes"
        '
        'mnuSnr1Mes
        '
        Me.mnuSnr1Mes.Name = "mnuSnr1Mes"
        Me.mnuSnr1Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr1Mes.Text = "snr1.mes"
        '
        'mnuSnr2Mes
        '
        Me.mnuSnr2Mes.Name = "mnuSnr2Mes"
        Me.mnuSnr2Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr2Mes.Text = "snr2.mes"
        '
        'mnuSnr3Mes
        '
        Me.mnuSnr3Mes.Name = "mnuSnr3Mes"
        Me.mnuSnr3Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr3Mes.Text = "snr3.mes"
        '
        'mnuSnr4Mes
        '
        Me.mnuSnr4Mes.Name = "mnuSnr4Mes"
        Me.mnuSnr4Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr4Mes.Text = "snr4.mes"
        '
        'mnuSnr5Mes
        '
        Me.mnuSnr5Mes.Name = "mnuSnr5Mes"
        Me.mnuSnr5Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr5Mes.Text = "snr5.mes"
        '
        'mnuSnr6Mes
        '
        Me.mnuSnr6Mes.Name = "mnuSnr6Mes"
        Me.mnuSnr6Mes.Size = New System.Drawing.Size(136, 22)
        Me.mnuSnr6Mes.Text = "snr6.mes"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBIG5CP, Me.mnuTransit})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(43, 20)
        Me.mnuTools.Text = "工具"
        '
        'mnuBIG5CP
        '
        Me.mnuBIG5CP.Name = "mnuBIG5CP"
        Me.mnuBIG5CP.Size = New System.Drawing.Size(122, 22)
        Me.mnuBIG5CP.Text = "BIG5字庫"
        '
        'mnuTransit
        '
        Me.mnuTransit.Name = "mnuTransit"
        Me.mnuTransit.Size = New System.Drawing.Size(122, 22)
        Me.mnuTransit.Text = "漢字編碼"
        '
        'tabMain
        '
        Me.tabMain.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.tabMain.Controls.Add(Me.tpRoleLead)
        Me.tabMain.Controls.Add(Me.tpSailor)
        Me.tabMain.Controls.Add(Me.tpRoleSupp)
        Me.tabMain.Controls.Add(Me.tpGirl)
        Me.tabMain.Controls.Add(Me.tpMember)
        Me.tabMain.Controls.Add(Me.tpShipType)
        Me.tabMain.Controls.Add(Me.tpShipCfg)
        Me.tabMain.Controls.Add(Me.tpFleet)
        Me.tabMain.Controls.Add(Me.tpShipBkup)
        Me.tabMain.Controls.Add(Me.tpShipLoad)
        Me.tabMain.Controls.Add(Me.tpPort)
        Me.tabMain.Controls.Add(Me.tpFinding)
        Me.tabMain.Controls.Add(Me.tpItem)
        Me.tabMain.Controls.Add(Me.tpCountry)
        Me.tabMain.Location = New System.Drawing.Point(0, 27)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(592, 340)
        Me.tabMain.TabIndex = 2
        '
        'tpRoleLead
        '
        Me.tpRoleLead.Controls.Add(Me.btnSlotPort)
        Me.tpRoleLead.Controls.Add(Me.nudPortY)
        Me.tpRoleLead.Controls.Add(Me.nudPortX)
        Me.tpRoleLead.Controls.Add(Me.Label124)
        Me.tpRoleLead.Controls.Add(Me.Panel1)
        Me.tpRoleLead.Controls.Add(Me.Label3)
        Me.tpRoleLead.Controls.Add(Me.nudMapFame)
        Me.tpRoleLead.Controls.Add(Me.nudBank)
        Me.tpRoleLead.Controls.Add(Me.nudCash)
        Me.tpRoleLead.Controls.Add(Me.Label2)
        Me.tpRoleLead.Controls.Add(Me.Label1)
        Me.tpRoleLead.Controls.Add(Me.cboSlotPort)
        Me.tpRoleLead.Controls.Add(Me.cboTime)
        Me.tpRoleLead.Controls.Add(Me.cboDay)
        Me.tpRoleLead.Controls.Add(Me.cboMonth)
        Me.tpRoleLead.Controls.Add(Me.cboYear)
        Me.tpRoleLead.Location = New System.Drawing.Point(4, 25)
        Me.tpRoleLead.Name = "tpRoleLead"
        Me.tpRoleLead.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRoleLead.Size = New System.Drawing.Size(584, 311)
        Me.tpRoleLead.TabIndex = 1
        Me.tpRoleLead.Text = "主角"
        Me.tpRoleLead.UseVisualStyleBackColor = True
        '
        'btnSlotPort
        '
        Me.btnSlotPort.Location = New System.Drawing.Point(392, 4)
        Me.btnSlotPort.Name = "btnSlotPort"
        Me.btnSlotPort.Size = New System.Drawing.Size(52, 23)
        Me.btnSlotPort.TabIndex = 148
        Me.btnSlotPort.Text = "港口"
        Me.btnSlotPort.UseVisualStyleBackColor = True
        '
        'nudPortY
        '
        Me.nudPortY.Location = New System.Drawing.Point(516, 33)
        Me.nudPortY.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPortY.Name = "nudPortY"
        Me.nudPortY.Size = New System.Drawing.Size(60, 20)
        Me.nudPortY.TabIndex = 134
        Me.nudPortY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudPortX
        '
        Me.nudPortX.Location = New System.Drawing.Point(450, 33)
        Me.nudPortX.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPortX.Name = "nudPortX"
        Me.nudPortX.Size = New System.Drawing.Size(60, 20)
        Me.nudPortX.TabIndex = 133
        Me.nudPortX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(396, 35)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(31, 13)
        Me.Label124.TabIndex = 132
        Me.Label124.Text = "位置"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtRoleLeadDesc)
        Me.Panel1.Controls.Add(Me.lvRoleLeadFeat)
        Me.Panel1.Controls.Add(Me.cboPeerage)
        Me.Panel1.Controls.Add(Me.nudFame2)
        Me.Panel1.Controls.Add(Me.nudFame1)
        Me.Panel1.Controls.Add(Me.nudFame0)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.lstRoleLead)
        Me.Panel1.Location = New System.Drawing.Point(6, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 249)
        Me.Panel1.TabIndex = 35
        '
        'txtRoleLeadDesc
        '
        Me.txtRoleLeadDesc.Location = New System.Drawing.Point(3, 186)
        Me.txtRoleLeadDesc.Multiline = True
        Me.txtRoleLeadDesc.Name = "txtRoleLeadDesc"
        Me.txtRoleLeadDesc.Size = New System.Drawing.Size(254, 58)
        Me.txtRoleLeadDesc.TabIndex = 136
        '
        'lvRoleLeadFeat
        '
        Me.lvRoleLeadFeat.FullRowSelect = True
        Me.lvRoleLeadFeat.Location = New System.Drawing.Point(129, 3)
        Me.lvRoleLeadFeat.MultiSelect = False
        Me.lvRoleLeadFeat.Name = "lvRoleLeadFeat"
        Me.lvRoleLeadFeat.Size = New System.Drawing.Size(128, 177)
        Me.lvRoleLeadFeat.TabIndex = 135
        Me.lvRoleLeadFeat.UseCompatibleStateImageBehavior = False
        Me.lvRoleLeadFeat.View = System.Windows.Forms.View.Details
        '
        'cboPeerage
        '
        Me.cboPeerage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeerage.FormattingEnabled = True
        Me.cboPeerage.Location = New System.Drawing.Point(40, 159)
        Me.cboPeerage.Name = "cboPeerage"
        Me.cboPeerage.Size = New System.Drawing.Size(83, 21)
        Me.cboPeerage.TabIndex = 50
        '
        'nudFame2
        '
        Me.nudFame2.Location = New System.Drawing.Point(40, 133)
        Me.nudFame2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFame2.Name = "nudFame2"
        Me.nudFame2.Size = New System.Drawing.Size(83, 20)
        Me.nudFame2.TabIndex = 49
        Me.nudFame2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFame1
        '
        Me.nudFame1.Location = New System.Drawing.Point(40, 107)
        Me.nudFame1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFame1.Name = "nudFame1"
        Me.nudFame1.Size = New System.Drawing.Size(83, 20)
        Me.nudFame1.TabIndex = 48
        Me.nudFame1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFame0
        '
        Me.nudFame0.Location = New System.Drawing.Point(40, 81)
        Me.nudFame0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFame0.Name = "nudFame0"
        Me.nudFame0.Size = New System.Drawing.Size(83, 20)
        Me.nudFame0.TabIndex = 47
        Me.nudFame0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "爵位"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "冒險"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "海盜"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "交易"
        '
        'lstRoleLead
        '
        Me.lstRoleLead.FormattingEnabled = True
        Me.lstRoleLead.Location = New System.Drawing.Point(3, 3)
        Me.lstRoleLead.Name = "lstRoleLead"
        Me.lstRoleLead.Size = New System.Drawing.Size(120, 69)
        Me.lstRoleLead.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(270, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "地圖"
        '
        'nudMapFame
        '
        Me.nudMapFame.Location = New System.Drawing.Point(307, 33)
        Me.nudMapFame.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudMapFame.Name = "nudMapFame"
        Me.nudMapFame.Size = New System.Drawing.Size(83, 20)
        Me.nudMapFame.TabIndex = 10
        Me.nudMapFame.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudMapFame.Value = New Decimal(New Integer() {22222, 0, 0, 0})
        '
        'nudBank
        '
        Me.nudBank.Location = New System.Drawing.Point(175, 33)
        Me.nudBank.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudBank.Minimum = New Decimal(New Integer() {1000000, 0, 0, -2147483648})
        Me.nudBank.Name = "nudBank"
        Me.nudBank.Size = New System.Drawing.Size(89, 20)
        Me.nudBank.TabIndex = 9
        Me.nudBank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudCash
        '
        Me.nudCash.Location = New System.Drawing.Point(43, 33)
        Me.nudCash.Maximum = New Decimal(New Integer() {600000000, 0, 0, 0})
        Me.nudCash.Name = "nudCash"
        Me.nudCash.Size = New System.Drawing.Size(89, 20)
        Me.nudCash.TabIndex = 8
        Me.nudCash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "銀行"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
