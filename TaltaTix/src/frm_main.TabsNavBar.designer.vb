Partial Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.rpg_rpt.Name = "rpg_rpt"
        Me.rpg_rpt.Text = "Rapport"
        '
        'PrintPreviewRibbonPageGroup1
        '
        Me.PrintPreviewRibbonPageGroup1.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup1.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_Document
        Me.PrintPreviewRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewBarItem46)
        Me.PrintPreviewRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewBarItem47)
        Me.PrintPreviewRibbonPageGroup1.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Document
        Me.PrintPreviewRibbonPageGroup1.Name = "PrintPreviewRibbonPageGroup1"
        Me.PrintPreviewRibbonPageGroup1.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup1.Text = "Document"
        '
        'PrintPreviewRibbonPageGroup2
        '
        Me.PrintPreviewRibbonPageGroup2.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup2.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem5)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem6)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem4)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem2)
        Me.PrintPreviewRibbonPageGroup2.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Print
        Me.PrintPreviewRibbonPageGroup2.Name = "PrintPreviewRibbonPageGroup2"
        Me.PrintPreviewRibbonPageGroup2.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup2.Text = "Print"
        '
        'PrintPreviewRibbonPageGroup3
        '
        Me.PrintPreviewRibbonPageGroup3.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup3.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem8)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem9)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem28)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem26)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem27)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Page Setup"
        ToolTipItem1.Appearance.Image = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_PageSetupDialog
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Show the Page Setup dialog."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 318
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip1
        Me.PrintPreviewRibbonPageGroup3.Text = "Page Setup"
        '
        'PrintPreviewRibbonPageGroup4
        '
        Me.PrintPreviewRibbonPageGroup4.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup4.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem3)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem1)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem16, True)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem17)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem18)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem19)
        Me.PrintPreviewRibbonPageGroup4.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Navigation
        Me.PrintPreviewRibbonPageGroup4.Name = "PrintPreviewRibbonPageGroup4"
        Me.PrintPreviewRibbonPageGroup4.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup4.Text = "Navigation"
        '
        'PrintPreviewRibbonPageGroup5
        '
        Me.PrintPreviewRibbonPageGroup5.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup5.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem10)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem11)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem12)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem20)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem13)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem15)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem14)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        Me.PrintPreviewRibbonPageGroup5.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup5.Text = "Zoom"
        '
        'PrintPreviewRibbonPageGroup6
        '
        Me.PrintPreviewRibbonPageGroup6.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup6.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem21)
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem22)
        Me.PrintPreviewRibbonPageGroup6.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Background
        Me.PrintPreviewRibbonPageGroup6.Name = "PrintPreviewRibbonPageGroup6"
        Me.PrintPreviewRibbonPageGroup6.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup6.Text = "Page Background"
        '
        'PrintPreviewRibbonPageGroup7
        '
        Me.PrintPreviewRibbonPageGroup7.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewRibbonPageGroup7.Glyph = Global.DevExpress.XtraPrinting.Preview.PrintRibbonControllerResources.RibbonPrintPreview_ExportFile
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem23)
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem24)
        Me.PrintPreviewRibbonPageGroup7.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Export
        Me.PrintPreviewRibbonPageGroup7.Name = "PrintPreviewRibbonPageGroup7"
        Me.PrintPreviewRibbonPageGroup7.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup7.Text = "Export"
        '
        'red_purgedata
        '
        Me.red_purgedata.AutoHeight = False
        Me.red_purgedata.Name = "red_purgedata"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.UseParentBackground = True
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.LayoutControl2)
        Me.ClientPanel.Location = New System.Drawing.Point(0, 0)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(896, 531)
        Me.ClientPanel.TabIndex = 2
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.tc)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(896, 531)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'tc
        '
        Me.tc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tc.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.tc.Location = New System.Drawing.Point(2, 2)
        Me.tc.Name = "tc"
        Me.tc.SelectedTabPage = Me.tp_rec_info
        Me.tc.Size = New System.Drawing.Size(892, 527)
        Me.tc.TabIndex = 0
        Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tp_tags, Me.tp_paths, Me.tp_itinerary, Me.tp_dtype, Me.tp_events, Me.tp_pln, Me.tp_mac, Me.tp_rec_info})
        '
        'tp_rec_info
        '
        Me.tp_rec_info.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_rec_info.Appearance.Header.Options.UseFont = True
        Me.tp_rec_info.Image = My.Resources.Resources.report16
        Me.tp_rec_info.Name = "tp_rec_info"
        Me.tp_rec_info.Size = New System.Drawing.Size(887, 498)
        Me.tp_rec_info.Text = "Rapport"
        '
        'tp_tags
        '
        Me.tp_tags.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_tags.Appearance.Header.Options.UseFont = True
        Me.tp_tags.Image = My.Resources.Resources.tag_noir
        Me.tp_tags.Name = "tp_tags"
        Me.tp_tags.Size = New System.Drawing.Size(887, 498)
        Me.tp_tags.Text = "Points de controle"
        '
        'tp_paths
        '
        Me.tp_paths.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_paths.Appearance.Header.Options.UseFont = True
        Me.tp_paths.Image = My.Resources.Resources.branch16
        Me.tp_paths.Name = "tp_paths"
        Me.tp_paths.Size = New System.Drawing.Size(887, 498)
        Me.tp_paths.Text = "Chemins"
        '
        'tp_itinerary
        '
        Me.tp_itinerary.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_itinerary.Appearance.Header.Options.UseFont = True
        Me.tp_itinerary.Image = My.Resources.Resources.ITIN2
        Me.tp_itinerary.Name = "tp_itinerary"
        Me.tp_itinerary.Size = New System.Drawing.Size(887, 498)
        Me.tp_itinerary.Text = "Itinéraires"
        '
        'tp_dtype
        '
        Me.tp_dtype.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_dtype.Appearance.Header.Options.UseFont = True
        Me.tp_dtype.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_dtype.Image = My.Resources.Resources.day_7
        Me.tp_dtype.Name = "tp_dtype"
        Me.tp_dtype.Size = New System.Drawing.Size(887, 498)
        Me.tp_dtype.Text = "Jours type"
        '
        'tp_events
        '
        Me.tp_events.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_events.Appearance.Header.Options.UseFont = True
        Me.tp_events.Image = My.Resources.Resources.bell16
        Me.tp_events.Name = "tp_events"
        Me.tp_events.PageVisible = False
        Me.tp_events.Size = New System.Drawing.Size(887, 498)
        Me.tp_events.Text = "Evènements"
        '
        'tp_pln
        '
        Me.tp_pln.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_pln.Appearance.Header.Options.UseFont = True
        Me.tp_pln.Image = My.Resources.Resources.planning16
        Me.tp_pln.Name = "tp_pln"
        Me.tp_pln.Size = New System.Drawing.Size(887, 498)
        Me.tp_pln.Text = "Planification"
        '
        'tp_mac
        '
        Me.tp_mac.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tp_mac.Appearance.Header.Options.UseFont = True
        Me.tp_mac.Image = My.Resources.Resources.mac16
        Me.tp_mac.Name = "tp_mac"
        Me.tp_mac.Size = New System.Drawing.Size(887, 498)
        Me.tp_mac.Text = "Controleur de ronde"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(896, 531)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.tc
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(896, 531)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Default
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'bs_info
        '
        Me.bs_info.DataMember = "info"
        Me.bs_info.DataSource = Me.Ds_emps
        '
        'Ds_emps
        '
        Me.Ds_emps.DataSetName = "ds_emps"
        Me.Ds_emps.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ic_tree
        '
        Me.ic_tree.ImageStream = CType(resources.GetObject("ic_tree.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ic_tree.Images.SetKeyName(0, "building.png")
        Me.ic_tree.Images.SetKeyName(1, "user.png")
        '
        'fl
        '
        Me.fl.LookAndFeel.SkinName = "Black"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.CollapsePanel = DevExpress.XtraEditors.SplitCollapsePanel.Panel1
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 146)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.nb)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1156, 531)
        Me.SplitContainerControl1.SplitterPosition = 254
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'nb
        '
        Me.nb.ActiveGroup = Me.navBarGroup1
        Me.nb.AllowSelectedLink = True
        Me.nb.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.nb.ContentButtonHint = Nothing
        Me.nb.Controls.Add(Me.NavBarGroupControlContainer1)
        Me.nb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nb.EachGroupHasSelectedLink = True
        Me.nb.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.nb_emps, Me.nb_chekpoints, Me.nb_paths, Me.nb_itinerary, Me.nb_daytype, Me.nb_events, Me.nb_planning, Me.nb_mac, Me.nb_reports})
        Me.nb.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItem6, Me.NavBarItem7, Me.NavBarItem8, Me.NavBarItem9, Me.NavBarItem10, Me.NavBarItem11, Me.NavBarItem12, Me.NavBarItem13, Me.NavBarItem14, Me.NavBarItem15, Me.NavBarItem16, Me.NavBarItem17, Me.NavBarItem18, Me.NavBarItem19, Me.NavBarItem20, Me.NavBarItem21, Me.NavBarItem22, Me.NavBarItem23, Me.NavBarItem24})
        Me.nb.Location = New System.Drawing.Point(0, 0)
        Me.nb.Name = "nb"
        Me.nb.OptionsNavPane.ExpandButtonMode = DevExpress.Utils.Controls.ExpandButtonMode.Inverted
        Me.nb.OptionsNavPane.ExpandedWidth = 254
        Me.nb.Size = New System.Drawing.Size(254, 531)
        Me.nb.TabIndex = 11
        Me.nb.Text = "NavBarControl2"
        Me.nb.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'navBarGroup1
        '
        Me.navBarGroup1.Caption = "Small Links"
        Me.navBarGroup1.Expanded = True
        Me.navBarGroup1.GroupCaptionUseImage = DevExpress.XtraNavBar.NavBarImage.Large
        Me.navBarGroup1.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.navBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2)})
        Me.navBarGroup1.Name = "navBarGroup1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "Home"
        Me.NavBarItem2.LargeImageIndex = 0
        Me.NavBarItem2.Name = "NavBarItem2"
        Me.NavBarItem2.SmallImageIndex = 0
        '
        'NavBarGroupControlContainer1
        '
        Me.NavBarGroupControlContainer1.Controls.Add(Me.tr_deps)
        Me.NavBarGroupControlContainer1.Name = "NavBarGroupControlContainer1"
        Me.NavBarGroupControlContainer1.Size = New System.Drawing.Size(250, 119)
        Me.NavBarGroupControlContainer1.TabIndex = 0
        '
        'tr_deps
        '
        Me.tr_deps.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.collib})
        Me.tr_deps.DataSource = Me.bs_info
        Me.tr_deps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tr_deps.ImageIndexFieldName = "img"
        Me.tr_deps.KeyFieldName = "id"
        Me.tr_deps.Location = New System.Drawing.Point(0, 0)
        Me.tr_deps.Name = "tr_deps"
        Me.tr_deps.OptionsBehavior.Editable = False
        Me.tr_deps.OptionsBehavior.PopulateServiceColumns = True
        Me.tr_deps.OptionsView.ShowCheckBoxes = True
        Me.tr_deps.OptionsView.ShowColumns = False
        Me.tr_deps.ParentFieldName = "pid"
        Me.tr_deps.SelectImageList = Me.ic_tree
        Me.tr_deps.Size = New System.Drawing.Size(250, 119)
        Me.tr_deps.TabIndex = 1
        '
        'collib
        '
        Me.collib.FieldName = "lib"
        Me.collib.MinWidth = 48
        Me.collib.Name = "collib"
        Me.collib.Visible = True
        Me.collib.VisibleIndex = 0
        Me.collib.Width = 56
        '
        'nb_emps
        '
        Me.nb_emps.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_emps.Appearance.Options.UseFont = True
        Me.nb_emps.Caption = "Employés"
        Me.nb_emps.ControlContainer = Me.NavBarGroupControlContainer1
        Me.nb_emps.GroupCaptionUseImage = DevExpress.XtraNavBar.NavBarImage.Large
        Me.nb_emps.GroupClientHeight = 80
        Me.nb_emps.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.nb_emps.Name = "nb_emps"
        Me.nb_emps.SmallImage = My.Resources.Resources.users42
        '
        'nb_chekpoints
        '
        Me.nb_chekpoints.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_chekpoints.Appearance.Options.UseFont = True
        Me.nb_chekpoints.Caption = "Points de contrôle"
        Me.nb_chekpoints.GroupCaptionUseImage = DevExpress.XtraNavBar.NavBarImage.Large
        Me.nb_chekpoints.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsList
        Me.nb_chekpoints.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem7), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem8)})
        Me.nb_chekpoints.Name = "nb_chekpoints"
        Me.nb_chekpoints.SelectedLinkIndex = 0
        Me.nb_chekpoints.SmallImage = My.Resources.Resources.yyyy11
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Caption = "Ajouter"
        Me.NavBarItem6.Name = "NavBarItem6"
        Me.NavBarItem6.SmallImage = My.Resources.Resources.plus_16
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Caption = "Modifier"
        Me.NavBarItem7.Name = "NavBarItem7"
        Me.NavBarItem7.SmallImage = My.Resources.Resources.pencil_16
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Caption = "Supprimer"
        Me.NavBarItem8.Name = "NavBarItem8"
        Me.NavBarItem8.SmallImage = My.Resources.Resources.delete_16
        '
        'nb_paths
        '
        Me.nb_paths.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_paths.Appearance.Options.UseFont = True
        Me.nb_paths.Caption = "Chemins"
        Me.nb_paths.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem9), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem10), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem11)})
        Me.nb_paths.Name = "nb_paths"
        Me.nb_paths.SelectedLinkIndex = 0
        Me.nb_paths.SmallImage = My.Resources.Resources.branch32
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Caption = "Ajouter"
        Me.NavBarItem9.Name = "NavBarItem9"
        Me.NavBarItem9.SmallImage = My.Resources.Resources.plus_16
        '
        'NavBarItem10
        '
        Me.NavBarItem10.Caption = "Modifier"
        Me.NavBarItem10.Name = "NavBarItem10"
        Me.NavBarItem10.SmallImage = My.Resources.Resources.pencil_16
        '
        'NavBarItem11
        '
        Me.NavBarItem11.Caption = "Supprimer"
        Me.NavBarItem11.Name = "NavBarItem11"
        Me.NavBarItem11.SmallImage = My.Resources.Resources.delete_16
        '
        'nb_itinerary
        '
        Me.nb_itinerary.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_itinerary.Appearance.Options.UseFont = True
        Me.nb_itinerary.Caption = "Itinéraires"
        Me.nb_itinerary.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem14)})
        Me.nb_itinerary.Name = "nb_itinerary"
        Me.nb_itinerary.SelectedLinkIndex = 0
        Me.nb_itinerary.SmallImage = My.Resources.Resources.ITIN11
        '
        'NavBarItem12
        '
        Me.NavBarItem12.Caption = "Ajouter"
        Me.NavBarItem12.Name = "NavBarItem12"
        Me.NavBarItem12.SmallImage = My.Resources.Resources.plus_16
        '
        'NavBarItem13
        '
        Me.NavBarItem13.Caption = "Modifier"
        Me.NavBarItem13.Name = "NavBarItem13"
        Me.NavBarItem13.SmallImage = My.Resources.Resources.pencil_16
        '
        'NavBarItem14
        '
        Me.NavBarItem14.Caption = "Supprimer"
        Me.NavBarItem14.Name = "NavBarItem14"
        Me.NavBarItem14.SmallImage = My.Resources.Resources.delete_16
        '
        'nb_daytype
        '
        Me.nb_daytype.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_daytype.Appearance.Options.UseFont = True
        Me.nb_daytype.Caption = "Jours type"
        Me.nb_daytype.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem15), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem17)})
        Me.nb_daytype.Name = "nb_daytype"
        Me.nb_daytype.SelectedLinkIndex = 0
        Me.nb_daytype.SmallImage = My.Resources.Resources.day_61
        '
        'NavBarItem15
        '
        Me.NavBarItem15.Caption = "Ajouter"
        Me.NavBarItem15.Name = "NavBarItem15"
        Me.NavBarItem15.SmallImage = My.Resources.Resources.plus_16
        '
        'NavBarItem16
        '
        Me.NavBarItem16.Caption = "Modifier"
        Me.NavBarItem16.Name = "NavBarItem16"
        Me.NavBarItem16.SmallImage = My.Resources.Resources.pencil_16
        '
        'NavBarItem17
        '
        Me.NavBarItem17.Caption = "Supprimer"
        Me.NavBarItem17.Name = "NavBarItem17"
        Me.NavBarItem17.SmallImage = My.Resources.Resources.delete_16
        '
        'nb_events
        '
        Me.nb_events.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_events.Appearance.Options.UseFont = True
        Me.nb_events.Caption = "Evènements "
        Me.nb_events.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem20), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem21)})
        Me.nb_events.Name = "nb_events"
        Me.nb_events.SelectedLinkIndex = 0
        Me.nb_events.SmallImage = My.Resources.Resources.bell321
        '
        'NavBarItem18
        '
        Me.NavBarItem18.Caption = "Ajouter"
        Me.NavBarItem18.Name = "NavBarItem18"
        Me.NavBarItem18.SmallImage = My.Resources.Resources.plus_16
        '
        'NavBarItem19
        '
        Me.NavBarItem19.Caption = "Modifier"
        Me.NavBarItem19.Name = "NavBarItem19"
        Me.NavBarItem19.SmallImage = My.Resources.Resources.pencil_16
        '
        'NavBarItem20
        '
        Me.NavBarItem20.Caption = "Supprimer"
        Me.NavBarItem20.Name = "NavBarItem20"
        Me.NavBarItem20.SmallImage = My.Resources.Resources.delete_16
        '
        'NavBarItem21
        '
        Me.NavBarItem21.Caption = "Configuration des tags d'évènements"
        Me.NavBarItem21.Name = "NavBarItem21"
        Me.NavBarItem21.SmallImage = My.Resources.Resources.config_small
        '
        'nb_planning
        '
        Me.nb_planning.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_planning.Appearance.Options.UseFont = True
        Me.nb_planning.Caption = "Planification "
        Me.nb_planning.Name = "nb_planning"
        Me.nb_planning.SmallImage = My.Resources.Resources.planning321
        '
        'nb_mac
        '
        Me.nb_mac.Caption = "Controleur de ronde "
        Me.nb_mac.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem24)})
        Me.nb_mac.Name = "nb_mac"
        Me.nb_mac.SelectedLinkIndex = 0
        Me.nb_mac.SmallImage = My.Resources.Resources.mac24
        '
        'NavBarItem22
        '
        Me.NavBarItem22.Caption = "Collection de données"
        Me.NavBarItem22.Name = "NavBarItem22"
        Me.NavBarItem22.SmallImage = My.Resources.Resources.date_go
        '
        'NavBarItem23
        '
        Me.NavBarItem23.Caption = "Syncronization du temps"
        Me.NavBarItem23.Name = "NavBarItem23"
        Me.NavBarItem23.SmallImage = My.Resources.Resources.clock_refresh
        '
        'NavBarItem24
        '
        Me.NavBarItem24.Caption = "Vider la machine"
        Me.NavBarItem24.Name = "NavBarItem24"
        Me.NavBarItem24.SmallImage = My.Resources.Resources.DeleteAll
        '
        'nb_reports
        '
        Me.nb_reports.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nb_reports.Appearance.Options.UseFont = True
        Me.nb_reports.Caption = "Calcule et rapports "
        Me.nb_reports.Name = "nb_reports"
        Me.nb_reports.SmallImage = My.Resources.Resources.report321
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ClientPanel)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(896, 531)
        Me.LayoutControl1.TabIndex = 8
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
    End Sub

End Class
