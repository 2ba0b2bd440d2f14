Partial Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_main))
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim GalleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Dim RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        RibbonPageGroup2.AllowMinimize = False
        RibbonPageGroup2.AllowTextClipping = False
        RibbonPageGroup2.ItemLinks.Add(Me.btn_tags)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_paths)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_itinerary)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_dtype)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_evts)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_planning)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_mac)
        RibbonPageGroup2.ItemLinks.Add(Me.bbtn_rapport)
        RibbonPageGroup2.Name = "RibbonPageGroup2"
        RibbonPageGroup2.Text = "Navigation"
        '
        'btn_tags
        '
        Me.btn_tags.Caption = "Points de controle"
        Me.btn_tags.Id = 47
        Me.btn_tags.LargeGlyph = My.Resources.Resources.yyyy
        Me.btn_tags.Name = "btn_tags"
        Me.btn_tags.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.btn_tags.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'bbtn_paths
        '
        Me.bbtn_paths.Caption = "Chemins"
        Me.bbtn_paths.Id = 48
        Me.bbtn_paths.LargeGlyph = My.Resources.Resources.branch32
        Me.bbtn_paths.Name = "bbtn_paths"
        Me.bbtn_paths.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_itinerary
        '
        Me.bbtn_itinerary.Caption = "Itinéraires"
        Me.bbtn_itinerary.Id = 49
        Me.bbtn_itinerary.LargeGlyph = My.Resources.Resources.ITIN1
        Me.bbtn_itinerary.Name = "bbtn_itinerary"
        Me.bbtn_itinerary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_dtype
        '
        Me.bbtn_dtype.Caption = "Jours types "
        Me.bbtn_dtype.Id = 50
        Me.bbtn_dtype.LargeGlyph = My.Resources.Resources.day_6
        Me.bbtn_dtype.Name = "bbtn_dtype"
        Me.bbtn_dtype.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_evts
        '
        Me.bbtn_evts.Caption = "Evènements"
        Me.bbtn_evts.Id = 59
        Me.bbtn_evts.LargeGlyph = My.Resources.Resources.bell32
        Me.bbtn_evts.Name = "bbtn_evts"
        Me.bbtn_evts.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_planning
        '
        Me.bbtn_planning.Caption = "Planification"
        Me.bbtn_planning.Id = 51
        Me.bbtn_planning.LargeGlyph = My.Resources.Resources.planning32
        Me.bbtn_planning.Name = "bbtn_planning"
        Me.bbtn_planning.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_mac
        '
        Me.bbtn_mac.Caption = "Controleur de ronde"
        Me.bbtn_mac.Id = 60
        Me.bbtn_mac.LargeGlyph = My.Resources.Resources.mac32
        Me.bbtn_mac.Name = "bbtn_mac"
        Me.bbtn_mac.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.All
        '
        'bbtn_rapport
        '
        Me.bbtn_rapport.Caption = "Rapport "
        Me.bbtn_rapport.Id = 52
        Me.bbtn_rapport.LargeGlyph = My.Resources.Resources.report32
        Me.bbtn_rapport.Name = "bbtn_rapport"
        Me.bbtn_rapport.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPageGroup4
        '
        RibbonPageGroup4.AllowMinimize = False
        RibbonPageGroup4.AllowTextClipping = False
        RibbonPageGroup4.ItemLinks.Add(Me.rg_rpt)
        RibbonPageGroup4.ItemLinks.Add(Me.bbtn_rpt_view)
        RibbonPageGroup4.Name = "RibbonPageGroup6"
        RibbonPageGroup4.Text = "Rapports"
        '
        'rg_rpt
        '
        Me.rg_rpt.Caption = "rg_rpt"
        Me.rg_rpt.Gallery.ColumnCount = 1
        Me.rg_rpt.Gallery.DrawImageBackground = False
        GalleryItemGroup1.Caption = "Group1"
        Me.rg_rpt.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.rg_rpt.Gallery.RowCount = 5
        Me.rg_rpt.Gallery.ShowItemText = True
        Me.rg_rpt.Id = 136
        Me.rg_rpt.Name = "rg_rpt"
        '
        'bbtn_rpt_view
        '
        Me.bbtn_rpt_view.Caption = "Mode Apréçu"
        Me.bbtn_rpt_view.Id = 137
        Me.bbtn_rpt_view.LargeGlyph = My.Resources.Resources.rpt_view
        Me.bbtn_rpt_view.Name = "bbtn_rpt_view"
        Me.bbtn_rpt_view.Tag = "view"
        '
        'rpg_deps
        '
        Me.rpg_deps.AllowMinimize = False
        Me.rpg_deps.AllowTextClipping = False
        Me.rpg_deps.ItemLinks.Add(Me.bbtn_deps_add)
        Me.rpg_deps.ItemLinks.Add(Me.bbtn_deps_modif)
        Me.rpg_deps.ItemLinks.Add(Me.bbtn_deps_del)
        Me.rpg_deps.Name = "rpg_deps"
        Me.rpg_deps.ShowCaptionButton = False
        Me.rpg_deps.Text = "Départements"
        '
        'bbtn_deps_add
        '
        Me.bbtn_deps_add.Caption = "Ajouter"
        Me.bbtn_deps_add.Glyph = My.Resources.Resources.building_add
        Me.bbtn_deps_add.Id = 23
        Me.bbtn_deps_add.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_deps_add.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_deps_add.Name = "bbtn_deps_add"
        Me.bbtn_deps_add.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_deps_modif
        '
        Me.bbtn_deps_modif.Caption = "Modifier"
        Me.bbtn_deps_modif.Glyph = My.Resources.Resources.building_edit
        Me.bbtn_deps_modif.Id = 24
        Me.bbtn_deps_modif.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_deps_modif.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_deps_modif.Name = "bbtn_deps_modif"
        '
        'bbtn_deps_del
        '
        Me.bbtn_deps_del.Caption = "Supprimer"
        Me.bbtn_deps_del.Glyph = My.Resources.Resources.building_delete
        Me.bbtn_deps_del.Id = 25
        Me.bbtn_deps_del.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_deps_del.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_deps_del.Name = "bbtn_deps_del"
        '
        'rpg_events
        '
        Me.rpg_events.AllowMinimize = False
        Me.rpg_events.AllowTextClipping = False
        Me.rpg_events.ItemLinks.Add(Me.bbtn_event_config)
        Me.rpg_events.ItemLinks.Add(Me.bbtn_add_events)
        Me.rpg_events.ItemLinks.Add(Me.bbtn_modif_events)
        Me.rpg_events.ItemLinks.Add(Me.bbtn_del_events)
        Me.rpg_events.Name = "rpg_events"
        Me.rpg_events.Text = "Evénèments"
        '
        'bbtn_event_config
        '
        Me.bbtn_event_config.Caption = "Configuration des tags d'évènements"
        Me.bbtn_event_config.Id = 57
        Me.bbtn_event_config.LargeGlyph = My.Resources.Resources.configsys
        Me.bbtn_event_config.Name = "bbtn_event_config"
        '
        'bbtn_add_events
        '
        Me.bbtn_add_events.Caption = "Ajouter"
        Me.bbtn_add_events.Glyph = My.Resources.Resources.plus_16
        Me.bbtn_add_events.Id = 54
        Me.bbtn_add_events.Name = "bbtn_add_events"
        '
        'bbtn_modif_events
        '
        Me.bbtn_modif_events.Caption = "Modifier"
        Me.bbtn_modif_events.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_modif_events.Id = 55
        Me.bbtn_modif_events.Name = "bbtn_modif_events"
        '
        'bbtn_del_events
        '
        Me.bbtn_del_events.Caption = "Supprimer"
        Me.bbtn_del_events.Glyph = My.Resources.Resources.delete_16
        Me.bbtn_del_events.Id = 56
        Me.bbtn_del_events.Name = "bbtn_del_events"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarStaticItem1, True)
        Me.RibbonStatusBar.ItemLinks.Add(Me.ProgressBarEditItem1)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewBarItem48)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonStatusBar.ItemLinks.Add(Me.PrintPreviewStaticItem2)
        Me.RibbonStatusBar.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 677)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1156, 23)
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Id = 126
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 127
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ProgressBarEditItem1
        '
        Me.ProgressBarEditItem1.ContextSpecifier = Me.PrintRibbonController1
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditHeight = 12
        Me.ProgressBarEditItem1.Id = 128
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        Me.ProgressBarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.ProgressBarEditItem1.Width = 150
        '
        'PrintRibbonController1
        '
        Me.PrintRibbonController1.PrintControl = Nothing
        Me.PrintRibbonController1.RibbonControl = Me.RibbonControl
        Me.PrintRibbonController1.RibbonStatusBar = Me.RibbonStatusBar
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu
        Me.RibbonControl.ApplicationButtonText = Nothing
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.policeman_usa
        Me.RibbonControl.AutoSizeItems = True
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.bbtn_add_tag, Me.bbtn_modif_tag, Me.bbtn_del_tag, Me.rgbiskins, Me.bbtn_add_path, Me.bbtn_modif_path, Me.bbtn_del_paths, Me.bbtn_add_itinerary, Me.bbtn_modif_itinerary, Me.bbtn_del_itinerary, Me.bbtn_add_dtype, Me.bbtn_modif_dtype, Me.bbtn_del_dtype, Me.bbtn_add_emps, Me.bbtn_edit_emps, Me.bbtn_del_emps, Me.BarButtonItem1, Me.BarButtonItem2, Me.bbtn_deps_add, Me.bbtn_deps_modif, Me.bbtn_deps_del, Me.bbtnn_affect_pln, Me.bbtn_sync_time, Me.bbtn_dow_chks, Me.bed_ports, Me.bbtn_clear_chks, Me.BarButtonItem6, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.bbtn_reg, Me.btn_tags, Me.bbtn_paths, Me.bbtn_itinerary, Me.bbtn_dtype, Me.bbtn_planning, Me.bbtn_rapport, Me.bbtn_add_events, Me.bbtn_modif_events, Me.bbtn_del_events, Me.bbtn_event_config, Me.bbtn_evts, Me.bbtn_mac, Me.bbtn_refrech_port, Me.bbtn_database, Me.bed_sdate, Me.bed_edate, Me.btn_cld_today, Me.btn_cld_yesterday, Me.btn_cld_thisweek, Me.btn_cld_lastweek, Me.btn_cld_thismonth, Me.btn_cld_lastmonth, Me.btn_cald1, Me.btn_calc_res, Me.btn_show, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem48, Me.BarButtonItem7, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1, Me.rg_rpt, Me.bbtn_rpt_view, Me.btn_actv_evt, Me.bbtn_affect_fast, Me.bbtn_affect_advanced, Me.bbtn_planning_del, Me.bbtn_users_manger, Me.bbtn_psw_chg, Me.bbsi_skins})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 325
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.bbsi_skins)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpg_main, Me.RibbonPage1, Me.rpg_rpt})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.red_ports, Me.red_purgedata, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl.Size = New System.Drawing.Size(1156, 146)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        Me.RibbonControl.TransparentEditors = True
        '
        'ApplicationMenu
        '
        Me.ApplicationMenu.ItemLinks.Add(Me.bbtn_database, True)
        Me.ApplicationMenu.ItemLinks.Add(Me.btn_actv_evt)
        Me.ApplicationMenu.MenuDrawMode = DevExpress.XtraBars.MenuDrawMode.LargeImagesText
        Me.ApplicationMenu.Name = "ApplicationMenu"
        Me.ApplicationMenu.Ribbon = Me.RibbonControl
        '
        'bbtn_database
        '
        Me.bbtn_database.Caption = "Option de la base de données"
        Me.bbtn_database.Glyph = My.Resources.Resources.data_copy
        Me.bbtn_database.Id = 64
        Me.bbtn_database.Name = "bbtn_database"
        '
        'btn_actv_evt
        '
        Me.btn_actv_evt.Caption = "Activation des évènements"
        Me.btn_actv_evt.Glyph = My.Resources.Resources.bell32
        Me.btn_actv_evt.Id = 165
        Me.btn_actv_evt.Name = "btn_actv_evt"
        '
        'bbtn_add_tag
        '
        Me.bbtn_add_tag.Caption = "Ajouter"
        Me.bbtn_add_tag.Glyph = CType(resources.GetObject("bbtn_add_tag.Glyph"), System.Drawing.Image)
        Me.bbtn_add_tag.Id = 0
        Me.bbtn_add_tag.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_add_tag.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_add_tag.Name = "bbtn_add_tag"
        Me.bbtn_add_tag.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_modif_tag
        '
        Me.bbtn_modif_tag.Caption = "Modifier"
        Me.bbtn_modif_tag.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_modif_tag.Id = 1
        Me.bbtn_modif_tag.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_modif_tag.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_modif_tag.Name = "bbtn_modif_tag"
        Me.bbtn_modif_tag.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_del_tag
        '
        Me.bbtn_del_tag.Caption = "Supprimer"
        Me.bbtn_del_tag.Glyph = CType(resources.GetObject("bbtn_del_tag.Glyph"), System.Drawing.Image)
        Me.bbtn_del_tag.Id = 2
        Me.bbtn_del_tag.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_del_tag.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_del_tag.Name = "bbtn_del_tag"
        '
        'rgbiskins
        '
        Me.rgbiskins.Caption = "RibbonGalleryBarItem1"
        Me.rgbiskins.Gallery.AllowHoverImages = True
        Me.rgbiskins.Gallery.FixedHoverImageSize = False
        GalleryItemGroup2.Caption = "Group1"
        GalleryItemGroup3.Caption = "Group1"
        Me.rgbiskins.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup2, GalleryItemGroup3})
        Me.rgbiskins.Gallery.ImageSize = New System.Drawing.Size(32, 17)
        Me.rgbiskins.Id = 3
        Me.rgbiskins.Name = "rgbiskins"
        '
        'bbtn_add_path
        '
        Me.bbtn_add_path.Caption = "Ajouter"
        Me.bbtn_add_path.Glyph = CType(resources.GetObject("bbtn_add_path.Glyph"), System.Drawing.Image)
        Me.bbtn_add_path.Id = 4
        Me.bbtn_add_path.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_add_path.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_add_path.Name = "bbtn_add_path"
        Me.bbtn_add_path.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_modif_path
        '
        Me.bbtn_modif_path.Caption = "Modifier"
        Me.bbtn_modif_path.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_modif_path.Id = 5
        Me.bbtn_modif_path.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_modif_path.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_modif_path.Name = "bbtn_modif_path"
        Me.bbtn_modif_path.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_del_paths
        '
        Me.bbtn_del_paths.Caption = "Supprimer"
        Me.bbtn_del_paths.Glyph = CType(resources.GetObject("bbtn_del_paths.Glyph"), System.Drawing.Image)
        Me.bbtn_del_paths.Id = 6
        Me.bbtn_del_paths.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_del_paths.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_del_paths.Name = "bbtn_del_paths"
        '
        'bbtn_add_itinerary
        '
        Me.bbtn_add_itinerary.Caption = "Ajouter"
        Me.bbtn_add_itinerary.Glyph = CType(resources.GetObject("bbtn_add_itinerary.Glyph"), System.Drawing.Image)
        Me.bbtn_add_itinerary.Id = 7
        Me.bbtn_add_itinerary.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_add_itinerary.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_add_itinerary.Name = "bbtn_add_itinerary"
        Me.bbtn_add_itinerary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_modif_itinerary
        '
        Me.bbtn_modif_itinerary.Caption = "Modifier"
        Me.bbtn_modif_itinerary.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_modif_itinerary.Id = 8
        Me.bbtn_modif_itinerary.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_modif_itinerary.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_modif_itinerary.Name = "bbtn_modif_itinerary"
        Me.bbtn_modif_itinerary.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_del_itinerary
        '
        Me.bbtn_del_itinerary.Caption = "Supprimer"
        Me.bbtn_del_itinerary.Glyph = CType(resources.GetObject("bbtn_del_itinerary.Glyph"), System.Drawing.Image)
        Me.bbtn_del_itinerary.Id = 9
        Me.bbtn_del_itinerary.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_del_itinerary.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_del_itinerary.Name = "bbtn_del_itinerary"
        '
        'bbtn_add_dtype
        '
        Me.bbtn_add_dtype.Caption = "Ajouter"
        Me.bbtn_add_dtype.Glyph = CType(resources.GetObject("bbtn_add_dtype.Glyph"), System.Drawing.Image)
        Me.bbtn_add_dtype.Id = 10
        Me.bbtn_add_dtype.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_add_dtype.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_add_dtype.Name = "bbtn_add_dtype"
        Me.bbtn_add_dtype.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_modif_dtype
        '
        Me.bbtn_modif_dtype.Caption = "Modifier"
        Me.bbtn_modif_dtype.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_modif_dtype.Id = 11
        Me.bbtn_modif_dtype.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_modif_dtype.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_modif_dtype.Name = "bbtn_modif_dtype"
        Me.bbtn_modif_dtype.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_del_dtype
        '
        Me.bbtn_del_dtype.Caption = "Supprimer"
        Me.bbtn_del_dtype.Glyph = CType(resources.GetObject("bbtn_del_dtype.Glyph"), System.Drawing.Image)
        Me.bbtn_del_dtype.Id = 12
        Me.bbtn_del_dtype.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_del_dtype.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_del_dtype.Name = "bbtn_del_dtype"
        '
        'bbtn_add_emps
        '
        Me.bbtn_add_emps.Caption = "Ajouter"
        Me.bbtn_add_emps.Glyph = CType(resources.GetObject("bbtn_add_emps.Glyph"), System.Drawing.Image)
        Me.bbtn_add_emps.Id = 13
        Me.bbtn_add_emps.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_add_emps.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_add_emps.Name = "bbtn_add_emps"
        Me.bbtn_add_emps.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_edit_emps
        '
        Me.bbtn_edit_emps.Caption = "Modifier"
        Me.bbtn_edit_emps.Glyph = My.Resources.Resources.user_edit
        Me.bbtn_edit_emps.Id = 14
        Me.bbtn_edit_emps.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_edit_emps.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_edit_emps.Name = "bbtn_edit_emps"
        Me.bbtn_edit_emps.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_del_emps
        '
        Me.bbtn_del_emps.Caption = "Supprimer"
        Me.bbtn_del_emps.Glyph = My.Resources.Resources.user_delete
        Me.bbtn_del_emps.Id = 15
        Me.bbtn_del_emps.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_del_emps.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_del_emps.Name = "bbtn_del_emps"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Glyph = My.Resources.Resources.user_edit
        Me.BarButtonItem1.Id = 16
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Glyph = My.Resources.Resources.eye
        Me.BarButtonItem2.Id = 17
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'bbtnn_affect_pln
        '
        Me.bbtnn_affect_pln.Caption = "Planification"
        Me.bbtnn_affect_pln.Glyph = My.Resources.Resources.planning
        Me.bbtnn_affect_pln.Id = 26
        Me.bbtnn_affect_pln.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtnn_affect_pln.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtnn_affect_pln.LargeGlyph = My.Resources.Resources.history
        Me.bbtnn_affect_pln.Name = "bbtnn_affect_pln"
        Me.bbtnn_affect_pln.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_sync_time
        '
        Me.bbtn_sync_time.Caption = "Syncronization du temps"
        Me.bbtn_sync_time.Glyph = My.Resources.Resources.clock_refresh
        Me.bbtn_sync_time.Id = 28
        Me.bbtn_sync_time.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_sync_time.ItemAppearance.Disabled.Options.UseFont = True
        Me.bbtn_sync_time.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_sync_time.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_sync_time.Name = "bbtn_sync_time"
        Me.bbtn_sync_time.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'bbtn_dow_chks
        '
        Me.bbtn_dow_chks.Caption = "Collection des données "
        Me.bbtn_dow_chks.Glyph = My.Resources.Resources.date_go
        Me.bbtn_dow_chks.Id = 29
        Me.bbtn_dow_chks.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_dow_chks.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_dow_chks.Name = "bbtn_dow_chks"
        '
        'bed_ports
        '
        Me.bed_ports.Caption = "Ports :"
        Me.bed_ports.Edit = Me.red_ports
        Me.bed_ports.Id = 30
        Me.bed_ports.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bed_ports.ItemAppearance.Normal.Options.UseFont = True
        Me.bed_ports.Name = "bed_ports"
        Me.bed_ports.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.bed_ports.Width = 80
        '
        'red_ports
        '
        Me.red_ports.AutoHeight = False
        Me.red_ports.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.red_ports.Name = "red_ports"
        Me.red_ports.UseParentBackground = True
        '
        'bbtn_clear_chks
        '
        Me.bbtn_clear_chks.Caption = "Vider Machine"
        Me.bbtn_clear_chks.Glyph = My.Resources.Resources.DeleteAll
        Me.bbtn_clear_chks.Id = 32
        Me.bbtn_clear_chks.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtn_clear_chks.ItemAppearance.Normal.Options.UseFont = True
        Me.bbtn_clear_chks.Name = "bbtn_clear_chks"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Voir Rapport"
        Me.BarButtonItem6.Glyph = My.Resources.Resources.i_info
        Me.BarButtonItem6.Id = 34
        Me.BarButtonItem6.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem6.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem6.LargeGlyph = My.Resources.Resources.information
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Tags"
        Me.BarButtonItem8.Id = 41
        Me.BarButtonItem8.LargeGlyph = My.Resources.Resources.record1
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Chemins"
        Me.BarButtonItem9.Id = 42
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Jour type"
        Me.BarButtonItem10.Id = 43
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Machine"
        Me.BarButtonItem11.Id = 44
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Itinéraire"
        Me.BarButtonItem12.Id = 45
        Me.BarButtonItem12.Name = "BarButtonItem12"
        Me.BarButtonItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_reg
        '
        Me.bbtn_reg.Caption = "Enregistrez vous "
        Me.bbtn_reg.Id = 46
        Me.bbtn_reg.LargeGlyph = My.Resources.Resources.keys
        Me.bbtn_reg.Name = "bbtn_reg"
        Me.bbtn_reg.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_refrech_port
        '
        Me.bbtn_refrech_port.Caption = "Chercher les ports "
        Me.bbtn_refrech_port.Glyph = My.Resources.Resources.refresh
        Me.bbtn_refrech_port.Id = 63
        Me.bbtn_refrech_port.Name = "bbtn_refrech_port"
        Me.bbtn_refrech_port.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bed_sdate
        '
        Me.bed_sdate.Caption = "Début :"
        Me.bed_sdate.Edit = Me.RepositoryItemDateEdit1
        Me.bed_sdate.EditValue = New Date(2010, 3, 2, 11, 1, 7, 955)
        Me.bed_sdate.Id = 66
        Me.bed_sdate.Name = "bed_sdate"
        Me.bed_sdate.Width = 120
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatString = "g"
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.Mask.EditMask = "g"
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.UseParentBackground = True
        Me.RepositoryItemDateEdit1.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'bed_edate
        '
        Me.bed_edate.Caption = "Fin :"
        Me.bed_edate.Edit = Me.RepositoryItemDateEdit2
        Me.bed_edate.EditValue = New Date(2010, 3, 2, 11, 1, 19, 906)
        Me.bed_edate.Id = 67
        Me.bed_edate.Name = "bed_edate"
        Me.bed_edate.Width = 120
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.DisplayFormat.FormatString = "g"
        Me.RepositoryItemDateEdit2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit2.Mask.EditMask = "g"
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.UseParentBackground = True
        Me.RepositoryItemDateEdit2.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'btn_cld_today
        '
        Me.btn_cld_today.Caption = "Aujourd'hui"
        Me.btn_cld_today.Id = 69
        Me.btn_cld_today.Name = "btn_cld_today"
        Me.btn_cld_today.Tag = 1
        '
        'btn_cld_yesterday
        '
        Me.btn_cld_yesterday.Caption = "Hier"
        Me.btn_cld_yesterday.Id = 70
        Me.btn_cld_yesterday.Name = "btn_cld_yesterday"
        Me.btn_cld_yesterday.Tag = 10
        '
        'btn_cld_thisweek
        '
        Me.btn_cld_thisweek.Caption = "Cette Semaine"
        Me.btn_cld_thisweek.Id = 71
        Me.btn_cld_thisweek.Name = "btn_cld_thisweek"
        Me.btn_cld_thisweek.Tag = 7
        '
        'btn_cld_lastweek
        '
        Me.btn_cld_lastweek.Caption = "La Semaine dernière"
        Me.btn_cld_lastweek.Id = 72
        Me.btn_cld_lastweek.Name = "btn_cld_lastweek"
        Me.btn_cld_lastweek.Tag = 70
        '
        'btn_cld_thismonth
        '
        Me.btn_cld_thismonth.Caption = "Ce Mois"
        Me.btn_cld_thismonth.Id = 73
        Me.btn_cld_thismonth.Name = "btn_cld_thismonth"
        Me.btn_cld_thismonth.Tag = 12
        '
        'btn_cld_lastmonth
        '
        Me.btn_cld_lastmonth.Caption = "Le Mois dernier"
        Me.btn_cld_lastmonth.Id = 74
        Me.btn_cld_lastmonth.Name = "btn_cld_lastmonth"
        Me.btn_cld_lastmonth.Tag = 120
        '
        'btn_cald1
        '
        Me.btn_cald1.ActAsDropDown = True
        Me.btn_cald1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btn_cald1.Caption = "Date"
        Me.btn_cald1.DropDownControl = Me.PopupMenu1
        Me.btn_cald1.Id = 75
        Me.btn_cald1.LargeGlyph = My.Resources.Resources.calendar_32
        Me.btn_cald1.Name = "btn_cald1"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_today)
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_yesterday)
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_thisweek, True)
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_lastweek)
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_thismonth, True)
        Me.PopupMenu1.ItemLinks.Add(Me.btn_cld_lastmonth)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl
        '
        'btn_calc_res
        '
        Me.btn_calc_res.Caption = "Calculer"
        Me.btn_calc_res.Id = 76
        Me.btn_calc_res.LargeGlyph = My.Resources.Resources.calc32
        Me.btn_calc_res.Name = "btn_calc_res"
        '
        'btn_show
        '
        Me.btn_show.Caption = "Afficher planning"
        Me.btn_show.Id = 78
        Me.btn_show.LargeGlyph = My.Resources.Resources.calc32
        Me.btn_show.Name = "btn_show"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem1.Caption = "Bookmarks"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMap
        Me.PrintPreviewBarItem1.Id = 79
        Me.PrintPreviewBarItem1.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_DocumentMapLarge
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        SuperToolTip11.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Document Map"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Open the Document Map, which allows you to navigate through a structural view of" & _
            " the document."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.MaxWidth = 210
        Me.PrintPreviewBarItem1.SuperTip = SuperToolTip11
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem2.Caption = "Parameters"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Parameters
        Me.PrintPreviewBarItem2.Id = 80
        Me.PrintPreviewBarItem2.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ParametersLarge
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem12.Text = "Parameters"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Open the Parameters pane, which allows you to enter values for report parameters"& _
            "."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        SuperToolTip12.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = SuperToolTip12
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.Caption = "Find"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem3.Id = 81
        Me.PrintPreviewBarItem3.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip13.FixedTooltipWidth = True
        ToolTipTitleItem13.Text = "Find"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Show the Find dialog to find text in the document."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        SuperToolTip13.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip13
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem4.Caption = "Options"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Customize
        Me.PrintPreviewBarItem4.Id = 82
        Me.PrintPreviewBarItem4.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_CustomizeLarge
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem14.Text = "Options"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Open the Print Options dialog, in which you can change printing options."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        SuperToolTip14.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = SuperToolTip14
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "Print"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem5.Id = 83
        Me.PrintPreviewBarItem5.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem15.Text = "Print (Ctrl+P)"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Select a printer, number of copies and other printing options before printing."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        SuperToolTip15.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = SuperToolTip15
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Quick Print"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewBarItem6.Id = 84
        Me.PrintPreviewBarItem6.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirectLarge
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem16.Text = "Quick Print"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Send the document directly to the default printer without making changes."
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        SuperToolTip16.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip16
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem7.Caption = "Custom Margins..."
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem7.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Id = 85
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem17.Text = "Page Setup"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Show the Page Setup dialog."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        SuperToolTip17.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = SuperToolTip17
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Header/Footer"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHF
        Me.PrintPreviewBarItem8.Id = 86
        Me.PrintPreviewBarItem8.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_EditPageHFLarge
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem18.Text = "Header and Footer"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Edit the header and footer of the document."
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        SuperToolTip18.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip18
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem9.Caption = "Scale"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem9.Id = 87
        Me.PrintPreviewBarItem9.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "Scale"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Stretch or shrink the printed output to a percentage of its actual size."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = SuperToolTip19
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem10.Caption = "Pointer"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem10.Down = True
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Pointer
        Me.PrintPreviewBarItem10.GroupIndex = 1
        Me.PrintPreviewBarItem10.Id = 88
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        Me.PrintPreviewBarItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Mouse Pointer"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Show the mouse pointer."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip20
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem11.Caption = "Hand Tool"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_HandTool
        Me.PrintPreviewBarItem11.GroupIndex = 1
        Me.PrintPreviewBarItem11.Id = 89
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        Me.PrintPreviewBarItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "Hand Tool"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Invoke the Hand tool to manually scroll through pages."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = SuperToolTip21
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem12.Caption = "Magnifier"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Magnifier
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 90
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Magnifier"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Invoke the Magnifier tool." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking once on a" & _
            " document zooms it so that a single page becomes entirely visible, while clicking" & _
            " another time zooms it to 100% of the normal size."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip22
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.Caption = "Zoom Out"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem13.Id = 91
        Me.PrintPreviewBarItem13.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Zoom Out"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Zoom out to see more of the page at a reduced size."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip23
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Zoom In"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem14.Id = 92
        Me.PrintPreviewBarItem14.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Zoom In"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Zoom in to get a close-up view of the document."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip24
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem15.Caption = "Zoom"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewBarItem15.Id = 93
        Me.PrintPreviewBarItem15.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ZoomLarge
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Zoom"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Change the zoom level of the document preview."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip25
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "First Page"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPage
        Me.PrintPreviewBarItem16.Id = 94
        Me.PrintPreviewBarItem16.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowFirstPageLarge
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "First Page (Ctrl+Home)"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Navigate to the first page of the document."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip26
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Previous Page"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPage
        Me.PrintPreviewBarItem17.Id = 95
        Me.PrintPreviewBarItem17.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowPrevPageLarge
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Previous Page (PageUp)"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Navigate to the previous page of the document."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip27
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "Next  Page "
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem18.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPage
        Me.PrintPreviewBarItem18.Id = 96
        Me.PrintPreviewBarItem18.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowNextPageLarge
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Next Page (PageDown)"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Navigate to the next page of the document."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.PrintPreviewBarItem18.SuperTip = SuperToolTip28
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Last  Page "
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPage
        Me.PrintPreviewBarItem19.Id = 97
        Me.PrintPreviewBarItem19.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ShowLastPageLarge
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Last Page (Ctrl+End)"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Navigate to the last page of the document."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip29
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem20.Caption = "Many Pages"
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_MultiplePages
        Me.PrintPreviewBarItem20.Id = 98
        Me.PrintPreviewBarItem20.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_MultiplePagesLarge
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "View Many Pages"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Choose the page layout to arrange the document pages in preview."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip30
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem21.Caption = "Page Color"
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem21.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_FillBackground
        Me.PrintPreviewBarItem21.Id = 99
        Me.PrintPreviewBarItem21.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_FillBackgroundLarge
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "Background Color"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Choose a color for the background of the document pages."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.PrintPreviewBarItem21.SuperTip = SuperToolTip31
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "Watermark"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem22.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem22.Id = 100
        Me.PrintPreviewBarItem22.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Watermark"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Insert ghosted text or image behind the content of a page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This" & _
            " is often used to indicate that a document is to be treated specially."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.MaxWidth = 210
        Me.PrintPreviewBarItem22.SuperTip = SuperToolTip32
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem23.Caption = "Export To"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Glyph = CType(resources.GetObject("PrintPreviewBarItem23.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Id = 101
        Me.PrintPreviewBarItem23.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem23.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem33.Text = "Export To..."
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Export the current document in one of the available formats, and save it to the f" & _
            "ile on a disk."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip33
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem24.Caption = "E-Mail As"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Glyph = CType(resources.GetObject("PrintPreviewBarItem24.Glyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Id = 102
        Me.PrintPreviewBarItem24.LargeGlyph = CType(resources.GetObject("PrintPreviewBarItem24.LargeGlyph"), System.Drawing.Image)
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip34.FixedTooltipWidth = True
        ToolTipTitleItem34.Text = "E-Mail As..."
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Export the current document in one of the available formats, and attach it to the" & _
            " e-mail."
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        SuperToolTip34.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip34
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem26.Caption = "Orientation"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem26.Id = 104
        Me.PrintPreviewBarItem26.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip35.FixedTooltipWidth = True
        ToolTipTitleItem35.Text = "Page Orientation"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Switch the pages between portrait and landscape layouts."
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        SuperToolTip35.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip35
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem27.Caption = "Size"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem27.Id = 105
        Me.PrintPreviewBarItem27.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip36.FixedTooltipWidth = True
        ToolTipTitleItem36.Text = "Page Size"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Choose the paper size of the document."
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        SuperToolTip36.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip36
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Margins"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem28.Id = 106
        Me.PrintPreviewBarItem28.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip37.FixedTooltipWidth = True
        ToolTipTitleItem37.Text = "Page Margins"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Select the margin sizes for the entire document." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To apply spe" & _
            "cific margin sizes to the document, click Custom Margins."
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        SuperToolTip37.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip37
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.Caption = "PDF File"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem29.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendPdf
        Me.PrintPreviewBarItem29.Id = 107
        Me.PrintPreviewBarItem29.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendPdfLarge
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem38.Text = "E-Mail As PDF"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Export the document to PDF and attach it to the e-mail."
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        SuperToolTip38.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip38
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.Caption = "Text File"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem30.Description = "Plain Text"
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendTxt
        Me.PrintPreviewBarItem30.Id = 108
        Me.PrintPreviewBarItem30.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendTxtLarge
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem39.Text = "E-Mail As Text"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Export the document to Text and attach it to the e-mail."
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        SuperToolTip39.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip39
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "CSV File"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem31.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendCsv
        Me.PrintPreviewBarItem31.Id = 109
        Me.PrintPreviewBarItem31.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendCsvLarge
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem40.Text = "E-Mail As CSV"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Export the document to CSV and attach it to the e-mail."
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        SuperToolTip40.Items.Add(ToolTipItem40)
        SuperToolTip40.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip40
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "MHT File"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem32.Description = "Single File Web Page"
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendMht
        Me.PrintPreviewBarItem32.Id = 110
        Me.PrintPreviewBarItem32.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendMhtLarge
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem41.Text = "E-Mail As MHT"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Export the document to MHT and attach it to the e-mail."
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        SuperToolTip41.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip41
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "XLS File"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem33.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendXls
        Me.PrintPreviewBarItem33.Id = 111
        Me.PrintPreviewBarItem33.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsLarge
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        SuperToolTip42.FixedTooltipWidth = True
        ToolTipTitleItem42.Text = "E-Mail As XLS"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Export the document to XLS and attach it to the e-mail."
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        SuperToolTip42.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip42
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "XLSX File"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem34.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsx
        Me.PrintPreviewBarItem34.Id = 112
        Me.PrintPreviewBarItem34.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsxLarge
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        SuperToolTip43.FixedTooltipWidth = True
        ToolTipTitleItem43.Text = "E-Mail As XLSX"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Export the document to XLSX and attach it to the e-mail."
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        SuperToolTip43.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip43
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "RTF File"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem35.Description = "Rich Text Format"
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendRtf
        Me.PrintPreviewBarItem35.Id = 113
        Me.PrintPreviewBarItem35.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendRtfLarge
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        SuperToolTip44.FixedTooltipWidth = True
        ToolTipTitleItem44.Text = "E-Mail As RTF"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Export the document to RTF and attach it to the e-mail."
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        SuperToolTip44.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip44
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "Image File"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem36.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendGraphic
        Me.PrintPreviewBarItem36.Id = 114
        Me.PrintPreviewBarItem36.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SendGraphicLarge
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        SuperToolTip45.FixedTooltipWidth = True
        ToolTipTitleItem45.Text = "E-Mail As Image"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Export the document to Image and attach it to the e-mail."
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        SuperToolTip45.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip45
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "PDF File"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem37.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportPdf
        Me.PrintPreviewBarItem37.Id = 115
        Me.PrintPreviewBarItem37.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportPdfLarge
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        SuperToolTip46.FixedTooltipWidth = True
        ToolTipTitleItem46.Text = "Export to PDF"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Export the document to PDF and save it to the file on a disk."
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        SuperToolTip46.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip46
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "HTML File"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem38.Description = "Web Page"
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportHtm
        Me.PrintPreviewBarItem38.Id = 116
        Me.PrintPreviewBarItem38.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportHtmLarge
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        SuperToolTip47.FixedTooltipWidth = True
        ToolTipTitleItem47.Text = "Export to HTML"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Export the document to HTML and save it to the file on a disk."
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        SuperToolTip47.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip47
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "Text File"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem39.Description = "Plain Text"
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportTxt
        Me.PrintPreviewBarItem39.Id = 117
        Me.PrintPreviewBarItem39.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportTxtLarge
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        SuperToolTip48.FixedTooltipWidth = True
        ToolTipTitleItem48.Text = "Export to Text"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Export the document to Text and save it to the file on a disk."
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        SuperToolTip48.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip48
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "CSV File"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem40.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportCsv
        Me.PrintPreviewBarItem40.Id = 118
        Me.PrintPreviewBarItem40.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportCsvLarge
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        SuperToolTip49.FixedTooltipWidth = True
        ToolTipTitleItem49.Text = "Export to CSV"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Export the document to CSV and save it to the file on a disk."
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        SuperToolTip49.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip49
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "MHT File"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem41.Description = "Single File Web Page"
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportMht
        Me.PrintPreviewBarItem41.Id = 119
        Me.PrintPreviewBarItem41.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportMhtLarge
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        SuperToolTip50.FixedTooltipWidth = True
        ToolTipTitleItem50.Text = "Export to MHT"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Export the document to MHT and save it to the file on a disk."
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        SuperToolTip50.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip50
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "XLS File"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem42.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportXls
        Me.PrintPreviewBarItem42.Id = 120
        Me.PrintPreviewBarItem42.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsLarge
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        SuperToolTip51.FixedTooltipWidth = True
        ToolTipTitleItem51.Text = "Export to XLS"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Export the document to XLS and save it to the file on a disk."
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        SuperToolTip51.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip51
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "XLSX File"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem43.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsx
        Me.PrintPreviewBarItem43.Id = 121
        Me.PrintPreviewBarItem43.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsxLarge
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        SuperToolTip52.FixedTooltipWidth = True
        ToolTipTitleItem52.Text = "Export to XLSX"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Export the document to XLSX and save it to the file on a disk."
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        SuperToolTip52.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip52
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "RTF File"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem44.Description = "Rich Text Format"
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportRtf
        Me.PrintPreviewBarItem44.Id = 122
        Me.PrintPreviewBarItem44.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportRtfLarge
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        SuperToolTip53.FixedTooltipWidth = True
        ToolTipTitleItem53.Text = "Export to RTF"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Export the document to RTF and save it to the file on a disk."
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        SuperToolTip53.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip53
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "Image File"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem45.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphic
        Me.PrintPreviewBarItem45.Id = 123
        Me.PrintPreviewBarItem45.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphicLarge
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        SuperToolTip54.FixedTooltipWidth = True
        ToolTipTitleItem54.Text = "Export to Image"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Export the document to Image and save it to the file on a disk."
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        SuperToolTip54.Items.Add(ToolTipItem54)
        SuperToolTip54.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip54
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "Open"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Open
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Open
        Me.PrintPreviewBarItem46.Id = 124
        Me.PrintPreviewBarItem46.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_OpenLarge
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip55.FixedTooltipWidth = True
        ToolTipTitleItem55.Text = "Open (Ctrl + O)"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Open a document."
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        SuperToolTip55.Items.Add(ToolTipItem55)
        SuperToolTip55.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip55
        '
        'PrintPreviewBarItem47
        '
        Me.PrintPreviewBarItem47.Caption = "Save"
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Save
        Me.PrintPreviewBarItem47.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem47.Enabled = False
        Me.PrintPreviewBarItem47.Glyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_Save
        Me.PrintPreviewBarItem47.Id = 125
        Me.PrintPreviewBarItem47.LargeGlyph = Global.PrintRibbonControllerResources.RibbonPrintPreview_SaveLarge
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        SuperToolTip56.FixedTooltipWidth = True
        ToolTipTitleItem56.Text = "Save (Ctrl + S)"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Save the document."
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        SuperToolTip56.Items.Add(ToolTipItem56)
        SuperToolTip56.MaxWidth = 210
        Me.PrintPreviewBarItem47.SuperTip = SuperToolTip56
        '
        'PrintPreviewBarItem48
        '
        Me.PrintPreviewBarItem48.Caption = "Stop"
        Me.PrintPreviewBarItem48.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem48.ContextSpecifier = Me.PrintRibbonController1
        Me.PrintPreviewBarItem48.Enabled = False
        Me.PrintPreviewBarItem48.Hint = "Stop"
        Me.PrintPreviewBarItem48.Id = 129
        Me.PrintPreviewBarItem48.Name = "PrintPreviewBarItem48"
        Me.PrintPreviewBarItem48.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem7.Enabled = False
        Me.BarButtonItem7.Id = 130
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Id = 131
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "ZoomFactorText"
        Me.PrintPreviewStaticItem2.Width = 42
        '
        'ZoomTrackBarEditItem1
        '
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.PrintRibbonController1
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditValue = 90
        Me.ZoomTrackBarEditItem1.Enabled = False
        Me.ZoomTrackBarEditItem1.Id = 132
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        Me.ZoomTrackBarEditItem1.Width = 140
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Middle = 5
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.RepositoryItemZoomTrackBar1.UseParentBackground = True
        '
        'bbtn_affect_fast
        '
        Me.bbtn_affect_fast.Caption = "Affectation rapide"
        Me.bbtn_affect_fast.Glyph = My.Resources.Resources.checks
        Me.bbtn_affect_fast.Id = 228
        Me.bbtn_affect_fast.Name = "bbtn_affect_fast"
        '
        'bbtn_affect_advanced
        '
        Me.bbtn_affect_advanced.Caption = "Affectation avancée"
        Me.bbtn_affect_advanced.Glyph = My.Resources.Resources.check2
        Me.bbtn_affect_advanced.Id = 229
        Me.bbtn_affect_advanced.Name = "bbtn_affect_advanced"
        '
        'bbtn_planning_del
        '
        Me.bbtn_planning_del.Caption = "Supprimer la selection"
        Me.bbtn_planning_del.Glyph = My.Resources.Resources.selection_delete
        Me.bbtn_planning_del.Id = 233
        Me.bbtn_planning_del.Name = "bbtn_planning_del"
        '
        'bbtn_users_manger
        '
        Me.bbtn_users_manger.Caption = "Gestion des utilisateurs"
        Me.bbtn_users_manger.Id = 249
        Me.bbtn_users_manger.Name = "bbtn_users_manger"
        Me.bbtn_users_manger.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bbtn_psw_chg
        '
        Me.bbtn_psw_chg.Caption = "Changer le mot de passe"
        Me.bbtn_psw_chg.Id = 251
        Me.bbtn_psw_chg.Name = "bbtn_psw_chg"
        '
        'bbsi_skins
        '
        Me.bbsi_skins.Caption = "BarSubItem1"
        Me.bbsi_skins.Id = 266
        Me.bbsi_skins.Name = "bbsi_skins"
        '
        'rpg_main
        '
        Me.rpg_main.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpg_deps, Me.rpg_emps, RibbonPageGroup2, Me.rpg_tags, Me.rpg_paths, Me.rpg_itinerary, Me.rpg_dtype, Me.rpg_show_pln, Me.rpg_report_clc, Me.rpg_events, Me.rpg_macs})
        Me.rpg_main.Name = "rpg_main"
        Me.rpg_main.Text = "Menu Principal"
        '
        'rpg_emps
        '
        Me.rpg_emps.AllowMinimize = False
        Me.rpg_emps.AllowTextClipping = False
        Me.rpg_emps.ItemLinks.Add(Me.bbtn_add_emps)
        Me.rpg_emps.ItemLinks.Add(Me.bbtn_edit_emps)
        Me.rpg_emps.ItemLinks.Add(Me.bbtn_del_emps)
        Me.rpg_emps.Name = "rpg_emps"
        Me.rpg_emps.Text = "Employés"
        '
        'rpg_tags
        '
        Me.rpg_tags.AllowMinimize = False
        Me.rpg_tags.AllowTextClipping = False
        Me.rpg_tags.ItemLinks.Add(Me.bbtn_add_tag)
        Me.rpg_tags.ItemLinks.Add(Me.bbtn_modif_tag)
        Me.rpg_tags.ItemLinks.Add(Me.bbtn_del_tag)
        Me.rpg_tags.Name = "rpg_tags"
        Me.rpg_tags.Text = "Points de controle"
        '
        'rpg_paths
        '
        Me.rpg_paths.AllowMinimize = False
        Me.rpg_paths.AllowTextClipping = False
        Me.rpg_paths.ItemLinks.Add(Me.bbtn_add_path)
        Me.rpg_paths.ItemLinks.Add(Me.bbtn_modif_path)
        Me.rpg_paths.ItemLinks.Add(Me.bbtn_del_paths)
        Me.rpg_paths.Name = "rpg_paths"
        Me.rpg_paths.Text = "Chemins"
        '
        'rpg_itinerary
        '
        Me.rpg_itinerary.AllowMinimize = False
        Me.rpg_itinerary.AllowTextClipping = False
        Me.rpg_itinerary.ItemLinks.Add(Me.bbtn_add_itinerary)
        Me.rpg_itinerary.ItemLinks.Add(Me.bbtn_modif_itinerary)
        Me.rpg_itinerary.ItemLinks.Add(Me.bbtn_del_itinerary)
        Me.rpg_itinerary.Name = "rpg_itinerary"
        Me.rpg_itinerary.Text = "Itinéraires"
        '
        'rpg_dtype
        '
        Me.rpg_dtype.AllowMinimize = False
        Me.rpg_dtype.AllowTextClipping = False
        Me.rpg_dtype.ItemLinks.Add(Me.bbtn_add_dtype)
        Me.rpg_dtype.ItemLinks.Add(Me.bbtn_modif_dtype)
        Me.rpg_dtype.ItemLinks.Add(Me.bbtn_del_dtype)
        Me.rpg_dtype.Name = "rpg_dtype"
        Me.rpg_dtype.Text = "Jours type"
        '
        'rpg_show_pln
        '
        Me.rpg_show_pln.AllowMinimize = False
        Me.rpg_show_pln.AllowTextClipping = False
        Me.rpg_show_pln.ItemLinks.Add(Me.btn_cald1, True)
        Me.rpg_show_pln.ItemLinks.Add(Me.bed_sdate)
        Me.rpg_show_pln.ItemLinks.Add(Me.bed_edate)
        Me.rpg_show_pln.ItemLinks.Add(Me.btn_show)
        Me.rpg_show_pln.ItemLinks.Add(Me.bbtn_affect_fast, True)
        Me.rpg_show_pln.ItemLinks.Add(Me.bbtn_affect_advanced)
        Me.rpg_show_pln.ItemLinks.Add(Me.bbtn_planning_del)
        Me.rpg_show_pln.Name = "rpg_show_pln"
        Me.rpg_show_pln.ShowCaptionButton = False
        Me.rpg_show_pln.Text = "Planification"
        '
        'rpg_report_clc
        '
        Me.rpg_report_clc.AllowMinimize = False
        Me.rpg_report_clc.AllowTextClipping = False
        Me.rpg_report_clc.ItemLinks.Add(Me.btn_cald1, True)
        Me.rpg_report_clc.ItemLinks.Add(Me.bed_sdate, True)
        Me.rpg_report_clc.ItemLinks.Add(Me.bed_edate)
        Me.rpg_report_clc.ItemLinks.Add(Me.btn_calc_res, True)
        Me.rpg_report_clc.Name = "rpg_report_clc"
        Me.rpg_report_clc.ShowCaptionButton = False
        Me.rpg_report_clc.Text = "Rapport"
        '
        'rpg_macs
        '
        Me.rpg_macs.AllowMinimize = False
        Me.rpg_macs.AllowTextClipping = False
        Me.rpg_macs.ItemLinks.Add(Me.bbtn_dow_chks)
        Me.rpg_macs.ItemLinks.Add(Me.bbtn_sync_time)
        Me.rpg_macs.ItemLinks.Add(Me.bbtn_clear_chks)
        Me.rpg_macs.ItemLinks.Add(Me.bbtn_refrech_port, True)
        Me.rpg_macs.ItemLinks.Add(Me.bed_ports)
        Me.rpg_macs.Name = "rpg_macs"
        Me.rpg_macs.Text = "Terminal"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpg_users, Me.rpg_inscrir})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Configuration "
        '
        'rpg_users
        '
        Me.rpg_users.AllowMinimize = False
        Me.rpg_users.AllowTextClipping = False
        Me.rpg_users.ItemLinks.Add(Me.bbtn_users_manger)
        Me.rpg_users.ItemLinks.Add(Me.bbtn_psw_chg)
        Me.rpg_users.Name = "rpg_users"
        Me.rpg_users.Text = "Utilisateurs"
        '
        'rpg_inscrir
        '
        Me.rpg_inscrir.AllowTextClipping = False
        Me.rpg_inscrir.ItemLinks.Add(Me.bbtn_reg)
        Me.rpg_inscrir.Name = "rpg_inscrir"
        Me.rpg_inscrir.Text = "Licence"
        '
        'rpg_rpt
        '
        Me.rpg_rpt.ContextSpecifier = Me.PrintRibbonController1
        Me.rpg_rpt.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {RibbonPageGroup4, Me.PrintPreviewRibbonPageGroup1, Me.PrintPreviewRibbonPageGroup2, Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5, Me.PrintPreviewRibbonPageGroup6, Me.PrintPreviewRibbonPageGroup7})
    End Sub

End Class
