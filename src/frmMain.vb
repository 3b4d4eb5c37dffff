<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents, so code anywhere in the assembly can reach it and
    ''' handlers can bind through Handles clauses. Assigning a new control to one of these fields
    ''' moves its Handles-bound handlers from the old instance to the new one without any AddHandler
    ''' call.
    ''' </summary>
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBIG5CP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTransit As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The tab pages for the main tab strip are the tp-prefixed fields that follow. Each page is a
    ''' separate field, so code that needs a page by position must go through the TabControl's
    ''' TabPages collection rather than these names.
    ''' </summary>
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tpShipLoad As System.Windows.Forms.TabPage
    Friend WithEvents tpRoleLead As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The slot items are ten separate fields numbered 0 through 9, not an array. Code that maps a
    ''' slot number to its menu item has to name each field or build its own lookup, and adding a
    ''' slot means adding a field here too.
    ''' </summary>
    Friend WithEvents mnuSlotX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSlot9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tpSailor As System.Windows.Forms.TabPage
    Friend WithEvents tpRoleSupp As System.Windows.Forms.TabPage
    Friend WithEvents tpGirl As System.Windows.Forms.TabPage
    Friend WithEvents tpMember As System.Windows.Forms.TabPage
    Friend WithEvents tpItem As System.Windows.Forms.TabPage
    Friend WithEvents tpShipType As System.Windows.Forms.TabPage
    Friend WithEvents tpShipCfg As System.Windows.Forms.TabPage
    Friend WithEvents tpShipBkup As System.Windows.Forms.TabPage
    Friend WithEvents tpFleet As System.Windows.Forms.TabPage
    Friend WithEvents tpFinding As System.Windows.Forms.TabPage
    Friend WithEvents tpPort As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A disabled ToolStripMenuItem does not raise Click when the user clicks it. Setting Enabled
    ''' on mnuFileOpen or mnuFileSave is therefore enough to block that menu path.
    ''' </summary>
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' These combo boxes report their choice through SelectedIndex, which is -1 when nothing is
    ''' chosen. Setting SelectedIndex at or above the item count throws ArgumentOutOfRangeException,
    ''' so indexes loaded from data need a range check before assignment.
    ''' </summary>
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboTime As System.Windows.Forms.ComboBox
    Friend WithEvents cboDay As System.Windows.Forms.ComboBox
    Friend WithEvents cboSlotPort As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal and must lie within Minimum..Maximum; assigning a value
    ''' outside that range throws ArgumentOutOfRangeException. For example, with Maximum at 100,
    ''' loading 150 throws instead of showing 100, so values read from data must be clamped or the
    ''' range widened first.
    ''' </summary>
    Friend WithEvents nudCash As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBank As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nudMapFame As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboPeerage As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The three fame spinners are tied together only by their trailing digits 0 to 2. A loop over
    ''' them needs an explicit array of the three fields.
    ''' </summary>
    Friend WithEvents nudFame2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFame1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFame0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' ListBox.SelectedIndex is -1 with no selection. SelectedIndexChanged also fires when code
    ''' changes the selection, so handlers on these lists must cope with -1 while items are being
    ''' refilled.
    ''' </summary>
    Friend WithEvents lstRoleLead As System.Windows.Forms.ListBox
    Friend WithEvents lstSailor As System.Windows.Forms.ListBox
    ''' <summary>
    ''' The name boxes come as B and S pairs for the L and F prefixes. TextChanged also fires when
    ''' code assigns Text, so filling them from data runs any attached handler.
    ''' </summary>
    Friend WithEvents txtLNameB As System.Windows.Forms.TextBox
    Friend WithEvents txtFNameB As System.Windows.Forms.TextBox
    Friend WithEvents txtLNameS As System.Windows.Forms.TextBox
    Friend WithEvents txtFNameS As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Converting these Decimal values with CInt uses banker's rounding. For example, 2.5 becomes 2
    ''' and 3.5 becomes 4, so a spinner with decimal places can store a different integer than the
    ''' one displayed.
    ''' </summary>
    Friend WithEvents nudPic1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPic0 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Only attribute spinners 5 and 6 appear among these fields, each paired with its own lbl
    ''' field.
    ''' </summary>
    Friend WithEvents nudAttr6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAttr6 As System.Windows.Forms.Label
    Friend WithEvents nudAttr5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAttr5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbers in the Label field names follow designer order and carry no meaning. To change a
    ''' value's range or caption, locate it by its nud or txt field, not by the nearby label.
    ''' </summary>
    Friend WithEvents nudShipTypeStdDur As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents nudShipTypeSpcCrew As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents nudShipTypeMinInd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents nudShipTypeStdPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label105 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Rev text boxes here and on other pages hold strings. Any numeric meaning they carry must
    ''' be parsed by the code that reads them back.
    ''' </summary>
    Friend WithEvents txtShipTypeRev As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents txtPortInfoIdH As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents txtPortInfoIdD As System.Windows.Forms.TextBox
    Friend WithEvents txtPortInfoNameB As System.Windows.Forms.TextBox
    Friend WithEvents txtPortInfoNameS As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    ''' <summary>
    ''' lstPortInfo lists the entries that the txtPortInfo and nudPortInfo controls below display
    ''' for the selected item.
    ''' </summary>
    Friend WithEvents lstPortInfo As System.Windows.Forms.ListBox
    Friend WithEvents cboRoleSuppPort As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each suffix 0, 1 and 2 groups an X spinner, a Y spinner and a LatLong box. The suffix is the
    ''' only link between them, so a change to one group has to be repeated by hand for the other
    ''' two.
    ''' </summary>
    Friend WithEvents nudFleetX0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txtFleetLatLong0 As System.Windows.Forms.TextBox
    Friend WithEvents nudFleetY0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtFleetLatLong2 As System.Windows.Forms.TextBox
    Friend WithEvents nudFleetY2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFleetX2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents txtFleetLatLong1 As System.Windows.Forms.TextBox
    Friend WithEvents nudFleetY1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFleetX1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents cboFleetSailor As System.Windows.Forms.ComboBox
    Friend WithEvents cboFleetPort As System.Windows.Forms.ComboBox
    Friend WithEvents txtFleetRev02 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' nudPortX/nudPortY and nudPortInfoX/nudPortInfoY are independent controls. A value set in one
    ''' pair does not appear in the other unless code copies it.
    ''' </summary>
    Friend WithEvents nudPortY As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPortX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents txtPortInfoRev2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPortInfoLatLong As System.Windows.Forms.TextBox
    Friend WithEvents nudPortInfoY As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPortInfoX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label125 As System.Windows.Forms.Label
    ''' <summary>
    ''' tabPortBiz is a second TabControl whose SelectedIndex is independent of tabMain. Switching
    ''' main pages does not reset which of tpGen, tpBiz or tpInd is showing.
    ''' </summary>
    Friend WithEvents tabPortBiz As System.Windows.Forms.TabControl
    Friend WithEvents tpGen As System.Windows.Forms.TabPage
    Friend WithEvents tpBiz As System.Windows.Forms.TabPage
    Friend WithEvents tpInd As System.Windows.Forms.TabPage
    Friend WithEvents nudPortBizBizLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents nudPortBizBizInv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label129 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Biz and Ind groups mirror each other, with a style combo, an Inv spinner and a Lv
    ''' spinner each. A change to one group's range or items usually needs the same change in the
    ''' other.
    ''' </summary>
    Friend WithEvents cboPortBizBizStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents nudPortBizIndLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents nudPortBizIndInv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents cboPortBizIndStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' In a ListView, SubItems(0) is the item's own text, so column n is SubItems(n). Reading an
    ''' index at or past an item's SubItems count throws.
    ''' </summary>
    Friend WithEvents lvPortBizSupp As System.Windows.Forms.ListView
    Friend WithEvents lvPortBizGoodsCatePrice As System.Windows.Forms.ListView
    Friend WithEvents nudPortBizSLPPrice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents nudPortBizSLPMinBizLv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label134 As System.Windows.Forms.Label
    ''' <summary>
    ''' The SLP group is an id combo plus MinBizLv and Price spinners. All three follow the
    ''' SelectedIndex and Value range rules above.
    ''' </summary>
    Friend WithEvents cboPortBizSLPId As System.Windows.Forms.ComboBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents txtPortBizRev2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCounNameS As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lstCoun As System.Windows.Forms.ListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox17 to TextBox19 and ListBox4 keep designer default names. Find their role through the
    ''' code that uses them, not through the name.
    ''' </summary>
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' btnCounPort sits beside cboCounPort and nudCounGain. A click handler should check
    ''' cboCounPort.SelectedIndex for -1 before using it.
    ''' </summary>
    Friend WithEvents btnCounPort As System.Windows.Forms.Button
    Friend WithEvents cboCounPort As System.Windows.Forms.ComboBox
    Friend WithEvents nudCounGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lvCounInfo As System.Windows.Forms.ListView
    Friend WithEvents txtCounRev02 As System.Windows.Forms.TextBox
    Friend WithEvents txtCounRev01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These buttons raise Click on user clicks and also when code calls PerformClick on them.
    ''' </summary>
    Friend WithEvents btnFleetCfg As System.Windows.Forms.Button
    Friend WithEvents btnShipBkupCfg As System.Windows.Forms.Button
    Friend WithEvents btnFleetItem As System.Windows.Forms.Button
    Friend WithEvents cboFleetItem As System.Windows.Forms.ComboBox
    Friend WithEvents cboMemberSailor As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The status strip holds the single label sslAbout. Its Text can be set at any time without
    ''' affecting the tabs.
    ''' </summary>
    Friend WithEvents ssbMain As System.Windows.Forms.StatusStrip
    Friend WithEvents sslAbout As System.Windows.Forms.ToolStripStatusLabel

    ' selected index without filter controls
    Protected idxSaveSlot As Integer                 ' 存档槽位置
    ''' <summary>
    ''' These Integer fields start at 0, not at the -1 a ListBox or ComboBox reports for no
    ''' selection. Code that reads one before its first assignment gets index 0. Protected makes
    ''' them visible to forms derived from this one.
    ''' </summary>
    Protected idxSailor As Integer                   ' 角色列表-伙计控件位置
    Protected idxRoleSupp As Integer                 ' 角色列表-出资人控件位置
    Protected idxGirl As Integer                     ' 角色列表-女神控件位置
    Protected idxMember As Integer                   ' 其它控件-三副位置
    Protected idxFleet As Integer                    ' 船队联控件位置
    ''' <summary>
    ''' idxShipFleet is separate from idxFleet, so each holds its own position and updating one
    ''' leaves the other unchanged.
    ''' </summary>
    Protected idxShipFleet As Integer                ' 船只-船队控件位置
    Protected idxShipLoad As Integer                 ' 船只-货载控件位置
    Protected idxShipCfg As Integer                  ' 船只-船只配置位置
    Protected idxShipBkup As Integer                 ' 船只-后备船只控件位置
    Protected idxShipType As Integer                 ' 船只-船型控件位置
    Protected idxPortInfo As Integer                 ' 港口城市控件位置
    Protected idxShipYard As Integer                 ' 港口城市-造船厂控件位置
    Protected idxFinding As Integer                  ' 寻访信息控件位置
    Protected idxItemType As Integer                 ' 物品种类控件位置
    ''' <summary>
    ''' idxCoun is the last stored position. Adding a new list means adding a field like these and
    ''' setting it wherever that list's selection is recorded.
    ''' </summary>
    Protected idxCoun As Integer                     ' 国家信息控件位置

End Class
