Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraTreeList

Partial Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.BarBox = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StatusBar = New DevExpress.XtraBars.Bar()
        Me.WelComeLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem()
        Me.TimeLbl = New DevExpress.XtraBars.BarStaticItem()
        Me.iPaintStyle = New DevExpress.XtraBars.SkinBarSubItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TitlePanelBox = New DevExpress.XtraEditors.PanelControl()
        Me.TopBannerBox = New DevExpress.XtraEditors.PictureEdit()
        Me.ExitSystemBtn = New DevExpress.XtraEditors.LabelControl()
        Me.ImageLs = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ContactUsBtn = New DevExpress.XtraEditors.LabelControl()
        Me.LogoBox = New DevExpress.XtraEditors.PictureEdit()
        Me.MainPanelBox = New DevExpress.XtraEditors.PanelControl()
        Me.RightPanel = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark3Box = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark3Lbl = New DevExpress.XtraEditors.LabelControl()
        Me.InfoPanelBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovRemark2Box = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark2Lbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark1Box = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRemark1Lbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovPassWayBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovPassWayLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovInfectSourceBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovInfectSourceLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovVirusBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovVirusLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovPageGroup = New DevExpress.XtraBars.Navigation.TabPane()
        Me.NCovTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoExportNCovCityBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovDeadPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadIncrPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovDeadPercentLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredPercentLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousPercentLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCuredIncrPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousIncrPercentBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSuspectedIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSuspectedCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSeriousCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSuspectedCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCurrentConfirmedIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovConfirmedIncrBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCurrentConfirmedCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovConfirmedCountBox = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCurrentConfirmedCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovConfirmedCountLbl = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.NCovCityTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovCityObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityTypeCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityConfirmedCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityCuredCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityCuredPercentCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityDeadCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovCityDeadPercentCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ChkBoxEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ScanDateLbl = New DevExpress.XtraEditors.LabelControl()
        Me.ScanDateBox = New DevExpress.XtraEditors.DateEdit()
        Me.DoRefrushNCovBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovSameTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.NCovSameArriveBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.NCovSameNoBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.NCovSameArriveLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSameNoLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovSameTypeBox = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.NCovSameTypeLbl = New DevExpress.XtraEditors.LabelControl()
        Me.DoScanNCovSameBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovSameTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovSameObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameDateCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameTypeCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameNoCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameStartCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameEndCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSameDataSourceCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovRumourTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoScanNCovRumourBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.NCovRumourTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovRumourObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourDateCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourExplainCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourTitleCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourDescCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovRumourAuthorCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovRumourTitleLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovRumourTitleBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.NCovTelTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.TelPanelBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovNewsTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.NewsDetailBox = New DevExpress.XtraEditors.MemoEdit()
        Me.NCovNewsTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovPubDateStrCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovTitleCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSummaryCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovInfoSourceCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovProvinceNameCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.NCovOldPaperTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.NCovOldPaperImgBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovPreventTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.NCovPreventImgBox = New DevExpress.XtraEditors.PictureEdit()
        Me.NCovNearbyTab = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.DoScanNCovNearByBtn = New DevExpress.XtraEditors.SimpleButton()
        Me.districtBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.cityBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.provinceBox = New DevExpress.XtraEditors.ButtonEdit()
        Me.districtLbl = New DevExpress.XtraEditors.LabelControl()
        Me.cityLbl = New DevExpress.XtraEditors.LabelControl()
        Me.provinceLbl = New DevExpress.XtraEditors.LabelControl()
        Me.NCovNearByTree = New DevExpress.XtraTreeList.TreeList()
        Me.NCovNearByObjCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovLocaleCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovAddressCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovLngCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovLatCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.NCovSourceCol = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Tm = New System.Windows.Forms.Timer(Me.components)
        CType(Me.BarBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitlePanelBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TitlePanelBox.SuspendLayout()
        CType(Me.TopBannerBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageLs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPanelBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanelBox.SuspendLayout()
        CType(Me.RightPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightPanel.SuspendLayout()
        CType(Me.InfoPanelBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovPageGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovPageGroup.SuspendLayout()
        Me.NCovTab.SuspendLayout()
        CType(Me.NCovCityTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkBoxEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanDateBox.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanDateBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovSameTab.SuspendLayout()
        CType(Me.NCovSameArriveBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameNoBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameTypeBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovSameTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovRumourTab.SuspendLayout()
        CType(Me.NCovRumourTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovRumourTitleBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovTelTab.SuspendLayout()
        CType(Me.TelPanelBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovNewsTab.SuspendLayout()
        CType(Me.NewsDetailBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovNewsTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovOldPaperTab.SuspendLayout()
        CType(Me.NCovOldPaperImgBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovPreventTab.SuspendLayout()
        CType(Me.NCovPreventImgBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NCovNearbyTab.SuspendLayout()
        CType(Me.districtBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cityBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.provinceBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCovNearByTree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarBox
        '
        Me.BarBox.AllowCustomization = False
        Me.BarBox.AllowMoveBarOnToolbar = False
        Me.BarBox.AllowQuickCustomization = False
        Me.BarBox.AllowShowToolbarsPopup = False
        Me.BarBox.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StatusBar})
        Me.BarBox.DockControls.Add(Me.barDockControlTop)
        Me.BarBox.DockControls.Add(Me.barDockControlBottom)
        Me.BarBox.DockControls.Add(Me.barDockControlLeft)
        Me.BarBox.DockControls.Add(Me.barDockControlRight)
        Me.BarBox.Form = Me
        Me.BarBox.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.TimeLbl, Me.WelComeLbl, Me.BarStaticItem2, Me.iPaintStyle})
        Me.BarBox.MaxItemId = 6
        Me.BarBox.StatusBar = Me.StatusBar
        '
        'StatusBar
        '
        Me.StatusBar.BarName = "Status bar"
        Me.StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.StatusBar.DockCol = 0
        Me.StatusBar.DockRow = 0
        Me.StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.StatusBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.WelComeLbl), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.TimeLbl), New DevExpress.XtraBars.LinkPersistInfo(Me.iPaintStyle)})
        Me.StatusBar.OptionsBar.AllowQuickCustomization = False
        Me.StatusBar.OptionsBar.DrawDragBorder = False
        Me.StatusBar.OptionsBar.UseWholeRow = True
        Me.StatusBar.Text = "Status bar"
        '
        'WelComeLbl
        '
        Me.WelComeLbl.Caption = "WelCome"
        Me.WelComeLbl.Id = 1
        Me.WelComeLbl.Name = "WelComeLbl"
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.Spring
        Me.BarStaticItem2.Id = 2
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.BarStaticItem2.Size = New System.Drawing.Size(32, 0)
        Me.BarStaticItem2.Width = 32
        '
        'TimeLbl
        '
        Me.TimeLbl.Caption = "Time is？"
        Me.TimeLbl.Id = 0
        Me.TimeLbl.Name = "TimeLbl"
        '
        'iPaintStyle
        '
        Me.iPaintStyle.Caption = "主题样式"
        Me.iPaintStyle.Id = 4
        Me.iPaintStyle.Name = "iPaintStyle"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarBox
        Me.barDockControlTop.Size = New System.Drawing.Size(1264, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 694)
        Me.barDockControlBottom.Manager = Me.BarBox
        Me.barDockControlBottom.Size = New System.Drawing.Size(1264, 27)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarBox
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 694)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1264, 0)
        Me.barDockControlRight.Manager = Me.BarBox
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 694)
        '
        'TitlePanelBox
        '
        Me.TitlePanelBox.Controls.Add(Me.TopBannerBox)
        Me.TitlePanelBox.Controls.Add(Me.ExitSystemBtn)
        Me.TitlePanelBox.Controls.Add(Me.ContactUsBtn)
        Me.TitlePanelBox.Controls.Add(Me.LogoBox)
        Me.TitlePanelBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitlePanelBox.Location = New System.Drawing.Point(0, 0)
        Me.TitlePanelBox.Name = "TitlePanelBox"
        Me.TitlePanelBox.Size = New System.Drawing.Size(1264, 60)
        Me.TitlePanelBox.TabIndex = 0
        '
        'TopBannerBox
        '
        Me.TopBannerBox.Dock = DockStyle.Left
        Me.TopBannerBox.EditValue = My.Resources.Resources.TopBanner1
        Me.TopBannerBox.Location = New System.Drawing.Point(438, 2)
        Me.TopBannerBox.Name = "TopBannerBox"
        Me.TopBannerBox.Properties.AllowFocused = False
        Me.TopBannerBox.Properties.Appearance.BackColor = Color.Transparent
        Me.TopBannerBox.Properties.Appearance.Options.UseBackColor = True
        Me.TopBannerBox.Properties.BorderStyle = BorderStyles.NoBorder
        Me.TopBannerBox.Properties.ReadOnly = True
        Me.TopBannerBox.Properties.ShowCameraMenuItem = CameraMenuItemVisibility.Auto
        Me.TopBannerBox.Properties.ShowMenu = False
        Me.TopBannerBox.Properties.SizeMode = PictureSizeMode.Stretch
        Me.TopBannerBox.Size = New System.Drawing.Size(184, 56)
        Me.TopBannerBox.TabIndex = 4
        '
        'ExitSystemBtn
        '
        Me.ExitSystemBtn.Anchor = System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Top
        Me.ExitSystemBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ExitSystemBtn.Appearance.ImageIndex = 8
        Me.ExitSystemBtn.Appearance.ImageList = Me.ImageLs
        Me.ExitSystemBtn.Appearance.Options.UseFont = True
        Me.ExitSystemBtn.Appearance.Options.UseImageIndex = True
        Me.ExitSystemBtn.Appearance.Options.UseImageList = True
        Me.ExitSystemBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExitSystemBtn.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.ExitSystemBtn.Location = New System.Drawing.Point(1159, 12)
        Me.ExitSystemBtn.Name = "ExitSystemBtn"
        Me.ExitSystemBtn.Size = New System.Drawing.Size(93, 36)
        Me.ExitSystemBtn.TabIndex = 3
        Me.ExitSystemBtn.Text = "退出系统"
        '
        'ImageLs
        '
        Me.ImageLs.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageLs.ImageStream = CType(resources.GetObject("ImageLs.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageLs.InsertGalleryImage("Config", "images/programming/ide_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/ide_32x32.png"), 0)
        Me.ImageLs.Images.SetKeyName(0, "Config")
        Me.ImageLs.InsertGalleryImage("Express", "images/support/packageproduct_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/packageproduct_32x32.png"), 1)
        Me.ImageLs.Images.SetKeyName(1, "Express")
        Me.ImageLs.InsertGalleryImage("UserManager", "images/people/publicfix_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/publicfix_32x32.png"), 2)
        Me.ImageLs.Images.SetKeyName(2, "UserManager")
        Me.ImageLs.InsertGalleryImage("DeptManager", "images/people/team_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/team_32x32.png"), 3)
        Me.ImageLs.Images.SetKeyName(3, "DeptManager")
        Me.ImageLs.InsertGalleryImage("InputExpress", "images/tasks/edittask_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/tasks/edittask_32x32.png"), 4)
        Me.ImageLs.Images.SetKeyName(4, "InputExpress")
        Me.ImageLs.InsertGalleryImage("ScanExpress", "images/zoom/zoom_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/zoom/zoom_32x32.png"), 5)
        Me.ImageLs.Images.SetKeyName(5, "ScanExpress")
        Me.ImageLs.InsertGalleryImage("BackHome", "images/navigation/home_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/navigation/home_32x32.png"), 6)
        Me.ImageLs.Images.SetKeyName(6, "BackHome")
        Me.ImageLs.InsertGalleryImage("ResetLogin", "images/actions/convert_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/convert_32x32.png"), 7)
        Me.ImageLs.Images.SetKeyName(7, "ResetLogin")
        Me.ImageLs.InsertGalleryImage("Close", "images/programming/operatingsystem_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/operatingsystem_32x32.png"), 8)
        Me.ImageLs.Images.SetKeyName(8, "Close")
        Me.ImageLs.InsertGalleryImage("ExComManager", "images/programming/build_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/build_32x32.png"), 9)
        Me.ImageLs.Images.SetKeyName(9, "ExComManager")
        Me.ImageLs.InsertGalleryImage("StatusManager", "images/programming/tag_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/tag_32x32.png"), 10)
        Me.ImageLs.Images.SetKeyName(10, "StatusManager")
        Me.ImageLs.InsertGalleryImage("CollectReport", "images/reports/groupheader_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/reports/groupheader_32x32.png"), 11)
        Me.ImageLs.Images.SetKeyName(11, "CollectReport")
        Me.ImageLs.InsertGalleryImage("RegKey.png", "images/programming/showtestreport_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/programming/showtestreport_32x32.png"), 12)
        Me.ImageLs.Images.SetKeyName(12, "RegKey.png")
        Me.ImageLs.InsertGalleryImage("Role", "images/people/role_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/people/role_32x32.png"), 13)
        Me.ImageLs.Images.SetKeyName(13, "Role")
        Me.ImageLs.InsertGalleryImage("Path", "images/actions/open_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/open_32x32.png"), 14)
        Me.ImageLs.Images.SetKeyName(14, "Path")
        Me.ImageLs.InsertGalleryImage("Manual", "images/support/knowledgebasearticle_32x32.png", DevExpress.Images.ImageResourceCache.Default.GetImage("images/support/knowledgebasearticle_32x32.png"), 15)
        Me.ImageLs.Images.SetKeyName(15, "Manual")
        '
        'ContactUsBtn
        '
        Me.ContactUsBtn.Anchor = System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Top
        Me.ContactUsBtn.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ContactUsBtn.Appearance.ImageIndex = 4
        Me.ContactUsBtn.Appearance.ImageList = Me.ImageLs
        Me.ContactUsBtn.Appearance.Options.UseFont = True
        Me.ContactUsBtn.Appearance.Options.UseImageIndex = True
        Me.ContactUsBtn.Appearance.Options.UseImageList = True
        Me.ContactUsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContactUsBtn.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.ContactUsBtn.Location = New System.Drawing.Point(1060, 12)
        Me.ContactUsBtn.Name = "ContactUsBtn"
        Me.ContactUsBtn.Size = New System.Drawing.Size(93, 36)
        Me.ContactUsBtn.TabIndex = 2
        Me.ContactUsBtn.Text = "打赏作者"
        '
        'LogoBox
        '
        Me.LogoBox.Dock = DockStyle.Left
        Me.LogoBox.EditValue = My.Resources.Resources.Logo
        Me.LogoBox.Location = New System.Drawing.Point(2, 2)
        Me.LogoBox.Name = "LogoBox"
        Me.LogoBox.Properties.AllowFocused = False
        Me.LogoBox.Properties.Appearance.BackColor = Color.Transparent
        Me.LogoBox.Properties.Appearance.Options.UseBackColor = True
        Me.LogoBox.Properties.BorderStyle = BorderStyles.NoBorder
        Me.LogoBox.Properties.ReadOnly = True
        Me.LogoBox.Properties.ShowCameraMenuItem = CameraMenuItemVisibility.Auto
        Me.LogoBox.Properties.ShowMenu = False
        Me.LogoBox.Properties.SizeMode = PictureSizeMode.Stretch
        Me.LogoBox.Size = New System.Drawing.Size(436, 56)
        Me.LogoBox.TabIndex = 0
        '
        'MainPanelBox
        '
        Me.MainPanelBox.Controls.Add(Me.RightPanel)
        Me.MainPanelBox.Controls.Add(Me.NCovPageGroup)
        Me.MainPanelBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanelBox.Location = New System.Drawing.Point(0, 60)
        Me.MainPanelBox.Name = "MainPanelBox"
        Me.MainPanelBox.Padding = New System.Windows.Forms.Padding(0, 0, 250, 0)
        Me.MainPanelBox.Size = New System.Drawing.Size(1264, 634)
        Me.MainPanelBox.TabIndex = 1
        '
        'RightPanel
        '
        Me.RightPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RightPanel.Controls.Add(Me.LabelControl1)
        Me.RightPanel.Controls.Add(Me.NCovRemark3Box)
        Me.RightPanel.Controls.Add(Me.NCovRemark3Lbl)
        Me.RightPanel.Controls.Add(Me.InfoPanelBox)
        Me.RightPanel.Controls.Add(Me.NCovRemark2Box)
        Me.RightPanel.Controls.Add(Me.NCovRemark2Lbl)
        Me.RightPanel.Controls.Add(Me.NCovRemark1Box)
        Me.RightPanel.Controls.Add(Me.NCovRemark1Lbl)
        Me.RightPanel.Controls.Add(Me.NCovPassWayBox)
        Me.RightPanel.Controls.Add(Me.NCovPassWayLbl)
        Me.RightPanel.Controls.Add(Me.NCovInfectSourceBox)
        Me.RightPanel.Controls.Add(Me.NCovInfectSourceLbl)
        Me.RightPanel.Controls.Add(Me.NCovVirusBox)
        Me.RightPanel.Controls.Add(Me.NCovVirusLbl)
        Me.RightPanel.Location = New System.Drawing.Point(1013, 0)
        Me.RightPanel.Name = "RightPanel"
        Me.RightPanel.Padding = New System.Windows.Forms.Padding(10)
        Me.RightPanel.Size = New System.Drawing.Size(251, 634)
        Me.RightPanel.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoEllipsis = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 612)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(192, 17)
        Me.LabelControl1.TabIndex = 25
        Me.LabelControl1.Text = "数据来源：国家及各省市地区卫健委"
        '
        'NCovRemark3Box
        '
        Me.NCovRemark3Box.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark3Box.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark3Box.Appearance.Options.UseBackColor = True
        Me.NCovRemark3Box.Appearance.Options.UseFont = True
        Me.NCovRemark3Box.Appearance.Options.UseTextOptions = True
        Me.NCovRemark3Box.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark3Box.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark3Box.AutoEllipsis = True
        Me.NCovRemark3Box.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovRemark3Box.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark3Box.Location = New System.Drawing.Point(12, 394)
        Me.NCovRemark3Box.Name = "NCovRemark3Box"
        Me.NCovRemark3Box.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovRemark3Box.Size = New System.Drawing.Size(227, 30)
        Me.NCovRemark3Box.TabIndex = 11
        Me.NCovRemark3Box.Text = "宿主描述"
        '
        'NCovRemark3Lbl
        '
        Me.NCovRemark3Lbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark3Lbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark3Lbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovRemark3Lbl.Appearance.Options.UseBackColor = True
        Me.NCovRemark3Lbl.Appearance.Options.UseFont = True
        Me.NCovRemark3Lbl.Appearance.Options.UseForeColor = True
        Me.NCovRemark3Lbl.Appearance.Options.UseTextOptions = True
        Me.NCovRemark3Lbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark3Lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark3Lbl.AutoEllipsis = True
        Me.NCovRemark3Lbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark3Lbl.Location = New System.Drawing.Point(12, 372)
        Me.NCovRemark3Lbl.Name = "NCovRemark3Lbl"
        Me.NCovRemark3Lbl.Size = New System.Drawing.Size(48, 22)
        Me.NCovRemark3Lbl.TabIndex = 10
        Me.NCovRemark3Lbl.Text = "宿主："
        '
        'InfoPanelBox
        '
        Me.InfoPanelBox.Dock = DockStyle.Bottom
        Me.InfoPanelBox.EditValue = My.Resources.Resources.PanelLogo
        Me.InfoPanelBox.Location = New System.Drawing.Point(12, 422)
        Me.InfoPanelBox.Name = "InfoPanelBox"
        Me.InfoPanelBox.Properties.AllowFocused = False
        Me.InfoPanelBox.Properties.Appearance.BackColor = Color.Transparent
        Me.InfoPanelBox.Properties.Appearance.Options.UseBackColor = True
        Me.InfoPanelBox.Properties.BorderStyle = BorderStyles.NoBorder
        Me.InfoPanelBox.Properties.ReadOnly = True
        Me.InfoPanelBox.Properties.ShowCameraMenuItem = CameraMenuItemVisibility.Auto
        Me.InfoPanelBox.Properties.ShowMenu = False
        Me.InfoPanelBox.Properties.SizeMode = PictureSizeMode.Stretch
        Me.InfoPanelBox.Size = New System.Drawing.Size(227, 200)
        Me.InfoPanelBox.TabIndex = 12
        '
        'NCovRemark2Box
        '
        Me.NCovRemark2Box.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark2Box.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark2Box.Appearance.Options.UseBackColor = True
        Me.NCovRemark2Box.Appearance.Options.UseFont = True
        Me.NCovRemark2Box.Appearance.Options.UseTextOptions = True
        Me.NCovRemark2Box.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark2Box.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark2Box.AutoEllipsis = True
        Me.NCovRemark2Box.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovRemark2Box.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark2Box.Location = New System.Drawing.Point(12, 332)
        Me.NCovRemark2Box.Name = "NCovRemark2Box"
        Me.NCovRemark2Box.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovRemark2Box.Size = New System.Drawing.Size(227, 40)
        Me.NCovRemark2Box.TabIndex = 9
        Me.NCovRemark2Box.Text = "潜伏期描述"
        '
        'NCovRemark2Lbl
        '
        Me.NCovRemark2Lbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark2Lbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark2Lbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovRemark2Lbl.Appearance.Options.UseBackColor = True
        Me.NCovRemark2Lbl.Appearance.Options.UseFont = True
        Me.NCovRemark2Lbl.Appearance.Options.UseForeColor = True
        Me.NCovRemark2Lbl.Appearance.Options.UseTextOptions = True
        Me.NCovRemark2Lbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark2Lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark2Lbl.AutoEllipsis = True
        Me.NCovRemark2Lbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark2Lbl.Location = New System.Drawing.Point(12, 310)
        Me.NCovRemark2Lbl.Name = "NCovRemark2Lbl"
        Me.NCovRemark2Lbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovRemark2Lbl.TabIndex = 8
        Me.NCovRemark2Lbl.Text = "潜伏期："
        '
        'NCovRemark1Box
        '
        Me.NCovRemark1Box.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark1Box.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark1Box.Appearance.Options.UseBackColor = True
        Me.NCovRemark1Box.Appearance.Options.UseFont = True
        Me.NCovRemark1Box.Appearance.Options.UseTextOptions = True
        Me.NCovRemark1Box.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark1Box.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark1Box.AutoEllipsis = True
        Me.NCovRemark1Box.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovRemark1Box.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark1Box.Location = New System.Drawing.Point(12, 240)
        Me.NCovRemark1Box.Name = "NCovRemark1Box"
        Me.NCovRemark1Box.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovRemark1Box.Size = New System.Drawing.Size(227, 70)
        Me.NCovRemark1Box.TabIndex = 7
        Me.NCovRemark1Box.Text = "易感人群描述"
        '
        'NCovRemark1Lbl
        '
        Me.NCovRemark1Lbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovRemark1Lbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovRemark1Lbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovRemark1Lbl.Appearance.Options.UseBackColor = True
        Me.NCovRemark1Lbl.Appearance.Options.UseFont = True
        Me.NCovRemark1Lbl.Appearance.Options.UseForeColor = True
        Me.NCovRemark1Lbl.Appearance.Options.UseTextOptions = True
        Me.NCovRemark1Lbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovRemark1Lbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovRemark1Lbl.AutoEllipsis = True
        Me.NCovRemark1Lbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovRemark1Lbl.Location = New System.Drawing.Point(12, 218)
        Me.NCovRemark1Lbl.Name = "NCovRemark1Lbl"
        Me.NCovRemark1Lbl.Size = New System.Drawing.Size(80, 22)
        Me.NCovRemark1Lbl.TabIndex = 6
        Me.NCovRemark1Lbl.Text = "易感人群："
        '
        'NCovPassWayBox
        '
        Me.NCovPassWayBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovPassWayBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovPassWayBox.Appearance.Options.UseBackColor = True
        Me.NCovPassWayBox.Appearance.Options.UseFont = True
        Me.NCovPassWayBox.Appearance.Options.UseTextOptions = True
        Me.NCovPassWayBox.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovPassWayBox.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovPassWayBox.AutoEllipsis = True
        Me.NCovPassWayBox.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovPassWayBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovPassWayBox.Location = New System.Drawing.Point(12, 158)
        Me.NCovPassWayBox.Name = "NCovPassWayBox"
        Me.NCovPassWayBox.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovPassWayBox.Size = New System.Drawing.Size(227, 60)
        Me.NCovPassWayBox.TabIndex = 5
        Me.NCovPassWayBox.Text = "传播途径描述"
        '
        'NCovPassWayLbl
        '
        Me.NCovPassWayLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovPassWayLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovPassWayLbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovPassWayLbl.Appearance.Options.UseBackColor = True
        Me.NCovPassWayLbl.Appearance.Options.UseFont = True
        Me.NCovPassWayLbl.Appearance.Options.UseForeColor = True
        Me.NCovPassWayLbl.Appearance.Options.UseTextOptions = True
        Me.NCovPassWayLbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovPassWayLbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovPassWayLbl.AutoEllipsis = True
        Me.NCovPassWayLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovPassWayLbl.Location = New System.Drawing.Point(12, 136)
        Me.NCovPassWayLbl.Name = "NCovPassWayLbl"
        Me.NCovPassWayLbl.Size = New System.Drawing.Size(80, 22)
        Me.NCovPassWayLbl.TabIndex = 4
        Me.NCovPassWayLbl.Text = "传播途径："
        '
        'NCovInfectSourceBox
        '
        Me.NCovInfectSourceBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovInfectSourceBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovInfectSourceBox.Appearance.Options.UseBackColor = True
        Me.NCovInfectSourceBox.Appearance.Options.UseFont = True
        Me.NCovInfectSourceBox.Appearance.Options.UseTextOptions = True
        Me.NCovInfectSourceBox.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovInfectSourceBox.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovInfectSourceBox.AutoEllipsis = True
        Me.NCovInfectSourceBox.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovInfectSourceBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovInfectSourceBox.Location = New System.Drawing.Point(12, 96)
        Me.NCovInfectSourceBox.Name = "NCovInfectSourceBox"
        Me.NCovInfectSourceBox.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovInfectSourceBox.Size = New System.Drawing.Size(227, 40)
        Me.NCovInfectSourceBox.TabIndex = 3
        Me.NCovInfectSourceBox.Text = "传染源描述"
        '
        'NCovInfectSourceLbl
        '
        Me.NCovInfectSourceLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovInfectSourceLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovInfectSourceLbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovInfectSourceLbl.Appearance.Options.UseBackColor = True
        Me.NCovInfectSourceLbl.Appearance.Options.UseFont = True
        Me.NCovInfectSourceLbl.Appearance.Options.UseForeColor = True
        Me.NCovInfectSourceLbl.Appearance.Options.UseTextOptions = True
        Me.NCovInfectSourceLbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovInfectSourceLbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovInfectSourceLbl.AutoEllipsis = True
        Me.NCovInfectSourceLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovInfectSourceLbl.Location = New System.Drawing.Point(12, 74)
        Me.NCovInfectSourceLbl.Name = "NCovInfectSourceLbl"
        Me.NCovInfectSourceLbl.Size = New System.Drawing.Size(64, 22)
        Me.NCovInfectSourceLbl.TabIndex = 2
        Me.NCovInfectSourceLbl.Text = "传染源："
        '
        'NCovVirusBox
        '
        Me.NCovVirusBox.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovVirusBox.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovVirusBox.Appearance.Options.UseBackColor = True
        Me.NCovVirusBox.Appearance.Options.UseFont = True
        Me.NCovVirusBox.Appearance.Options.UseTextOptions = True
        Me.NCovVirusBox.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovVirusBox.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovVirusBox.AutoEllipsis = True
        Me.NCovVirusBox.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.NCovVirusBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovVirusBox.Location = New System.Drawing.Point(12, 34)
        Me.NCovVirusBox.Name = "NCovVirusBox"
        Me.NCovVirusBox.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.NCovVirusBox.Size = New System.Drawing.Size(227, 40)
        Me.NCovVirusBox.TabIndex = 1
        Me.NCovVirusBox.Text = "病毒描述"
        '
        'NCovVirusLbl
        '
        Me.NCovVirusLbl.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.NCovVirusLbl.Appearance.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NCovVirusLbl.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.NCovVirusLbl.Appearance.Options.UseBackColor = True
        Me.NCovVirusLbl.Appearance.Options.UseFont = True
        Me.NCovVirusLbl.Appearance.Options.UseForeColor = True
        Me.NCovVirusLbl.Appearance.Options.UseTextOptions = True
        Me.NCovVirusLbl.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.NCovVirusLbl.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.NCovVirusLbl.AutoEllipsis = True
        Me.NCovVirusLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.NCovVirusLbl.Location = New System.Drawing.Point(12, 12)
        Me.NCovVirusLbl.Name = "NCovVirusLbl"
        Me.NCovVirusLbl.Size = New System.Drawing.Size(48, 22)
        Me.NCovVirusLbl.TabIndex = 0
        Me.NCovVirusLbl.Text = "病毒："
        '
        'NCovPageGroup
        '
        Me.NCovPageGroup.AllowCollapse = DevExpress.Utils.DefaultBoolean.[Default]
        Me.NCovPageGroup.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCovPageGroup.Appearance.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Hovered.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Hovered.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Normal.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Normal.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Pressed.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NCovPageGroup.AppearanceButton.Pressed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NCovPageGroup.AppearanceButton.Pressed.Options.UseFont = True
        Me.NCovPageGroup.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.NCovPageGroup.Controls.Add(Me.NCovTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovSameTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovRumourTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovTelTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovNewsTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovOldPaperTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovPreventTab)
        Me.NCovPageGroup.Controls.Add(Me.NCovNearbyTab)
        Me.NCovPageGroup.Dock = System.Windows.Forms.DockStyle.Fill
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
