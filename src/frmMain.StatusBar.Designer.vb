Partial Class frmMain
    Inherits System.Windows.Forms.Form

    '注意: 以下程序是Windows窗體設計工具所必須的
    '可以使用Windows窗體設計工具修改它。  
    '不要用代碼編輯器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(178, 81)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown6.TabIndex = 166
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(129, 85)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(31, 13)
        Me.Label164.TabIndex = 165
        Me.Label164.Text = "等級"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(129, 33)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(31, 13)
        Me.Label165.TabIndex = 128
        Me.Label165.Text = "編碼"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(178, 29)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(60, 20)
        Me.TextBox12.TabIndex = 127
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(129, 7)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(18, 13)
        Me.Label166.TabIndex = 126
        Me.Label166.Text = "ID"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(178, 3)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(60, 20)
        Me.TextBox13.TabIndex = 125
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(3, 3)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 303)
        Me.ListBox2.TabIndex = 124
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(178, 29)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(60, 20)
        Me.TextBox17.TabIndex = 107
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(178, 3)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(60, 20)
        Me.TextBox18.TabIndex = 106
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(305, 3)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(243, 20)
        Me.TextBox19.TabIndex = 105
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(244, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 13)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "名稱"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(3, 3)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(120, 303)
        Me.ListBox4.TabIndex = 103
        '
        'ssbMain
        '
        Me.ssbMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.sslAbout})
        Me.ssbMain.Location = New System.Drawing.Point(0, 366)
        Me.ssbMain.Name = "ssbMain"
        Me.ssbMain.Size = New System.Drawing.Size(592, 22)
        Me.ssbMain.TabIndex = 3
        Me.ssbMain.Text = "StatusStrip1"
        '
        'sslAbout
        '
        Me.sslAbout.Name = "sslAbout"
        Me.sslAbout.Size = New System.Drawing.Size(577, 17)
        Me.sslAbout.Spring = True
        Me.sslAbout.Text = "ToolStripStatusLabel1"
        Me.sslAbout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 388)
        Me.Controls.Add(Me.ssbMain)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.mnuMain
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "大航海時代II"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tabMain.ResumeLayout(False)
        Me.tpRoleLead.ResumeLayout(False)
        Me.tpRoleLead.PerformLayout()
        CType(Me.nudPortY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.nudFame2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFame0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMapFame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSailor.ResumeLayout(False)
        Me.tpSailor.PerformLayout()
        CType(Me.nudSailorHeart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSailorAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCombatExp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCombatRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSailExp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSailRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLuck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAttr0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpRoleSupp.ResumeLayout(False)
        Me.tpRoleSupp.PerformLayout()
        CType(Me.nudRoleSuppRank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRoleSuppPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRoleSuppPic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGirl.ResumeLayout(False)
        Me.tpGirl.PerformLayout()
        CType(Me.nudDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGirlHeart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGirlAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMember.ResumeLayout(False)
        Me.tpMember.PerformLayout()
        CType(Me.nudPay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpShipType.ResumeLayout(False)
        Me.tpShipType.PerformLayout()
        CType(Me.nudShipTypeMinCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeMaxDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeSpcTtl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeMaxTurn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeSpcGun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeStdDur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeSpcCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeMinInd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipTypeStdPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpShipCfg.ResumeLayout(False)
        Me.tpShipCfg.PerformLayout()
        CType(Me.nudShipCfgSpcOth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipCfgSpcCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipCfgSpcGun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFleet.ResumeLayout(False)
        Me.tpFleet.PerformLayout()
        CType(Me.nudShipFleetGunQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipFleetDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipFleetTurn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipFleetDurMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipFleetDurLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipFleetCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetY1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetY0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFleetX0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpShipBkup.ResumeLayout(False)
        Me.tpShipBkup.PerformLayout()
        CType(Me.nudShipBkupGunQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipBkupDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipBkupTurn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipBkupDurMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipBkupDurLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudShipBkupCrew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpShipLoad.ResumeLayout(False)
        Me.tpShipLoad.PerformLayout()
        CType(Me.nudState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudObs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGoodsQty4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGoodsQty3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGoodsQty2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGoodsQty1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGoodsQty0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudSteer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAmmo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudWater, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPort.ResumeLayout(False)
        Me.tpPort.PerformLayout()
        Me.tabPortBiz.ResumeLayout(False)
        Me.tpGen.ResumeLayout(False)
        Me.tpBiz.ResumeLayout(False)
        Me.tpBiz.PerformLayout()
        CType(Me.nudPortBizSLPPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortBizSLPMinBizLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortBizBizLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortBizBizInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpInd.ResumeLayout(False)
        Me.tpInd.PerformLayout()
        CType(Me.nudPortBizLaunchDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortBizIndLv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortBizIndInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortInfoY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPortInfoX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFinding.ResumeLayout(False)
        Me.tpFinding.PerformLayout()
        CType(Me.nudFindingY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFindingX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFindingRank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpItem.ResumeLayout(False)
        Me.tpItem.PerformLayout()
        CType(Me.nudItemTypePic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudItemTypeValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudItemTypePrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCountry.ResumeLayout(False)
        Me.tpCountry.PerformLayout()
        CType(Me.nudCounGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ssbMain.ResumeLayout(False)
        Me.ssbMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
