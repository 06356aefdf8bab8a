Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class MainForm
    Inherits XtraForm
    Private Sub InitializeComponentPart3()
        Me.NCovCityDeadPercentCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovCityDeadPercentCol.AppearanceHeader.Options.UseFont = True
        Me.NCovCityDeadPercentCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovCityDeadPercentCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovCityDeadPercentCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovCityDeadPercentCol.Caption = "死亡率"
        Me.NCovCityDeadPercentCol.FieldName = "content"
        Me.NCovCityDeadPercentCol.Name = "NCovCityDeadPercentCol"
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowEdit = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowFocus = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowMove = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowSize = False
        Me.NCovCityDeadPercentCol.OptionsColumn.AllowSort = False
        Me.NCovCityDeadPercentCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovCityDeadPercentCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovCityDeadPercentCol.OptionsFilter.AllowFilter = False
        Me.NCovCityDeadPercentCol.Visible = True
        Me.NCovCityDeadPercentCol.VisibleIndex = 5
        Me.NCovCityDeadPercentCol.Width = 189
        '
        'ChkBoxEdit
        '
        Me.ChkBoxEdit.AutoHeight = False
        Me.ChkBoxEdit.Name = "ChkBoxEdit"
        '
        'ScanDateLbl
        '
        Me.ScanDateLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScanDateLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanDateLbl.Appearance.Options.UseFont = True
        Me.ScanDateLbl.Location = New System.Drawing.Point(667, 569)
        Me.ScanDateLbl.Name = "ScanDateLbl"
        Me.ScanDateLbl.Size = New System.Drawing.Size(36, 17)
        Me.ScanDateLbl.TabIndex = 30
        Me.ScanDateLbl.Text = "日期："
        '
        'ScanDateBox
        '
        Me.ScanDateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScanDateBox.EditValue = Nothing
        Me.ScanDateBox.Location = New System.Drawing.Point(709, 562)
        Me.ScanDateBox.Name = "ScanDateBox"
        Me.ScanDateBox.Properties.AllowFocused = False
        Me.ScanDateBox.Properties.AllowNullInput = DefaultBoolean.[False]
        Me.ScanDateBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ScanDateBox.Properties.Appearance.Options.UseFont = True
        Me.ScanDateBox.Properties.AutoHeight = False
        Me.ScanDateBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ScanDateBox.Properties.CalendarTimeEditing = DefaultBoolean.[False]
        Me.ScanDateBox.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ScanDateBox.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.ScanDateBox.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ScanDateBox.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.ScanDateBox.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ScanDateBox.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.ScanDateBox.Properties.MinValue = New Date(2020, 2, 12, 0, 0, 0, 0)
        Me.ScanDateBox.Properties.ShowToday = False
        Me.ScanDateBox.Properties.ShowWeekNumbers = True
        Me.ScanDateBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ScanDateBox.Size = New System.Drawing.Size(119, 30)
        Me.ScanDateBox.TabIndex = 31
        '
        'DoRefrushNCovBtn
        '
        Me.DoRefrushNCovBtn.AllowFocus = False
        Me.DoRefrushNCovBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoRefrushNCovBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoRefrushNCovBtn.Appearance.Options.UseFont = True
        Me.DoRefrushNCovBtn.Location = New System.Drawing.Point(834, 562)
        Me.DoRefrushNCovBtn.Name = "DoRefrushNCovBtn"
        Me.DoRefrushNCovBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoRefrushNCovBtn.TabIndex = 29
        Me.DoRefrushNCovBtn.Text = "刷新"
        '
        'NCovSameTab
        '
        Me.NCovSameTab.Caption = "肺炎同程查询"
        Me.NCovSameTab.Controls.Add(Me.NCovSameArriveBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameNoBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameArriveLbl)
        Me.NCovSameTab.Controls.Add(Me.NCovSameNoLbl)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTypeBox)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTypeLbl)
        Me.NCovSameTab.Controls.Add(Me.DoScanNCovSameBtn)
        Me.NCovSameTab.Controls.Add(Me.NCovSameTree)
        Me.NCovSameTab.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTab.Name = "NCovSameTab"
        Me.NCovSameTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovSameTab.Size = New System.Drawing.Size(1010, 630)
        '
        'NCovSameArriveBox
        '
        Me.NCovSameArriveBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameArriveBox.EditValue = ""
        Me.NCovSameArriveBox.Location = New System.Drawing.Point(686, 595)
        Me.NCovSameArriveBox.Name = "NCovSameArriveBox"
        Me.NCovSameArriveBox.Properties.AllowFocused = False
        Me.NCovSameArriveBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameArriveBox.Properties.AutoHeight = False
        Me.NCovSameArriveBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.NCovSameArriveBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameArriveBox.TabIndex = 6
        '
        'NCovSameNoBox
        '
        Me.NCovSameNoBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameNoBox.EditValue = ""
        Me.NCovSameNoBox.Location = New System.Drawing.Point(426, 595)
        Me.NCovSameNoBox.Name = "NCovSameNoBox"
        Me.NCovSameNoBox.Properties.AllowFocused = False
        Me.NCovSameNoBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameNoBox.Properties.AutoHeight = False
        Me.NCovSameNoBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.NCovSameNoBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameNoBox.TabIndex = 4
        '
        'NCovSameArriveLbl
        '
        Me.NCovSameArriveLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameArriveLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameArriveLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameArriveLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameArriveLbl.Appearance.Options.UseFont = True
        Me.NCovSameArriveLbl.Location = New System.Drawing.Point(632, 602)
        Me.NCovSameArriveLbl.Name = "NCovSameArriveLbl"
        Me.NCovSameArriveLbl.Size = New System.Drawing.Size(48, 17)
        Me.NCovSameArriveLbl.TabIndex = 5
        Me.NCovSameArriveLbl.Text = "目的地："
        '
        'NCovSameNoLbl
        '
        Me.NCovSameNoLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameNoLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameNoLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameNoLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameNoLbl.Appearance.Options.UseFont = True
        Me.NCovSameNoLbl.Location = New System.Drawing.Point(282, 602)
        Me.NCovSameNoLbl.Name = "NCovSameNoLbl"
        Me.NCovSameNoLbl.Size = New System.Drawing.Size(138, 17)
        Me.NCovSameNoLbl.TabIndex = 3
        Me.NCovSameNoLbl.Text = "车次/车牌/航班号/场所："
        '
        'NCovSameTypeBox
        '
        Me.NCovSameTypeBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameTypeBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovSameTypeBox.EditValue = 0
        Me.NCovSameTypeBox.Location = New System.Drawing.Point(76, 595)
        Me.NCovSameTypeBox.Name = "NCovSameTypeBox"
        Me.NCovSameTypeBox.Properties.AllowFocused = False
        Me.NCovSameTypeBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.Appearance.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceDropDown.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceDropDown.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceFocused.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeBox.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.NCovSameTypeBox.Properties.AutoHeight = False
        Me.NCovSameTypeBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.NCovSameTypeBox.Properties.DropDownItemHeight = 30
        Me.NCovSameTypeBox.Size = New System.Drawing.Size(200, 30)
        Me.NCovSameTypeBox.TabIndex = 2
        '
        'NCovSameTypeLbl
        '
        Me.NCovSameTypeLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovSameTypeLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovSameTypeLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTypeLbl.Appearance.Options.UseBackColor = True
        Me.NCovSameTypeLbl.Appearance.Options.UseFont = True
        Me.NCovSameTypeLbl.Location = New System.Drawing.Point(10, 602)
        Me.NCovSameTypeLbl.Name = "NCovSameTypeLbl"
        Me.NCovSameTypeLbl.Size = New System.Drawing.Size(60, 17)
        Me.NCovSameTypeLbl.TabIndex = 1
        Me.NCovSameTypeLbl.Text = "同行类别："
        '
        'DoScanNCovSameBtn
        '
        Me.DoScanNCovSameBtn.AllowFocus = False
        Me.DoScanNCovSameBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoScanNCovSameBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoScanNCovSameBtn.Appearance.Options.UseFont = True
        Me.DoScanNCovSameBtn.Location = New System.Drawing.Point(920, 595)
        Me.DoScanNCovSameBtn.Name = "DoScanNCovSameBtn"
        Me.DoScanNCovSameBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoScanNCovSameBtn.TabIndex = 7
        Me.DoScanNCovSameBtn.Text = "查询"
        '
        'NCovSameTree
        '
        Me.NCovSameTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovSameTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovSameTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovSameTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovSameTree.CaptionHeight = 35
        Me.NCovSameTree.ColumnPanelRowHeight = 35
        Me.NCovSameTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovSameObjCol, Me.NCovSameDateCol, Me.NCovSameTypeCol, Me.NCovSameNoCol, Me.NCovSameStartCol, Me.NCovSameEndCol, Me.NCovSameDataSourceCol})
        Me.NCovSameTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovSameTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovSameTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTree.HorzScrollStep = 1
        Me.NCovSameTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovSameTree.Name = "NCovSameTree"
        Me.NCovSameTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovSameTree.OptionsBehavior.Editable = False
        Me.NCovSameTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovSameTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovSameTree.OptionsPrint.AutoRowHeight = False
        Me.NCovSameTree.OptionsPrint.AutoWidth = False
        Me.NCovSameTree.OptionsPrint.PrintAllNodes = True
        Me.NCovSameTree.OptionsPrint.PrintReportFooter = False
        Me.NCovSameTree.OptionsPrint.PrintTree = False
        Me.NCovSameTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovSameTree.OptionsPrint.UsePrintStyles = False
        Me.NCovSameTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovSameTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovSameTree.OptionsSelection.InvertSelection = True
        Me.NCovSameTree.OptionsSelection.MultiSelect = True
        Me.NCovSameTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovSameTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovSameTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovSameTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovSameTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovSameTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.LargeDot
        Me.NCovSameTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.NCovSameTree.RootValue = -1
        Me.NCovSameTree.RowHeight = 35
        Me.NCovSameTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovSameTree.Size = New System.Drawing.Size(990, 580)
        Me.NCovSameTree.TabIndex = 0
        Me.NCovSameTree.TreeLevelWidth = 12
        Me.NCovSameTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovSameObjCol
        '
        Me.NCovSameObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovSameObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameObjCol.Caption = "数据源"
        Me.NCovSameObjCol.FieldName = "数据源"
        Me.NCovSameObjCol.Name = "NCovSameObjCol"
        Me.NCovSameObjCol.OptionsColumn.AllowEdit = False
        Me.NCovSameObjCol.OptionsColumn.AllowFocus = False
        Me.NCovSameObjCol.OptionsColumn.AllowMove = False
        Me.NCovSameObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameObjCol.OptionsColumn.AllowSize = False
        Me.NCovSameObjCol.OptionsColumn.AllowSort = False
        Me.NCovSameObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameObjCol.Width = 150
        '
        'NCovSameDateCol
        '
        Me.NCovSameDateCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameDateCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameDateCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameDateCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDateCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameDateCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameDateCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameDateCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDateCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDateCol.Caption = "同行日期"
        Me.NCovSameDateCol.FieldName = "type"
        Me.NCovSameDateCol.Name = "NCovSameDateCol"
        Me.NCovSameDateCol.OptionsColumn.AllowEdit = False
        Me.NCovSameDateCol.OptionsColumn.AllowFocus = False
        Me.NCovSameDateCol.OptionsColumn.AllowMove = False
        Me.NCovSameDateCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameDateCol.OptionsColumn.AllowSize = False
        Me.NCovSameDateCol.OptionsColumn.AllowSort = False
        Me.NCovSameDateCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameDateCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameDateCol.OptionsFilter.AllowFilter = False
        Me.NCovSameDateCol.Visible = True
        Me.NCovSameDateCol.VisibleIndex = 0
        Me.NCovSameDateCol.Width = 244
        '
        'NCovSameTypeCol
        '
        Me.NCovSameTypeCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameTypeCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameTypeCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameTypeCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameTypeCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameTypeCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameTypeCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameTypeCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameTypeCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameTypeCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameTypeCol.Caption = "同行类别"
        Me.NCovSameTypeCol.FieldName = "source"
        Me.NCovSameTypeCol.Name = "NCovSameTypeCol"
        Me.NCovSameTypeCol.OptionsColumn.AllowEdit = False
        Me.NCovSameTypeCol.OptionsColumn.AllowFocus = False
        Me.NCovSameTypeCol.OptionsColumn.AllowMove = False
        Me.NCovSameTypeCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameTypeCol.OptionsColumn.AllowSize = False
        Me.NCovSameTypeCol.OptionsColumn.AllowSort = False
        Me.NCovSameTypeCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameTypeCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameTypeCol.OptionsFilter.AllowFilter = False
        Me.NCovSameTypeCol.Visible = True
        Me.NCovSameTypeCol.VisibleIndex = 1
        Me.NCovSameTypeCol.Width = 200
        '
        'NCovSameNoCol
        '
        Me.NCovSameNoCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameNoCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameNoCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameNoCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameNoCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameNoCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameNoCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameNoCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameNoCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameNoCol.Caption = "车次/车牌/航班号/场所"
        Me.NCovSameNoCol.FieldName = "content"
        Me.NCovSameNoCol.Name = "NCovSameNoCol"
        Me.NCovSameNoCol.OptionsColumn.AllowEdit = False
        Me.NCovSameNoCol.OptionsColumn.AllowFocus = False
        Me.NCovSameNoCol.OptionsColumn.AllowMove = False
        Me.NCovSameNoCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameNoCol.OptionsColumn.AllowSize = False
        Me.NCovSameNoCol.OptionsColumn.AllowSort = False
        Me.NCovSameNoCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameNoCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameNoCol.OptionsFilter.AllowFilter = False
        Me.NCovSameNoCol.Visible = True
        Me.NCovSameNoCol.VisibleIndex = 2
        Me.NCovSameNoCol.Width = 200
        '
        'NCovSameStartCol
        '
        Me.NCovSameStartCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameStartCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameStartCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameStartCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameStartCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameStartCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameStartCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameStartCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameStartCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameStartCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameStartCol.Caption = "出发地"
        Me.NCovSameStartCol.FieldName = "content"
        Me.NCovSameStartCol.Name = "NCovSameStartCol"
        Me.NCovSameStartCol.OptionsColumn.AllowEdit = False
        Me.NCovSameStartCol.OptionsColumn.AllowFocus = False
        Me.NCovSameStartCol.OptionsColumn.AllowMove = False
        Me.NCovSameStartCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameStartCol.OptionsColumn.AllowSize = False
        Me.NCovSameStartCol.OptionsColumn.AllowSort = False
        Me.NCovSameStartCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameStartCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameStartCol.OptionsFilter.AllowFilter = False
        Me.NCovSameStartCol.Visible = True
        Me.NCovSameStartCol.VisibleIndex = 3
        Me.NCovSameStartCol.Width = 189
        '
        'NCovSameEndCol
        '
        Me.NCovSameEndCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameEndCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameEndCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameEndCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameEndCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameEndCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameEndCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameEndCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameEndCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameEndCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameEndCol.Caption = "目的地"
        Me.NCovSameEndCol.FieldName = "content"
        Me.NCovSameEndCol.Name = "NCovSameEndCol"
        Me.NCovSameEndCol.OptionsColumn.AllowEdit = False
        Me.NCovSameEndCol.OptionsColumn.AllowFocus = False
        Me.NCovSameEndCol.OptionsColumn.AllowMove = False
        Me.NCovSameEndCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameEndCol.OptionsColumn.AllowSize = False
        Me.NCovSameEndCol.OptionsColumn.AllowSort = False
        Me.NCovSameEndCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameEndCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameEndCol.OptionsFilter.AllowFilter = False
        Me.NCovSameEndCol.Visible = True
        Me.NCovSameEndCol.VisibleIndex = 4
        Me.NCovSameEndCol.Width = 200
        '
        'NCovSameDataSourceCol
        '
        Me.NCovSameDataSourceCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovSameDataSourceCol.AppearanceCell.Options.UseFont = True
        Me.NCovSameDataSourceCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovSameDataSourceCol.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovSameDataSourceCol.AppearanceHeader.Options.UseFont = True
        Me.NCovSameDataSourceCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovSameDataSourceCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovSameDataSourceCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovSameDataSourceCol.Caption = "数据来源"
        Me.NCovSameDataSourceCol.FieldName = "content"
        Me.NCovSameDataSourceCol.Name = "NCovSameDataSourceCol"
        Me.NCovSameDataSourceCol.OptionsColumn.AllowEdit = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowFocus = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowMove = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowSize = False
        Me.NCovSameDataSourceCol.OptionsColumn.AllowSort = False
        Me.NCovSameDataSourceCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovSameDataSourceCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovSameDataSourceCol.OptionsFilter.AllowFilter = False
        Me.NCovSameDataSourceCol.Visible = True
        Me.NCovSameDataSourceCol.VisibleIndex = 5
        Me.NCovSameDataSourceCol.Width = 189
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'NCovRumourTab
        '
        Me.NCovRumourTab.Caption = "谣言鉴别"
        Me.NCovRumourTab.Controls.Add(Me.DoScanNCovRumourBtn)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTree)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTitleLbl)
        Me.NCovRumourTab.Controls.Add(Me.NCovRumourTitleBox)
        Me.NCovRumourTab.Name = "NCovRumourTab"
        Me.NCovRumourTab.Padding = New System.Windows.Forms.Padding(10, 10, 10, 40)
        Me.NCovRumourTab.Size = New System.Drawing.Size(1010, 630)
        '
        'DoScanNCovRumourBtn
        '
        Me.DoScanNCovRumourBtn.AllowFocus = False
        Me.DoScanNCovRumourBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DoScanNCovRumourBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DoScanNCovRumourBtn.Appearance.Options.UseFont = True
        Me.DoScanNCovRumourBtn.Location = New System.Drawing.Point(920, 595)
        Me.DoScanNCovRumourBtn.Name = "DoScanNCovRumourBtn"
        Me.DoScanNCovRumourBtn.Size = New System.Drawing.Size(80, 30)
        Me.DoScanNCovRumourBtn.TabIndex = 3
        Me.DoScanNCovRumourBtn.Text = "查询"
        '
        'NCovRumourTree
        '
        Me.NCovRumourTree.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NCovRumourTree.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NCovRumourTree.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTree.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseBackColor = True
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseFont = True
        Me.NCovRumourTree.Appearance.FocusedRow.Options.UseForeColor = True
        Me.NCovRumourTree.CaptionHeight = 35
        Me.NCovRumourTree.ColumnPanelRowHeight = 35
        Me.NCovRumourTree.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.NCovRumourObjCol, Me.NCovRumourDateCol, Me.NCovRumourExplainCol, Me.NCovRumourTitleCol, Me.NCovRumourDescCol, Me.NCovRumourAuthorCol})
        Me.NCovRumourTree.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NCovRumourTree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NCovRumourTree.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourTree.HorzScrollStep = 1
        Me.NCovRumourTree.Location = New System.Drawing.Point(10, 10)
        Me.NCovRumourTree.Name = "NCovRumourTree"
        Me.NCovRumourTree.OptionsBehavior.AutoNodeHeight = False
        Me.NCovRumourTree.OptionsBehavior.Editable = False
        Me.NCovRumourTree.OptionsClipboard.AllowCopy = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovRumourTree.OptionsFind.ExpandNodesOnIncrementalSearch = True
        Me.NCovRumourTree.OptionsPrint.AutoRowHeight = False
        Me.NCovRumourTree.OptionsPrint.AutoWidth = False
        Me.NCovRumourTree.OptionsPrint.PrintAllNodes = True
        Me.NCovRumourTree.OptionsPrint.PrintReportFooter = False
        Me.NCovRumourTree.OptionsPrint.PrintTree = False
        Me.NCovRumourTree.OptionsPrint.ShowPrintExportProgress = True
        Me.NCovRumourTree.OptionsPrint.UsePrintStyles = False
        Me.NCovRumourTree.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.NCovRumourTree.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.NCovRumourTree.OptionsSelection.InvertSelection = True
        Me.NCovRumourTree.OptionsSelection.MultiSelect = True
        Me.NCovRumourTree.OptionsSelection.UseIndicatorForSelection = True
        Me.NCovRumourTree.OptionsView.AnimationType = DevExpress.XtraTreeList.TreeListAnimationType.AnimateAllContent
        Me.NCovRumourTree.OptionsView.FocusRectStyle = DevExpress.XtraTreeList.DrawFocusRectStyle.None
        Me.NCovRumourTree.OptionsView.ShowIndentAsRowStyle = True
        Me.NCovRumourTree.OptionsView.ShowTreeLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.NCovRumourTree.OptionsView.TreeLineStyle = DevExpress.XtraTreeList.LineStyle.LargeDot
        Me.NCovRumourTree.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.NCovRumourTree.RootValue = -1
        Me.NCovRumourTree.RowHeight = 35
        Me.NCovRumourTree.ShowButtonMode = DevExpress.XtraTreeList.ShowButtonModeEnum.ShowForFocusedRow
        Me.NCovRumourTree.Size = New System.Drawing.Size(990, 580)
        Me.NCovRumourTree.TabIndex = 0
        Me.NCovRumourTree.TreeLevelWidth = 12
        Me.NCovRumourTree.ViewStyle = DevExpress.XtraTreeList.TreeListViewStyle.TreeView
        '
        'NCovRumourObjCol
        '
        Me.NCovRumourObjCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourObjCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourObjCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourObjCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourObjCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourObjCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourObjCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourObjCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourObjCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourObjCol.Caption = "数据源"
        Me.NCovRumourObjCol.FieldName = "数据源"
        Me.NCovRumourObjCol.Name = "NCovRumourObjCol"
        Me.NCovRumourObjCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourObjCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourObjCol.OptionsColumn.AllowMove = False
        Me.NCovRumourObjCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourObjCol.OptionsColumn.AllowSize = False
        Me.NCovRumourObjCol.OptionsColumn.AllowSort = False
        Me.NCovRumourObjCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourObjCol.Width = 150
        '
        'NCovRumourDateCol
        '
        Me.NCovRumourDateCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourDateCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourDateCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourDateCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDateCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourDateCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourDateCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourDateCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourDateCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDateCol.Caption = "谣言鉴别时间"
        Me.NCovRumourDateCol.FieldName = "type"
        Me.NCovRumourDateCol.Name = "NCovRumourDateCol"
        Me.NCovRumourDateCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourDateCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourDateCol.OptionsColumn.AllowMove = False
        Me.NCovRumourDateCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourDateCol.OptionsColumn.AllowSize = False
        Me.NCovRumourDateCol.OptionsColumn.AllowSort = False
        Me.NCovRumourDateCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourDateCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourDateCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourDateCol.Visible = True
        Me.NCovRumourDateCol.VisibleIndex = 0
        Me.NCovRumourDateCol.Width = 150
        '
        'NCovRumourExplainCol
        '
        Me.NCovRumourExplainCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourExplainCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourExplainCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourExplainCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourExplainCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourExplainCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourExplainCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourExplainCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourExplainCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourExplainCol.Caption = "谣言解释"
        Me.NCovRumourExplainCol.FieldName = "source"
        Me.NCovRumourExplainCol.Name = "NCovRumourExplainCol"
        Me.NCovRumourExplainCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowMove = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowSize = False
        Me.NCovRumourExplainCol.OptionsColumn.AllowSort = False
        Me.NCovRumourExplainCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourExplainCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourExplainCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourExplainCol.Visible = True
        Me.NCovRumourExplainCol.VisibleIndex = 1
        Me.NCovRumourExplainCol.Width = 120
        '
        'NCovRumourTitleCol
        '
        Me.NCovRumourTitleCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourTitleCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourTitleCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourTitleCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourTitleCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourTitleCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourTitleCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourTitleCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourTitleCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourTitleCol.Caption = "谣言标题"
        Me.NCovRumourTitleCol.FieldName = "content"
        Me.NCovRumourTitleCol.Name = "NCovRumourTitleCol"
        Me.NCovRumourTitleCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowMove = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowSize = False
        Me.NCovRumourTitleCol.OptionsColumn.AllowSort = False
        Me.NCovRumourTitleCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourTitleCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourTitleCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourTitleCol.Visible = True
        Me.NCovRumourTitleCol.VisibleIndex = 2
        Me.NCovRumourTitleCol.Width = 250
        '
        'NCovRumourDescCol
        '
        Me.NCovRumourDescCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourDescCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourDescCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourDescCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDescCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourDescCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourDescCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourDescCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourDescCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourDescCol.Caption = "澄清概况"
        Me.NCovRumourDescCol.FieldName = "content"
        Me.NCovRumourDescCol.Name = "NCovRumourDescCol"
        Me.NCovRumourDescCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourDescCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourDescCol.OptionsColumn.AllowMove = False
        Me.NCovRumourDescCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourDescCol.OptionsColumn.AllowSize = False
        Me.NCovRumourDescCol.OptionsColumn.AllowSort = False
        Me.NCovRumourDescCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourDescCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourDescCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourDescCol.Visible = True
        Me.NCovRumourDescCol.VisibleIndex = 3
        Me.NCovRumourDescCol.Width = 350
        '
        'NCovRumourAuthorCol
        '
        Me.NCovRumourAuthorCol.AppearanceCell.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.NCovRumourAuthorCol.AppearanceCell.Options.UseFont = True
        Me.NCovRumourAuthorCol.AppearanceCell.Options.UseTextOptions = True
        Me.NCovRumourAuthorCol.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourAuthorCol.AppearanceHeader.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovRumourAuthorCol.AppearanceHeader.Options.UseFont = True
        Me.NCovRumourAuthorCol.AppearanceHeader.Options.UseTextOptions = True
        Me.NCovRumourAuthorCol.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.NCovRumourAuthorCol.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.NCovRumourAuthorCol.Caption = "权威报道来源"
        Me.NCovRumourAuthorCol.FieldName = "content"
        Me.NCovRumourAuthorCol.Name = "NCovRumourAuthorCol"
        Me.NCovRumourAuthorCol.OptionsColumn.AllowEdit = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowFocus = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowMove = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowMoveToCustomizationForm = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowSize = False
        Me.NCovRumourAuthorCol.OptionsColumn.AllowSort = False
        Me.NCovRumourAuthorCol.OptionsColumn.ShowInCustomizationForm = False
        Me.NCovRumourAuthorCol.OptionsFilter.AllowAutoFilter = False
        Me.NCovRumourAuthorCol.OptionsFilter.AllowFilter = False
        Me.NCovRumourAuthorCol.Visible = True
        Me.NCovRumourAuthorCol.VisibleIndex = 4
        Me.NCovRumourAuthorCol.Width = 102
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'NCovRumourTitleLbl
        '
        Me.NCovRumourTitleLbl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovRumourTitleLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRumourTitleLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleLbl.Appearance.Options.UseBackColor = True
        Me.NCovRumourTitleLbl.Appearance.Options.UseFont = True
        Me.NCovRumourTitleLbl.Location = New System.Drawing.Point(10, 601)
        Me.NCovRumourTitleLbl.Name = "NCovRumourTitleLbl"
        Me.NCovRumourTitleLbl.Size = New System.Drawing.Size(72, 17)
        Me.NCovRumourTitleLbl.TabIndex = 1
        Me.NCovRumourTitleLbl.Text = "谣言关键词："
        '
        'NCovRumourTitleBox
        '
        Me.NCovRumourTitleBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NCovRumourTitleBox.EditValue = ""
        Me.NCovRumourTitleBox.Location = New System.Drawing.Point(88, 595)
        Me.NCovRumourTitleBox.Name = "NCovRumourTitleBox"
        Me.NCovRumourTitleBox.Properties.AllowFocused = False
        Me.NCovRumourTitleBox.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.Appearance.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AppearanceDisabled.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceDisabled.Options.UseFont = True
        Me.NCovRumourTitleBox.Properties.AppearanceFocused.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRumourTitleBox.Properties.AppearanceFocused.Options.UseFont = True
    End Sub

End Class
