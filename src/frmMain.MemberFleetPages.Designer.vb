Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtMemberIdH
        '
        Me.txtMemberIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(129, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 13)
        Me.Label44.TabIndex = 101
        Me.Label44.Text = "ID"
        '
        'txtMemberIdD
        '
        Me.txtMemberIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtMemberIdD.Name = "txtMemberIdD"
        Me.txtMemberIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtMemberIdD.TabIndex = 100
        Me.txtMemberIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstMember
        '
        Me.lstMember.FormattingEnabled = True
        Me.lstMember.Location = New System.Drawing.Point(3, 3)
        Me.lstMember.Name = "lstMember"
        Me.lstMember.Size = New System.Drawing.Size(120, 303)
        Me.lstMember.TabIndex = 95
        '
        'tpShipType
        '
        Me.tpShipType.Controls.Add(Me.txtShipTypeDesc)
        Me.tpShipType.Controls.Add(Me.txtShipTypeRev)
        Me.tpShipType.Controls.Add(Me.nudShipTypeMinCrew)
        Me.tpShipType.Controls.Add(Me.Label112)
        Me.tpShipType.Controls.Add(Me.Label113)
        Me.tpShipType.Controls.Add(Me.nudShipTypeMaxDrive)
        Me.tpShipType.Controls.Add(Me.Label110)
        Me.tpShipType.Controls.Add(Me.nudShipTypeSpcTtl)
        Me.tpShipType.Controls.Add(Me.Label111)
        Me.tpShipType.Controls.Add(Me.nudShipTypeMaxTurn)
        Me.tpShipType.Controls.Add(Me.Label108)
        Me.tpShipType.Controls.Add(Me.nudShipTypeSpcGun)
        Me.tpShipType.Controls.Add(Me.Label109)
        Me.tpShipType.Controls.Add(Me.nudShipTypeStdDur)
        Me.tpShipType.Controls.Add(Me.Label106)
        Me.tpShipType.Controls.Add(Me.nudShipTypeSpcCrew)
        Me.tpShipType.Controls.Add(Me.Label107)
        Me.tpShipType.Controls.Add(Me.nudShipTypeMinInd)
        Me.tpShipType.Controls.Add(Me.Label104)
        Me.tpShipType.Controls.Add(Me.nudShipTypeStdPrice)
        Me.tpShipType.Controls.Add(Me.Label105)
        Me.tpShipType.Controls.Add(Me.Label101)
        Me.tpShipType.Controls.Add(Me.txtShipTypeIdH)
        Me.tpShipType.Controls.Add(Me.Label102)
        Me.tpShipType.Controls.Add(Me.txtShipTypeIdD)
        Me.tpShipType.Controls.Add(Me.txtShipTypeName)
        Me.tpShipType.Controls.Add(Me.Label103)
        Me.tpShipType.Controls.Add(Me.lstShipType)
        Me.tpShipType.Location = New System.Drawing.Point(4, 25)
        Me.tpShipType.Name = "tpShipType"
        Me.tpShipType.Size = New System.Drawing.Size(584, 311)
        Me.tpShipType.TabIndex = 7
        Me.tpShipType.Text = "艦船種類"
        Me.tpShipType.UseVisualStyleBackColor = True
        '
        'txtShipTypeDesc
        '
        Me.txtShipTypeDesc.Location = New System.Drawing.Point(247, 159)
        Me.txtShipTypeDesc.Multiline = True
        Me.txtShipTypeDesc.Name = "txtShipTypeDesc"
        Me.txtShipTypeDesc.Size = New System.Drawing.Size(325, 147)
        Me.txtShipTypeDesc.TabIndex = 186
        '
        'txtShipTypeRev
        '
        Me.txtShipTypeRev.Location = New System.Drawing.Point(472, 133)
        Me.txtShipTypeRev.Name = "txtShipTypeRev"
        Me.txtShipTypeRev.Size = New System.Drawing.Size(100, 20)
        Me.txtShipTypeRev.TabIndex = 185
        '
        'nudShipTypeMinCrew
        '
        Me.nudShipTypeMinCrew.Location = New System.Drawing.Point(305, 133)
        Me.nudShipTypeMinCrew.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipTypeMinCrew.Name = "nudShipTypeMinCrew"
        Me.nudShipTypeMinCrew.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeMinCrew.TabIndex = 184
        Me.nudShipTypeMinCrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(244, 137)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(55, 13)
        Me.Label112.TabIndex = 183
        Me.Label112.Text = "必要水手"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(411, 137)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(31, 13)
        Me.Label113.TabIndex = 181
        Me.Label113.Text = "未知"
        '
        'nudShipTypeMaxDrive
        '
        Me.nudShipTypeMaxDrive.Location = New System.Drawing.Point(305, 107)
        Me.nudShipTypeMaxDrive.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipTypeMaxDrive.Name = "nudShipTypeMaxDrive"
        Me.nudShipTypeMaxDrive.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeMaxDrive.TabIndex = 180
        Me.nudShipTypeMaxDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(244, 111)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(55, 13)
        Me.Label110.TabIndex = 179
        Me.Label110.Text = "最大推進"
        '
        'nudShipTypeSpcTtl
        '
        Me.nudShipTypeSpcTtl.Location = New System.Drawing.Point(472, 107)
        Me.nudShipTypeSpcTtl.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudShipTypeSpcTtl.Name = "nudShipTypeSpcTtl"
        Me.nudShipTypeSpcTtl.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeSpcTtl.TabIndex = 178
        Me.nudShipTypeSpcTtl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(411, 111)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(43, 13)
        Me.Label111.TabIndex = 177
        Me.Label111.Text = "總積載"
        '
        'nudShipTypeMaxTurn
        '
        Me.nudShipTypeMaxTurn.Location = New System.Drawing.Point(305, 81)
        Me.nudShipTypeMaxTurn.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipTypeMaxTurn.Name = "nudShipTypeMaxTurn"
        Me.nudShipTypeMaxTurn.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeMaxTurn.TabIndex = 176
        Me.nudShipTypeMaxTurn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(244, 85)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(55, 13)
        Me.Label108.TabIndex = 175
        Me.Label108.Text = "最大轉向"
        '
        'nudShipTypeSpcGun
        '
        Me.nudShipTypeSpcGun.Location = New System.Drawing.Point(472, 81)
        Me.nudShipTypeSpcGun.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipTypeSpcGun.Name = "nudShipTypeSpcGun"
        Me.nudShipTypeSpcGun.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeSpcGun.TabIndex = 174
        Me.nudShipTypeSpcGun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(411, 85)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(55, 13)
        Me.Label109.TabIndex = 173
        Me.Label109.Text = "最大武器"
        '
        'nudShipTypeStdDur
        '
        Me.nudShipTypeStdDur.Location = New System.Drawing.Point(305, 55)
        Me.nudShipTypeStdDur.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipTypeStdDur.Name = "nudShipTypeStdDur"
        Me.nudShipTypeStdDur.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeStdDur.TabIndex = 172
        Me.nudShipTypeStdDur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(244, 59)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(55, 13)
        Me.Label106.TabIndex = 171
        Me.Label106.Text = "標準耐久"
        '
        'nudShipTypeSpcCrew
        '
        Me.nudShipTypeSpcCrew.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudShipTypeSpcCrew.Location = New System.Drawing.Point(472, 55)
        Me.nudShipTypeSpcCrew.Maximum = New Decimal(New Integer() {2550, 0, 0, 0})
        Me.nudShipTypeSpcCrew.Name = "nudShipTypeSpcCrew"
        Me.nudShipTypeSpcCrew.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeSpcCrew.TabIndex = 170
        Me.nudShipTypeSpcCrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(411, 59)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(55, 13)
        Me.Label107.TabIndex = 169
        Me.Label107.Text = "最大水手"
        '
        'nudShipTypeMinInd
        '
        Me.nudShipTypeMinInd.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudShipTypeMinInd.Location = New System.Drawing.Point(305, 29)
        Me.nudShipTypeMinInd.Maximum = New Decimal(New Integer() {2550, 0, 0, 0})
        Me.nudShipTypeMinInd.Name = "nudShipTypeMinInd"
        Me.nudShipTypeMinInd.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeMinInd.TabIndex = 168
        Me.nudShipTypeMinInd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(244, 33)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(55, 13)
        Me.Label104.TabIndex = 167
        Me.Label104.Text = "必要工業"
        '
        'nudShipTypeStdPrice
        '
        Me.nudShipTypeStdPrice.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudShipTypeStdPrice.Location = New System.Drawing.Point(472, 29)
        Me.nudShipTypeStdPrice.Maximum = New Decimal(New Integer() {655350, 0, 0, 0})
        Me.nudShipTypeStdPrice.Name = "nudShipTypeStdPrice"
        Me.nudShipTypeStdPrice.Size = New System.Drawing.Size(100, 20)
        Me.nudShipTypeStdPrice.TabIndex = 166
        Me.nudShipTypeStdPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(411, 33)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(55, 13)
        Me.Label105.TabIndex = 165
        Me.Label105.Text = "標準價格"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(129, 33)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(31, 13)
        Me.Label101.TabIndex = 99
        Me.Label101.Text = "編碼"
        '
        'txtShipTypeIdH
        '
        Me.txtShipTypeIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtShipTypeIdH.Name = "txtShipTypeIdH"
        Me.txtShipTypeIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtShipTypeIdH.TabIndex = 98
        Me.txtShipTypeIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(129, 7)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(18, 13)
        Me.Label102.TabIndex = 97
        Me.Label102.Text = "ID"
        '
        'txtShipTypeIdD
        '
        Me.txtShipTypeIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtShipTypeIdD.Name = "txtShipTypeIdD"
        Me.txtShipTypeIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtShipTypeIdD.TabIndex = 96
        Me.txtShipTypeIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtShipTypeName
        '
        Me.txtShipTypeName.Location = New System.Drawing.Point(305, 3)
        Me.txtShipTypeName.Name = "txtShipTypeName"
        Me.txtShipTypeName.Size = New System.Drawing.Size(267, 20)
        Me.txtShipTypeName.TabIndex = 95
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(244, 7)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(31, 13)
        Me.Label103.TabIndex = 94
        Me.Label103.Text = "名稱"
        '
        'lstShipType
        '
        Me.lstShipType.FormattingEnabled = True
        Me.lstShipType.Location = New System.Drawing.Point(3, 3)
        Me.lstShipType.Name = "lstShipType"
        Me.lstShipType.Size = New System.Drawing.Size(120, 303)
        Me.lstShipType.TabIndex = 93
        '
        'tpShipCfg
        '
        Me.tpShipCfg.Controls.Add(Me.btnShipCfgType)
        Me.tpShipCfg.Controls.Add(Me.txtShipCfgRev)
        Me.tpShipCfg.Controls.Add(Me.cboShipCfgType)
        Me.tpShipCfg.Controls.Add(Me.Label69)
        Me.tpShipCfg.Controls.Add(Me.nudShipCfgSpcOth)
        Me.tpShipCfg.Controls.Add(Me.Label65)
        Me.tpShipCfg.Controls.Add(Me.nudShipCfgSpcCrew)
        Me.tpShipCfg.Controls.Add(Me.Label66)
        Me.tpShipCfg.Controls.Add(Me.nudShipCfgSpcGun)
        Me.tpShipCfg.Controls.Add(Me.Label67)
        Me.tpShipCfg.Controls.Add(Me.Label64)
        Me.tpShipCfg.Controls.Add(Me.txtShipCfgNameB)
        Me.tpShipCfg.Controls.Add(Me.Label61)
        Me.tpShipCfg.Controls.Add(Me.txtShipCfgNameS)
        Me.tpShipCfg.Controls.Add(Me.Label62)
        Me.tpShipCfg.Controls.Add(Me.txtShipCfgIdH)
        Me.tpShipCfg.Controls.Add(Me.Label63)
        Me.tpShipCfg.Controls.Add(Me.txtShipCfgIdD)
        Me.tpShipCfg.Controls.Add(Me.lstShipCfg)
        Me.tpShipCfg.Location = New System.Drawing.Point(4, 25)
        Me.tpShipCfg.Name = "tpShipCfg"
        Me.tpShipCfg.Size = New System.Drawing.Size(584, 311)
        Me.tpShipCfg.TabIndex = 8
        Me.tpShipCfg.Text = "艦船配置"
        Me.tpShipCfg.UseVisualStyleBackColor = True
        '
        'btnShipCfgType
        '
        Me.btnShipCfgType.Location = New System.Drawing.Point(244, 54)
        Me.btnShipCfgType.Name = "btnShipCfgType"
        Me.btnShipCfgType.Size = New System.Drawing.Size(55, 23)
        Me.btnShipCfgType.TabIndex = 148
        Me.btnShipCfgType.Text = "種類"
        Me.btnShipCfgType.UseVisualStyleBackColor = True
        '
        'txtShipCfgRev
        '
        Me.txtShipCfgRev.Location = New System.Drawing.Point(305, 81)
        Me.txtShipCfgRev.Name = "txtShipCfgRev"
        Me.txtShipCfgRev.Size = New System.Drawing.Size(100, 20)
        Me.txtShipCfgRev.TabIndex = 134
        '
        'cboShipCfgType
        '
        Me.cboShipCfgType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipCfgType.FormattingEnabled = True
        Me.cboShipCfgType.Location = New System.Drawing.Point(305, 55)
        Me.cboShipCfgType.Name = "cboShipCfgType"
        Me.cboShipCfgType.Size = New System.Drawing.Size(100, 21)
        Me.cboShipCfgType.TabIndex = 133
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(244, 85)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 13)
        Me.Label69.TabIndex = 130
        Me.Label69.Text = "未知"
        '
        'nudShipCfgSpcOth
        '
        Me.nudShipCfgSpcOth.Location = New System.Drawing.Point(472, 107)
        Me.nudShipCfgSpcOth.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudShipCfgSpcOth.Name = "nudShipCfgSpcOth"
        Me.nudShipCfgSpcOth.Size = New System.Drawing.Size(100, 20)
        Me.nudShipCfgSpcOth.TabIndex = 129
        Me.nudShipCfgSpcOth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(411, 111)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 13)
        Me.Label65.TabIndex = 128
        Me.Label65.Text = "其他空間"
        '
        'nudShipCfgSpcCrew
        '
        Me.nudShipCfgSpcCrew.Location = New System.Drawing.Point(472, 81)
        Me.nudShipCfgSpcCrew.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudShipCfgSpcCrew.Name = "nudShipCfgSpcCrew"
        Me.nudShipCfgSpcCrew.Size = New System.Drawing.Size(100, 20)
        Me.nudShipCfgSpcCrew.TabIndex = 127
        Me.nudShipCfgSpcCrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(411, 85)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(55, 13)
        Me.Label66.TabIndex = 126
        Me.Label66.Text = "人員空間"
        '
        'nudShipCfgSpcGun
        '
        Me.nudShipCfgSpcGun.Location = New System.Drawing.Point(472, 55)
        Me.nudShipCfgSpcGun.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipCfgSpcGun.Name = "nudShipCfgSpcGun"
        Me.nudShipCfgSpcGun.Size = New System.Drawing.Size(100, 20)
        Me.nudShipCfgSpcGun.TabIndex = 125
        Me.nudShipCfgSpcGun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(411, 59)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(55, 13)
        Me.Label67.TabIndex = 124
        Me.Label67.Text = "武器空間"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(244, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 13)
        Me.Label64.TabIndex = 123
        Me.Label64.Text = "編碼"
        '
        'txtShipCfgNameB
        '
        Me.txtShipCfgNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtShipCfgNameB.Name = "txtShipCfgNameB"
        Me.txtShipCfgNameB.Size = New System.Drawing.Size(267, 20)
        Me.txtShipCfgNameB.TabIndex = 122
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(244, 7)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(31, 13)
        Me.Label61.TabIndex = 121
        Me.Label61.Text = "名稱"
        '
        'txtShipCfgNameS
        '
        Me.txtShipCfgNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtShipCfgNameS.Name = "txtShipCfgNameS"
        Me.txtShipCfgNameS.Size = New System.Drawing.Size(267, 20)
        Me.txtShipCfgNameS.TabIndex = 120
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(129, 33)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 13)
        Me.Label62.TabIndex = 119
        Me.Label62.Text = "編碼"
        '
        'txtShipCfgIdH
        '
        Me.txtShipCfgIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtShipCfgIdH.Name = "txtShipCfgIdH"
        Me.txtShipCfgIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtShipCfgIdH.TabIndex = 118
        Me.txtShipCfgIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(129, 7)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(18, 13)
        Me.Label63.TabIndex = 117
        Me.Label63.Text = "ID"
        '
        'txtShipCfgIdD
        '
        Me.txtShipCfgIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtShipCfgIdD.Name = "txtShipCfgIdD"
        Me.txtShipCfgIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtShipCfgIdD.TabIndex = 116
        Me.txtShipCfgIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstShipCfg
        '
        Me.lstShipCfg.FormattingEnabled = True
        Me.lstShipCfg.Location = New System.Drawing.Point(3, 3)
        Me.lstShipCfg.Name = "lstShipCfg"
        Me.lstShipCfg.Size = New System.Drawing.Size(120, 303)
        Me.lstShipCfg.TabIndex = 115
        '
        'tpFleet
        '
        Me.tpFleet.Controls.Add(Me.btnFleetItem)
        Me.tpFleet.Controls.Add(Me.cboFleetItem)
        Me.tpFleet.Controls.Add(Me.btnFleetCfg)
        Me.tpFleet.Controls.Add(Me.btnFleetPort)
        Me.tpFleet.Controls.Add(Me.btnFleetSailor)
        Me.tpFleet.Controls.Add(Me.txtFleetRev02)
        Me.tpFleet.Controls.Add(Me.cboFleetSailor)
        Me.tpFleet.Controls.Add(Me.cboFleetPort)
        Me.tpFleet.Controls.Add(Me.txtFleetRev01)
        Me.tpFleet.Controls.Add(Me.chkShipFleetWithGun)
        Me.tpFleet.Controls.Add(Me.cboShipFleetOdr)
        Me.tpFleet.Controls.Add(Me.Label57)
        Me.tpFleet.Controls.Add(Me.cboShipFleetGunType)
        Me.tpFleet.Controls.Add(Me.cboShipFleetCfg)
        Me.tpFleet.Controls.Add(Me.Label56)
        Me.tpFleet.Controls.Add(Me.nudShipFleetGunQty)
        Me.tpFleet.Controls.Add(Me.Label49)
        Me.tpFleet.Controls.Add(Me.nudShipFleetDrive)
        Me.tpFleet.Controls.Add(Me.Label50)
        Me.tpFleet.Controls.Add(Me.nudShipFleetTurn)
        Me.tpFleet.Controls.Add(Me.Label51)
        Me.tpFleet.Controls.Add(Me.nudShipFleetDurMax)
        Me.tpFleet.Controls.Add(Me.Label52)
        Me.tpFleet.Controls.Add(Me.nudShipFleetDurLeft)
        Me.tpFleet.Controls.Add(Me.Label53)
        Me.tpFleet.Controls.Add(Me.nudShipFleetCrew)
        Me.tpFleet.Controls.Add(Me.Label54)
        Me.tpFleet.Controls.Add(Me.lstShipFleet)
        Me.tpFleet.Controls.Add(Me.Label48)
        Me.tpFleet.Controls.Add(Me.txtFleetName)
        Me.tpFleet.Controls.Add(Me.Label46)
        Me.tpFleet.Controls.Add(Me.txtFleetIdH)
        Me.tpFleet.Controls.Add(Me.Label47)
        Me.tpFleet.Controls.Add(Me.txtFleetIdD)
        Me.tpFleet.Controls.Add(Me.lstFleet)
        Me.tpFleet.Controls.Add(Me.txtFleetLatLong2)
        Me.tpFleet.Controls.Add(Me.nudFleetY2)
        Me.tpFleet.Controls.Add(Me.nudFleetX2)
        Me.tpFleet.Controls.Add(Me.Label121)
        Me.tpFleet.Controls.Add(Me.txtFleetLatLong1)
        Me.tpFleet.Controls.Add(Me.nudFleetY1)
        Me.tpFleet.Controls.Add(Me.nudFleetX1)
        Me.tpFleet.Controls.Add(Me.Label120)
        Me.tpFleet.Controls.Add(Me.txtFleetLatLong0)
        Me.tpFleet.Controls.Add(Me.nudFleetY0)
        Me.tpFleet.Controls.Add(Me.nudFleetX0)
        Me.tpFleet.Controls.Add(Me.Label119)
        Me.tpFleet.Location = New System.Drawing.Point(4, 25)
        Me.tpFleet.Name = "tpFleet"
        Me.tpFleet.Size = New System.Drawing.Size(584, 311)
        Me.tpFleet.TabIndex = 10
        Me.tpFleet.Text = "艦隊"
        Me.tpFleet.UseVisualStyleBackColor = True
        '
        'btnFleetItem
        '
        Me.btnFleetItem.Location = New System.Drawing.Point(411, 54)
        Me.btnFleetItem.Name = "btnFleetItem"
        Me.btnFleetItem.Size = New System.Drawing.Size(55, 23)
        Me.btnFleetItem.TabIndex = 151
        Me.btnFleetItem.Text = "随身物"
        Me.btnFleetItem.UseVisualStyleBackColor = True
        '
        'cboFleetItem
        '
        Me.cboFleetItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFleetItem.FormattingEnabled = True
        Me.cboFleetItem.Location = New System.Drawing.Point(472, 55)
        Me.cboFleetItem.Name = "cboFleetItem"
        Me.cboFleetItem.Size = New System.Drawing.Size(100, 21)
        Me.cboFleetItem.TabIndex = 150
        '
        'btnFleetCfg
        '
        Me.btnFleetCfg.Location = New System.Drawing.Point(411, 171)
        Me.btnFleetCfg.Name = "btnFleetCfg"
        Me.btnFleetCfg.Size = New System.Drawing.Size(52, 23)
        Me.btnFleetCfg.TabIndex = 149
        Me.btnFleetCfg.Text = "配置"
        Me.btnFleetCfg.UseVisualStyleBackColor = True
        '
        'btnFleetPort
        '
        Me.btnFleetPort.Location = New System.Drawing.Point(411, 28)
        Me.btnFleetPort.Name = "btnFleetPort"
        Me.btnFleetPort.Size = New System.Drawing.Size(55, 23)
        Me.btnFleetPort.TabIndex = 147
        Me.btnFleetPort.Text = "目的港"
        Me.btnFleetPort.UseVisualStyleBackColor = True
        '
        'btnFleetSailor
        '
        Me.btnFleetSailor.Location = New System.Drawing.Point(244, 28)
        Me.btnFleetSailor.Name = "btnFleetSailor"
        Me.btnFleetSailor.Size = New System.Drawing.Size(55, 23)
        Me.btnFleetSailor.TabIndex = 146
        Me.btnFleetSailor.Text = "船長"
        Me.btnFleetSailor.UseVisualStyleBackColor = True
        '
        'txtFleetRev02
        '
        Me.txtFleetRev02.Location = New System.Drawing.Point(414, 134)
        Me.txtFleetRev02.Multiline = True
        Me.txtFleetRev02.Name = "txtFleetRev02"
        Me.txtFleetRev02.Size = New System.Drawing.Size(158, 32)
        Me.txtFleetRev02.TabIndex = 145
        '
        'cboFleetSailor
        '
        Me.cboFleetSailor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFleetSailor.FormattingEnabled = True
        Me.cboFleetSailor.Location = New System.Drawing.Point(305, 29)
        Me.cboFleetSailor.Name = "cboFleetSailor"
        Me.cboFleetSailor.Size = New System.Drawing.Size(100, 21)
        Me.cboFleetSailor.TabIndex = 144
        '
        'cboFleetPort
        '
        Me.cboFleetPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFleetPort.FormattingEnabled = True
        Me.cboFleetPort.Location = New System.Drawing.Point(472, 29)
        Me.cboFleetPort.Name = "cboFleetPort"
        Me.cboFleetPort.Size = New System.Drawing.Size(100, 21)
        Me.cboFleetPort.TabIndex = 142
        '
        'txtFleetRev01
        '
        Me.txtFleetRev01.Location = New System.Drawing.Point(129, 134)
        Me.txtFleetRev01.Multiline = True
        Me.txtFleetRev01.Name = "txtFleetRev01"
        Me.txtFleetRev01.Size = New System.Drawing.Size(276, 32)
        Me.txtFleetRev01.TabIndex = 128
        '
        'chkShipFleetWithGun
        '
        Me.chkShipFleetWithGun.AutoSize = True
        Me.chkShipFleetWithGun.Location = New System.Drawing.Point(472, 227)
        Me.chkShipFleetWithGun.Name = "chkShipFleetWithGun"
        Me.chkShipFleetWithGun.Size = New System.Drawing.Size(62, 17)
        Me.chkShipFleetWithGun.TabIndex = 127
        Me.chkShipFleetWithGun.Text = "有火炮"
        Me.chkShipFleetWithGun.UseVisualStyleBackColor = True
        '
        'cboShipFleetOdr
        '
        Me.cboShipFleetOdr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipFleetOdr.FormattingEnabled = True
        Me.cboShipFleetOdr.Location = New System.Drawing.Point(305, 172)
        Me.cboShipFleetOdr.Name = "cboShipFleetOdr"
        Me.cboShipFleetOdr.Size = New System.Drawing.Size(100, 21)
        Me.cboShipFleetOdr.TabIndex = 126
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(244, 176)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(55, 13)
        Me.Label57.TabIndex = 125
        Me.Label57.Text = "艦船序號"
        '
        'cboShipFleetGunType
        '
        Me.cboShipFleetGunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipFleetGunType.FormattingEnabled = True
        Me.cboShipFleetGunType.Location = New System.Drawing.Point(472, 251)
        Me.cboShipFleetGunType.Name = "cboShipFleetGunType"
        Me.cboShipFleetGunType.Size = New System.Drawing.Size(100, 21)
        Me.cboShipFleetGunType.TabIndex = 124
        '
        'cboShipFleetCfg
        '
        Me.cboShipFleetCfg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipFleetCfg.FormattingEnabled = True
        Me.cboShipFleetCfg.Location = New System.Drawing.Point(472, 172)
        Me.cboShipFleetCfg.Name = "cboShipFleetCfg"
        Me.cboShipFleetCfg.Size = New System.Drawing.Size(100, 21)
        Me.cboShipFleetCfg.TabIndex = 123
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(411, 255)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 13)
        Me.Label56.TabIndex = 121
        Me.Label56.Text = "火炮種類"
        '
        'nudShipFleetGunQty
        '
        Me.nudShipFleetGunQty.Location = New System.Drawing.Point(472, 277)
        Me.nudShipFleetGunQty.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipFleetGunQty.Name = "nudShipFleetGunQty"
        Me.nudShipFleetGunQty.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetGunQty.TabIndex = 120
        Me.nudShipFleetGunQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(411, 281)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 13)
        Me.Label49.TabIndex = 119
        Me.Label49.Text = "火炮數量"
        '
        'nudShipFleetDrive
        '
        Me.nudShipFleetDrive.Location = New System.Drawing.Point(305, 277)
        Me.nudShipFleetDrive.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipFleetDrive.Name = "nudShipFleetDrive"
        Me.nudShipFleetDrive.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetDrive.TabIndex = 118
        Me.nudShipFleetDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(244, 281)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 13)
        Me.Label50.TabIndex = 117
        Me.Label50.Text = "當前推進"
        '
        'nudShipFleetTurn
        '
        Me.nudShipFleetTurn.Location = New System.Drawing.Point(305, 251)
        Me.nudShipFleetTurn.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipFleetTurn.Name = "nudShipFleetTurn"
        Me.nudShipFleetTurn.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetTurn.TabIndex = 116
        Me.nudShipFleetTurn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(244, 255)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 13)
        Me.Label51.TabIndex = 115
        Me.Label51.Text = "當前轉向"
        '
        'nudShipFleetDurMax
        '
        Me.nudShipFleetDurMax.Location = New System.Drawing.Point(305, 225)
        Me.nudShipFleetDurMax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipFleetDurMax.Name = "nudShipFleetDurMax"
        Me.nudShipFleetDurMax.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetDurMax.TabIndex = 114
        Me.nudShipFleetDurMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(244, 229)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 13)
        Me.Label52.TabIndex = 113
        Me.Label52.Text = "最大耐久"
        '
        'nudShipFleetDurLeft
        '
        Me.nudShipFleetDurLeft.Location = New System.Drawing.Point(305, 199)
        Me.nudShipFleetDurLeft.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipFleetDurLeft.Name = "nudShipFleetDurLeft"
        Me.nudShipFleetDurLeft.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetDurLeft.TabIndex = 112
        Me.nudShipFleetDurLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(244, 203)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(55, 13)
        Me.Label53.TabIndex = 111
        Me.Label53.Text = "當前耐久"
        '
        'nudShipFleetCrew
        '
        Me.nudShipFleetCrew.Location = New System.Drawing.Point(472, 199)
        Me.nudShipFleetCrew.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudShipFleetCrew.Name = "nudShipFleetCrew"
        Me.nudShipFleetCrew.Size = New System.Drawing.Size(100, 20)
        Me.nudShipFleetCrew.TabIndex = 110
        Me.nudShipFleetCrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(411, 203)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(43, 13)
        Me.Label54.TabIndex = 109
        Me.Label54.Text = "水手數"
        '
        'lstShipFleet
        '
        Me.lstShipFleet.FormattingEnabled = True
        Me.lstShipFleet.Location = New System.Drawing.Point(129, 172)
        Me.lstShipFleet.Name = "lstShipFleet"
        Me.lstShipFleet.Size = New System.Drawing.Size(109, 134)
        Me.lstShipFleet.TabIndex = 108
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(244, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(31, 13)
        Me.Label48.TabIndex = 107
        Me.Label48.Text = "名稱"
        '
        'txtFleetName
        '
        Me.txtFleetName.Location = New System.Drawing.Point(305, 3)
        Me.txtFleetName.Name = "txtFleetName"
        Me.txtFleetName.Size = New System.Drawing.Size(267, 20)
        Me.txtFleetName.TabIndex = 106
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(129, 33)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(31, 13)
        Me.Label46.TabIndex = 98
        Me.Label46.Text = "編碼"
        '
        'txtFleetIdH
        '
        Me.txtFleetIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtFleetIdH.Name = "txtFleetIdH"
        Me.txtFleetIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtFleetIdH.TabIndex = 97
        Me.txtFleetIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(129, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 13)
        Me.Label47.TabIndex = 96
        Me.Label47.Text = "ID"
        '
        'txtFleetIdD
        '
        Me.txtFleetIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtFleetIdD.Name = "txtFleetIdD"
        Me.txtFleetIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtFleetIdD.TabIndex = 95
        Me.txtFleetIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstFleet
        '
        Me.lstFleet.FormattingEnabled = True
        Me.lstFleet.Location = New System.Drawing.Point(3, 3)
        Me.lstFleet.Name = "lstFleet"
        Me.lstFleet.Size = New System.Drawing.Size(120, 303)
        Me.lstFleet.TabIndex = 94
        '
        'txtFleetLatLong2
        '
        Me.txtFleetLatLong2.Location = New System.Drawing.Point(178, 107)
        Me.txtFleetLatLong2.Name = "txtFleetLatLong2"
        Me.txtFleetLatLong2.Size = New System.Drawing.Size(60, 20)
        Me.txtFleetLatLong2.TabIndex = 140
        '
        'nudFleetY2
        '
        Me.nudFleetY2.Location = New System.Drawing.Point(310, 107)
        Me.nudFleetY2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetY2.Name = "nudFleetY2"
        Me.nudFleetY2.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetY2.TabIndex = 139
        Me.nudFleetY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFleetX2
        '
        Me.nudFleetX2.Location = New System.Drawing.Point(244, 107)
        Me.nudFleetX2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetX2.Name = "nudFleetX2"
        Me.nudFleetX2.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetX2.TabIndex = 138
        Me.nudFleetX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(129, 110)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(31, 13)
        Me.Label121.TabIndex = 137
        Me.Label121.Text = "位置"
        '
        'txtFleetLatLong1
        '
        Me.txtFleetLatLong1.Location = New System.Drawing.Point(178, 81)
        Me.txtFleetLatLong1.Name = "txtFleetLatLong1"
        Me.txtFleetLatLong1.Size = New System.Drawing.Size(60, 20)
        Me.txtFleetLatLong1.TabIndex = 136
        '
        'nudFleetY1
        '
        Me.nudFleetY1.Location = New System.Drawing.Point(310, 81)
        Me.nudFleetY1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetY1.Name = "nudFleetY1"
        Me.nudFleetY1.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetY1.TabIndex = 135
        Me.nudFleetY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFleetX1
        '
        Me.nudFleetX1.Location = New System.Drawing.Point(244, 81)
        Me.nudFleetX1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetX1.Name = "nudFleetX1"
        Me.nudFleetX1.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetX1.TabIndex = 134
        Me.nudFleetX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(129, 84)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(31, 13)
        Me.Label120.TabIndex = 133
        Me.Label120.Text = "位置"
        '
        'txtFleetLatLong0
        '
        Me.txtFleetLatLong0.Location = New System.Drawing.Point(178, 55)
        Me.txtFleetLatLong0.Name = "txtFleetLatLong0"
        Me.txtFleetLatLong0.Size = New System.Drawing.Size(60, 20)
        Me.txtFleetLatLong0.TabIndex = 132
        '
        'nudFleetY0
        '
        Me.nudFleetY0.Location = New System.Drawing.Point(310, 55)
        Me.nudFleetY0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetY0.Name = "nudFleetY0"
        Me.nudFleetY0.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetY0.TabIndex = 131
        Me.nudFleetY0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFleetX0
        '
        Me.nudFleetX0.Location = New System.Drawing.Point(244, 55)
        Me.nudFleetX0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFleetX0.Name = "nudFleetX0"
        Me.nudFleetX0.Size = New System.Drawing.Size(60, 20)
        Me.nudFleetX0.TabIndex = 130
        Me.nudFleetX0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(129, 58)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(31, 13)
        Me.Label119.TabIndex = 129
        Me.Label119.Text = "位置"
        '
        'tpShipBkup
        '
        Me.tpShipBkup.Controls.Add(Me.btnShipBkupCfg)
        Me.tpShipBkup.Controls.Add(Me.Label91)
        Me.tpShipBkup.Controls.Add(Me.txtShipBkupIdH)
        Me.tpShipBkup.Controls.Add(Me.Label100)
        Me.tpShipBkup.Controls.Add(Me.txtShipBkupIdD)
        Me.tpShipBkup.Controls.Add(Me.lstShipBkup)
        Me.tpShipBkup.Controls.Add(Me.chkShipBkupWithGun)
        Me.tpShipBkup.Controls.Add(Me.cboShipBkupGunType)
        Me.tpShipBkup.Controls.Add(Me.cboShipBkupCfg)
        Me.tpShipBkup.Controls.Add(Me.Label93)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupGunQty)
        Me.tpShipBkup.Controls.Add(Me.Label94)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupDrive)
        Me.tpShipBkup.Controls.Add(Me.Label95)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupTurn)
        Me.tpShipBkup.Controls.Add(Me.Label96)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupDurMax)
        Me.tpShipBkup.Controls.Add(Me.Label97)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupDurLeft)
        Me.tpShipBkup.Controls.Add(Me.Label98)
        Me.tpShipBkup.Controls.Add(Me.nudShipBkupCrew)
        Me.tpShipBkup.Controls.Add(Me.Label99)
        Me.tpShipBkup.Location = New System.Drawing.Point(4, 25)
        Me.tpShipBkup.Name = "tpShipBkup"
        Me.tpShipBkup.Size = New System.Drawing.Size(584, 311)
        Me.tpShipBkup.TabIndex = 9
        Me.tpShipBkup.Text = "後備艦船"
        Me.tpShipBkup.UseVisualStyleBackColor = True
        '
        'btnShipBkupCfg
        '
        Me.btnShipBkupCfg.Location = New System.Drawing.Point(244, 2)
        Me.btnShipBkupCfg.Name = "btnShipBkupCfg"
        Me.btnShipBkupCfg.Size = New System.Drawing.Size(52, 23)
        Me.btnShipBkupCfg.TabIndex = 153
        Me.btnShipBkupCfg.Text = "配置"
        Me.btnShipBkupCfg.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(129, 33)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(31, 13)
        Me.Label91.TabIndex = 152
        Me.Label91.Text = "編碼"
        '
        'txtShipBkupIdH
        '
        Me.txtShipBkupIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtShipBkupIdH.Name = "txtShipBkupIdH"
        Me.txtShipBkupIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtShipBkupIdH.TabIndex = 151
        Me.txtShipBkupIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(129, 7)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(18, 13)
        Me.Label100.TabIndex = 150
        Me.Label100.Text = "ID"
        '
        'txtShipBkupIdD
        '
        Me.txtShipBkupIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtShipBkupIdD.Name = "txtShipBkupIdD"
        Me.txtShipBkupIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtShipBkupIdD.TabIndex = 149
        Me.txtShipBkupIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstShipBkup
        '
        Me.lstShipBkup.FormattingEnabled = True
        Me.lstShipBkup.Location = New System.Drawing.Point(3, 3)
        Me.lstShipBkup.Name = "lstShipBkup"
        Me.lstShipBkup.Size = New System.Drawing.Size(120, 303)
        Me.lstShipBkup.TabIndex = 148
        '
        'chkShipBkupWithGun
        '
        Me.chkShipBkupWithGun.AutoSize = True
        Me.chkShipBkupWithGun.Location = New System.Drawing.Point(472, 57)
        Me.chkShipBkupWithGun.Name = "chkShipBkupWithGun"
        Me.chkShipBkupWithGun.Size = New System.Drawing.Size(62, 17)
        Me.chkShipBkupWithGun.TabIndex = 147
        Me.chkShipBkupWithGun.Text = "有火炮"
        Me.chkShipBkupWithGun.UseVisualStyleBackColor = True
        '
        'cboShipBkupGunType
        '
        Me.cboShipBkupGunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipBkupGunType.FormattingEnabled = True
        Me.cboShipBkupGunType.Location = New System.Drawing.Point(472, 81)
        Me.cboShipBkupGunType.Name = "cboShipBkupGunType"
        Me.cboShipBkupGunType.Size = New System.Drawing.Size(100, 21)
        Me.cboShipBkupGunType.TabIndex = 144
        '
        'cboShipBkupCfg
        '
        Me.cboShipBkupCfg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipBkupCfg.FormattingEnabled = True
        Me.cboShipBkupCfg.Location = New System.Drawing.Point(305, 2)
        Me.cboShipBkupCfg.Name = "cboShipBkupCfg"
        Me.cboShipBkupCfg.Size = New System.Drawing.Size(100, 21)
        Me.cboShipBkupCfg.TabIndex = 143
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(411, 85)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(55, 13)
        Me.Label93.TabIndex = 141
        Me.Label93.Text = "火炮種類"
        '
        'nudShipBkupGunQty
        '
        Me.nudShipBkupGunQty.Location = New System.Drawing.Point(472, 107)
    End Sub
End Class
