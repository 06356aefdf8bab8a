Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponentPart2()
        '
        'NCovPageGroup
        '
        Me.NCovPageGroup.Location = New System.Drawing.Point(2, 2)
        Me.NCovPageGroup.Name = "NCovPageGroup"
        Me.NCovPageGroup.PageProperties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.Text
        Me.NCovPageGroup.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NCovTab, Me.NCovNewsTab, Me.NCovSameTab, Me.NCovNearbyTab, Me.NCovRumourTab, Me.NCovTelTab, Me.NCovOldPaperTab, Me.NCovPreventTab})
        Me.NCovPageGroup.RegularSize = New System.Drawing.Size(1010, 630)
        Me.NCovPageGroup.SelectedPage = Me.NCovTab
        Me.NCovPageGroup.Size = New System.Drawing.Size(1010, 630)
        Me.NCovPageGroup.TabIndex = 0
        Me.NCovPageGroup.Text = "TabPane1"
        '
        'NCovTab
        '
        Me.NCovTab.Caption = "全国疫情数据"
        Me.NCovTab.Controls.Add(Me.DoExportNCovCityBtn)
        Me.NCovTab.Controls.Add(Me.NCovDeadPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadIncrPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadCountBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovCuredIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovCuredPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovCuredCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovSeriousPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovCuredCountBox)
        Me.NCovTab.Controls.Add(Me.NCovDeadPercentLbl)
        Me.NCovTab.Controls.Add(Me.NCovCuredPercentLbl)
        Me.NCovTab.Controls.Add(Me.NCovSeriousPercentLbl)
        Me.NCovTab.Controls.Add(Me.NCovCuredIncrPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovSeriousIncrPercentBox)
        Me.NCovTab.Controls.Add(Me.NCovSeriousIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovSeriousCountBox)
        Me.NCovTab.Controls.Add(Me.NCovSuspectedIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovSuspectedCountBox)
        Me.NCovTab.Controls.Add(Me.NCovSeriousCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovSuspectedCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovCurrentConfirmedIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovConfirmedIncrBox)
        Me.NCovTab.Controls.Add(Me.NCovCurrentConfirmedCountBox)
        Me.NCovTab.Controls.Add(Me.NCovConfirmedCountBox)
        Me.NCovTab.Controls.Add(Me.NCovCurrentConfirmedCountLbl)
        Me.NCovTab.Controls.Add(Me.NCovConfirmedCountLbl)
        Me.NCovTab.Controls.Add(Me.LabelControl3)
        Me.NCovTab.Controls.Add(Me.LabelControl7)
        Me.NCovTab.Controls.Add(Me.LabelControl2)
        Me.NCovTab.Controls.Add(Me.NCovCityTree)
        Me.NCovTab.Controls.Add(Me.ScanDateLbl)
        Me.NCovTab.Controls.Add(Me.ScanDateBox)
        Me.NCovTab.Controls.Add(Me.DoRefrushNCovBtn)
        Me.NCovTab.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCovTab.Name = "NCovTab"
        Me.NCovTab.Padding = New System.Windows.Forms.Padding(10, 100, 10, 40)
        Me.NCovTab.Size = New System.Drawing.Size(1010, 599)
        '
        'DoExportNCovCityBtn
        '
        Me.DoExportNCovCityBtn.AllowFocus = False
        Me.DoExportNCovCityBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoExportNCovCityBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoExportNCovCityBtn.Appearance.Options.UseFont = True
        Me.DoExportNCovCityBtn.Location = New System.Drawing.Point(920, 562)
        Me.DoExportNCovCityBtn.Name = "DoExportNCovCityBtn"
        Me.DoExportNCovCityBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoExportNCovCityBtn.TabIndex = 33
        Me.DoExportNCovCityBtn.Text = "导出"
        '
        'NCovDeadPercentBox
        '
        Me.NCovDeadPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.NCovDeadPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadPercentBox.Appearance.Options.UseFont = True
        Me.NCovDeadPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadPercentBox.Location = New System.Drawing.Point(905, 33)
        Me.NCovDeadPercentBox.Name = "NCovDeadPercentBox"
        Me.NCovDeadPercentBox.Size = New System.Drawing.Size(59, 26)
        Me.NCovDeadPercentBox.TabIndex = 22
        Me.NCovDeadPercentBox.Text = "0.00%"
        '
        'NCovDeadIncrPercentBox
        '
        Me.NCovDeadIncrPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadIncrPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadIncrPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.NCovDeadIncrPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadIncrPercentBox.Appearance.Options.UseFont = True
        Me.NCovDeadIncrPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadIncrPercentBox.Location = New System.Drawing.Point(905, 14)
        Me.NCovDeadIncrPercentBox.Name = "NCovDeadIncrPercentBox"
        Me.NCovDeadIncrPercentBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovDeadIncrPercentBox.TabIndex = 21
        Me.NCovDeadIncrPercentBox.Text = "较昨日无变化"
        '
        'NCovDeadIncrBox
        '
        Me.NCovDeadIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.NCovDeadIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadIncrBox.Appearance.Options.UseFont = True
        Me.NCovDeadIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadIncrBox.Location = New System.Drawing.Point(794, 14)
        Me.NCovDeadIncrBox.Name = "NCovDeadIncrBox"
        Me.NCovDeadIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovDeadIncrBox.TabIndex = 18
        Me.NCovDeadIncrBox.Text = "较昨日无变化"
        '
        'NCovDeadCountBox
        '
        Me.NCovDeadCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.NCovDeadCountBox.Appearance.Options.UseBackColor = True
        Me.NCovDeadCountBox.Appearance.Options.UseFont = True
        Me.NCovDeadCountBox.Appearance.Options.UseForeColor = True
        Me.NCovDeadCountBox.Location = New System.Drawing.Point(794, 32)
        Me.NCovDeadCountBox.Name = "NCovDeadCountBox"
        Me.NCovDeadCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovDeadCountBox.TabIndex = 19
        Me.NCovDeadCountBox.Text = "0"
        '
        'NCovDeadCountLbl
        '
        Me.NCovDeadCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovDeadCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovDeadCountLbl.Appearance.Options.UseFont = True
        Me.NCovDeadCountLbl.Location = New System.Drawing.Point(794, 66)
        Me.NCovDeadCountLbl.Name = "NCovDeadCountLbl"
        Me.NCovDeadCountLbl.Size = New System.Drawing.Size(32, 22)
        Me.NCovDeadCountLbl.TabIndex = 20
        Me.NCovDeadCountLbl.Text = "死亡"
        '
        'NCovCuredIncrBox
        '
        Me.NCovCuredIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.NCovCuredIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredIncrBox.Appearance.Options.UseFont = True
        Me.NCovCuredIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredIncrBox.Location = New System.Drawing.Point(572, 14)
        Me.NCovCuredIncrBox.Name = "NCovCuredIncrBox"
        Me.NCovCuredIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovCuredIncrBox.TabIndex = 12
        Me.NCovCuredIncrBox.Text = "较昨日无变化"
        '
        'NCovCuredPercentBox
        '
        Me.NCovCuredPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.NCovCuredPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredPercentBox.Appearance.Options.UseFont = True
        Me.NCovCuredPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredPercentBox.Location = New System.Drawing.Point(683, 33)
        Me.NCovCuredPercentBox.Name = "NCovCuredPercentBox"
        Me.NCovCuredPercentBox.Size = New System.Drawing.Size(59, 26)
        Me.NCovCuredPercentBox.TabIndex = 16
        Me.NCovCuredPercentBox.Text = "0.00%"
        '
        'NCovCuredCountLbl
        '
        Me.NCovCuredCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovCuredCountLbl.Appearance.Options.UseFont = True
        Me.NCovCuredCountLbl.Location = New System.Drawing.Point(572, 66)
        Me.NCovCuredCountLbl.Name = "NCovCuredCountLbl"
        Me.NCovCuredCountLbl.Size = New System.Drawing.Size(32, 22)
        Me.NCovCuredCountLbl.TabIndex = 14
        Me.NCovCuredCountLbl.Text = "治愈"
        '
        'NCovSeriousPercentBox
        '
        Me.NCovSeriousPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSeriousPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NCovSeriousPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovSeriousPercentBox.Appearance.Options.UseFont = True
        Me.NCovSeriousPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovSeriousPercentBox.Location = New System.Drawing.Point(461, 33)
        Me.NCovSeriousPercentBox.Name = "NCovSeriousPercentBox"
        Me.NCovSeriousPercentBox.Size = New System.Drawing.Size(59, 26)
        Me.NCovSeriousPercentBox.TabIndex = 10
        Me.NCovSeriousPercentBox.Text = "0.00%"
        '
        'NCovCuredCountBox
        '
        Me.NCovCuredCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.NCovCuredCountBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredCountBox.Appearance.Options.UseFont = True
        Me.NCovCuredCountBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredCountBox.Location = New System.Drawing.Point(572, 32)
        Me.NCovCuredCountBox.Name = "NCovCuredCountBox"
        Me.NCovCuredCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovCuredCountBox.TabIndex = 13
        Me.NCovCuredCountBox.Text = "0"
        '
        'NCovDeadPercentLbl
        '
        Me.NCovDeadPercentLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovDeadPercentLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NCovDeadPercentLbl.Appearance.Options.UseBackColor = True
        Me.NCovDeadPercentLbl.Appearance.Options.UseFont = True
        Me.NCovDeadPercentLbl.Location = New System.Drawing.Point(905, 66)
        Me.NCovDeadPercentLbl.Name = "NCovDeadPercentLbl"
        Me.NCovDeadPercentLbl.Size = New System.Drawing.Size(48, 22)
        Me.NCovDeadPercentLbl.TabIndex = 23
        Me.NCovDeadPercentLbl.Text = "死亡率"
        '
        'NCovCuredPercentLbl
        '
        Me.NCovCuredPercentLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredPercentLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCuredPercentLbl.Appearance.Options.UseBackColor = True
        Me.NCovCuredPercentLbl.Appearance.Options.UseFont = True
        Me.NCovCuredPercentLbl.Location = New System.Drawing.Point(683, 66)
        Me.NCovCuredPercentLbl.Name = "NCovCuredPercentLbl"
        Me.NCovCuredPercentLbl.Size = New System.Drawing.Size(48, 22)
        Me.NCovCuredPercentLbl.TabIndex = 17
        Me.NCovCuredPercentLbl.Text = "治愈率"
        '
        'NCovSeriousPercentLbl
        '
        Me.NCovSeriousPercentLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousPercentLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSeriousPercentLbl.Appearance.Options.UseBackColor = True
        Me.NCovSeriousPercentLbl.Appearance.Options.UseFont = True
        Me.NCovSeriousPercentLbl.Location = New System.Drawing.Point(461, 66)
        Me.NCovSeriousPercentLbl.Name = "NCovSeriousPercentLbl"
        Me.NCovSeriousPercentLbl.Size = New System.Drawing.Size(80, 22)
        Me.NCovSeriousPercentLbl.TabIndex = 11
        Me.NCovSeriousPercentLbl.Text = "现存重症率"
        '
        'NCovCuredIncrPercentBox
        '
        Me.NCovCuredIncrPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCuredIncrPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCuredIncrPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.NCovCuredIncrPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovCuredIncrPercentBox.Appearance.Options.UseFont = True
        Me.NCovCuredIncrPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovCuredIncrPercentBox.Location = New System.Drawing.Point(683, 14)
        Me.NCovCuredIncrPercentBox.Name = "NCovCuredIncrPercentBox"
        Me.NCovCuredIncrPercentBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovCuredIncrPercentBox.TabIndex = 15
        Me.NCovCuredIncrPercentBox.Text = "较昨日无变化"
        '
        'NCovSeriousIncrPercentBox
        '
        Me.NCovSeriousIncrPercentBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousIncrPercentBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSeriousIncrPercentBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NCovSeriousIncrPercentBox.Appearance.Options.UseBackColor = True
        Me.NCovSeriousIncrPercentBox.Appearance.Options.UseFont = True
        Me.NCovSeriousIncrPercentBox.Appearance.Options.UseForeColor = True
        Me.NCovSeriousIncrPercentBox.Location = New System.Drawing.Point(461, 14)
        Me.NCovSeriousIncrPercentBox.Name = "NCovSeriousIncrPercentBox"
        Me.NCovSeriousIncrPercentBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovSeriousIncrPercentBox.TabIndex = 9
        Me.NCovSeriousIncrPercentBox.Text = "较昨日无变化"
        '
        'NCovSeriousIncrBox
        '
        Me.NCovSeriousIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSeriousIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NCovSeriousIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovSeriousIncrBox.Appearance.Options.UseFont = True
        Me.NCovSeriousIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovSeriousIncrBox.Location = New System.Drawing.Point(346, 14)
        Me.NCovSeriousIncrBox.Name = "NCovSeriousIncrBox"
        Me.NCovSeriousIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovSeriousIncrBox.TabIndex = 6
        Me.NCovSeriousIncrBox.Text = "较昨日无变化"
        '
        'NCovSeriousCountBox
        '
        Me.NCovSeriousCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSeriousCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.NCovSeriousCountBox.Appearance.Options.UseBackColor = True
        Me.NCovSeriousCountBox.Appearance.Options.UseFont = True
        Me.NCovSeriousCountBox.Appearance.Options.UseForeColor = True
        Me.NCovSeriousCountBox.Location = New System.Drawing.Point(346, 32)
        Me.NCovSeriousCountBox.Name = "NCovSeriousCountBox"
        Me.NCovSeriousCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovSeriousCountBox.TabIndex = 7
        Me.NCovSeriousCountBox.Text = "0"
        '
        'NCovSuspectedIncrBox
        '
        Me.NCovSuspectedIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSuspectedIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSuspectedIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.NCovSuspectedIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovSuspectedIncrBox.Appearance.Options.UseFont = True
        Me.NCovSuspectedIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovSuspectedIncrBox.Location = New System.Drawing.Point(235, 14)
        Me.NCovSuspectedIncrBox.Name = "NCovSuspectedIncrBox"
        Me.NCovSuspectedIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovSuspectedIncrBox.TabIndex = 3
        Me.NCovSuspectedIncrBox.Text = "较昨日无变化"
        '
        'NCovSuspectedCountBox
        '
        Me.NCovSuspectedCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSuspectedCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSuspectedCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.NCovSuspectedCountBox.Appearance.Options.UseBackColor = True
        Me.NCovSuspectedCountBox.Appearance.Options.UseFont = True
        Me.NCovSuspectedCountBox.Appearance.Options.UseForeColor = True
        Me.NCovSuspectedCountBox.Location = New System.Drawing.Point(235, 32)
        Me.NCovSuspectedCountBox.Name = "NCovSuspectedCountBox"
        Me.NCovSuspectedCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovSuspectedCountBox.TabIndex = 4
        Me.NCovSuspectedCountBox.Text = "0"
        '
        'NCovSeriousCountLbl
        '
        Me.NCovSeriousCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSeriousCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSeriousCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovSeriousCountLbl.Appearance.Options.UseFont = True
        Me.NCovSeriousCountLbl.Location = New System.Drawing.Point(346, 66)
        Me.NCovSeriousCountLbl.Name = "NCovSeriousCountLbl"
        Me.NCovSeriousCountLbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovSeriousCountLbl.TabIndex = 8
        Me.NCovSeriousCountLbl.Text = "现存重症"
        '
        'NCovSuspectedCountLbl
        '
        Me.NCovSuspectedCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSuspectedCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSuspectedCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovSuspectedCountLbl.Appearance.Options.UseFont = True
        Me.NCovSuspectedCountLbl.Location = New System.Drawing.Point(235, 66)
        Me.NCovSuspectedCountLbl.Name = "NCovSuspectedCountLbl"
        Me.NCovSuspectedCountLbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovSuspectedCountLbl.TabIndex = 5
        Me.NCovSuspectedCountLbl.Text = "现存疑似"
        '
        'NCovCurrentConfirmedIncrBox
        '
        Me.NCovCurrentConfirmedIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCurrentConfirmedIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCurrentConfirmedIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.NCovCurrentConfirmedIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovCurrentConfirmedIncrBox.Appearance.Options.UseFont = True
        Me.NCovCurrentConfirmedIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovCurrentConfirmedIncrBox.Location = New System.Drawing.Point(13, 14)
        Me.NCovCurrentConfirmedIncrBox.Name = "NCovCurrentConfirmedIncrBox"
        Me.NCovCurrentConfirmedIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovCurrentConfirmedIncrBox.TabIndex = 0
        Me.NCovCurrentConfirmedIncrBox.Text = "较昨日无变化"
        '
        'NCovConfirmedIncrBox
        '
        Me.NCovConfirmedIncrBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovConfirmedIncrBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovConfirmedIncrBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.NCovConfirmedIncrBox.Appearance.Options.UseBackColor = True
        Me.NCovConfirmedIncrBox.Appearance.Options.UseFont = True
        Me.NCovConfirmedIncrBox.Appearance.Options.UseForeColor = True
        Me.NCovConfirmedIncrBox.Location = New System.Drawing.Point(124, 14)
        Me.NCovConfirmedIncrBox.Name = "NCovConfirmedIncrBox"
        Me.NCovConfirmedIncrBox.Size = New System.Drawing.Size(60, 16)
        Me.NCovConfirmedIncrBox.TabIndex = 0
        Me.NCovConfirmedIncrBox.Text = "较昨日无变化"
        '
        'NCovCurrentConfirmedCountBox
        '
        Me.NCovCurrentConfirmedCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCurrentConfirmedCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCurrentConfirmedCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.NCovCurrentConfirmedCountBox.Appearance.Options.UseBackColor = True
        Me.NCovCurrentConfirmedCountBox.Appearance.Options.UseFont = True
        Me.NCovCurrentConfirmedCountBox.Appearance.Options.UseForeColor = True
        Me.NCovCurrentConfirmedCountBox.Location = New System.Drawing.Point(13, 32)
        Me.NCovCurrentConfirmedCountBox.Name = "NCovCurrentConfirmedCountBox"
        Me.NCovCurrentConfirmedCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovCurrentConfirmedCountBox.TabIndex = 1
        Me.NCovCurrentConfirmedCountBox.Text = "0"
        '
        'NCovConfirmedCountBox
        '
        Me.NCovConfirmedCountBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovConfirmedCountBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovConfirmedCountBox.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.NCovConfirmedCountBox.Appearance.Options.UseBackColor = True
        Me.NCovConfirmedCountBox.Appearance.Options.UseFont = True
        Me.NCovConfirmedCountBox.Appearance.Options.UseForeColor = True
        Me.NCovConfirmedCountBox.Location = New System.Drawing.Point(124, 32)
        Me.NCovConfirmedCountBox.Name = "NCovConfirmedCountBox"
        Me.NCovConfirmedCountBox.Size = New System.Drawing.Size(13, 28)
        Me.NCovConfirmedCountBox.TabIndex = 1
        Me.NCovConfirmedCountBox.Text = "0"
        '
        'NCovCurrentConfirmedCountLbl
        '
        Me.NCovCurrentConfirmedCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovCurrentConfirmedCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCurrentConfirmedCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovCurrentConfirmedCountLbl.Appearance.Options.UseFont = True
        Me.NCovCurrentConfirmedCountLbl.Location = New System.Drawing.Point(13, 66)
        Me.NCovCurrentConfirmedCountLbl.Name = "NCovCurrentConfirmedCountLbl"
        Me.NCovCurrentConfirmedCountLbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovCurrentConfirmedCountLbl.TabIndex = 2
        Me.NCovCurrentConfirmedCountLbl.Text = "现存确诊"
        '
        'NCovConfirmedCountLbl
        '
        Me.NCovConfirmedCountLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovConfirmedCountLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovConfirmedCountLbl.Appearance.Options.UseBackColor = True
        Me.NCovConfirmedCountLbl.Appearance.Options.UseFont = True
        Me.NCovConfirmedCountLbl.Location = New System.Drawing.Point(124, 66)
        Me.NCovConfirmedCountLbl.Name = "NCovConfirmedCountLbl"
        Me.NCovConfirmedCountLbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovConfirmedCountLbl.TabIndex = 2
        Me.NCovConfirmedCountLbl.Text = "累计确诊"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.AutoEllipsis = True
        Me.LabelControl3.Location = New System.Drawing.Point(10, 570)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "计算公式说明："
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.AutoEllipsis = True
        Me.LabelControl7.Location = New System.Drawing.Point(311, 561)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(191, 34)
        Me.LabelControl7.TabIndex = 28
        Me.LabelControl7.Text = "重症率 = 重症数 ÷ 确诊数 × 100%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "较昨日率 = 今日率 - 昨日率"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoEllipsis = True
        Me.LabelControl2.Location = New System.Drawing.Point(100, 561)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(191, 34)
        Me.LabelControl2.TabIndex = 27
        Me.LabelControl2.Text = "治愈率 = 治愈数 ÷ 确诊数 × 100%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "死亡率 = 死亡数 ÷ 确诊数 × 100%"
        '
        'NCovCityTree
        '
        Me.NCovCityTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovCityTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovCityTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovCityTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovCityTree.CaptionHeight = 35
        Me.NCovCityTree.ColumnPanelRowHeight = 35
        Me.NCovCityTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovCityObjCol, Me.NCovCityTypeCol, Me.NCovCityConfirmedCol, Me.NCovCityCuredCol, Me.NCovCityCuredPercentCol, Me.NCovCityDeadCol, Me.NCovCityDeadPercentCol})
        Me.NCovCityTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovCityTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovCityTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityTree.HorzScrollStep = 1
        Me.NCovCityTree.Location = New System.Drawing.Point(10, 100)
        Me.NCovCityTree.Name = "NCovCityTree"
        Me.NCovCityTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovCityTree.OptionsBehavior.Editable = False
        Me.NCovCityTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovCityTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovCityTree.OptionsPrint.AutoRowHeight = False
        Me.NCovCityTree.OptionsPrint.AutoWidth = False
        Me.NCovCityTree.OptionsPrint.PrintAllNodes = True
        Me.NCovCityTree.OptionsPrint.PrintReportFooter = False
        Me.NCovCityTree.OptionsPrint.PrintTree = False
        Me.NCovCityTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovCityTree.OptionsPrint.UsePrintStyles = False
        Me.NCovCityTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovCityTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovCityTree.OptionsSelection.InvertSelection = True
        Me.NCovCityTree.OptionsSelection.MultiSelect = True
        Me.NCovCityTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovCityTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AllAnimations
        Me.NCovCityTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovCityTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovCityTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovCityTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Solid
        Me.NCovCityTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ChkBoxEdit})
        Me.NCovCityTree.RootValue = -1
        Me.NCovCityTree.RowHeight = 35
        Me.NCovCityTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovCityTree.Size = New System.Drawing.Size(990, 459)
        Me.NCovCityTree.TabIndex = 32
        Me.NCovCityTree.TreeLevelWidth = 12
        Me.NCovCityTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovCityObjCol
        '
        Me.NCovCityObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovCityObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityObjCol.Caption = "数据源"
        Me.NCovCityObjCol.FieldName = "数据源"
        Me.NCovCityObjCol.Name = "NCovCityObjCol"
        Me.NCovCityObjCol.OptionsColumn.AllowEdit = False
        Me.NCovCityObjCol.OptionsColumn.AllowFocus = False
        Me.NCovCityObjCol.OptionsColumn.AllowMove = False
        Me.NCovCityObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityObjCol.OptionsColumn.AllowSize = False
        Me.NCovCityObjCol.OptionsColumn.AllowSort = False
        Me.NCovCityObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityObjCol.Width = 150
        '
        'NCovCityTypeCol
        '
        Me.NCovCityTypeCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityTypeCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityTypeCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityTypeCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityTypeCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityTypeCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityTypeCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityTypeCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityTypeCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityTypeCol.Caption = "省、市"
        Me.NCovCityTypeCol.FieldName = "type"
        Me.NCovCityTypeCol.Name = "NCovCityTypeCol"
        Me.NCovCityTypeCol.OptionsColumn.AllowEdit = False
        Me.NCovCityTypeCol.OptionsColumn.AllowFocus = False
        Me.NCovCityTypeCol.OptionsColumn.AllowMove = False
        Me.NCovCityTypeCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityTypeCol.OptionsColumn.AllowSize = False
        Me.NCovCityTypeCol.OptionsColumn.AllowSort = False
        Me.NCovCityTypeCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityTypeCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityTypeCol.OptionsFilter.AllowFilter = False
        Me.NCovCityTypeCol.Visible = True
        Me.NCovCityTypeCol.VisibleIndex = 0
        Me.NCovCityTypeCol.Width = 244
        '
        'NCovCityConfirmedCol
        '
        Me.NCovCityConfirmedCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityConfirmedCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityConfirmedCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityConfirmedCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityConfirmedCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityConfirmedCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityConfirmedCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityConfirmedCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityConfirmedCol.Caption = "确诊"
        Me.NCovCityConfirmedCol.FieldName = "source"
        Me.NCovCityConfirmedCol.Name = "NCovCityConfirmedCol"
        Me.NCovCityConfirmedCol.OptionsColumn.AllowEdit = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowFocus = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowMove = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowSize = False
        Me.NCovCityConfirmedCol.OptionsColumn.AllowSort = False
        Me.NCovCityConfirmedCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityConfirmedCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityConfirmedCol.OptionsFilter.AllowFilter = False
        Me.NCovCityConfirmedCol.Visible = True
        Me.NCovCityConfirmedCol.VisibleIndex = 1
        Me.NCovCityConfirmedCol.Width = 200
        '
        'NCovCityCuredCol
        '
        Me.NCovCityCuredCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityCuredCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityCuredCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityCuredCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityCuredCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityCuredCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityCuredCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredCol.Caption = "治愈"
        Me.NCovCityCuredCol.FieldName = "content"
        Me.NCovCityCuredCol.Name = "NCovCityCuredCol"
        Me.NCovCityCuredCol.OptionsColumn.AllowEdit = False
        Me.NCovCityCuredCol.OptionsColumn.AllowFocus = False
        Me.NCovCityCuredCol.OptionsColumn.AllowMove = False
        Me.NCovCityCuredCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityCuredCol.OptionsColumn.AllowSize = False
        Me.NCovCityCuredCol.OptionsColumn.AllowSort = False
        Me.NCovCityCuredCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityCuredCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityCuredCol.OptionsFilter.AllowFilter = False
        Me.NCovCityCuredCol.Visible = True
        Me.NCovCityCuredCol.VisibleIndex = 2
        Me.NCovCityCuredCol.Width = 200
        '
        'NCovCityCuredPercentCol
        '
        Me.NCovCityCuredPercentCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityCuredPercentCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityCuredPercentCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityCuredPercentCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityCuredPercentCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityCuredPercentCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityCuredPercentCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityCuredPercentCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityCuredPercentCol.Caption = "治愈率"
        Me.NCovCityCuredPercentCol.FieldName = "content"
        Me.NCovCityCuredPercentCol.Name = "NCovCityCuredPercentCol"
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowEdit = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowFocus = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowMove = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowSize = False
        Me.NCovCityCuredPercentCol.OptionsColumn.AllowSort = False
        Me.NCovCityCuredPercentCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityCuredPercentCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityCuredPercentCol.OptionsFilter.AllowFilter = False
        Me.NCovCityCuredPercentCol.Visible = True
        Me.NCovCityCuredPercentCol.VisibleIndex = 3
        Me.NCovCityCuredPercentCol.Width = 189
        '
        'NCovCityDeadCol
        '
        Me.NCovCityDeadCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityDeadCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityDeadCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovCityDeadCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityDeadCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityDeadCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityDeadCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadCol.Caption = "死亡"
        Me.NCovCityDeadCol.FieldName = "content"
        Me.NCovCityDeadCol.Name = "NCovCityDeadCol"
        Me.NCovCityDeadCol.OptionsColumn.AllowEdit = False
        Me.NCovCityDeadCol.OptionsColumn.AllowFocus = False
        Me.NCovCityDeadCol.OptionsColumn.AllowMove = False
        Me.NCovCityDeadCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityDeadCol.OptionsColumn.AllowSize = False
        Me.NCovCityDeadCol.OptionsColumn.AllowSort = False
        Me.NCovCityDeadCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityDeadCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityDeadCol.OptionsFilter.AllowFilter = False
        Me.NCovCityDeadCol.Visible = True
        Me.NCovCityDeadCol.VisibleIndex = 4
        Me.NCovCityDeadCol.Width = 200
        '
        'NCovCityDeadPercentCol
        '
        Me.NCovCityDeadPercentCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovCityDeadPercentCol.AppearanceCell.Options.UseFont = True
        Me.NCovCityDeadPercentCol.AppearanceCell.Options.UseTextOptions = True
    End Sub

End Class
