Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: 下列程序為 Windows Form 設計工具所需的
    '設計工具可以使用 Windows Form 設計工具來進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtPortInfoNameB.Size = New System.Drawing.Size(243, 20)
        Me.txtPortInfoNameB.TabIndex = 99
        '
        'txtPortInfoNameS
        '
        Me.txtPortInfoNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtPortInfoNameS.Name = "txtPortInfoNameS"
        Me.txtPortInfoNameS.Size = New System.Drawing.Size(243, 20)
        Me.txtPortInfoNameS.TabIndex = 98
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(244, 7)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(31, 13)
        Me.Label117.TabIndex = 97
        Me.Label117.Text = "名稱"
        '
        'lstPortInfo
        '
        Me.lstPortInfo.FormattingEnabled = True
        Me.lstPortInfo.Location = New System.Drawing.Point(3, 3)
        Me.lstPortInfo.Name = "lstPortInfo"
        Me.lstPortInfo.Size = New System.Drawing.Size(120, 303)
        Me.lstPortInfo.TabIndex = 96
        '
        'tpFinding
        '
        Me.tpFinding.Controls.Add(Me.txtFindingDesc)
        Me.tpFinding.Controls.Add(Me.Label158)
        Me.tpFinding.Controls.Add(Me.txtFindingRev1)
        Me.tpFinding.Controls.Add(Me.chkFindingRev2)
        Me.tpFinding.Controls.Add(Me.chkFindingReport)
        Me.tpFinding.Controls.Add(Me.chkFindingBest)
        Me.tpFinding.Controls.Add(Me.chkFindingFound)
        Me.tpFinding.Controls.Add(Me.chkFindingHidden)
        Me.tpFinding.Controls.Add(Me.txtFindingLatLong)
        Me.tpFinding.Controls.Add(Me.nudFindingY)
        Me.tpFinding.Controls.Add(Me.nudFindingX)
        Me.tpFinding.Controls.Add(Me.Label156)
        Me.tpFinding.Controls.Add(Me.Label154)
        Me.tpFinding.Controls.Add(Me.txtFindingReward)
        Me.tpFinding.Controls.Add(Me.Label155)
        Me.tpFinding.Controls.Add(Me.txtFindingFame)
        Me.tpFinding.Controls.Add(Me.cboFindingType)
        Me.tpFinding.Controls.Add(Me.Label153)
        Me.tpFinding.Controls.Add(Me.nudFindingRank)
        Me.tpFinding.Controls.Add(Me.lblFindingImp)
        Me.tpFinding.Controls.Add(Me.Label148)
        Me.tpFinding.Controls.Add(Me.txtFindingNameB)
        Me.tpFinding.Controls.Add(Me.Label149)
        Me.tpFinding.Controls.Add(Me.txtFindingNameS)
        Me.tpFinding.Controls.Add(Me.Label150)
        Me.tpFinding.Controls.Add(Me.txtFindingIdH)
        Me.tpFinding.Controls.Add(Me.Label151)
        Me.tpFinding.Controls.Add(Me.txtFindingIdD)
        Me.tpFinding.Controls.Add(Me.lstFinding)
        Me.tpFinding.Location = New System.Drawing.Point(4, 25)
        Me.tpFinding.Name = "tpFinding"
        Me.tpFinding.Size = New System.Drawing.Size(584, 311)
        Me.tpFinding.TabIndex = 11
        Me.tpFinding.Text = "發現物"
        Me.tpFinding.UseVisualStyleBackColor = True
        '
        'txtFindingDesc
        '
        Me.txtFindingDesc.Location = New System.Drawing.Point(247, 107)
        Me.txtFindingDesc.Multiline = True
        Me.txtFindingDesc.Name = "txtFindingDesc"
        Me.txtFindingDesc.Size = New System.Drawing.Size(301, 199)
        Me.txtFindingDesc.TabIndex = 186
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(129, 111)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(31, 13)
        Me.Label158.TabIndex = 185
        Me.Label158.Text = "未知"
        '
        'txtFindingRev1
        '
        Me.txtFindingRev1.Location = New System.Drawing.Point(178, 107)
        Me.txtFindingRev1.Name = "txtFindingRev1"
        Me.txtFindingRev1.Size = New System.Drawing.Size(60, 20)
        Me.txtFindingRev1.TabIndex = 184
        '
        'chkFindingRev2
        '
        Me.chkFindingRev2.AutoSize = True
        Me.chkFindingRev2.Location = New System.Drawing.Point(178, 225)
        Me.chkFindingRev2.Name = "chkFindingRev2"
        Me.chkFindingRev2.Size = New System.Drawing.Size(50, 17)
        Me.chkFindingRev2.TabIndex = 181
        Me.chkFindingRev2.Text = "未知"
        Me.chkFindingRev2.UseVisualStyleBackColor = True
        '
        'chkFindingReport
        '
        Me.chkFindingReport.AutoSize = True
        Me.chkFindingReport.Location = New System.Drawing.Point(178, 202)
        Me.chkFindingReport.Name = "chkFindingReport"
        Me.chkFindingReport.Size = New System.Drawing.Size(62, 17)
        Me.chkFindingReport.TabIndex = 180
        Me.chkFindingReport.Text = "已報告"
        Me.chkFindingReport.UseVisualStyleBackColor = True
        '
        'chkFindingBest
        '
        Me.chkFindingBest.AutoSize = True
        Me.chkFindingBest.Location = New System.Drawing.Point(178, 179)
        Me.chkFindingBest.Name = "chkFindingBest"
        Me.chkFindingBest.Size = New System.Drawing.Size(62, 17)
        Me.chkFindingBest.TabIndex = 179
        Me.chkFindingBest.Text = "極友好"
        Me.chkFindingBest.UseVisualStyleBackColor = True
        '
        'chkFindingFound
        '
        Me.chkFindingFound.AutoSize = True
        Me.chkFindingFound.Location = New System.Drawing.Point(178, 156)
        Me.chkFindingFound.Name = "chkFindingFound"
        Me.chkFindingFound.Size = New System.Drawing.Size(62, 17)
        Me.chkFindingFound.TabIndex = 178
        Me.chkFindingFound.Text = "已發現"
        Me.chkFindingFound.UseVisualStyleBackColor = True
        '
        'chkFindingHidden
        '
        Me.chkFindingHidden.AutoSize = True
        Me.chkFindingHidden.Location = New System.Drawing.Point(178, 133)
        Me.chkFindingHidden.Name = "chkFindingHidden"
        Me.chkFindingHidden.Size = New System.Drawing.Size(50, 17)
        Me.chkFindingHidden.TabIndex = 177
        Me.chkFindingHidden.Text = "隱藏"
        Me.chkFindingHidden.UseVisualStyleBackColor = True
        '
        'txtFindingLatLong
        '
        Me.txtFindingLatLong.Location = New System.Drawing.Point(305, 55)
        Me.txtFindingLatLong.Name = "txtFindingLatLong"
        Me.txtFindingLatLong.Size = New System.Drawing.Size(60, 20)
        Me.txtFindingLatLong.TabIndex = 176
        '
        'nudFindingY
        '
        Me.nudFindingY.Location = New System.Drawing.Point(437, 55)
        Me.nudFindingY.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFindingY.Name = "nudFindingY"
        Me.nudFindingY.Size = New System.Drawing.Size(60, 20)
        Me.nudFindingY.TabIndex = 175
        Me.nudFindingY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudFindingX
        '
        Me.nudFindingX.Location = New System.Drawing.Point(371, 55)
        Me.nudFindingX.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudFindingX.Name = "nudFindingX"
        Me.nudFindingX.Size = New System.Drawing.Size(60, 20)
        Me.nudFindingX.TabIndex = 174
        Me.nudFindingX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(244, 59)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(31, 13)
        Me.Label156.TabIndex = 173
        Me.Label156.Text = "位置"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(411, 85)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(31, 13)
        Me.Label154.TabIndex = 172
        Me.Label154.Text = "報酬"
        '
        'txtFindingReward
        '
        Me.txtFindingReward.Location = New System.Drawing.Point(448, 81)
        Me.txtFindingReward.Name = "txtFindingReward"
        Me.txtFindingReward.Size = New System.Drawing.Size(100, 20)
        Me.txtFindingReward.TabIndex = 171
        Me.txtFindingReward.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(244, 85)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(31, 13)
        Me.Label155.TabIndex = 170
        Me.Label155.Text = "聲望"
        '
        'txtFindingFame
        '
        Me.txtFindingFame.Location = New System.Drawing.Point(305, 81)
        Me.txtFindingFame.Name = "txtFindingFame"
        Me.txtFindingFame.Size = New System.Drawing.Size(100, 20)
        Me.txtFindingFame.TabIndex = 169
        Me.txtFindingFame.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboFindingType
        '
        Me.cboFindingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFindingType.FormattingEnabled = True
        Me.cboFindingType.Location = New System.Drawing.Point(178, 55)
        Me.cboFindingType.Name = "cboFindingType"
        Me.cboFindingType.Size = New System.Drawing.Size(60, 21)
        Me.cboFindingType.TabIndex = 168
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(129, 59)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(31, 13)
        Me.Label153.TabIndex = 167
        Me.Label153.Text = "種類"
        '
        'nudFindingRank
        '
        Me.nudFindingRank.Location = New System.Drawing.Point(178, 81)
        Me.nudFindingRank.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudFindingRank.Name = "nudFindingRank"
        Me.nudFindingRank.Size = New System.Drawing.Size(60, 20)
        Me.nudFindingRank.TabIndex = 166
        Me.nudFindingRank.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFindingImp
        '
        Me.lblFindingImp.AutoSize = True
        Me.lblFindingImp.Location = New System.Drawing.Point(129, 85)
        Me.lblFindingImp.Name = "lblFindingImp"
        Me.lblFindingImp.Size = New System.Drawing.Size(31, 13)
        Me.lblFindingImp.TabIndex = 165
        Me.lblFindingImp.Text = "等級"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(244, 33)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(31, 13)
        Me.Label148.TabIndex = 132
        Me.Label148.Text = "編碼"
        '
        'txtFindingNameB
        '
        Me.txtFindingNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtFindingNameB.Name = "txtFindingNameB"
        Me.txtFindingNameB.Size = New System.Drawing.Size(243, 20)
        Me.txtFindingNameB.TabIndex = 131
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(244, 7)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(31, 13)
        Me.Label149.TabIndex = 130
        Me.Label149.Text = "名稱"
        '
        'txtFindingNameS
        '
        Me.txtFindingNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtFindingNameS.Name = "txtFindingNameS"
        Me.txtFindingNameS.Size = New System.Drawing.Size(243, 20)
        Me.txtFindingNameS.TabIndex = 129
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(129, 33)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(31, 13)
        Me.Label150.TabIndex = 128
        Me.Label150.Text = "編碼"
        '
        'txtFindingIdH
        '
        Me.txtFindingIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtFindingIdH.Name = "txtFindingIdH"
        Me.txtFindingIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtFindingIdH.TabIndex = 127
        Me.txtFindingIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(129, 7)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(18, 13)
        Me.Label151.TabIndex = 126
        Me.Label151.Text = "ID"
        '
        'txtFindingIdD
        '
        Me.txtFindingIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtFindingIdD.Name = "txtFindingIdD"
        Me.txtFindingIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtFindingIdD.TabIndex = 125
        Me.txtFindingIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstFinding
        '
        Me.lstFinding.FormattingEnabled = True
        Me.lstFinding.Location = New System.Drawing.Point(3, 3)
        Me.lstFinding.Name = "lstFinding"
        Me.lstFinding.Size = New System.Drawing.Size(120, 303)
        Me.lstFinding.TabIndex = 124
        '
        'tpItem
        '
        Me.tpItem.Controls.Add(Me.txtItemTypeDesc)
        Me.tpItem.Controls.Add(Me.lvItemHold)
        Me.tpItem.Controls.Add(Me.txtItemTypeRev)
        Me.tpItem.Controls.Add(Me.nudItemTypePic)
        Me.tpItem.Controls.Add(Me.Label175)
        Me.tpItem.Controls.Add(Me.Label174)
        Me.tpItem.Controls.Add(Me.nudItemTypeValue)
        Me.tpItem.Controls.Add(Me.Label172)
        Me.tpItem.Controls.Add(Me.nudItemTypePrice)
        Me.tpItem.Controls.Add(Me.Label173)
        Me.tpItem.Controls.Add(Me.cboItemTypeCate)
        Me.tpItem.Controls.Add(Me.Label167)
        Me.tpItem.Controls.Add(Me.Label168)
        Me.tpItem.Controls.Add(Me.txtItemTypeNameB)
        Me.tpItem.Controls.Add(Me.Label169)
        Me.tpItem.Controls.Add(Me.txtItemTypeNameS)
        Me.tpItem.Controls.Add(Me.Label170)
        Me.tpItem.Controls.Add(Me.txtItemTypeIdH)
        Me.tpItem.Controls.Add(Me.Label171)
        Me.tpItem.Controls.Add(Me.txtItemTypeIdD)
        Me.tpItem.Controls.Add(Me.lstItemType)
        Me.tpItem.Location = New System.Drawing.Point(4, 25)
        Me.tpItem.Name = "tpItem"
        Me.tpItem.Size = New System.Drawing.Size(584, 311)
        Me.tpItem.TabIndex = 6
        Me.tpItem.Text = "隨身物"
        Me.tpItem.UseVisualStyleBackColor = True
        '
        'txtItemTypeDesc
        '
        Me.txtItemTypeDesc.Location = New System.Drawing.Point(247, 107)
        Me.txtItemTypeDesc.Multiline = True
        Me.txtItemTypeDesc.Name = "txtItemTypeDesc"
        Me.txtItemTypeDesc.Size = New System.Drawing.Size(301, 199)
        Me.txtItemTypeDesc.TabIndex = 189
        '
        'lvItemHold
        '
        Me.lvItemHold.FullRowSelect = True
        Me.lvItemHold.Location = New System.Drawing.Point(129, 107)
        Me.lvItemHold.MultiSelect = False
        Me.lvItemHold.Name = "lvItemHold"
        Me.lvItemHold.Size = New System.Drawing.Size(109, 199)
        Me.lvItemHold.TabIndex = 188
        Me.lvItemHold.UseCompatibleStateImageBehavior = False
        Me.lvItemHold.View = System.Windows.Forms.View.Details
        '
        'txtItemTypeRev
        '
        Me.txtItemTypeRev.Location = New System.Drawing.Point(305, 81)
        Me.txtItemTypeRev.Name = "txtItemTypeRev"
        Me.txtItemTypeRev.Size = New System.Drawing.Size(100, 20)
        Me.txtItemTypeRev.TabIndex = 187
        '
        'nudItemTypePic
        '
        Me.nudItemTypePic.Location = New System.Drawing.Point(178, 81)
        Me.nudItemTypePic.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudItemTypePic.Name = "nudItemTypePic"
        Me.nudItemTypePic.Size = New System.Drawing.Size(60, 20)
        Me.nudItemTypePic.TabIndex = 186
        Me.nudItemTypePic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(129, 85)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(31, 13)
        Me.Label175.TabIndex = 185
        Me.Label175.Text = "圖片"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(244, 85)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(31, 13)
        Me.Label174.TabIndex = 184
        Me.Label174.Text = "未知"
        '
        'nudItemTypeValue
        '
        Me.nudItemTypeValue.Location = New System.Drawing.Point(305, 55)
        Me.nudItemTypeValue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudItemTypeValue.Name = "nudItemTypeValue"
        Me.nudItemTypeValue.Size = New System.Drawing.Size(100, 20)
        Me.nudItemTypeValue.TabIndex = 183
        Me.nudItemTypeValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(244, 59)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(31, 13)
        Me.Label172.TabIndex = 182
        Me.Label172.Text = "價值"
        '
        'nudItemTypePrice
        '
        Me.nudItemTypePrice.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudItemTypePrice.Location = New System.Drawing.Point(448, 55)
        Me.nudItemTypePrice.Maximum = New Decimal(New Integer() {6553500, 0, 0, 0})
        Me.nudItemTypePrice.Name = "nudItemTypePrice"
        Me.nudItemTypePrice.Size = New System.Drawing.Size(100, 20)
        Me.nudItemTypePrice.TabIndex = 181
        Me.nudItemTypePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(411, 59)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(31, 13)
        Me.Label173.TabIndex = 180
        Me.Label173.Text = "價格"
        '
        'cboItemTypeCate
        '
        Me.cboItemTypeCate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboItemTypeCate.FormattingEnabled = True
        Me.cboItemTypeCate.Location = New System.Drawing.Point(178, 55)
        Me.cboItemTypeCate.Name = "cboItemTypeCate"
        Me.cboItemTypeCate.Size = New System.Drawing.Size(60, 21)
        Me.cboItemTypeCate.TabIndex = 179
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(129, 59)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(31, 13)
        Me.Label167.TabIndex = 178
        Me.Label167.Text = "種類"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(244, 33)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(31, 13)
        Me.Label168.TabIndex = 177
        Me.Label168.Text = "編碼"
        '
        'txtItemTypeNameB
        '
        Me.txtItemTypeNameB.Location = New System.Drawing.Point(305, 29)
        Me.txtItemTypeNameB.Name = "txtItemTypeNameB"
        Me.txtItemTypeNameB.Size = New System.Drawing.Size(243, 20)
        Me.txtItemTypeNameB.TabIndex = 176
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(244, 7)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(31, 13)
        Me.Label169.TabIndex = 175
        Me.Label169.Text = "名稱"
        '
        'txtItemTypeNameS
        '
        Me.txtItemTypeNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtItemTypeNameS.Name = "txtItemTypeNameS"
        Me.txtItemTypeNameS.Size = New System.Drawing.Size(243, 20)
        Me.txtItemTypeNameS.TabIndex = 174
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(129, 33)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(31, 13)
        Me.Label170.TabIndex = 173
        Me.Label170.Text = "編碼"
        '
        'txtItemTypeIdH
        '
        Me.txtItemTypeIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtItemTypeIdH.Name = "txtItemTypeIdH"
        Me.txtItemTypeIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtItemTypeIdH.TabIndex = 172
        Me.txtItemTypeIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(129, 7)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(18, 13)
        Me.Label171.TabIndex = 171
        Me.Label171.Text = "ID"
        '
        'txtItemTypeIdD
        '
        Me.txtItemTypeIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtItemTypeIdD.Name = "txtItemTypeIdD"
        Me.txtItemTypeIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtItemTypeIdD.TabIndex = 170
        Me.txtItemTypeIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstItemType
        '
        Me.lstItemType.FormattingEnabled = True
        Me.lstItemType.Location = New System.Drawing.Point(3, 3)
        Me.lstItemType.Name = "lstItemType"
        Me.lstItemType.Size = New System.Drawing.Size(120, 303)
        Me.lstItemType.TabIndex = 169
        '
        'tpCountry
        '
        Me.tpCountry.Controls.Add(Me.txtCounRev02)
        Me.tpCountry.Controls.Add(Me.txtCounRev01)
        Me.tpCountry.Controls.Add(Me.lvCounInfo)
        Me.tpCountry.Controls.Add(Me.nudCounGain)
        Me.tpCountry.Controls.Add(Me.Label68)
        Me.tpCountry.Controls.Add(Me.btnCounPort)
        Me.tpCountry.Controls.Add(Me.cboCounPort)
        Me.tpCountry.Controls.Add(Me.Label30)
        Me.tpCountry.Controls.Add(Me.Label45)
        Me.tpCountry.Controls.Add(Me.txtCounIdH)
        Me.tpCountry.Controls.Add(Me.txtCounIdD)
        Me.tpCountry.Controls.Add(Me.txtCounNameS)
        Me.tpCountry.Controls.Add(Me.Label17)
        Me.tpCountry.Controls.Add(Me.lstCoun)
        Me.tpCountry.Location = New System.Drawing.Point(4, 25)
        Me.tpCountry.Name = "tpCountry"
        Me.tpCountry.Size = New System.Drawing.Size(584, 311)
        Me.tpCountry.TabIndex = 13
        Me.tpCountry.Text = "國家"
        Me.tpCountry.UseVisualStyleBackColor = True
        '
        'txtCounRev02
        '
        Me.txtCounRev02.Location = New System.Drawing.Point(414, 82)
        Me.txtCounRev02.Name = "txtCounRev02"
        Me.txtCounRev02.Size = New System.Drawing.Size(158, 20)
        Me.txtCounRev02.TabIndex = 154
        '
        'txtCounRev01
        '
        Me.txtCounRev01.Location = New System.Drawing.Point(414, 56)
        Me.txtCounRev01.Name = "txtCounRev01"
        Me.txtCounRev01.Size = New System.Drawing.Size(158, 20)
        Me.txtCounRev01.TabIndex = 153
        '
        'lvCounInfo
        '
        Me.lvCounInfo.FullRowSelect = True
        Me.lvCounInfo.Location = New System.Drawing.Point(129, 55)
        Me.lvCounInfo.MultiSelect = False
        Me.lvCounInfo.Name = "lvCounInfo"
        Me.lvCounInfo.Size = New System.Drawing.Size(276, 251)
        Me.lvCounInfo.TabIndex = 152
        Me.lvCounInfo.UseCompatibleStateImageBehavior = False
        Me.lvCounInfo.View = System.Windows.Forms.View.Details
        '
        'nudCounGain
        '
        Me.nudCounGain.Location = New System.Drawing.Point(472, 28)
        Me.nudCounGain.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudCounGain.Name = "nudCounGain"
        Me.nudCounGain.Size = New System.Drawing.Size(100, 20)
        Me.nudCounGain.TabIndex = 151
        Me.nudCounGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(411, 32)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(55, 13)
        Me.Label68.TabIndex = 150
        Me.Label68.Text = "國家收益"
        '
        'btnCounPort
        '
        Me.btnCounPort.Location = New System.Drawing.Point(244, 28)
        Me.btnCounPort.Name = "btnCounPort"
        Me.btnCounPort.Size = New System.Drawing.Size(55, 23)
        Me.btnCounPort.TabIndex = 149
        Me.btnCounPort.Text = "目的港"
        Me.btnCounPort.UseVisualStyleBackColor = True
        '
        'cboCounPort
        '
        Me.cboCounPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCounPort.FormattingEnabled = True
        Me.cboCounPort.Location = New System.Drawing.Point(305, 29)
        Me.cboCounPort.Name = "cboCounPort"
        Me.cboCounPort.Size = New System.Drawing.Size(100, 21)
        Me.cboCounPort.TabIndex = 148
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(129, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 13)
        Me.Label30.TabIndex = 109
        Me.Label30.Text = "編碼"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(129, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(18, 13)
        Me.Label45.TabIndex = 108
        Me.Label45.Text = "ID"
        '
        'txtCounIdH
        '
        Me.txtCounIdH.Location = New System.Drawing.Point(178, 29)
        Me.txtCounIdH.Name = "txtCounIdH"
        Me.txtCounIdH.Size = New System.Drawing.Size(60, 20)
        Me.txtCounIdH.TabIndex = 107
        Me.txtCounIdH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCounIdD
        '
        Me.txtCounIdD.Location = New System.Drawing.Point(178, 3)
        Me.txtCounIdD.Name = "txtCounIdD"
        Me.txtCounIdD.Size = New System.Drawing.Size(60, 20)
        Me.txtCounIdD.TabIndex = 106
        Me.txtCounIdD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCounNameS
        '
        Me.txtCounNameS.Location = New System.Drawing.Point(305, 3)
        Me.txtCounNameS.Name = "txtCounNameS"
        Me.txtCounNameS.Size = New System.Drawing.Size(267, 20)
        Me.txtCounNameS.TabIndex = 105
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(244, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 104
        Me.Label17.Text = "名稱"
        '
        'lstCoun
        '
        Me.lstCoun.FormattingEnabled = True
        Me.lstCoun.Location = New System.Drawing.Point(3, 3)
        Me.lstCoun.Name = "lstCoun"
        Me.lstCoun.Size = New System.Drawing.Size(120, 303)
        Me.lstCoun.TabIndex = 103
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(244, 33)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(31, 13)
        Me.Label139.TabIndex = 123
        Me.Label139.Text = "編碼"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(305, 29)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(267, 20)
        Me.TextBox1.TabIndex = 122
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(244, 7)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(31, 13)
        Me.Label140.TabIndex = 121
        Me.Label140.Text = "名稱"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(305, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(267, 20)
        Me.TextBox2.TabIndex = 120
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(129, 33)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(31, 13)
        Me.Label141.TabIndex = 119
        Me.Label141.Text = "編碼"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(178, 29)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 20)
        Me.TextBox3.TabIndex = 118
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(129, 7)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(18, 13)
        Me.Label142.TabIndex = 117
        Me.Label142.Text = "ID"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(178, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 20)
        Me.TextBox4.TabIndex = 116
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 303)
        Me.ListBox1.TabIndex = 115
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(305, 81)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 134
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(305, 55)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox1.TabIndex = 133
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(244, 59)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(55, 13)
        Me.Label143.TabIndex = 132
        Me.Label143.Text = "艦船種類"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(244, 85)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(31, 13)
        Me.Label144.TabIndex = 130
        Me.Label144.Text = "未知"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(472, 107)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown1.TabIndex = 129
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(411, 111)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(55, 13)
        Me.Label145.TabIndex = 128
        Me.Label145.Text = "其他空間"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(472, 81)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown2.TabIndex = 127
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(411, 85)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(55, 13)
        Me.Label146.TabIndex = 126
        Me.Label146.Text = "人員空間"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(472, 55)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(100, 20)
        Me.NumericUpDown3.TabIndex = 125
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(411, 59)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(55, 13)
        Me.Label147.TabIndex = 124
        Me.Label147.Text = "武器空間"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(178, 55)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox2.TabIndex = 168
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(129, 59)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(31, 13)
        Me.Label152.TabIndex = 167
        Me.Label152.Text = "種類"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(244, 33)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(31, 13)
        Me.Label157.TabIndex = 132
        Me.Label157.Text = "編碼"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(305, 29)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(243, 20)
        Me.TextBox6.TabIndex = 131
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(244, 7)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(31, 13)
        Me.Label159.TabIndex = 130
        Me.Label159.Text = "名稱"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(305, 3)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(243, 20)
        Me.TextBox7.TabIndex = 129
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(129, 111)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(31, 13)
        Me.Label160.TabIndex = 185
        Me.Label160.Text = "未知"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(178, 107)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(60, 20)
        Me.TextBox8.TabIndex = 184
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(305, 202)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(50, 17)
        Me.CheckBox1.TabIndex = 181
        Me.CheckBox1.Text = "未知"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(305, 179)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox2.TabIndex = 180
        Me.CheckBox2.Text = "已報告"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(305, 156)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox3.TabIndex = 179
        Me.CheckBox3.Text = "極友好"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(305, 133)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox4.TabIndex = 178
        Me.CheckBox4.Text = "已發現"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(305, 110)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox5.TabIndex = 177
        Me.CheckBox5.Text = "可發現"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(305, 55)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 20)
        Me.TextBox9.TabIndex = 176
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(437, 55)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown4.TabIndex = 175
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(371, 55)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown5.TabIndex = 174
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(244, 59)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(31, 13)
        Me.Label161.TabIndex = 173
        Me.Label161.Text = "位置"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(411, 85)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(31, 13)
        Me.Label162.TabIndex = 172
        Me.Label162.Text = "報酬"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(448, 81)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 171
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(244, 85)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(31, 13)
        Me.Label163.TabIndex = 170
        Me.Label163.Text = "聲望"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(305, 81)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 169
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
