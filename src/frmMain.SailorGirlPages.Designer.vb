Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label1
        '
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "現金"
        '
        'cboSlotPort
        '
        Me.cboSlotPort.FormattingEnabled = True
        Me.cboSlotPort.Location = New System.Drawing.Point(450, 6)
        Me.cboSlotPort.Name = "cboSlotPort"
        Me.cboSlotPort.Size = New System.Drawing.Size(126, 21)
        Me.cboSlotPort.TabIndex = 4
        '
        'cboTime
        '
        Me.cboTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTime.FormattingEnabled = True
        Me.cboTime.Location = New System.Drawing.Point(204, 6)
        Me.cboTime.Name = "cboTime"
        Me.cboTime.Size = New System.Drawing.Size(60, 21)
        Me.cboTime.TabIndex = 3
        '
        'cboDay
        '
        Me.cboDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay.FormattingEnabled = True
        Me.cboDay.Location = New System.Drawing.Point(138, 6)
        Me.cboDay.Name = "cboDay"
        Me.cboDay.Size = New System.Drawing.Size(60, 21)
        Me.cboDay.TabIndex = 2
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Location = New System.Drawing.Point(72, 6)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(60, 21)
        Me.cboMonth.TabIndex = 1
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Location = New System.Drawing.Point(6, 6)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(60, 21)
        Me.cboYear.TabIndex = 0
        '
        'tpSailor
        '
        Me.tpSailor.Controls.Add(Me.btnSailorFleet)
        Me.tpSailor.Controls.Add(Me.btnSailorPort)
        Me.tpSailor.Controls.Add(Me.Label38)
        Me.tpSailor.Controls.Add(Me.Label37)
        Me.tpSailor.Controls.Add(Me.txtSailorIdH)
        Me.tpSailor.Controls.Add(Me.Label24)
        Me.tpSailor.Controls.Add(Me.txtSailorIdD)
        Me.tpSailor.Controls.Add(Me.Label22)
        Me.tpSailor.Controls.Add(Me.txtSailorRev2)
        Me.tpSailor.Controls.Add(Me.cboSailorFleet)
        Me.tpSailor.Controls.Add(Me.chkSkill4)
        Me.tpSailor.Controls.Add(Me.chkSkill3)
        Me.tpSailor.Controls.Add(Me.chkSkill2)
        Me.tpSailor.Controls.Add(Me.chkSkill1)
        Me.tpSailor.Controls.Add(Me.chkSkill0)
        Me.tpSailor.Controls.Add(Me.Label21)
        Me.tpSailor.Controls.Add(Me.txtSailorRev1)
        Me.tpSailor.Controls.Add(Me.cboSailorCoun)
        Me.tpSailor.Controls.Add(Me.Label20)
        Me.tpSailor.Controls.Add(Me.cboJob)
        Me.tpSailor.Controls.Add(Me.Label19)
        Me.tpSailor.Controls.Add(Me.cboSailorPort)
        Me.tpSailor.Controls.Add(Me.nudSailorHeart)
        Me.tpSailor.Controls.Add(Me.Label15)
        Me.tpSailor.Controls.Add(Me.nudSailorAge)
        Me.tpSailor.Controls.Add(Me.Label16)
        Me.tpSailor.Controls.Add(Me.nudCombatExp)
        Me.tpSailor.Controls.Add(Me.Label14)
        Me.tpSailor.Controls.Add(Me.nudCombatRank)
        Me.tpSailor.Controls.Add(Me.Label13)
        Me.tpSailor.Controls.Add(Me.nudSailExp)
        Me.tpSailor.Controls.Add(Me.Label12)
        Me.tpSailor.Controls.Add(Me.nudSailRank)
        Me.tpSailor.Controls.Add(Me.Label11)
        Me.tpSailor.Controls.Add(Me.nudLuck)
        Me.tpSailor.Controls.Add(Me.Label10)
        Me.tpSailor.Controls.Add(Me.nudAttr6)
        Me.tpSailor.Controls.Add(Me.lblAttr6)
        Me.tpSailor.Controls.Add(Me.nudAttr5)
        Me.tpSailor.Controls.Add(Me.lblAttr5)
        Me.tpSailor.Controls.Add(Me.nudAttr4)
        Me.tpSailor.Controls.Add(Me.lblAttr4)
        Me.tpSailor.Controls.Add(Me.nudAttr3)
        Me.tpSailor.Controls.Add(Me.lblAttr3)
        Me.tpSailor.Controls.Add(Me.nudAttr2)
        Me.tpSailor.Controls.Add(Me.lblAttr2)
        Me.tpSailor.Controls.Add(Me.nudAttr1)
        Me.tpSailor.Controls.Add(Me.lblAttr1)
        Me.tpSailor.Controls.Add(Me.nudAttr0)
        Me.tpSailor.Controls.Add(Me.lblAttr0)
        Me.tpSailor.Controls.Add(Me.nudPic1)
        Me.tpSailor.Controls.Add(Me.nudPic0)
        Me.tpSailor.Controls.Add(Me.Label9)
        Me.tpSailor.Controls.Add(Me.txtLNameB)
        Me.tpSailor.Controls.Add(Me.txtFNameB)
        Me.tpSailor.Controls.Add(Me.txtLNameS)
        Me.tpSailor.Controls.Add(Me.txtFNameS)
        Me.tpSailor.Controls.Add(Me.Label8)
        Me.tpSailor.Controls.Add(Me.lstSailor)
        Me.tpSailor.Location = New System.Drawing.Point(4, 25)
        Me.tpSailor.Name = "tpSailor"
        Me.tpSailor.Size = New System.Drawing.Size(584, 311)
        Me.tpSailor.TabIndex = 2
        Me.tpSailor.Text = "水手"
        Me.tpSailor.UseVisualStyleBackColor = True
        '
        'btnSailorFleet
        '
        Me.btnSailorFleet.Location = New System.Drawing.Point(411, 132)
        Me.btnSailorFleet.Name = "btnSailorFleet"
        Me.btnSailorFleet.Size = New System.Drawing.Size(52, 23)
        Me.btnSailorFleet.TabIndex = 150
        Me.btnSailorFleet.Text = "艦隊"
        Me.btnSailorFleet.UseVisualStyleBackColor = True
        '
        'btnSailorPort
        '
        Me.btnSailorPort.Location = New System.Drawing.Point(411, 158)
        Me.btnSailorPort.Name = "btnSailorPort"
        Me.btnSailorPort.Size = New System.Drawing.Size(52, 23)
        Me.btnSailorPort.TabIndex = 149
        Me.btnSailorPort.Text = "港口"
        Me.btnSailorPort.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(244, 33)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 13)
        Me.Label38.TabIndex = 94
        Me.Label38.Text = "編碼"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(129, 33)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 13)
        Me.Label37.TabIndex = 93
        Me.Label37.Text = "編碼"
        '
        'txtSailorIdH
        '
        Me.txtSailorIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtSailorIdH.Name = "txtSailorIdH"
        Me.txtSailorIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtSailorIdH.TabIndex = 60
        Me.txtSailorIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(129, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(18, 13)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "ID"
        '
        'txtSailorIdD
        '
        Me.txtSailorIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtSailorIdD.Name = "txtSailorIdD"
        Me.txtSailorIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtSailorIdD.TabIndex = 58
        Me.txtSailorIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(411, 241)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "未知"
        '
        'txtSailorRev2
        '
        Me.txtSailorRev2.Location = New System.Drawing.Point(469, 237)
        Me.txtSailorRev2.Name = "txtSailorRev2"
        Me.txtSailorRev2.Size = New System.Drawing.Size(100, 20)
        Me.txtSailorRev2.TabIndex = 56
        '
        'cboSailorFleet
        '
        Me.cboSailorFleet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSailorFleet.FormattingEnabled = True
        Me.cboSailorFleet.Location = New System.Drawing.Point(469, 133)
        Me.cboSailorFleet.Name = "cboSailorFleet"
        Me.cboSailorFleet.Size = New System.Drawing.Size(100, 21)
        Me.cboSailorFleet.TabIndex = 55
        '
        'chkSkill4
        '
        Me.chkSkill4.AutoSize = True
        Me.chkSkill4.Location = New System.Drawing.Point(305, 265)
        Me.chkSkill4.Name = "chkSkill4"
        Me.chkSkill4.Size = New System.Drawing.Size(81, 17)
        Me.chkSkill4.TabIndex = 54
        Me.chkSkill4.Text = "CheckBox5"
        Me.chkSkill4.UseVisualStyleBackColor = True
        '
        'chkSkill3
        '
        Me.chkSkill3.AutoSize = True
        Me.chkSkill3.Location = New System.Drawing.Point(305, 239)
        Me.chkSkill3.Name = "chkSkill3"
        Me.chkSkill3.Size = New System.Drawing.Size(81, 17)
        Me.chkSkill3.TabIndex = 53
        Me.chkSkill3.Text = "CheckBox4"
        Me.chkSkill3.UseVisualStyleBackColor = True
        '
        'chkSkill2
        '
        Me.chkSkill2.AutoSize = True
        Me.chkSkill2.Location = New System.Drawing.Point(305, 213)
        Me.chkSkill2.Name = "chkSkill2"
        Me.chkSkill2.Size = New System.Drawing.Size(81, 17)
        Me.chkSkill2.TabIndex = 52
        Me.chkSkill2.Text = "CheckBox3"
        Me.chkSkill2.UseVisualStyleBackColor = True
        '
        'chkSkill1
        '
        Me.chkSkill1.AutoSize = True
        Me.chkSkill1.Location = New System.Drawing.Point(305, 187)
        Me.chkSkill1.Name = "chkSkill1"
        Me.chkSkill1.Size = New System.Drawing.Size(81, 17)
        Me.chkSkill1.TabIndex = 51
        Me.chkSkill1.Text = "CheckBox2"
        Me.chkSkill1.UseVisualStyleBackColor = True
        '
        'chkSkill0
        '
        Me.chkSkill0.AutoSize = True
        Me.chkSkill0.Location = New System.Drawing.Point(305, 161)
        Me.chkSkill0.Name = "chkSkill0"
        Me.chkSkill0.Size = New System.Drawing.Size(81, 17)
        Me.chkSkill0.TabIndex = 50
        Me.chkSkill0.Text = "CheckBox1"
        Me.chkSkill0.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(411, 215)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 13)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "未知"
        '
        'txtSailorRev1
        '
        Me.txtSailorRev1.Location = New System.Drawing.Point(469, 211)
        Me.txtSailorRev1.Name = "txtSailorRev1"
        Me.txtSailorRev1.Size = New System.Drawing.Size(100, 20)
        Me.txtSailorRev1.TabIndex = 48
        '
        'cboSailorCoun
        '
        Me.cboSailorCoun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSailorCoun.FormattingEnabled = True
        Me.cboSailorCoun.Location = New System.Drawing.Point(469, 263)
        Me.cboSailorCoun.Name = "cboSailorCoun"
        Me.cboSailorCoun.Size = New System.Drawing.Size(100, 21)
        Me.cboSailorCoun.TabIndex = 47
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(411, 267)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "國籍"
        '
        'cboJob
        '
        Me.cboJob.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJob.FormattingEnabled = True
        Me.cboJob.Location = New System.Drawing.Point(469, 185)
        Me.cboJob.Name = "cboJob"
        Me.cboJob.Size = New System.Drawing.Size(100, 21)
        Me.cboJob.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(411, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 13)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "職務"
        '
        'cboSailorPort
        '
        Me.cboSailorPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSailorPort.FormattingEnabled = True
        Me.cboSailorPort.Location = New System.Drawing.Point(469, 159)
        Me.cboSailorPort.Name = "cboSailorPort"
        Me.cboSailorPort.Size = New System.Drawing.Size(100, 21)
        Me.cboSailorPort.TabIndex = 43
        '
        'nudSailorHeart
        '
        Me.nudSailorHeart.Location = New System.Drawing.Point(178, 263)
        Me.nudSailorHeart.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudSailorHeart.Name = "nudSailorHeart"
        Me.nudSailorHeart.Size = New System.Drawing.Size(60, 20)
        Me.nudSailorHeart.TabIndex = 39
        Me.nudSailorHeart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(129, 267)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "忠誠度"
        '
        'nudSailorAge
        '
        Me.nudSailorAge.Location = New System.Drawing.Point(469, 107)
        Me.nudSailorAge.Name = "nudSailorAge"
        Me.nudSailorAge.Size = New System.Drawing.Size(100, 20)
        Me.nudSailorAge.TabIndex = 37
        Me.nudSailorAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(411, 111)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "年齡"
        '
        'nudCombatExp
        '
        Me.nudCombatExp.Location = New System.Drawing.Point(305, 133)
        Me.nudCombatExp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudCombatExp.Name = "nudCombatExp"
        Me.nudCombatExp.Size = New System.Drawing.Size(100, 20)
        Me.nudCombatExp.TabIndex = 35
        Me.nudCombatExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(244, 137)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "戰鬥經驗"
        '
        'nudCombatRank
        '
        Me.nudCombatRank.Location = New System.Drawing.Point(305, 107)
        Me.nudCombatRank.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudCombatRank.Name = "nudCombatRank"
        Me.nudCombatRank.Size = New System.Drawing.Size(100, 20)
        Me.nudCombatRank.TabIndex = 33
        Me.nudCombatRank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(244, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "戰鬥水平"
        '
        'nudSailExp
        '
        Me.nudSailExp.Location = New System.Drawing.Point(305, 81)
        Me.nudSailExp.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSailExp.Name = "nudSailExp"
        Me.nudSailExp.Size = New System.Drawing.Size(100, 20)
        Me.nudSailExp.TabIndex = 31
        Me.nudSailExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(244, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "航海經驗"
        '
        'nudSailRank
        '
        Me.nudSailRank.Location = New System.Drawing.Point(305, 55)
        Me.nudSailRank.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudSailRank.Name = "nudSailRank"
        Me.nudSailRank.Size = New System.Drawing.Size(100, 20)
        Me.nudSailRank.TabIndex = 29
        Me.nudSailRank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(244, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "航海水平"
        '
        'nudLuck
        '
        Me.nudLuck.Location = New System.Drawing.Point(178, 237)
        Me.nudLuck.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudLuck.Name = "nudLuck"
        Me.nudLuck.Size = New System.Drawing.Size(60, 20)
        Me.nudLuck.TabIndex = 27
        Me.nudLuck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(129, 241)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "運氣"
        '
        'nudAttr6
        '
        Me.nudAttr6.Location = New System.Drawing.Point(178, 211)
        Me.nudAttr6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr6.Name = "nudAttr6"
        Me.nudAttr6.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr6.TabIndex = 25
        Me.nudAttr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr6
        '
        Me.lblAttr6.AutoSize = True
        Me.lblAttr6.Location = New System.Drawing.Point(129, 215)
        Me.lblAttr6.Name = "lblAttr6"
        Me.lblAttr6.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr6.TabIndex = 24
        Me.lblAttr6.Text = "能力值"
        '
        'nudAttr5
        '
        Me.nudAttr5.Location = New System.Drawing.Point(178, 185)
        Me.nudAttr5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr5.Name = "nudAttr5"
        Me.nudAttr5.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr5.TabIndex = 23
        Me.nudAttr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr5
        '
        Me.lblAttr5.AutoSize = True
        Me.lblAttr5.Location = New System.Drawing.Point(129, 189)
        Me.lblAttr5.Name = "lblAttr5"
        Me.lblAttr5.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr5.TabIndex = 22
        Me.lblAttr5.Text = "能力值"
        '
        'nudAttr4
        '
        Me.nudAttr4.Location = New System.Drawing.Point(178, 159)
        Me.nudAttr4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr4.Name = "nudAttr4"
        Me.nudAttr4.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr4.TabIndex = 21
        Me.nudAttr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr4
        '
        Me.lblAttr4.AutoSize = True
        Me.lblAttr4.Location = New System.Drawing.Point(129, 163)
        Me.lblAttr4.Name = "lblAttr4"
        Me.lblAttr4.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr4.TabIndex = 20
        Me.lblAttr4.Text = "能力值"
        '
        'nudAttr3
        '
        Me.nudAttr3.Location = New System.Drawing.Point(178, 133)
        Me.nudAttr3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr3.Name = "nudAttr3"
        Me.nudAttr3.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr3.TabIndex = 19
        Me.nudAttr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr3
        '
        Me.lblAttr3.AutoSize = True
        Me.lblAttr3.Location = New System.Drawing.Point(129, 137)
        Me.lblAttr3.Name = "lblAttr3"
        Me.lblAttr3.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr3.TabIndex = 18
        Me.lblAttr3.Text = "能力值"
        '
        'nudAttr2
        '
        Me.nudAttr2.Location = New System.Drawing.Point(178, 107)
        Me.nudAttr2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr2.Name = "nudAttr2"
        Me.nudAttr2.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr2.TabIndex = 17
        Me.nudAttr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr2
        '
        Me.lblAttr2.AutoSize = True
        Me.lblAttr2.Location = New System.Drawing.Point(129, 111)
        Me.lblAttr2.Name = "lblAttr2"
        Me.lblAttr2.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr2.TabIndex = 16
        Me.lblAttr2.Text = "能力值"
        '
        'nudAttr1
        '
        Me.nudAttr1.Location = New System.Drawing.Point(178, 81)
        Me.nudAttr1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr1.Name = "nudAttr1"
        Me.nudAttr1.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr1.TabIndex = 15
        Me.nudAttr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr1
        '
        Me.lblAttr1.AutoSize = True
        Me.lblAttr1.Location = New System.Drawing.Point(129, 85)
        Me.lblAttr1.Name = "lblAttr1"
        Me.lblAttr1.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr1.TabIndex = 14
        Me.lblAttr1.Text = "能力值"
        '
        'nudAttr0
        '
        Me.nudAttr0.Location = New System.Drawing.Point(178, 55)
        Me.nudAttr0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudAttr0.Name = "nudAttr0"
        Me.nudAttr0.Size = New System.Drawing.Size(60, 20)
        Me.nudAttr0.TabIndex = 13
        Me.nudAttr0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAttr0
        '
        Me.lblAttr0.AutoSize = True
        Me.lblAttr0.Location = New System.Drawing.Point(129, 59)
        Me.lblAttr0.Name = "lblAttr0"
        Me.lblAttr0.Size = New System.Drawing.Size(43, 13)
        Me.lblAttr0.TabIndex = 12
        Me.lblAttr0.Text = "能力值"
        '
        'nudPic1
        '
        Me.nudPic1.Location = New System.Drawing.Point(469, 81)
        Me.nudPic1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudPic1.Name = "nudPic1"
        Me.nudPic1.Size = New System.Drawing.Size(100, 20)
        Me.nudPic1.TabIndex = 11
        Me.nudPic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudPic0
        '
        Me.nudPic0.Location = New System.Drawing.Point(469, 55)
        Me.nudPic0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudPic0.Name = "nudPic0"
        Me.nudPic0.Size = New System.Drawing.Size(100, 20)
        Me.nudPic0.TabIndex = 10
        Me.nudPic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(411, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "肖像"
        '
        'txtLNameB
        '
        Me.txtLNameB.Location = New System.Drawing.Point(411, 29)
        Me.txtLNameB.Name = "txtLNameB"
        Me.txtLNameB.Size = New System.Drawing.Size(158, 20)
        Me.txtLNameB.TabIndex = 6
        '
        'txtFNameB
        '
        Me.txtFNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtFNameB.Name = "txtFNameB"
        Me.txtFNameB.Size = New System.Drawing.Size(100, 20)
        Me.txtFNameB.TabIndex = 5
        '
        'txtLNameS
        '
        Me.txtLNameS.Location = New System.Drawing.Point(411, 3)
        Me.txtLNameS.Name = "txtLNameS"
        Me.txtLNameS.Size = New System.Drawing.Size(158, 20)
        Me.txtLNameS.TabIndex = 4
        '
        'txtFNameS
        '
        Me.txtFNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtFNameS.Name = "txtFNameS"
        Me.txtFNameS.Size = New System.Drawing.Size(100, 20)
        Me.txtFNameS.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(244, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "姓名"
        '
        'lstSailor
        '
        Me.lstSailor.FormattingEnabled = True
        Me.lstSailor.Location = New System.Drawing.Point(3, 3)
        Me.lstSailor.Name = "lstSailor"
        Me.lstSailor.Size = New System.Drawing.Size(120, 303)
        Me.lstSailor.TabIndex = 1
        '
        'tpRoleSupp
        '
        Me.tpRoleSupp.Controls.Add(Me.btnRoleSuppPort)
        Me.tpRoleSupp.Controls.Add(Me.nudRoleSuppRank)
        Me.tpRoleSupp.Controls.Add(Me.Label177)
        Me.tpRoleSupp.Controls.Add(Me.chkRoleSuppContract)
        Me.tpRoleSupp.Controls.Add(Me.nudRoleSuppPic1)
        Me.tpRoleSupp.Controls.Add(Me.nudRoleSuppPic0)
        Me.tpRoleSupp.Controls.Add(Me.Label176)
        Me.tpRoleSupp.Controls.Add(Me.cboRoleSuppPort)
        Me.tpRoleSupp.Controls.Add(Me.Label40)
        Me.tpRoleSupp.Controls.Add(Me.Label39)
        Me.tpRoleSupp.Controls.Add(Me.Label26)
        Me.tpRoleSupp.Controls.Add(Me.txtRoleSuppRev)
        Me.tpRoleSupp.Controls.Add(Me.txtRoleSuppIdH)
        Me.tpRoleSupp.Controls.Add(Me.Label23)
        Me.tpRoleSupp.Controls.Add(Me.txtRoleSuppIdD)
        Me.tpRoleSupp.Controls.Add(Me.txtRoleSuppNameB)
        Me.tpRoleSupp.Controls.Add(Me.txtRoleSuppNameS)
        Me.tpRoleSupp.Controls.Add(Me.Label25)
        Me.tpRoleSupp.Controls.Add(Me.lstRoleSupp)
        Me.tpRoleSupp.Location = New System.Drawing.Point(4, 25)
        Me.tpRoleSupp.Name = "tpRoleSupp"
        Me.tpRoleSupp.Size = New System.Drawing.Size(584, 311)
        Me.tpRoleSupp.TabIndex = 3
        Me.tpRoleSupp.Text = "配角"
        Me.tpRoleSupp.UseVisualStyleBackColor = True
        '
        'btnRoleSuppPort
        '
        Me.btnRoleSuppPort.Location = New System.Drawing.Point(411, 80)
        Me.btnRoleSuppPort.Name = "btnRoleSuppPort"
        Me.btnRoleSuppPort.Size = New System.Drawing.Size(52, 23)
        Me.btnRoleSuppPort.TabIndex = 150
        Me.btnRoleSuppPort.Text = "港口"
        Me.btnRoleSuppPort.UseVisualStyleBackColor = True
        '
        'nudRoleSuppRank
        '
        Me.nudRoleSuppRank.Location = New System.Drawing.Point(305, 81)
        Me.nudRoleSuppRank.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRoleSuppRank.Name = "nudRoleSuppRank"
        Me.nudRoleSuppRank.Size = New System.Drawing.Size(100, 20)
        Me.nudRoleSuppRank.TabIndex = 141
        Me.nudRoleSuppRank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(244, 85)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(31, 13)
        Me.Label177.TabIndex = 140
        Me.Label177.Text = "等級"
        '
        'chkRoleSuppContract
        '
        Me.chkRoleSuppContract.AutoSize = True
        Me.chkRoleSuppContract.Location = New System.Drawing.Point(178, 83)
        Me.chkRoleSuppContract.Name = "chkRoleSuppContract"
        Me.chkRoleSuppContract.Size = New System.Drawing.Size(50, 17)
        Me.chkRoleSuppContract.TabIndex = 139
        Me.chkRoleSuppContract.Text = "合約"
        Me.chkRoleSuppContract.UseVisualStyleBackColor = True
        '
        'nudRoleSuppPic1
        '
        Me.nudRoleSuppPic1.Location = New System.Drawing.Point(469, 55)
        Me.nudRoleSuppPic1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRoleSuppPic1.Name = "nudRoleSuppPic1"
        Me.nudRoleSuppPic1.Size = New System.Drawing.Size(100, 20)
        Me.nudRoleSuppPic1.TabIndex = 138
        Me.nudRoleSuppPic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudRoleSuppPic0
        '
        Me.nudRoleSuppPic0.Location = New System.Drawing.Point(305, 55)
        Me.nudRoleSuppPic0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudRoleSuppPic0.Name = "nudRoleSuppPic0"
        Me.nudRoleSuppPic0.Size = New System.Drawing.Size(100, 20)
        Me.nudRoleSuppPic0.TabIndex = 137
        Me.nudRoleSuppPic0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(244, 59)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(31, 13)
        Me.Label176.TabIndex = 136
        Me.Label176.Text = "肖像"
        '
        'cboRoleSuppPort
        '
        Me.cboRoleSuppPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRoleSuppPort.FormattingEnabled = True
        Me.cboRoleSuppPort.Location = New System.Drawing.Point(469, 81)
        Me.cboRoleSuppPort.Name = "cboRoleSuppPort"
        Me.cboRoleSuppPort.Size = New System.Drawing.Size(100, 21)
        Me.cboRoleSuppPort.TabIndex = 135
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(244, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(31, 13)
        Me.Label40.TabIndex = 95
        Me.Label40.Text = "編碼"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(129, 33)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(31, 13)
        Me.Label39.TabIndex = 94
        Me.Label39.Text = "編碼"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(129, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 13)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "未知"
        '
        'txtRoleSuppRev
        '
        Me.txtRoleSuppRev.Location = New System.Drawing.Point(178, 55)
        Me.txtRoleSuppRev.Name = "txtRoleSuppRev"
        Me.txtRoleSuppRev.Size = New System.Drawing.Size(60, 20)
        Me.txtRoleSuppRev.TabIndex = 69
        '
        'txtRoleSuppIdH
        '
        Me.txtRoleSuppIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtRoleSuppIdH.Name = "txtRoleSuppIdH"
        Me.txtRoleSuppIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtRoleSuppIdH.TabIndex = 68
        Me.txtRoleSuppIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(129, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "ID"
        '
        'txtRoleSuppIdD
        '
        Me.txtRoleSuppIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtRoleSuppIdD.Name = "txtRoleSuppIdD"
        Me.txtRoleSuppIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtRoleSuppIdD.TabIndex = 66
        Me.txtRoleSuppIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRoleSuppNameB
        '
        Me.txtRoleSuppNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtRoleSuppNameB.Name = "txtRoleSuppNameB"
        Me.txtRoleSuppNameB.Size = New System.Drawing.Size(264, 20)
        Me.txtRoleSuppNameB.TabIndex = 64
        '
        'txtRoleSuppNameS
        '
        Me.txtRoleSuppNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtRoleSuppNameS.Name = "txtRoleSuppNameS"
        Me.txtRoleSuppNameS.Size = New System.Drawing.Size(264, 20)
        Me.txtRoleSuppNameS.TabIndex = 62
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(244, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "姓名"
        '
        'lstRoleSupp
        '
        Me.lstRoleSupp.FormattingEnabled = True
        Me.lstRoleSupp.Location = New System.Drawing.Point(3, 3)
        Me.lstRoleSupp.Name = "lstRoleSupp"
        Me.lstRoleSupp.Size = New System.Drawing.Size(120, 303)
        Me.lstRoleSupp.TabIndex = 2
        '
        'tpGirl
        '
        Me.tpGirl.Controls.Add(Me.btnGirlPort)
        Me.tpGirl.Controls.Add(Me.nudDays)
        Me.tpGirl.Controls.Add(Me.cboFavor)
        Me.tpGirl.Controls.Add(Me.Label34)
        Me.tpGirl.Controls.Add(Me.Label41)
        Me.tpGirl.Controls.Add(Me.cboGirlFleet)
        Me.tpGirl.Controls.Add(Me.cboGirlCoun)
        Me.tpGirl.Controls.Add(Me.Label36)
        Me.tpGirl.Controls.Add(Me.Label29)
        Me.tpGirl.Controls.Add(Me.Label35)
        Me.tpGirl.Controls.Add(Me.Label31)
        Me.tpGirl.Controls.Add(Me.chkMiss)
        Me.tpGirl.Controls.Add(Me.chkZest)
        Me.tpGirl.Controls.Add(Me.chkTalk)
        Me.tpGirl.Controls.Add(Me.chkBoss)
        Me.tpGirl.Controls.Add(Me.cboGirlPort)
        Me.tpGirl.Controls.Add(Me.nudGirlHeart)
        Me.tpGirl.Controls.Add(Me.Label32)
        Me.tpGirl.Controls.Add(Me.nudGirlAge)
        Me.tpGirl.Controls.Add(Me.Label33)
        Me.tpGirl.Controls.Add(Me.txtGirlIdH)
        Me.tpGirl.Controls.Add(Me.Label27)
        Me.tpGirl.Controls.Add(Me.txtGirlIdD)
        Me.tpGirl.Controls.Add(Me.txtGirlNameB)
        Me.tpGirl.Controls.Add(Me.txtGirlNameS)
        Me.tpGirl.Controls.Add(Me.Label28)
        Me.tpGirl.Controls.Add(Me.lstGirl)
        Me.tpGirl.Location = New System.Drawing.Point(4, 25)
        Me.tpGirl.Name = "tpGirl"
        Me.tpGirl.Size = New System.Drawing.Size(584, 311)
        Me.tpGirl.TabIndex = 4
        Me.tpGirl.Text = "吧女"
        Me.tpGirl.UseVisualStyleBackColor = True
        '
        'btnGirlPort
        '
        Me.btnGirlPort.Location = New System.Drawing.Point(247, 79)
        Me.btnGirlPort.Name = "btnGirlPort"
        Me.btnGirlPort.Size = New System.Drawing.Size(52, 23)
        Me.btnGirlPort.TabIndex = 151
        Me.btnGirlPort.Text = "港口"
        Me.btnGirlPort.UseVisualStyleBackColor = True
        '
        'nudDays
        '
        Me.nudDays.Location = New System.Drawing.Point(305, 188)
        Me.nudDays.Name = "nudDays"
        Me.nudDays.Size = New System.Drawing.Size(100, 20)
        Me.nudDays.TabIndex = 96
        Me.nudDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFavor
        '
        Me.cboFavor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFavor.FormattingEnabled = True
        Me.cboFavor.Location = New System.Drawing.Point(448, 81)
        Me.cboFavor.Name = "cboFavor"
        Me.cboFavor.Size = New System.Drawing.Size(100, 21)
        Me.cboFavor.TabIndex = 95
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(245, 192)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 95
        Me.Label34.Text = "期限"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(411, 85)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 13)
        Me.Label41.TabIndex = 94
        Me.Label41.Text = "喜好"
        '
        'cboGirlFleet
        '
        Me.cboGirlFleet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGirlFleet.FormattingEnabled = True
        Me.cboGirlFleet.Location = New System.Drawing.Point(305, 161)
        Me.cboGirlFleet.Name = "cboGirlFleet"
        Me.cboGirlFleet.Size = New System.Drawing.Size(100, 21)
        Me.cboGirlFleet.TabIndex = 94
        '
        'cboGirlCoun
        '
        Me.cboGirlCoun.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGirlCoun.FormattingEnabled = True
        Me.cboGirlCoun.Location = New System.Drawing.Point(305, 134)
        Me.cboGirlCoun.Name = "cboGirlCoun"
        Me.cboGirlCoun.Size = New System.Drawing.Size(100, 21)
        Me.cboGirlCoun.TabIndex = 93
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(244, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 13)
        Me.Label36.TabIndex = 93
        Me.Label36.Text = "編碼"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(244, 137)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 13)
        Me.Label29.TabIndex = 92
        Me.Label29.Text = "國家"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(129, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 13)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "編碼"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(244, 164)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 13)
        Me.Label31.TabIndex = 91
        Me.Label31.Text = "艦隊"
        '
        'chkMiss
        '
        Me.chkMiss.AutoSize = True
        Me.chkMiss.Location = New System.Drawing.Point(178, 136)
        Me.chkMiss.Name = "chkMiss"
        Me.chkMiss.Size = New System.Drawing.Size(50, 17)
        Me.chkMiss.TabIndex = 88
        Me.chkMiss.Text = "任務"
        Me.chkMiss.UseVisualStyleBackColor = True
        '
        'chkZest
        '
        Me.chkZest.AutoSize = True
        Me.chkZest.Location = New System.Drawing.Point(448, 136)
        Me.chkZest.Name = "chkZest"
        Me.chkZest.Size = New System.Drawing.Size(50, 17)
        Me.chkZest.TabIndex = 86
        Me.chkZest.Text = "親切"
        Me.chkZest.UseVisualStyleBackColor = True
        '
        'chkTalk
        '
        Me.chkTalk.AutoSize = True
        Me.chkTalk.Location = New System.Drawing.Point(448, 110)
        Me.chkTalk.Name = "chkTalk"
        Me.chkTalk.Size = New System.Drawing.Size(50, 17)
        Me.chkTalk.TabIndex = 85
        Me.chkTalk.Text = "多話"
        Me.chkTalk.UseVisualStyleBackColor = True
        '
        'chkBoss
        '
        Me.chkBoss.AutoSize = True
        Me.chkBoss.Location = New System.Drawing.Point(448, 57)
        Me.chkBoss.Name = "chkBoss"
        Me.chkBoss.Size = New System.Drawing.Size(62, 17)
        Me.chkBoss.TabIndex = 84
        Me.chkBoss.Text = "老闆娘"
        Me.chkBoss.UseVisualStyleBackColor = True
        '
        'cboGirlPort
        '
        Me.cboGirlPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGirlPort.FormattingEnabled = True
        Me.cboGirlPort.Location = New System.Drawing.Point(305, 81)
        Me.cboGirlPort.Name = "cboGirlPort"
        Me.cboGirlPort.Size = New System.Drawing.Size(100, 21)
        Me.cboGirlPort.TabIndex = 81
        '
        'nudGirlHeart
        '
        Me.nudGirlHeart.Location = New System.Drawing.Point(305, 108)
        Me.nudGirlHeart.Name = "nudGirlHeart"
        Me.nudGirlHeart.Size = New System.Drawing.Size(100, 20)
        Me.nudGirlHeart.TabIndex = 78
        Me.nudGirlHeart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(244, 112)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(31, 13)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "好感"
        '
        'nudGirlAge
        '
        Me.nudGirlAge.Location = New System.Drawing.Point(305, 55)
        Me.nudGirlAge.Name = "nudGirlAge"
        Me.nudGirlAge.Size = New System.Drawing.Size(100, 20)
        Me.nudGirlAge.TabIndex = 76
        Me.nudGirlAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(244, 59)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(31, 13)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "年齡"
        '
        'txtGirlIdH
        '
        Me.txtGirlIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtGirlIdH.Name = "txtGirlIdH"
        Me.txtGirlIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtGirlIdH.TabIndex = 74
        Me.txtGirlIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(129, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(18, 13)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "ID"
        '
        'txtGirlIdD
        '
        Me.txtGirlIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtGirlIdD.Name = "txtGirlIdD"
        Me.txtGirlIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtGirlIdD.TabIndex = 72
        Me.txtGirlIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGirlNameB
        '
        Me.txtGirlNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtGirlNameB.Name = "txtGirlNameB"
        Me.txtGirlNameB.Size = New System.Drawing.Size(243, 20)
        Me.txtGirlNameB.TabIndex = 71
        '
        'txtGirlNameS
        '
        Me.txtGirlNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtGirlNameS.Name = "txtGirlNameS"
        Me.txtGirlNameS.Size = New System.Drawing.Size(243, 20)
        Me.txtGirlNameS.TabIndex = 70
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(244, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 13)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "姓名"
        '
        'lstGirl
        '
        Me.lstGirl.FormattingEnabled = True
        Me.lstGirl.Location = New System.Drawing.Point(3, 3)
        Me.lstGirl.Name = "lstGirl"
        Me.lstGirl.Size = New System.Drawing.Size(120, 303)
        Me.lstGirl.TabIndex = 3
        '
        'tpMember
        '
        Me.tpMember.Controls.Add(Me.cboMemberSailor)
        Me.tpMember.Controls.Add(Me.btnMemberSailor)
        Me.tpMember.Controls.Add(Me.nudPay)
        Me.tpMember.Controls.Add(Me.Label42)
        Me.tpMember.Controls.Add(Me.Label43)
        Me.tpMember.Controls.Add(Me.txtMemberIdH)
        Me.tpMember.Controls.Add(Me.Label44)
        Me.tpMember.Controls.Add(Me.txtMemberIdD)
        Me.tpMember.Controls.Add(Me.lstMember)
        Me.tpMember.Location = New System.Drawing.Point(4, 25)
        Me.tpMember.Name = "tpMember"
        Me.tpMember.Size = New System.Drawing.Size(584, 311)
        Me.tpMember.TabIndex = 5
        Me.tpMember.Text = "手下"
        Me.tpMember.UseVisualStyleBackColor = True
        '
        'cboMemberSailor
        '
        Me.cboMemberSailor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMemberSailor.FormattingEnabled = True
        Me.cboMemberSailor.Location = New System.Drawing.Point(305, 3)
        Me.cboMemberSailor.Name = "cboMemberSailor"
        Me.cboMemberSailor.Size = New System.Drawing.Size(243, 21)
        Me.cboMemberSailor.TabIndex = 148
        '
        'btnMemberSailor
        '
        Me.btnMemberSailor.Location = New System.Drawing.Point(244, 2)
        Me.btnMemberSailor.Name = "btnMemberSailor"
        Me.btnMemberSailor.Size = New System.Drawing.Size(55, 23)
        Me.btnMemberSailor.TabIndex = 147
        Me.btnMemberSailor.Text = "水手"
        Me.btnMemberSailor.UseVisualStyleBackColor = True
        '
        'nudPay
        '
        Me.nudPay.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPay.Location = New System.Drawing.Point(305, 30)
        Me.nudPay.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.nudPay.Name = "nudPay"
        Me.nudPay.Size = New System.Drawing.Size(60, 20)
        Me.nudPay.TabIndex = 108
        Me.nudPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(244, 34)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(31, 13)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "薪资"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(129, 33)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(31, 13)
        Me.Label43.TabIndex = 103
        Me.Label43.Text = "編碼"
        '
        'txtMemberIdH
        '
        Me.txtMemberIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtMemberIdH.Name = "txtMemberIdH"
        Me.txtMemberIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtMemberIdH.TabIndex = 102
    End Sub
End Class
