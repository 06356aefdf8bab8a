Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.StyleFormatConditions

Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.NCovRumourTitleBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AutoHeight = False
        Me.NCovRumourTitleBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NCovRumourTitleBox.Size = New System.Drawing.Size(374, 30)
        Me.NCovRumourTitleBox.TabIndex = 2
        '
        'NCovTelTab
        '
        Me.NCovTelTab.Caption = "各省市防控电话"
        Me.NCovTelTab.Controls.Add(Me.TelPanelBox)
        Me.NCovTelTab.Name = "NCovTelTab"
        Me.NCovTelTab.Padding = New System.Windows.Forms.Padding(10)
        Me.NCovTelTab.Size = New System.Drawing.Size(1010, 630)
        '
        'TelPanelBox
        '
        Me.TelPanelBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TelPanelBox.EditValue = My.Resources.Resources.Tel
        Me.TelPanelBox.Location = New System.Drawing.Point(10, 10)
        Me.TelPanelBox.Name = "TelPanelBox"
        Me.TelPanelBox.Properties.AllowFocused = False
        Me.TelPanelBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TelPanelBox.Properties.Appearance.Options.UseBackColor = True
        Me.TelPanelBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.TelPanelBox.Properties.ShowMenu = False
        Me.TelPanelBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.TelPanelBox.Size = New System.Drawing.Size(990, 610)
        Me.TelPanelBox.TabIndex = 0
        '
        'NCovNewsTab
        '
        Me.NCovNewsTab.Caption = "要闻聚焦"
        Me.NCovNewsTab.Controls.Add(Me.NewsDetailBox)
        Me.NCovNewsTab.Controls.Add(Me.NCovNewsTree)
        Me.NCovNewsTab.Name = "NCovNewsTab"
        Me.NCovNewsTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 250)
        Me.NCovNewsTab.Size = New System.Drawing.Size(1010, 630)
        '
        'NewsDetailBox
        '
        Me.NewsDetailBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NewsDetailBox.Location = New System.Drawing.Point(10, 355)
        Me.NewsDetailBox.MenuManager = Me.BarBox
        Me.NewsDetailBox.Name = "NewsDetailBox"
        Me.NewsDetailBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewsDetailBox.Properties.Appearance.Options.UseFont = True
        Me.NewsDetailBox.Size = New System.Drawing.Size(990, 263)
        Me.NewsDetailBox.TabIndex = 1
        '
        'NCovNewsTree
        '
        Me.NCovNewsTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovNewsTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovNewsTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovNewsTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovNewsTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovNewsTree.CaptionHeight = 35
        Me.NCovNewsTree.ColumnPanelRowHeight = 35
        Me.NCovNewsTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovObjCol, Me.NCovPubDateStrCol, Me.NCovTitleCol, Me.NCovSummaryCol, Me.NCovInfoSourceCol, Me.NCovProvinceNameCol})
        Me.NCovNewsTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovNewsTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovNewsTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovNewsTree.HorzScrollStep = 1
        Me.NCovNewsTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovNewsTree.Name = "NCovNewsTree"
        Me.NCovNewsTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovNewsTree.OptionsBehavior.Editable = False
        Me.NCovNewsTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNewsTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovNewsTree.OptionsPrint.AutoRowHeight = False
        Me.NCovNewsTree.OptionsPrint.AutoWidth = False
        Me.NCovNewsTree.OptionsPrint.PrintAllNodes = True
        Me.NCovNewsTree.OptionsPrint.PrintReportFooter = False
        Me.NCovNewsTree.OptionsPrint.PrintTree = False
        Me.NCovNewsTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovNewsTree.OptionsPrint.UsePrintStyles = False
        Me.NCovNewsTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovNewsTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovNewsTree.OptionsSelection.InvertSelection = True
        Me.NCovNewsTree.OptionsSelection.MultiSelect = True
        Me.NCovNewsTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovNewsTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.NeverAnimate
        Me.NCovNewsTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovNewsTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovNewsTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNewsTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Percent50
        Me.NCovNewsTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.NCovNewsTree.RootValue = -1
        Me.NCovNewsTree.RowHeight = 35
        Me.NCovNewsTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovNewsTree.Size = New System.Drawing.Size(990, 370)
        Me.NCovNewsTree.TabIndex = 0
        Me.NCovNewsTree.TreeLevelWidth = 12
        Me.NCovNewsTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovObjCol
        '
        Me.NCovObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovObjCol.Caption = "数据源"
        Me.NCovObjCol.FieldName = "数据源"
        Me.NCovObjCol.Name = "NCovObjCol"
        Me.NCovObjCol.OptionsColumn.AllowEdit = False
        Me.NCovObjCol.OptionsColumn.AllowFocus = False
        Me.NCovObjCol.OptionsColumn.AllowMove = False
        Me.NCovObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovObjCol.OptionsColumn.AllowSize = False
        Me.NCovObjCol.OptionsColumn.AllowSort = False
        Me.NCovObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovObjCol.Width = 150
        '
        'NCovPubDateStrCol
        '
        Me.NCovPubDateStrCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovPubDateStrCol.AppearanceCell.Options.UseFont = True
        Me.NCovPubDateStrCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovPubDateStrCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovPubDateStrCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPubDateStrCol.AppearanceHeader.Options.UseFont = True
        Me.NCovPubDateStrCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovPubDateStrCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovPubDateStrCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovPubDateStrCol.Caption = "发布时间"
        Me.NCovPubDateStrCol.FieldName = "type"
        Me.NCovPubDateStrCol.Name = "NCovPubDateStrCol"
        Me.NCovPubDateStrCol.OptionsColumn.AllowEdit = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowFocus = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowMove = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowSize = False
        Me.NCovPubDateStrCol.OptionsColumn.AllowSort = False
        Me.NCovPubDateStrCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovPubDateStrCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovPubDateStrCol.OptionsFilter.AllowFilter = False
        Me.NCovPubDateStrCol.Visible = True
        Me.NCovPubDateStrCol.VisibleIndex = 0
        Me.NCovPubDateStrCol.Width = 100
        '
        'NCovTitleCol
        '
        Me.NCovTitleCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovTitleCol.AppearanceCell.Options.UseFont = True
        Me.NCovTitleCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovTitleCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovTitleCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovTitleCol.AppearanceHeader.Options.UseFont = True
        Me.NCovTitleCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovTitleCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovTitleCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovTitleCol.Caption = "新闻标题"
        Me.NCovTitleCol.FieldName = "source"
        Me.NCovTitleCol.Name = "NCovTitleCol"
        Me.NCovTitleCol.OptionsColumn.AllowEdit = False
        Me.NCovTitleCol.OptionsColumn.AllowFocus = False
        Me.NCovTitleCol.OptionsColumn.AllowMove = False
        Me.NCovTitleCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovTitleCol.OptionsColumn.AllowSize = False
        Me.NCovTitleCol.OptionsColumn.AllowSort = False
        Me.NCovTitleCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovTitleCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovTitleCol.OptionsFilter.AllowFilter = False
        Me.NCovTitleCol.Visible = True
        Me.NCovTitleCol.VisibleIndex = 1
        Me.NCovTitleCol.Width = 200
        '
        'NCovSummaryCol
        '
        Me.NCovSummaryCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSummaryCol.AppearanceCell.Options.UseFont = True
        Me.NCovSummaryCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSummaryCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSummaryCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSummaryCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSummaryCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSummaryCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSummaryCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSummaryCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSummaryCol.Caption = "详细描述"
        Me.NCovSummaryCol.FieldName = "content"
        Me.NCovSummaryCol.Name = "NCovSummaryCol"
        Me.NCovSummaryCol.OptionsColumn.AllowEdit = False
        Me.NCovSummaryCol.OptionsColumn.AllowFocus = False
        Me.NCovSummaryCol.OptionsColumn.AllowMove = False
        Me.NCovSummaryCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSummaryCol.OptionsColumn.AllowSize = False
        Me.NCovSummaryCol.OptionsColumn.AllowSort = False
        Me.NCovSummaryCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSummaryCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSummaryCol.OptionsFilter.AllowFilter = False
        Me.NCovSummaryCol.Visible = True
        Me.NCovSummaryCol.VisibleIndex = 2
        Me.NCovSummaryCol.Width = 350
        '
        'NCovInfoSourceCol
        '
        Me.NCovInfoSourceCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovInfoSourceCol.AppearanceCell.Options.UseFont = True
        Me.NCovInfoSourceCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovInfoSourceCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovInfoSourceCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovInfoSourceCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovInfoSourceCol.AppearanceHeader.Options.UseFont = True
        Me.NCovInfoSourceCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovInfoSourceCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovInfoSourceCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovInfoSourceCol.Caption = "新闻来源"
        Me.NCovInfoSourceCol.FieldName = "content"
        Me.NCovInfoSourceCol.Name = "NCovInfoSourceCol"
        Me.NCovInfoSourceCol.OptionsColumn.AllowEdit = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowFocus = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowMove = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowSize = False
        Me.NCovInfoSourceCol.OptionsColumn.AllowSort = False
        Me.NCovInfoSourceCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovInfoSourceCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovInfoSourceCol.OptionsFilter.AllowFilter = False
        Me.NCovInfoSourceCol.Visible = True
        Me.NCovInfoSourceCol.VisibleIndex = 3
        Me.NCovInfoSourceCol.Width = 150
        '
        'NCovProvinceNameCol
        '
        Me.NCovProvinceNameCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovProvinceNameCol.AppearanceCell.Options.UseFont = True
        Me.NCovProvinceNameCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovProvinceNameCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovProvinceNameCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovProvinceNameCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovProvinceNameCol.AppearanceHeader.Options.UseFont = True
        Me.NCovProvinceNameCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovProvinceNameCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovProvinceNameCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovProvinceNameCol.Caption = "相关省市"
        Me.NCovProvinceNameCol.FieldName = "content"
        Me.NCovProvinceNameCol.Name = "NCovProvinceNameCol"
        Me.NCovProvinceNameCol.OptionsColumn.AllowEdit = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowFocus = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowMove = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowSize = False
        Me.NCovProvinceNameCol.OptionsColumn.AllowSort = False
        Me.NCovProvinceNameCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovProvinceNameCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovProvinceNameCol.OptionsFilter.AllowFilter = False
        Me.NCovProvinceNameCol.Visible = True
        Me.NCovProvinceNameCol.VisibleIndex = 4
        Me.NCovProvinceNameCol.Width = 102
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'NCovOldPaperTab
        '
        Me.NCovOldPaperTab.Caption = "老年人群防范指南"
        Me.NCovOldPaperTab.Controls.Add(Me.NCovOldPaperImgBox)
        Me.NCovOldPaperTab.Name = "NCovOldPaperTab"
        Me.NCovOldPaperTab.Padding = New System.Windows.Forms.Padding(10)
        Me.NCovOldPaperTab.Size = New System.Drawing.Size(1010, 630)
        '
        'NCovOldPaperImgBox
        '
        Me.NCovOldPaperImgBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovOldPaperImgBox.EditValue = My.Resources.Resources.OldPaper
        Me.NCovOldPaperImgBox.Location = New System.Drawing.Point(10, 10)
        Me.NCovOldPaperImgBox.Name = "NCovOldPaperImgBox"
        Me.NCovOldPaperImgBox.Properties.AllowFocused = False
        Me.NCovOldPaperImgBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovOldPaperImgBox.Properties.Appearance.Options.UseBackColor = True
        Me.NCovOldPaperImgBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.NCovOldPaperImgBox.Properties.ShowMenu = False
        Me.NCovOldPaperImgBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.NCovOldPaperImgBox.Size = New System.Drawing.Size(990, 610)
        Me.NCovOldPaperImgBox.TabIndex = 1
        '
        'NCovPreventTab
        '
        Me.NCovPreventTab.Caption = "复工注意事项"
        Me.NCovPreventTab.Controls.Add(Me.NCovPreventImgBox)
        Me.NCovPreventTab.Name = "NCovPreventTab"
        Me.NCovPreventTab.Padding = New System.Windows.Forms.Padding(10)
        Me.NCovPreventTab.Size = New System.Drawing.Size(1010, 630)
        '
        'NCovPreventImgBox
        '
        Me.NCovPreventImgBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovPreventImgBox.EditValue = My.Resources.Resources.prevent
        Me.NCovPreventImgBox.Location = New System.Drawing.Point(10, 10)
        Me.NCovPreventImgBox.Name = "NCovPreventImgBox"
        Me.NCovPreventImgBox.Properties.AllowFocused = False
        Me.NCovPreventImgBox.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovPreventImgBox.Properties.Appearance.Options.UseBackColor = True
        Me.NCovPreventImgBox.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.NCovPreventImgBox.Properties.ShowMenu = False
        Me.NCovPreventImgBox.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.NCovPreventImgBox.Size = New System.Drawing.Size(990, 610)
        Me.NCovPreventImgBox.TabIndex = 1
        '
        'NCovNearbyTab
        '
        Me.NCovNearbyTab.Caption = "周边疫情"
        Me.NCovNearbyTab.Controls.Add(Me.DoScanNCovNearByBtn)
        Me.NCovNearbyTab.Controls.Add(Me.districtBox)
        Me.NCovNearbyTab.Controls.Add(Me.cityBox)
        Me.NCovNearbyTab.Controls.Add(Me.provinceBox)
        Me.NCovNearbyTab.Controls.Add(Me.districtLbl)
        Me.NCovNearbyTab.Controls.Add(Me.cityLbl)
        Me.NCovNearbyTab.Controls.Add(Me.provinceLbl)
        Me.NCovNearbyTab.Controls.Add(Me.NCovNearByTree)
        Me.NCovNearbyTab.Name = "NCovNearbyTab"
        Me.NCovNearbyTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovNearbyTab.Size = New System.Drawing.Size(1010, 630)
        '
        'DoScanNCovNearByBtn
        '
        Me.DoScanNCovNearByBtn.AllowFocus = False
        Me.DoScanNCovNearByBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoScanNCovNearByBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoScanNCovNearByBtn.Appearance.Options.UseFont = True
        Me.DoScanNCovNearByBtn.Location = New System.Drawing.Point(920, 595)
        Me.DoScanNCovNearByBtn.Name = "DoScanNCovNearByBtn"
        Me.DoScanNCovNearByBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoScanNCovNearByBtn.TabIndex = 7
        Me.DoScanNCovNearByBtn.Text = "查询"
        '
        'districtBox
        '
        Me.districtBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.districtBox.EditValue = ""
        Me.districtBox.Location = New System.Drawing.Point(583, 595)
        Me.districtBox.Name = "districtBox"
        Me.districtBox.Properties.AllowFocused = False
        Me.districtBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.districtBox.Properties.Appearance.Options.UseFont = True
        Me.districtBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.districtBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.districtBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.districtBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.districtBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.districtBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.districtBox.Properties.AutoHeight = False
        Me.districtBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.districtBox.Size = New System.Drawing.Size(200, 30)
        Me.districtBox.TabIndex = 6
        '
        'cityBox
        '
        Me.cityBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cityBox.EditValue = ""
        Me.cityBox.Location = New System.Drawing.Point(321, 595)
        Me.cityBox.Name = "cityBox"
        Me.cityBox.Properties.AllowFocused = False
        Me.cityBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cityBox.Properties.Appearance.Options.UseFont = True
        Me.cityBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cityBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cityBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cityBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.cityBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cityBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cityBox.Properties.AutoHeight = False
        Me.cityBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cityBox.Size = New System.Drawing.Size(200, 30)
        Me.cityBox.TabIndex = 8
        '
        'provinceBox
        '
        Me.provinceBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.provinceBox.EditValue = ""
        Me.provinceBox.Location = New System.Drawing.Point(59, 595)
        Me.provinceBox.Name = "provinceBox"
        Me.provinceBox.Properties.AllowFocused = False
        Me.provinceBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.provinceBox.Properties.Appearance.Options.UseFont = True
        Me.provinceBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.provinceBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.provinceBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.provinceBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.provinceBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.provinceBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.provinceBox.Properties.AutoHeight = False
        Me.provinceBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.provinceBox.Size = New System.Drawing.Size(200, 30)
        Me.provinceBox.TabIndex = 8
        '
        'districtLbl
        '
        Me.districtLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.districtLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.districtLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.districtLbl.Appearance.Options.UseBackColor = True
        Me.districtLbl.Appearance.Options.UseFont = True
        Me.districtLbl.Location = New System.Drawing.Point(534, 602)
        Me.districtLbl.Name = "districtLbl"
        Me.districtLbl.Size = New System.Drawing.Size(36, 17)
        Me.districtLbl.TabIndex = 5
        Me.districtLbl.Text = "区县："
        '
        'cityLbl
        '
        Me.cityLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cityLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cityLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cityLbl.Appearance.Options.UseBackColor = True
        Me.cityLbl.Appearance.Options.UseFont = True
        Me.cityLbl.Location = New System.Drawing.Point(272, 602)
        Me.cityLbl.Name = "cityLbl"
        Me.cityLbl.Size = New System.Drawing.Size(36, 17)
        Me.cityLbl.TabIndex = 4
        Me.cityLbl.Text = "城市："
        '
        'provinceLbl
        '
        Me.provinceLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.provinceLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.provinceLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.provinceLbl.Appearance.Options.UseBackColor = True
        Me.provinceLbl.Appearance.Options.UseFont = True
        Me.provinceLbl.Location = New System.Drawing.Point(10, 602)
        Me.provinceLbl.Name = "provinceLbl"
        Me.provinceLbl.Size = New System.Drawing.Size(36, 17)
        Me.provinceLbl.TabIndex = 2
        Me.provinceLbl.Text = "省份："
        '
        'NCovNearByTree
        '
        Me.NCovNearByTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovNearByTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovNearByTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovNearByTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovNearByTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovNearByTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovNearByTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovNearByTree.CaptionHeight = 35
        Me.NCovNearByTree.ColumnPanelRowHeight = 35
        Me.NCovNearByTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovNearByObjCol, Me.NCovLocaleCol, Me.NCovAddressCol, Me.NCovLngCol, Me.NCovLatCol, Me.NCovSourceCol})
        Me.NCovNearByTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovNearByTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovNearByTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovNearByTree.HorzScrollStep = 1
        Me.NCovNearByTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovNearByTree.Name = "NCovNearByTree"
        Me.NCovNearByTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovNearByTree.OptionsBehavior.Editable = False
        Me.NCovNearByTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNearByTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovNearByTree.OptionsPrint.AutoRowHeight = False
        Me.NCovNearByTree.OptionsPrint.AutoWidth = False
        Me.NCovNearByTree.OptionsPrint.PrintAllNodes = True
        Me.NCovNearByTree.OptionsPrint.PrintReportFooter = False
        Me.NCovNearByTree.OptionsPrint.PrintTree = False
        Me.NCovNearByTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovNearByTree.OptionsPrint.UsePrintStyles = False
        Me.NCovNearByTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovNearByTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovNearByTree.OptionsSelection.InvertSelection = True
        Me.NCovNearByTree.OptionsSelection.MultiSelect = True
        Me.NCovNearByTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovNearByTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.NeverAnimate
        Me.NCovNearByTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovNearByTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovNearByTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovNearByTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.Percent50
        Me.NCovNearByTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4})
        Me.NCovNearByTree.RootValue = -1
        Me.NCovNearByTree.RowHeight = 35
        Me.NCovNearByTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovNearByTree.Size = New System.Drawing.Size(990, 580)
        Me.NCovNearByTree.TabIndex = 0
        Me.NCovNearByTree.TreeLevelWidth = 12
        Me.NCovNearByTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovNearByObjCol
        '
        Me.NCovNearByObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovNearByObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovNearByObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovNearByObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovNearByObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovNearByObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovNearByObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovNearByObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovNearByObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovNearByObjCol.Caption = "数据源"
        Me.NCovNearByObjCol.FieldName = "数据源"
        Me.NCovNearByObjCol.Name = "NCovNearByObjCol"
        Me.NCovNearByObjCol.OptionsColumn.AllowEdit = False
        Me.NCovNearByObjCol.OptionsColumn.AllowFocus = False
        Me.NCovNearByObjCol.OptionsColumn.AllowMove = False
        Me.NCovNearByObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovNearByObjCol.OptionsColumn.AllowSize = False
        Me.NCovNearByObjCol.OptionsColumn.AllowSort = False
        Me.NCovNearByObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovNearByObjCol.Width = 150
        '
        'NCovLocaleCol
        '
        Me.NCovLocaleCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovLocaleCol.AppearanceCell.Options.UseFont = True
        Me.NCovLocaleCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovLocaleCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLocaleCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovLocaleCol.AppearanceHeader.Options.UseFont = True
        Me.NCovLocaleCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovLocaleCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovLocaleCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLocaleCol.Caption = "位置"
        Me.NCovLocaleCol.FieldName = "type"
        Me.NCovLocaleCol.Name = "NCovLocaleCol"
        Me.NCovLocaleCol.OptionsColumn.AllowEdit = False
        Me.NCovLocaleCol.OptionsColumn.AllowFocus = False
        Me.NCovLocaleCol.OptionsColumn.AllowMove = False
        Me.NCovLocaleCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovLocaleCol.OptionsColumn.AllowSize = False
        Me.NCovLocaleCol.OptionsColumn.AllowSort = False
        Me.NCovLocaleCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovLocaleCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovLocaleCol.OptionsFilter.AllowFilter = False
        Me.NCovLocaleCol.Visible = True
        Me.NCovLocaleCol.VisibleIndex = 0
        Me.NCovLocaleCol.Width = 200
        '
        'NCovAddressCol
        '
        Me.NCovAddressCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovAddressCol.AppearanceCell.Options.UseFont = True
        Me.NCovAddressCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovAddressCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovAddressCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovAddressCol.AppearanceHeader.Options.UseFont = True
        Me.NCovAddressCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovAddressCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovAddressCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovAddressCol.Caption = "地址"
        Me.NCovAddressCol.FieldName = "source"
        Me.NCovAddressCol.Name = "NCovAddressCol"
        Me.NCovAddressCol.OptionsColumn.AllowEdit = False
        Me.NCovAddressCol.OptionsColumn.AllowFocus = False
        Me.NCovAddressCol.OptionsColumn.AllowMove = False
        Me.NCovAddressCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovAddressCol.OptionsColumn.AllowSize = False
        Me.NCovAddressCol.OptionsColumn.AllowSort = False
        Me.NCovAddressCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovAddressCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovAddressCol.OptionsFilter.AllowFilter = False
        Me.NCovAddressCol.Visible = True
        Me.NCovAddressCol.VisibleIndex = 1
        Me.NCovAddressCol.Width = 400
        '
        'NCovLngCol
        '
        Me.NCovLngCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovLngCol.AppearanceCell.Options.UseFont = True
        Me.NCovLngCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovLngCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovLngCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLngCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovLngCol.AppearanceHeader.Options.UseFont = True
        Me.NCovLngCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovLngCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovLngCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLngCol.Caption = "经度"
        Me.NCovLngCol.FieldName = "content"
        Me.NCovLngCol.Name = "NCovLngCol"
        Me.NCovLngCol.OptionsColumn.AllowEdit = False
        Me.NCovLngCol.OptionsColumn.AllowFocus = False
        Me.NCovLngCol.OptionsColumn.AllowMove = False
        Me.NCovLngCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovLngCol.OptionsColumn.AllowSize = False
        Me.NCovLngCol.OptionsColumn.AllowSort = False
        Me.NCovLngCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovLngCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovLngCol.OptionsFilter.AllowFilter = False
        Me.NCovLngCol.Visible = True
        Me.NCovLngCol.VisibleIndex = 2
        Me.NCovLngCol.Width = 100
        '
        'NCovLatCol
        '
        Me.NCovLatCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovLatCol.AppearanceCell.Options.UseFont = True
        Me.NCovLatCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovLatCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovLatCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLatCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovLatCol.AppearanceHeader.Options.UseFont = True
        Me.NCovLatCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovLatCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovLatCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovLatCol.Caption = "纬度"
        Me.NCovLatCol.FieldName = "content"
        Me.NCovLatCol.Name = "NCovLatCol"
        Me.NCovLatCol.OptionsColumn.AllowEdit = False
        Me.NCovLatCol.OptionsColumn.AllowFocus = False
        Me.NCovLatCol.OptionsColumn.AllowMove = False
        Me.NCovLatCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovLatCol.OptionsColumn.AllowSize = False
        Me.NCovLatCol.OptionsColumn.AllowSort = False
        Me.NCovLatCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovLatCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovLatCol.OptionsFilter.AllowFilter = False
        Me.NCovLatCol.Visible = True
        Me.NCovLatCol.VisibleIndex = 3
        Me.NCovLatCol.Width = 100
        '
        'NCovSourceCol
        '
        Me.NCovSourceCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSourceCol.AppearanceCell.Options.UseFont = True
        Me.NCovSourceCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSourceCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSourceCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSourceCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSourceCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSourceCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSourceCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSourceCol.Caption = "数据来源"
        Me.NCovSourceCol.FieldName = "content"
        Me.NCovSourceCol.Name = "NCovSourceCol"
        Me.NCovSourceCol.OptionsColumn.AllowEdit = False
        Me.NCovSourceCol.OptionsColumn.AllowFocus = False
        Me.NCovSourceCol.OptionsColumn.AllowMove = False
        Me.NCovSourceCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSourceCol.OptionsColumn.AllowSize = False
        Me.NCovSourceCol.OptionsColumn.AllowSort = False
        Me.NCovSourceCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSourceCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSourceCol.OptionsFilter.AllowFilter = False
        Me.NCovSourceCol.Visible = True
        Me.NCovSourceCol.VisibleIndex = 4
        Me.NCovSourceCol.Width = 172
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'Tm
        '
        Me.Tm.Enabled = True
        Me.Tm.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 721)
        Me.Controls.Add(Me.MainPanelBox)
        Me.Controls.Add(Me.TitlePanelBox)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "MainForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "新型肺炎疫情实时动态查询 V1.0    BY： jalvano"
        CType(Me.BarBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitlePanelBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TitlePanelBox.ResumeLayout(False)
        Me.TitlePanelBox.PerformLayout()
        CType(Me.TopBannerBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageLs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPanelBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanelBox.ResumeLayout(False)
        CType(Me.RightPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightPanel.ResumeLayout(False)
        Me.RightPanel.PerformLayout()
        CType(Me.InfoPanelBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovPageGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovPageGroup.ResumeLayout(False)
        Me.NCovTab.ResumeLayout(False)
        Me.NCovTab.PerformLayout()
        CType(Me.NCovCityTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkBoxEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanDateBox.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanDateBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovSameTab.ResumeLayout(False)
        Me.NCovSameTab.PerformLayout()
        CType(Me.NCovSameArriveBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameNoBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameTypeBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovSameTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovRumourTab.ResumeLayout(False)
        Me.NCovRumourTab.PerformLayout()
        CType(Me.NCovRumourTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovRumourTitleBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovTelTab.ResumeLayout(False)
        CType(Me.TelPanelBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovNewsTab.ResumeLayout(False)
        CType(Me.NewsDetailBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovNewsTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovOldPaperTab.ResumeLayout(False)
        CType(Me.NCovOldPaperImgBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovPreventTab.ResumeLayout(False)
        CType(Me.NCovPreventImgBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NCovNearbyTab.ResumeLayout(False)
        Me.NCovNearbyTab.PerformLayout()
        CType(Me.districtBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cityBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.provinceBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCovNearByTree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
