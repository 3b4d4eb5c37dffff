Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'nudShipBkupGunQty
        '
        Me.nudShipBkupGunQty.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipBkupGunQty.Name = "nudShipBkupGunQty"
        Me.nudShipBkupGunQty.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupGunQty.TabIndex = 140
        Me.nudShipBkupGunQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(411, 111)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(55, 13)
        Me.Label94.TabIndex = 139
        Me.Label94.Text = "火炮數量"
        '
        'nudShipBkupDrive
        '
        Me.nudShipBkupDrive.Location = New System.Drawing.Point(305, 107)
        Me.nudShipBkupDrive.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipBkupDrive.Name = "nudShipBkupDrive"
        Me.nudShipBkupDrive.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupDrive.TabIndex = 138
        Me.nudShipBkupDrive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(244, 111)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(55, 13)
        Me.Label95.TabIndex = 137
        Me.Label95.Text = "當前推進"
        '
        'nudShipBkupTurn
        '
        Me.nudShipBkupTurn.Location = New System.Drawing.Point(305, 81)
        Me.nudShipBkupTurn.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipBkupTurn.Name = "nudShipBkupTurn"
        Me.nudShipBkupTurn.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupTurn.TabIndex = 136
        Me.nudShipBkupTurn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(244, 85)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(55, 13)
        Me.Label96.TabIndex = 135
        Me.Label96.Text = "當前轉向"
        '
        'nudShipBkupDurMax
        '
        Me.nudShipBkupDurMax.Location = New System.Drawing.Point(305, 55)
        Me.nudShipBkupDurMax.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipBkupDurMax.Name = "nudShipBkupDurMax"
        Me.nudShipBkupDurMax.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupDurMax.TabIndex = 134
        Me.nudShipBkupDurMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(244, 59)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(55, 13)
        Me.Label97.TabIndex = 133
        Me.Label97.Text = "最大耐久"
        '
        'nudShipBkupDurLeft
        '
        Me.nudShipBkupDurLeft.Location = New System.Drawing.Point(305, 29)
        Me.nudShipBkupDurLeft.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudShipBkupDurLeft.Name = "nudShipBkupDurLeft"
        Me.nudShipBkupDurLeft.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupDurLeft.TabIndex = 132
        Me.nudShipBkupDurLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(244, 33)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(55, 13)
        Me.Label98.TabIndex = 131
        Me.Label98.Text = "當前耐久"
        '
        'nudShipBkupCrew
        '
        Me.nudShipBkupCrew.Location = New System.Drawing.Point(472, 29)
        Me.nudShipBkupCrew.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudShipBkupCrew.Name = "nudShipBkupCrew"
        Me.nudShipBkupCrew.Size = New System.Drawing.Size(100, 20)
        Me.nudShipBkupCrew.TabIndex = 130
        Me.nudShipBkupCrew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(411, 33)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(43, 13)
        Me.Label99.TabIndex = 129
        Me.Label99.Text = "水手數"
        '
        'tpShipLoad
        '
        Me.tpShipLoad.Controls.Add(Me.cboShipLoadPort)
        Me.tpShipLoad.Controls.Add(Me.Label90)
        Me.tpShipLoad.Controls.Add(Me.cboShipLoadSailor)
        Me.tpShipLoad.Controls.Add(Me.Label70)
        Me.tpShipLoad.Controls.Add(Me.chkBkup)
        Me.tpShipLoad.Controls.Add(Me.chkShipLoadValid)
        Me.tpShipLoad.Controls.Add(Me.cboStatue)
        Me.tpShipLoad.Controls.Add(Me.Label88)
        Me.tpShipLoad.Controls.Add(Me.nudState)
        Me.tpShipLoad.Controls.Add(Me.Label89)
        Me.tpShipLoad.Controls.Add(Me.nudObs)
        Me.tpShipLoad.Controls.Add(Me.Label87)
        Me.tpShipLoad.Controls.Add(Me.txtShipLoadRev)
        Me.tpShipLoad.Controls.Add(Me.cboGoodsType4)
        Me.tpShipLoad.Controls.Add(Me.Label85)
        Me.tpShipLoad.Controls.Add(Me.nudGoodsQty4)
        Me.tpShipLoad.Controls.Add(Me.Label86)
        Me.tpShipLoad.Controls.Add(Me.cboGoodsType3)
        Me.tpShipLoad.Controls.Add(Me.Label84)
        Me.tpShipLoad.Controls.Add(Me.cboGoodsType2)
        Me.tpShipLoad.Controls.Add(Me.Label83)
        Me.tpShipLoad.Controls.Add(Me.cboGoodsType1)
        Me.tpShipLoad.Controls.Add(Me.Label82)
        Me.tpShipLoad.Controls.Add(Me.cboGoodsType0)
        Me.tpShipLoad.Controls.Add(Me.Label81)
        Me.tpShipLoad.Controls.Add(Me.Label79)
        Me.tpShipLoad.Controls.Add(Me.nudGoodsQty3)
        Me.tpShipLoad.Controls.Add(Me.Label80)
        Me.tpShipLoad.Controls.Add(Me.nudGoodsQty2)
        Me.tpShipLoad.Controls.Add(Me.Label77)
        Me.tpShipLoad.Controls.Add(Me.nudGoodsQty1)
        Me.tpShipLoad.Controls.Add(Me.Label78)
        Me.tpShipLoad.Controls.Add(Me.nudGoodsQty0)
        Me.tpShipLoad.Controls.Add(Me.Label75)
        Me.tpShipLoad.Controls.Add(Me.nudSteer)
        Me.tpShipLoad.Controls.Add(Me.Label76)
        Me.tpShipLoad.Controls.Add(Me.nudAmmo)
        Me.tpShipLoad.Controls.Add(Me.Label73)
        Me.tpShipLoad.Controls.Add(Me.nudFood)
        Me.tpShipLoad.Controls.Add(Me.Label74)
        Me.tpShipLoad.Controls.Add(Me.nudStuff)
        Me.tpShipLoad.Controls.Add(Me.Label71)
        Me.tpShipLoad.Controls.Add(Me.nudWater)
        Me.tpShipLoad.Controls.Add(Me.Label72)
        Me.tpShipLoad.Controls.Add(Me.Label58)
        Me.tpShipLoad.Controls.Add(Me.txtShipLoadName)
        Me.tpShipLoad.Controls.Add(Me.Label59)
        Me.tpShipLoad.Controls.Add(Me.txtShipLoadIdH)
        Me.tpShipLoad.Controls.Add(Me.Label60)
        Me.tpShipLoad.Controls.Add(Me.txtShipLoadIdD)
        Me.tpShipLoad.Controls.Add(Me.lstShipLoad)
        Me.tpShipLoad.Location = New System.Drawing.Point(4, 25)
        Me.tpShipLoad.Name = "tpShipLoad"
        Me.tpShipLoad.Padding = New System.Windows.Forms.Padding(3)
        Me.tpShipLoad.Size = New System.Drawing.Size(584, 311)
        Me.tpShipLoad.TabIndex = 0
        Me.tpShipLoad.Text = "艦船積載"
        Me.tpShipLoad.UseVisualStyleBackColor = True
        '
        'cboShipLoadPort
        '
        Me.cboShipLoadPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipLoadPort.FormattingEnabled = True
        Me.cboShipLoadPort.Location = New System.Drawing.Point(472, 55)
        Me.cboShipLoadPort.Name = "cboShipLoadPort"
        Me.cboShipLoadPort.Size = New System.Drawing.Size(100, 21)
        Me.cboShipLoadPort.TabIndex = 178
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(411, 59)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(31, 13)
        Me.Label90.TabIndex = 177
        Me.Label90.Text = "港口"
        '
        'cboShipLoadSailor
        '
        Me.cboShipLoadSailor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipLoadSailor.FormattingEnabled = True
        Me.cboShipLoadSailor.Location = New System.Drawing.Point(305, 55)
        Me.cboShipLoadSailor.Name = "cboShipLoadSailor"
        Me.cboShipLoadSailor.Size = New System.Drawing.Size(100, 21)
        Me.cboShipLoadSailor.TabIndex = 176
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(244, 59)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 13)
        Me.Label70.TabIndex = 175
        Me.Label70.Text = "船長"
        '
        'chkBkup
        '
        Me.chkBkup.AutoSize = True
        Me.chkBkup.Location = New System.Drawing.Point(472, 31)
        Me.chkBkup.Name = "chkBkup"
        Me.chkBkup.Size = New System.Drawing.Size(50, 17)
        Me.chkBkup.TabIndex = 172
        Me.chkBkup.Text = "備用"
        Me.chkBkup.UseVisualStyleBackColor = True
        '
        'chkShipLoadValid
        '
        Me.chkShipLoadValid.AutoSize = True
        Me.chkShipLoadValid.Location = New System.Drawing.Point(305, 31)
        Me.chkShipLoadValid.Name = "chkShipLoadValid"
        Me.chkShipLoadValid.Size = New System.Drawing.Size(50, 17)
        Me.chkShipLoadValid.TabIndex = 171
        Me.chkShipLoadValid.Text = "有效"
        Me.chkShipLoadValid.UseVisualStyleBackColor = True
        '
        'cboStatue
        '
        Me.cboStatue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatue.FormattingEnabled = True
        Me.cboStatue.Location = New System.Drawing.Point(178, 55)
        Me.cboStatue.Name = "cboStatue"
        Me.cboStatue.Size = New System.Drawing.Size(60, 21)
        Me.cboStatue.TabIndex = 168
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(129, 59)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(43, 13)
        Me.Label88.TabIndex = 167
        Me.Label88.Text = "船首像"
        '
        'nudState
        '
        Me.nudState.Location = New System.Drawing.Point(178, 82)
        Me.nudState.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudState.Name = "nudState"
        Me.nudState.Size = New System.Drawing.Size(60, 20)
        Me.nudState.TabIndex = 166
        Me.nudState.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(129, 86)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(43, 13)
        Me.Label89.TabIndex = 165
        Me.Label89.Text = "船狀態"
        '
        'nudObs
        '
        Me.nudObs.Location = New System.Drawing.Point(305, 82)
        Me.nudObs.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudObs.Name = "nudObs"
        Me.nudObs.Size = New System.Drawing.Size(100, 20)
        Me.nudObs.TabIndex = 164
        Me.nudObs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(129, 216)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(31, 13)
        Me.Label87.TabIndex = 163
        Me.Label87.Text = "未知"
        '
        'txtShipLoadRev
        '
        Me.txtShipLoadRev.Location = New System.Drawing.Point(178, 212)
        Me.txtShipLoadRev.Name = "txtShipLoadRev"
        Me.txtShipLoadRev.Size = New System.Drawing.Size(60, 20)
        Me.txtShipLoadRev.TabIndex = 162
        '
        'cboGoodsType4
        '
        Me.cboGoodsType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoodsType4.FormattingEnabled = True
        Me.cboGoodsType4.Location = New System.Drawing.Point(305, 212)
        Me.cboGoodsType4.Name = "cboGoodsType4"
        Me.cboGoodsType4.Size = New System.Drawing.Size(100, 21)
        Me.cboGoodsType4.TabIndex = 161
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(244, 216)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(55, 13)
        Me.Label85.TabIndex = 160
        Me.Label85.Text = "貨物名稱"
        '
        'nudGoodsQty4
        '
        Me.nudGoodsQty4.Location = New System.Drawing.Point(472, 212)
        Me.nudGoodsQty4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudGoodsQty4.Name = "nudGoodsQty4"
        Me.nudGoodsQty4.Size = New System.Drawing.Size(100, 20)
        Me.nudGoodsQty4.TabIndex = 159
        Me.nudGoodsQty4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(411, 216)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(55, 13)
        Me.Label86.TabIndex = 158
        Me.Label86.Text = "貨物數量"
        '
        'cboGoodsType3
        '
        Me.cboGoodsType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoodsType3.FormattingEnabled = True
        Me.cboGoodsType3.Location = New System.Drawing.Point(305, 186)
        Me.cboGoodsType3.Name = "cboGoodsType3"
        Me.cboGoodsType3.Size = New System.Drawing.Size(100, 21)
        Me.cboGoodsType3.TabIndex = 157
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(244, 190)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(55, 13)
        Me.Label84.TabIndex = 156
        Me.Label84.Text = "貨物名稱"
        '
        'cboGoodsType2
        '
        Me.cboGoodsType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoodsType2.FormattingEnabled = True
        Me.cboGoodsType2.Location = New System.Drawing.Point(305, 160)
        Me.cboGoodsType2.Name = "cboGoodsType2"
        Me.cboGoodsType2.Size = New System.Drawing.Size(100, 21)
        Me.cboGoodsType2.TabIndex = 155
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(244, 164)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(55, 13)
        Me.Label83.TabIndex = 154
        Me.Label83.Text = "貨物名稱"
        '
        'cboGoodsType1
        '
        Me.cboGoodsType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoodsType1.FormattingEnabled = True
        Me.cboGoodsType1.Location = New System.Drawing.Point(305, 134)
        Me.cboGoodsType1.Name = "cboGoodsType1"
        Me.cboGoodsType1.Size = New System.Drawing.Size(100, 21)
        Me.cboGoodsType1.TabIndex = 153
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(244, 138)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(55, 13)
        Me.Label82.TabIndex = 152
        Me.Label82.Text = "貨物名稱"
        '
        'cboGoodsType0
        '
        Me.cboGoodsType0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGoodsType0.FormattingEnabled = True
        Me.cboGoodsType0.Location = New System.Drawing.Point(305, 108)
        Me.cboGoodsType0.Name = "cboGoodsType0"
        Me.cboGoodsType0.Size = New System.Drawing.Size(100, 21)
        Me.cboGoodsType0.TabIndex = 151
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(244, 112)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(55, 13)
        Me.Label81.TabIndex = 150
        Me.Label81.Text = "貨物名稱"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(244, 86)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(43, 13)
        Me.Label79.TabIndex = 148
        Me.Label79.Text = "瞭望率"
        '
        'nudGoodsQty3
        '
        Me.nudGoodsQty3.Location = New System.Drawing.Point(472, 186)
        Me.nudGoodsQty3.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudGoodsQty3.Name = "nudGoodsQty3"
        Me.nudGoodsQty3.Size = New System.Drawing.Size(100, 20)
        Me.nudGoodsQty3.TabIndex = 147
        Me.nudGoodsQty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(411, 190)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(55, 13)
        Me.Label80.TabIndex = 146
        Me.Label80.Text = "貨物數量"
        '
        'nudGoodsQty2
        '
        Me.nudGoodsQty2.Location = New System.Drawing.Point(472, 160)
        Me.nudGoodsQty2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudGoodsQty2.Name = "nudGoodsQty2"
        Me.nudGoodsQty2.Size = New System.Drawing.Size(100, 20)
        Me.nudGoodsQty2.TabIndex = 145
        Me.nudGoodsQty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(411, 164)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(55, 13)
        Me.Label77.TabIndex = 144
        Me.Label77.Text = "貨物數量"
        '
        'nudGoodsQty1
        '
        Me.nudGoodsQty1.Location = New System.Drawing.Point(472, 134)
        Me.nudGoodsQty1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudGoodsQty1.Name = "nudGoodsQty1"
        Me.nudGoodsQty1.Size = New System.Drawing.Size(100, 20)
        Me.nudGoodsQty1.TabIndex = 143
        Me.nudGoodsQty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(411, 138)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 13)
        Me.Label78.TabIndex = 142
        Me.Label78.Text = "貨物數量"
        '
        'nudGoodsQty0
        '
        Me.nudGoodsQty0.Location = New System.Drawing.Point(472, 108)
        Me.nudGoodsQty0.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudGoodsQty0.Name = "nudGoodsQty0"
        Me.nudGoodsQty0.Size = New System.Drawing.Size(100, 20)
        Me.nudGoodsQty0.TabIndex = 141
        Me.nudGoodsQty0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(411, 112)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(55, 13)
        Me.Label75.TabIndex = 140
        Me.Label75.Text = "貨物數量"
        '
        'nudSteer
        '
        Me.nudSteer.Location = New System.Drawing.Point(472, 82)
        Me.nudSteer.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudSteer.Name = "nudSteer"
        Me.nudSteer.Size = New System.Drawing.Size(100, 20)
        Me.nudSteer.TabIndex = 139
        Me.nudSteer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(411, 86)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(43, 13)
        Me.Label76.TabIndex = 138
        Me.Label76.Text = "駕駛率"
        '
        'nudAmmo
        '
        Me.nudAmmo.Location = New System.Drawing.Point(178, 186)
        Me.nudAmmo.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudAmmo.Name = "nudAmmo"
        Me.nudAmmo.Size = New System.Drawing.Size(60, 20)
        Me.nudAmmo.TabIndex = 137
        Me.nudAmmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(129, 190)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(31, 13)
        Me.Label73.TabIndex = 136
        Me.Label73.Text = "炮彈"
        '
        'nudFood
        '
        Me.nudFood.DecimalPlaces = 1
        Me.nudFood.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudFood.Location = New System.Drawing.Point(178, 134)
        Me.nudFood.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudFood.Name = "nudFood"
        Me.nudFood.Size = New System.Drawing.Size(60, 20)
        Me.nudFood.TabIndex = 135
        Me.nudFood.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(129, 138)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 13)
        Me.Label74.TabIndex = 134
        Me.Label74.Text = "食物"
        '
        'nudStuff
        '
        Me.nudStuff.Location = New System.Drawing.Point(178, 160)
        Me.nudStuff.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudStuff.Name = "nudStuff"
        Me.nudStuff.Size = New System.Drawing.Size(60, 20)
        Me.nudStuff.TabIndex = 133
        Me.nudStuff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(129, 164)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(31, 13)
        Me.Label71.TabIndex = 132
        Me.Label71.Text = "資材"
        '
        'nudWater
        '
        Me.nudWater.DecimalPlaces = 1
        Me.nudWater.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudWater.Location = New System.Drawing.Point(178, 108)
        Me.nudWater.Maximum = New Decimal(New Integer() {65535, 0, 0, 65536})
        Me.nudWater.Name = "nudWater"
        Me.nudWater.Size = New System.Drawing.Size(60, 20)
        Me.nudWater.TabIndex = 131
        Me.nudWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(129, 112)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 13)
        Me.Label72.TabIndex = 130
        Me.Label72.Text = "水"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(244, 7)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 13)
        Me.Label58.TabIndex = 114
        Me.Label58.Text = "名稱"
        '
        'txtShipLoadName
        '
        Me.txtShipLoadName.Location = New System.Drawing.Point(305, 3)
        Me.txtShipLoadName.Name = "txtShipLoadName"
        Me.txtShipLoadName.Size = New System.Drawing.Size(267, 20)
        Me.txtShipLoadName.TabIndex = 113
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(129, 33)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(31, 13)
        Me.Label59.TabIndex = 112
        Me.Label59.Text = "編碼"
        '
        'txtShipLoadIdH
        '
        Me.txtShipLoadIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtShipLoadIdH.Name = "txtShipLoadIdH"
        Me.txtShipLoadIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtShipLoadIdH.TabIndex = 111
        Me.txtShipLoadIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(129, 7)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(18, 13)
        Me.Label60.TabIndex = 110
        Me.Label60.Text = "ID"
        '
        'txtShipLoadIdD
        '
        Me.txtShipLoadIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtShipLoadIdD.Name = "txtShipLoadIdD"
        Me.txtShipLoadIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtShipLoadIdD.TabIndex = 109
        Me.txtShipLoadIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstShipLoad
        '
        Me.lstShipLoad.FormattingEnabled = True
        Me.lstShipLoad.Location = New System.Drawing.Point(3, 3)
        Me.lstShipLoad.Name = "lstShipLoad"
        Me.lstShipLoad.Size = New System.Drawing.Size(120, 303)
        Me.lstShipLoad.TabIndex = 108
        '
        'tpPort
        '
        Me.tpPort.Controls.Add(Me.tabPortBiz)
        Me.tpPort.Controls.Add(Me.Label126)
        Me.tpPort.Controls.Add(Me.txtPortInfoLatLong)
        Me.tpPort.Controls.Add(Me.nudPortInfoY)
        Me.tpPort.Controls.Add(Me.txtPortInfoRev2)
        Me.tpPort.Controls.Add(Me.nudPortInfoX)
        Me.tpPort.Controls.Add(Me.Label125)
        Me.tpPort.Controls.Add(Me.Label114)
        Me.tpPort.Controls.Add(Me.Label115)
        Me.tpPort.Controls.Add(Me.txtPortInfoIdH)
        Me.tpPort.Controls.Add(Me.Label116)
        Me.tpPort.Controls.Add(Me.txtPortInfoIdD)
        Me.tpPort.Controls.Add(Me.txtPortInfoNameB)
        Me.tpPort.Controls.Add(Me.txtPortInfoNameS)
        Me.tpPort.Controls.Add(Me.Label117)
        Me.tpPort.Controls.Add(Me.lstPortInfo)
        Me.tpPort.Location = New System.Drawing.Point(4, 25)
        Me.tpPort.Name = "tpPort"
        Me.tpPort.Size = New System.Drawing.Size(584, 311)
        Me.tpPort.TabIndex = 12
        Me.tpPort.Text = "港口"
        Me.tpPort.UseVisualStyleBackColor = True
        '
        'tabPortBiz
        '
        Me.tabPortBiz.Controls.Add(Me.tpGen)
        Me.tabPortBiz.Controls.Add(Me.tpBiz)
        Me.tabPortBiz.Controls.Add(Me.tpInd)
        Me.tabPortBiz.Location = New System.Drawing.Point(122, 81)
        Me.tabPortBiz.Name = "tabPortBiz"
        Me.tabPortBiz.SelectedIndex = 0
        Me.tabPortBiz.Size = New System.Drawing.Size(462, 227)
        Me.tabPortBiz.TabIndex = 139
        '
        'tpGen
        '
        Me.tpGen.Controls.Add(Me.cboPortBizDrink)
        Me.tpGen.Controls.Add(Me.lvPortBizShop)
        Me.tpGen.Controls.Add(Me.lvPortBizSupp)
        Me.tpGen.Location = New System.Drawing.Point(4, 22)
        Me.tpGen.Name = "tpGen"
        Me.tpGen.Padding = New System.Windows.Forms.Padding(3)
        Me.tpGen.Size = New System.Drawing.Size(454, 201)
        Me.tpGen.TabIndex = 0
        Me.tpGen.Text = "概況"
        Me.tpGen.UseVisualStyleBackColor = True
        '
        'cboPortBizDrink
        '
        Me.cboPortBizDrink.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortBizDrink.FormattingEnabled = True
        Me.cboPortBizDrink.Location = New System.Drawing.Point(6, 3)
        Me.cboPortBizDrink.Name = "cboPortBizDrink"
        Me.cboPortBizDrink.Size = New System.Drawing.Size(106, 21)
        Me.cboPortBizDrink.TabIndex = 146
        '
        'lvPortBizShop
        '
        Me.lvPortBizShop.FullRowSelect = True
        Me.lvPortBizShop.Location = New System.Drawing.Point(121, 3)
        Me.lvPortBizShop.MultiSelect = False
        Me.lvPortBizShop.Name = "lvPortBizShop"
        Me.lvPortBizShop.Size = New System.Drawing.Size(158, 192)
        Me.lvPortBizShop.TabIndex = 1
        Me.lvPortBizShop.UseCompatibleStateImageBehavior = False
        Me.lvPortBizShop.View = System.Windows.Forms.View.Details
        '
        'lvPortBizSupp
        '
        Me.lvPortBizSupp.FullRowSelect = True
        Me.lvPortBizSupp.Location = New System.Drawing.Point(285, 3)
        Me.lvPortBizSupp.MultiSelect = False
        Me.lvPortBizSupp.Name = "lvPortBizSupp"
        Me.lvPortBizSupp.Size = New System.Drawing.Size(137, 192)
        Me.lvPortBizSupp.TabIndex = 0
        Me.lvPortBizSupp.UseCompatibleStateImageBehavior = False
        Me.lvPortBizSupp.View = System.Windows.Forms.View.Details
        '
        'tpBiz
        '
        Me.tpBiz.Controls.Add(Me.Label137)
        Me.tpBiz.Controls.Add(Me.txtPortBizRev2)
        Me.tpBiz.Controls.Add(Me.Label136)
        Me.tpBiz.Controls.Add(Me.txtPortBizRev1)
        Me.tpBiz.Controls.Add(Me.nudPortBizSLPPrice)
        Me.tpBiz.Controls.Add(Me.Label133)
        Me.tpBiz.Controls.Add(Me.nudPortBizSLPMinBizLv)
        Me.tpBiz.Controls.Add(Me.Label134)
        Me.tpBiz.Controls.Add(Me.cboPortBizSLPId)
        Me.tpBiz.Controls.Add(Me.Label135)
        Me.tpBiz.Controls.Add(Me.lvPortBizGoodsCatePrice)
        Me.tpBiz.Controls.Add(Me.nudPortBizBizLv)
        Me.tpBiz.Controls.Add(Me.Label128)
        Me.tpBiz.Controls.Add(Me.nudPortBizBizInv)
        Me.tpBiz.Controls.Add(Me.Label129)
        Me.tpBiz.Controls.Add(Me.cboPortBizBizStyle)
        Me.tpBiz.Controls.Add(Me.Label127)
        Me.tpBiz.Location = New System.Drawing.Point(4, 22)
        Me.tpBiz.Name = "tpBiz"
        Me.tpBiz.Padding = New System.Windows.Forms.Padding(3)
        Me.tpBiz.Size = New System.Drawing.Size(454, 201)
        Me.tpBiz.TabIndex = 1
        Me.tpBiz.Text = "商業"
        Me.tpBiz.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(3, 112)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(31, 13)
        Me.Label137.TabIndex = 152
        Me.Label137.Text = "未知"
        '
        'txtPortBizRev2
        '
        Me.txtPortBizRev2.Location = New System.Drawing.Point(52, 108)
        Me.txtPortBizRev2.Name = "txtPortBizRev2"
        Me.txtPortBizRev2.Size = New System.Drawing.Size(60, 20)
        Me.txtPortBizRev2.TabIndex = 151
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(3, 86)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(31, 13)
        Me.Label136.TabIndex = 150
        Me.Label136.Text = "未知"
        '
        'txtPortBizRev1
        '
        Me.txtPortBizRev1.Location = New System.Drawing.Point(52, 82)
        Me.txtPortBizRev1.Name = "txtPortBizRev1"
        Me.txtPortBizRev1.Size = New System.Drawing.Size(60, 20)
        Me.txtPortBizRev1.TabIndex = 149
        '
        'nudPortBizSLPPrice
        '
        Me.nudPortBizSLPPrice.Location = New System.Drawing.Point(179, 56)
        Me.nudPortBizSLPPrice.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudPortBizSLPPrice.Name = "nudPortBizSLPPrice"
        Me.nudPortBizSLPPrice.Size = New System.Drawing.Size(100, 20)
        Me.nudPortBizSLPPrice.TabIndex = 148
        Me.nudPortBizSLPPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(118, 60)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(31, 13)
        Me.Label133.TabIndex = 147
        Me.Label133.Text = "價格"
        '
        'nudPortBizSLPMinBizLv
        '
        Me.nudPortBizSLPMinBizLv.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPortBizSLPMinBizLv.Location = New System.Drawing.Point(179, 82)
        Me.nudPortBizSLPMinBizLv.Maximum = New Decimal(New Integer() {1270, 0, 0, 0})
        Me.nudPortBizSLPMinBizLv.Minimum = New Decimal(New Integer() {1280, 0, 0, -2147483648})
        Me.nudPortBizSLPMinBizLv.Name = "nudPortBizSLPMinBizLv"
        Me.nudPortBizSLPMinBizLv.Size = New System.Drawing.Size(100, 20)
        Me.nudPortBizSLPMinBizLv.TabIndex = 146
        Me.nudPortBizSLPMinBizLv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(118, 86)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(55, 13)
        Me.Label134.TabIndex = 145
        Me.Label134.Text = "必要商業"
        '
        'cboPortBizSLPId
        '
        Me.cboPortBizSLPId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortBizSLPId.FormattingEnabled = True
        Me.cboPortBizSLPId.Location = New System.Drawing.Point(179, 30)
        Me.cboPortBizSLPId.Name = "cboPortBizSLPId"
        Me.cboPortBizSLPId.Size = New System.Drawing.Size(100, 21)
        Me.cboPortBizSLPId.TabIndex = 144
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(118, 34)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(31, 13)
        Me.Label135.TabIndex = 143
        Me.Label135.Text = "特產"
        '
        'lvPortBizGoodsCatePrice
        '
        Me.lvPortBizGoodsCatePrice.FullRowSelect = True
        Me.lvPortBizGoodsCatePrice.Location = New System.Drawing.Point(285, 3)
        Me.lvPortBizGoodsCatePrice.MultiSelect = False
        Me.lvPortBizGoodsCatePrice.Name = "lvPortBizGoodsCatePrice"
        Me.lvPortBizGoodsCatePrice.Size = New System.Drawing.Size(137, 192)
        Me.lvPortBizGoodsCatePrice.TabIndex = 142
        Me.lvPortBizGoodsCatePrice.UseCompatibleStateImageBehavior = False
        Me.lvPortBizGoodsCatePrice.View = System.Windows.Forms.View.Details
        '
        'nudPortBizBizLv
        '
        Me.nudPortBizBizLv.Location = New System.Drawing.Point(52, 30)
        Me.nudPortBizBizLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPortBizBizLv.Name = "nudPortBizBizLv"
        Me.nudPortBizBizLv.Size = New System.Drawing.Size(60, 20)
        Me.nudPortBizBizLv.TabIndex = 141
        Me.nudPortBizBizLv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 34)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(43, 13)
        Me.Label128.TabIndex = 140
        Me.Label128.Text = "商業值"
        '
        'nudPortBizBizInv
        '
        Me.nudPortBizBizInv.Location = New System.Drawing.Point(52, 56)
        Me.nudPortBizBizInv.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudPortBizBizInv.Name = "nudPortBizBizInv"
        Me.nudPortBizBizInv.Size = New System.Drawing.Size(60, 20)
        Me.nudPortBizBizInv.TabIndex = 139
        Me.nudPortBizBizInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(3, 60)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(31, 13)
        Me.Label129.TabIndex = 138
        Me.Label129.Text = "投資"
        '
        'cboPortBizBizStyle
        '
        Me.cboPortBizBizStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortBizBizStyle.FormattingEnabled = True
        Me.cboPortBizBizStyle.Location = New System.Drawing.Point(52, 3)
        Me.cboPortBizBizStyle.Name = "cboPortBizBizStyle"
        Me.cboPortBizBizStyle.Size = New System.Drawing.Size(227, 21)
        Me.cboPortBizBizStyle.TabIndex = 137
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(3, 7)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(31, 13)
        Me.Label127.TabIndex = 136
        Me.Label127.Text = "樣式"
        '
        'tpInd
        '
        Me.tpInd.Controls.Add(Me.txtShipYardRev)
        Me.tpInd.Controls.Add(Me.lvShipYard)
        Me.tpInd.Controls.Add(Me.nudPortBizLaunchDay)
        Me.tpInd.Controls.Add(Me.Label138)
        Me.tpInd.Controls.Add(Me.nudPortBizIndLv)
        Me.tpInd.Controls.Add(Me.Label130)
        Me.tpInd.Controls.Add(Me.nudPortBizIndInv)
        Me.tpInd.Controls.Add(Me.Label131)
        Me.tpInd.Controls.Add(Me.cboPortBizIndStyle)
        Me.tpInd.Controls.Add(Me.Label132)
        Me.tpInd.Location = New System.Drawing.Point(4, 22)
        Me.tpInd.Name = "tpInd"
        Me.tpInd.Size = New System.Drawing.Size(454, 201)
        Me.tpInd.TabIndex = 2
        Me.tpInd.Text = "工業"
        Me.tpInd.UseVisualStyleBackColor = True
        '
        'txtShipYardRev
        '
        Me.txtShipYardRev.Location = New System.Drawing.Point(179, 30)
        Me.txtShipYardRev.Name = "txtShipYardRev"
        Me.txtShipYardRev.Size = New System.Drawing.Size(100, 20)
        Me.txtShipYardRev.TabIndex = 140
        '
        'lvShipYard
        '
        Me.lvShipYard.FullRowSelect = True
        Me.lvShipYard.Location = New System.Drawing.Point(285, 3)
        Me.lvShipYard.MultiSelect = False
        Me.lvShipYard.Name = "lvShipYard"
        Me.lvShipYard.Size = New System.Drawing.Size(137, 192)
        Me.lvShipYard.TabIndex = 150
        Me.lvShipYard.UseCompatibleStateImageBehavior = False
        Me.lvShipYard.View = System.Windows.Forms.View.Details
        '
        'nudPortBizLaunchDay
        '
        Me.nudPortBizLaunchDay.Location = New System.Drawing.Point(52, 82)
        Me.nudPortBizLaunchDay.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.nudPortBizLaunchDay.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.nudPortBizLaunchDay.Name = "nudPortBizLaunchDay"
        Me.nudPortBizLaunchDay.Size = New System.Drawing.Size(60, 20)
        Me.nudPortBizLaunchDay.TabIndex = 149
        Me.nudPortBizLaunchDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(3, 86)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(31, 13)
        Me.Label138.TabIndex = 148
        Me.Label138.Text = "船期"
        '
        'nudPortBizIndLv
        '
        Me.nudPortBizIndLv.Location = New System.Drawing.Point(52, 30)
        Me.nudPortBizIndLv.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudPortBizIndLv.Name = "nudPortBizIndLv"
        Me.nudPortBizIndLv.Size = New System.Drawing.Size(60, 20)
        Me.nudPortBizIndLv.TabIndex = 147
        Me.nudPortBizIndLv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(3, 34)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(43, 13)
        Me.Label130.TabIndex = 146
        Me.Label130.Text = "工業值"
        '
        'nudPortBizIndInv
        '
        Me.nudPortBizIndInv.Location = New System.Drawing.Point(52, 56)
        Me.nudPortBizIndInv.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.nudPortBizIndInv.Name = "nudPortBizIndInv"
        Me.nudPortBizIndInv.Size = New System.Drawing.Size(60, 20)
        Me.nudPortBizIndInv.TabIndex = 145
        Me.nudPortBizIndInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(3, 60)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(31, 13)
        Me.Label131.TabIndex = 144
        Me.Label131.Text = "投資"
        '
        'cboPortBizIndStyle
        '
        Me.cboPortBizIndStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortBizIndStyle.FormattingEnabled = True
        Me.cboPortBizIndStyle.Location = New System.Drawing.Point(52, 3)
        Me.cboPortBizIndStyle.Name = "cboPortBizIndStyle"
        Me.cboPortBizIndStyle.Size = New System.Drawing.Size(227, 21)
        Me.cboPortBizIndStyle.TabIndex = 143
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(3, 7)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(31, 13)
        Me.Label132.TabIndex = 142
        Me.Label132.Text = "樣式"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(129, 59)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(31, 13)
        Me.Label126.TabIndex = 138
        Me.Label126.Text = "未知"
        '
        'txtPortInfoLatLong
        '
        Me.txtPortInfoLatLong.Location = New System.Drawing.Point(305, 55)
        Me.txtPortInfoLatLong.Name = "txtPortInfoLatLong"
        Me.txtPortInfoLatLong.Size = New System.Drawing.Size(60, 20)
        Me.txtPortInfoLatLong.TabIndex = 136
        '
        'nudPortInfoY
        '
        Me.nudPortInfoY.Location = New System.Drawing.Point(437, 55)
        Me.nudPortInfoY.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPortInfoY.Name = "nudPortInfoY"
        Me.nudPortInfoY.Size = New System.Drawing.Size(60, 20)
        Me.nudPortInfoY.TabIndex = 135
        Me.nudPortInfoY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPortInfoRev2
        '
        Me.txtPortInfoRev2.Location = New System.Drawing.Point(178, 55)
        Me.txtPortInfoRev2.Name = "txtPortInfoRev2"
        Me.txtPortInfoRev2.Size = New System.Drawing.Size(60, 20)
        Me.txtPortInfoRev2.TabIndex = 137
        '
        'nudPortInfoX
        '
        Me.nudPortInfoX.Location = New System.Drawing.Point(371, 55)
        Me.nudPortInfoX.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPortInfoX.Name = "nudPortInfoX"
        Me.nudPortInfoX.Size = New System.Drawing.Size(60, 20)
        Me.nudPortInfoX.TabIndex = 134
        Me.nudPortInfoX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(244, 59)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(31, 13)
        Me.Label125.TabIndex = 133
        Me.Label125.Text = "位置"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(244, 33)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(31, 13)
        Me.Label114.TabIndex = 104
        Me.Label114.Text = "編碼"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(129, 33)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(31, 13)
        Me.Label115.TabIndex = 103
        Me.Label115.Text = "編碼"
        '
        'txtPortInfoIdH
        '
        Me.txtPortInfoIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtPortInfoIdH.Name = "txtPortInfoIdH"
        Me.txtPortInfoIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtPortInfoIdH.TabIndex = 102
        Me.txtPortInfoIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(129, 7)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(18, 13)
        Me.Label116.TabIndex = 101
        Me.Label116.Text = "ID"
        '
        'txtPortInfoIdD
        '
        Me.txtPortInfoIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtPortInfoIdD.Name = "txtPortInfoIdD"
        Me.txtPortInfoIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtPortInfoIdD.TabIndex = 100
        Me.txtPortInfoIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPortInfoNameB
        '
        Me.txtPortInfoNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtPortInfoNameB.Name = "txtPortInfoNameB"
    End Sub

End Class
