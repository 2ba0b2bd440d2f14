Partial Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Creates and places what the other designer parts don't create (frmMain's controls among
    'them), then finishes the form.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim GalleryItemGroup4 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim GalleryItemGroup5 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim GalleryItemGroup6 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.bbtn_tags = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_path = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_dtype_dplanning = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_add_site = New DevExpress.XtraBars.BarButtonItem()
        Me.rpg_site = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpg_guard = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.nb_randier = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nb_container = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.nb_report_container = New DevExpress.XtraNavBar.NavBarGroupControlContainer()
        Me.gc_pln = New DevExpress.XtraGrid.GridControl()
        Me.gv_pln = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colpl_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_libelle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_color = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cole_fname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cole_lname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cole_mat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cole_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colpl_date2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.bbtn_view_report = New DevExpress.XtraBars.BarButtonItem()
        Me.pm_rpt = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.bbtn_refresh_report = New DevExpress.XtraBars.BarButtonItem()
        Me.bed_check_pln = New DevExpress.XtraBars.BarCheckItem()
        Me.bed_check_only = New DevExpress.XtraBars.BarCheckItem()
        Me.lcg_report_real = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.gc_report_real = New DevExpress.XtraGrid.GridControl()
        Me.gv_report_real = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.bs_rlx_calc = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ta_tag_calc = New CRDal.ds_plnTableAdapters.tags1TableAdapter()
        Me.rpg_register = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.bbtn_register = New DevExpress.XtraBars.BarButtonItem()
        Me.bes_export = New DevExpress.XtraBars.BarSubItem()
        Me.rpg_export = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.bbtn_excel_2003 = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_excel_2007 = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_pdf = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_export_pln = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_export_mac = New DevExpress.XtraBars.BarButtonItem()
        Me.colpt_order = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.bbtn_db_connect = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_export_real = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_test_reader = New DevExpress.XtraBars.BarButtonItem()
        Me.rgb = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.rpg_report = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rp = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rpg_planning = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.bbtn_dte_p = New DevExpress.XtraBars.BarButtonItem()
        Me.bed_sdate_p = New DevExpress.XtraBars.BarEditItem()
        Me.bbtn_show_pln = New DevExpress.XtraBars.BarButtonItem()
        Me.rpg_affect_p = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rg = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.bs_pln = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds_pln = New PrireNo.ds_pln()
        Me.ta_pln = New CRDal.ds_plnTableAdapters.plsTableAdapter()
        Me.ta_dts = New CRDal.ds_plnTableAdapters.dtsTableAdapter()
        Me.ta_emppln = New CRDal.ds_plnTableAdapters.empsTableAdapter()
        Me.ta_p2tags = New CRDal.ds_pathsTableAdapters.path2tags2TableAdapter()
        Me.Ds_paths = New PrireNo.ds_paths()
        Me.ta_paths = New CRDal.ds_pathsTableAdapters.pathsTableAdapter()
        Me.coldt_nb_h = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_nb_i = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_start = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_end = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cole_fullname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rgb_config = New DevExpress.XtraBars.RibbonGalleryBarItem()
        Me.rpg_operation = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.coldt_ilib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tcg = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.lcg_rondier = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcg_pln = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lcg_calc = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.gc_recs = New DevExpress.XtraGrid.GridControl()
        Me.gv_recs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colt_num = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colr_dte = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colr_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clm_do_add = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.red_do_add = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.red_ro = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.ed_r_hrd_prod_date = New DevExpress.XtraEditors.DateEdit()
        Me.ed_r_mem_rec_count = New DevExpress.XtraEditors.TextEdit()
        Me.ed_r_hrd_ver_firm = New DevExpress.XtraEditors.TextEdit()
        Me.ed_r_hrd_ver_hard = New DevExpress.XtraEditors.TextEdit()
        Me.ed_r_hrd_model = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci_r_mem_rec_count = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tc_reader = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.ed_r_hrd_last_time_sync = New DevExpress.XtraEditors.DateEdit()
        Me.ed_r_mem_clock_delai = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci_r_mem_clock_delai = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.ed_vibration = New DevExpress.XtraEditors.LookUpEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.vp_vib = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.btn_down_chks = New DevExpress.XtraBars.BarButtonItem()
        Me.rpg_down_chks = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.bbtn_delete_recs = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_power_reader = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_reset = New DevExpress.XtraBars.BarButtonItem()
        Me.ta_rlx = New CRDal.ds_recsTableAdapters.rlxTableAdapter()
        Me.ds_recs = New PrireNo.ds_recs()
        Me.ta_rlx2 = New CRDal.ds_recsTableAdapters.rlx2TableAdapter()
        Me.ta_emp_recs = New CRDal.ds_recsTableAdapters.emps1TableAdapter()
        Me.ta_tagrecs = New CRDal.ds_recsTableAdapters.tags1TableAdapter()
        Me.bs_reader = New System.Windows.Forms.BindingSource(Me.components)
        Me.cole_fullname1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.bbtn_dte_r = New DevExpress.XtraBars.BarButtonItem()
        Me.bed_calc = New DevExpress.XtraBars.BarButtonItem()
        Me.bed_edate_calc = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.bed_sdate_calc = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemDateEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.rpg_calc = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.gc_calc = New DevExpress.XtraGrid.GridControl()
        Me.ds_calc = New PrireNo.ds_pln()
        Me.bs_calc = New System.Windows.Forms.BindingSource(Me.components)
        Me.ta_ptags = New CRDal.ds_pathsTableAdapters.tagsTableAdapter()
        Me.gv_calc = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.Gardien = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.cole_fullname2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt_etime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt_stime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.coli_dstart = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.coli_dend = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colt_time = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colp_statut = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ta_dt2itinerary = New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter()
        Me.ta_pdtype = New CRDal.ds_dtype2TableAdapters.pathsTableAdapter()
        Me.ta_dpaths = New CRDal.ds_dtype2TableAdapters.pathsTableAdapter()
        Me.ta_dtype = New CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter()
        Me.ta_tags = New CRDal.ds_tagsTableAdapters.tagsTableAdapter()
        Me.ta_rlx_cac = New CRDal.ds_plnTableAdapters.rlxTableAdapter()
        Me.coli_id = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.ch_pourcent = New DevExpress.XtraCharts.ChartControl()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SplitterItem1 = New DevExpress.XtraLayout.SplitterItem()
        Me.lci_chart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        CType(Me.gc_pln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_pln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pm_rpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_report_real, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_report_real, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_report_real, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_rlx_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_pln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_pln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_rondier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_pln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_do_add, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_r_mem_rec_count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tc_reader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_r_mem_clock_delai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_vib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_reader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_calc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ch_pourcent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_hrd_prod_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_mem_rec_count.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_hrd_ver_firm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_hrd_ver_hard.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_hrd_model.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_hrd_last_time_sync.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_r_mem_clock_delai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_vibration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        Me.LayoutControl4.SuspendLayout()
        Me.tc_reader.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.nb_container.SuspendLayout()
        Me.nb_report_container.SuspendLayout()
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(896, 531)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SplitterItem1, Me.tcg})
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ClientPanel
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(896, 300)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        Me.ClientPanel.Size = New System.Drawing.Size(896, 300)
        '
        'Ds_itinerary
        '
        Me.Ds_itinerary.DataSetName = "ds_itinerary"
        Me.Ds_itinerary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_dtype
        '
        Me.Ds_dtype.DataSetName = "ds_dtype2"
        Me.Ds_dtype.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_tags
        '
        Me.Ds_tags.DataSetName = "ds_tags"
        Me.Ds_tags.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_emps
        '
        Me.ta_emps.ClearBeforeFill = True
        '
        'ta_deps
        '
        Me.ta_deps.ClearBeforeFill = True
        '
        'ta_info
        '
        Me.ta_info.ClearBeforeFill = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'rpg_pln
        '
        Me.rpg_pln.Name = "rpg_pln"
        Me.rpg_pln.Text = "Planification"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "RibbonPageGroup3"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "RibbonPageGroup5"
        '
        'btn_cald
        '
        Me.btn_cald.Caption = "Date"
        Me.btn_cald.Id = 77
        Me.btn_cald.Name = "btn_cald"
        '
        'bbtn_refrech
        '
        Me.bbtn_refrech.Caption = "Actualiser"
        Me.bbtn_refrech.Id = 79
        Me.bbtn_refrech.Name = "bbtn_refrech"
        '
        'bbtn_view
        '
        Me.bbtn_view.Caption = "Voir le rapport"
        Me.bbtn_view.Id = 80
        Me.bbtn_view.Name = "bbtn_view"
        '
        'navBarGroup2
        '
        Me.navBarGroup2.Caption = "navBarGroup2"
        Me.navBarGroup2.Name = "navBarGroup2"
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "NavBarGroup3"
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "NavBarGroup4"
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "NavBarItem1"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "NavBarItem3"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Caption = "NavBarItem4"
        Me.NavBarItem4.Name = "NavBarItem4"
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Caption = "NavBarItem5"
        Me.NavBarItem5.Name = "NavBarItem5"
        '
        'ds_users
        '
        Me.ds_users.DataSetName = "ds_su"
        Me.ds_users.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PopupMenu2
        '
        Me.PopupMenu2.Name = "PopupMenu2"
        Me.PopupMenu2.Ribbon = Me.RibbonControl
        '
        'rp
        '
        Me.rp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.rpg_site, Me.rpg_guard, Me.rpg_planning, Me.rpg_affect_p, Me.rpg_down_chks, Me.rpg_calc, Me.rpg_report, Me.rpg_export, Me.rpg_operation, Me.rpg_register})
        Me.rp.Name = "rp"
        Me.rp.Text = "Rondes"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowMinimize = False
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbtn_tags)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbtn_path)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbtn_dtype_dplanning)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Paramètres"
        '
        'bbtn_tags
        '
        Me.bbtn_tags.Caption = "Points de controle"
        Me.bbtn_tags.Id = 326
        Me.bbtn_tags.LargeGlyph = My.Resources.Resources.yyyy
        Me.bbtn_tags.Name = "bbtn_tags"
        Me.bbtn_tags.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_path
        '
        Me.bbtn_path.Caption = "Chemins"
        Me.bbtn_path.Id = 327
        Me.bbtn_path.LargeGlyph = My.Resources.Resources.branch32
        Me.bbtn_path.Name = "bbtn_path"
        Me.bbtn_path.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_dtype_dplanning
        '
        Me.bbtn_dtype_dplanning.Caption = "Jours types"
        Me.bbtn_dtype_dplanning.Id = 357
        Me.bbtn_dtype_dplanning.LargeGlyph = My.Resources.Resources.day_6
        Me.bbtn_dtype_dplanning.Name = "bbtn_dtype_dplanning"
        Me.bbtn_dtype_dplanning.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'rpg_site
        '
        Me.rpg_site.AllowMinimize = False
        Me.rpg_site.AllowTextClipping = False
        Me.rpg_site.ItemLinks.Add(Me.bbtn_add_site)
        Me.rpg_site.ItemLinks.Add(Me.bbtn_deps_modif)
        Me.rpg_site.ItemLinks.Add(Me.bbtn_deps_del)
        Me.rpg_site.Name = "rpg_site"
        Me.rpg_site.Text = "Sites"
        '
        'bbtn_add_site
        '
        Me.bbtn_add_site.Caption = "Ajouter"
        Me.bbtn_add_site.Glyph = My.Resources.Resources.building_add
        Me.bbtn_add_site.Id = 328
        Me.bbtn_add_site.Name = "bbtn_add_site"
        '
        'rpg_guard
        '
        Me.rpg_guard.AllowMinimize = False
        Me.rpg_guard.AllowTextClipping = False
        Me.rpg_guard.ItemLinks.Add(Me.bbtn_add_emps)
        Me.rpg_guard.ItemLinks.Add(Me.bbtn_edit_emps)
        Me.rpg_guard.ItemLinks.Add(Me.bbtn_del_emps)
        Me.rpg_guard.Name = "rpg_guard"
        Me.rpg_guard.Text = "Gardiens"
        '
        'rpg_planning
        '
        Me.rpg_planning.AllowMinimize = False
        Me.rpg_planning.AllowTextClipping = False
        Me.rpg_planning.ItemLinks.Add(Me.bbtn_dte_p)
        Me.rpg_planning.ItemLinks.Add(Me.bed_sdate_p)
        Me.rpg_planning.ItemLinks.Add(Me.bed_edate)
        Me.rpg_planning.ItemLinks.Add(Me.bbtn_show_pln)
        Me.rpg_planning.ItemLinks.Add(Me.bed_check_pln)
        Me.rpg_planning.Name = "rpg_planning"
        Me.rpg_planning.Text = "Planification"
        '
        'bbtn_dte_p
        '
        Me.bbtn_dte_p.Caption = "Date"
        Me.bbtn_dte_p.Id = 329
        Me.bbtn_dte_p.LargeGlyph = My.Resources.Resources.calendar_32
        Me.bbtn_dte_p.Name = "bbtn_dte_p"
        Me.bbtn_dte_p.ActAsDropDown = True
        Me.bbtn_dte_p.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.bbtn_dte_p.DropDownControl = Me.PopupMenu1
        '
        'bed_sdate_p
        '
        Me.bed_sdate_p.Caption = "Début :"
        Me.bed_sdate_p.Edit = Me.RepositoryItemDateEdit1
        Me.bed_sdate_p.Id = 330
        Me.bed_sdate_p.Name = "bed_sdate_p"
        Me.bed_sdate_p.Width = 120
        '
        'bbtn_show_pln
        '
        Me.bbtn_show_pln.Caption = "Afficher planning"
        Me.bbtn_show_pln.Id = 331
        Me.bbtn_show_pln.LargeGlyph = My.Resources.Resources.planning32
        Me.bbtn_show_pln.Name = "bbtn_show_pln"
        '
        'bed_check_pln
        '
        Me.bed_check_pln.Caption = "Avec le planning"
        Me.bed_check_pln.Glyph = My.Resources.Resources.checks
        Me.bed_check_pln.Id = 332
        Me.bed_check_pln.Name = "bed_check_pln"
        '
        'rpg_affect_p
        '
        Me.rpg_affect_p.AllowMinimize = False
        Me.rpg_affect_p.AllowTextClipping = False
        Me.rpg_affect_p.ItemLinks.Add(Me.rg)
        Me.rpg_affect_p.Name = "rpg_affect_p"
        Me.rpg_affect_p.Text = "Affectation"
        '
        'rg
        '
        Me.rg.Caption = "Jours type"
        Me.rg.Gallery.ColumnCount = 1
        GalleryItemGroup4.Caption = "Jours type"
        Me.rg.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup4})
        Me.rg.Gallery.ShowItemText = True
        Me.rg.Id = 333
        Me.rg.Name = "rg"
        '
        'rpg_down_chks
        '
        Me.rpg_down_chks.AllowMinimize = False
        Me.rpg_down_chks.AllowTextClipping = False
        Me.rpg_down_chks.ItemLinks.Add(Me.btn_down_chks)
        Me.rpg_down_chks.ItemLinks.Add(Me.bbtn_delete_recs)
        Me.rpg_down_chks.ItemLinks.Add(Me.bbtn_reset)
        Me.rpg_down_chks.ItemLinks.Add(Me.bbtn_power_reader)
        Me.rpg_down_chks.ItemLinks.Add(Me.bbtn_test_reader)
        Me.rpg_down_chks.Name = "rpg_down_chks"
        Me.rpg_down_chks.Text = "Lecteur"
        '
        'btn_down_chks
        '
        Me.btn_down_chks.Caption = "Collection des données"
        Me.btn_down_chks.Id = 334
        Me.btn_down_chks.LargeGlyph = My.Resources.Resources.date_go
        Me.btn_down_chks.Name = "btn_down_chks"
        Me.btn_down_chks.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_delete_recs
        '
        Me.bbtn_delete_recs.Caption = "Vider la machine"
        Me.bbtn_delete_recs.Glyph = My.Resources.Resources.DeleteAll
        Me.bbtn_delete_recs.Id = 335
        Me.bbtn_delete_recs.Name = "bbtn_delete_recs"
        '
        'bbtn_reset
        '
        Me.bbtn_reset.Caption = "Réinitialiser"
        Me.bbtn_reset.Glyph = My.Resources.Resources.refresh
        Me.bbtn_reset.Id = 336
        Me.bbtn_reset.Name = "bbtn_reset"
        '
        'bbtn_power_reader
        '
        Me.bbtn_power_reader.Caption = "Eteindre le lecteur"
        Me.bbtn_power_reader.Glyph = My.Resources.Resources.mac16
        Me.bbtn_power_reader.Id = 337
        Me.bbtn_power_reader.Name = "bbtn_power_reader"
        '
        'bbtn_test_reader
        '
        Me.bbtn_test_reader.Caption = "Tester le lecteur"
        Me.bbtn_test_reader.Glyph = My.Resources.Resources.i_info
        Me.bbtn_test_reader.Id = 338
        Me.bbtn_test_reader.Name = "bbtn_test_reader"
        '
        'rpg_calc
        '
        Me.rpg_calc.AllowMinimize = False
        Me.rpg_calc.AllowTextClipping = False
        Me.rpg_calc.ItemLinks.Add(Me.bbtn_dte_r)
        Me.rpg_calc.ItemLinks.Add(Me.bed_sdate_calc)
        Me.rpg_calc.ItemLinks.Add(Me.bed_edate_calc)
        Me.rpg_calc.ItemLinks.Add(Me.bed_calc)
        Me.rpg_calc.ItemLinks.Add(Me.bed_check_only)
        Me.rpg_calc.Name = "rpg_calc"
        Me.rpg_calc.Text = "Calcul"
        '
        'bbtn_dte_r
        '
        Me.bbtn_dte_r.Caption = "Date"
        Me.bbtn_dte_r.Id = 339
        Me.bbtn_dte_r.LargeGlyph = My.Resources.Resources.calendar_32
        Me.bbtn_dte_r.Name = "bbtn_dte_r"
        Me.bbtn_dte_r.ActAsDropDown = True
        Me.bbtn_dte_r.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.bbtn_dte_r.DropDownControl = Me.PopupMenu1
        '
        'bed_sdate_calc
        '
        Me.bed_sdate_calc.Caption = "Début :"
        Me.bed_sdate_calc.Edit = Me.RepositoryItemDateEdit4
        Me.bed_sdate_calc.Id = 340
        Me.bed_sdate_calc.Name = "bed_sdate_calc"
        Me.bed_sdate_calc.Width = 120
        '
        'bed_edate_calc
        '
        Me.bed_edate_calc.Caption = "Fin :"
        Me.bed_edate_calc.Edit = Me.RepositoryItemDateEdit3
        Me.bed_edate_calc.Id = 341
        Me.bed_edate_calc.Name = "bed_edate_calc"
        Me.bed_edate_calc.Width = 120
        '
        'RepositoryItemDateEdit3
        '
        Me.RepositoryItemDateEdit3.AutoHeight = False
        Me.RepositoryItemDateEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit3.Name = "RepositoryItemDateEdit3"
        '
        'RepositoryItemDateEdit4
        '
        Me.RepositoryItemDateEdit4.AutoHeight = False
        Me.RepositoryItemDateEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit4.Name = "RepositoryItemDateEdit4"
        '
        'bed_calc
        '
        Me.bed_calc.Caption = "Calculer"
        Me.bed_calc.Id = 342
        Me.bed_calc.LargeGlyph = My.Resources.Resources.calc32
        Me.bed_calc.Name = "bed_calc"
        '
        'bed_check_only
        '
        Me.bed_check_only.Caption = "Pointages seulement"
        Me.bed_check_only.Glyph = My.Resources.Resources.checks
        Me.bed_check_only.Id = 343
        Me.bed_check_only.Name = "bed_check_only"
        '
        'rpg_report
        '
        Me.rpg_report.AllowMinimize = False
        Me.rpg_report.AllowTextClipping = False
        Me.rpg_report.ItemLinks.Add(Me.rgb)
        Me.rpg_report.ItemLinks.Add(Me.bbtn_view_report)
        Me.rpg_report.ItemLinks.Add(Me.bbtn_refresh_report)
        Me.rpg_report.Name = "rpg_report"
        Me.rpg_report.Text = "Rapports"
        '
        'rgb
        '
        Me.rgb.Caption = "Rapports"
        Me.rgb.Gallery.ColumnCount = 1
        GalleryItemGroup5.Caption = "Rapports"
        Me.rgb.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup5})
        Me.rgb.Gallery.RowCount = 5
        Me.rgb.Gallery.ShowItemText = True
        Me.rgb.Id = 344
        Me.rgb.Name = "rgb"
        '
        'bbtn_view_report
        '
        Me.bbtn_view_report.Caption = "Voir Rapport"
        Me.bbtn_view_report.Id = 345
        Me.bbtn_view_report.LargeGlyph = My.Resources.Resources.rpt_view
        Me.bbtn_view_report.Name = "bbtn_view_report"
        '
        'bbtn_refresh_report
        '
        Me.bbtn_refresh_report.Caption = "Actualiser la liste"
        Me.bbtn_refresh_report.Glyph = My.Resources.Resources.refresh
        Me.bbtn_refresh_report.Id = 346
        Me.bbtn_refresh_report.Name = "bbtn_refresh_report"
        '
        'pm_rpt
        '
        Me.pm_rpt.ItemLinks.Add(Me.bbtn_view_report)
        Me.pm_rpt.ItemLinks.Add(Me.bbtn_refresh_report)
        Me.pm_rpt.Name = "pm_rpt"
        Me.pm_rpt.Ribbon = Me.RibbonControl
        '
        'rpg_export
        '
        Me.rpg_export.AllowMinimize = False
        Me.rpg_export.AllowTextClipping = False
        Me.rpg_export.ItemLinks.Add(Me.bes_export)
        Me.rpg_export.ItemLinks.Add(Me.bbtn_export_pln)
        Me.rpg_export.ItemLinks.Add(Me.bbtn_export_mac)
        Me.rpg_export.ItemLinks.Add(Me.bbtn_export_real)
        Me.rpg_export.Name = "rpg_export"
        Me.rpg_export.Text = "Exporter"
        '
        'bes_export
        '
        Me.bes_export.Caption = "Exporter"
        Me.bes_export.Id = 347
        Me.bes_export.ItemLinks.Add(Me.bbtn_excel_2003)
        Me.bes_export.ItemLinks.Add(Me.bbtn_excel_2007)
        Me.bes_export.ItemLinks.Add(Me.bbtn_pdf)
        Me.bes_export.LargeGlyph = My.Resources.Resources.data_copy
        Me.bes_export.Name = "bes_export"
        '
        'bbtn_excel_2003
        '
        Me.bbtn_excel_2003.Caption = "Excel 97-2003 (xls)"
        Me.bbtn_excel_2003.Id = 348
        Me.bbtn_excel_2003.Name = "bbtn_excel_2003"
        '
        'bbtn_excel_2007
        '
        Me.bbtn_excel_2007.Caption = "Excel 2007 (xlsx)"
        Me.bbtn_excel_2007.Id = 349
        Me.bbtn_excel_2007.Name = "bbtn_excel_2007"
        '
        'bbtn_pdf
        '
        Me.bbtn_pdf.Caption = "PDF"
        Me.bbtn_pdf.Id = 350
        Me.bbtn_pdf.Name = "bbtn_pdf"
        '
        'bbtn_export_pln
        '
        Me.bbtn_export_pln.Caption = "Exporter le planning"
        Me.bbtn_export_pln.Glyph = My.Resources.Resources.planning16
        Me.bbtn_export_pln.Id = 351
        Me.bbtn_export_pln.Name = "bbtn_export_pln"
        '
        'bbtn_export_mac
        '
        Me.bbtn_export_mac.Caption = "Exporter les données du lecteur"
        Me.bbtn_export_mac.Glyph = My.Resources.Resources.mac16
        Me.bbtn_export_mac.Id = 352
        Me.bbtn_export_mac.Name = "bbtn_export_mac"
        '
        'bbtn_export_real
        '
        Me.bbtn_export_real.Caption = "Exporter le réalisé"
        Me.bbtn_export_real.Glyph = My.Resources.Resources.report16
        Me.bbtn_export_real.Id = 353
        Me.bbtn_export_real.Name = "bbtn_export_real"
        '
        'rpg_operation
        '
        Me.rpg_operation.AllowMinimize = False
        Me.rpg_operation.AllowTextClipping = False
        Me.rpg_operation.ItemLinks.Add(Me.rgb_config)
        Me.rpg_operation.Name = "rpg_operation"
        Me.rpg_operation.Text = "Opérations"
        '
        'rgb_config
        '
        Me.rgb_config.Caption = "Configuration"
        Me.rgb_config.Gallery.ColumnCount = 1
        GalleryItemGroup6.Caption = "Configuration"
        Me.rgb_config.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup6})
        Me.rgb_config.Gallery.ShowItemText = True
        Me.rgb_config.Id = 354
        Me.rgb_config.Name = "rgb_config"
        '
        'rpg_register
        '
        Me.rpg_register.AllowMinimize = False
        Me.rpg_register.AllowTextClipping = False
        Me.rpg_register.ItemLinks.Add(Me.bbtn_register)
        Me.rpg_register.Name = "rpg_register"
        Me.rpg_register.Text = "Licence"
        '
        'bbtn_register
        '
        Me.bbtn_register.Caption = "Enregistrez vous"
        Me.bbtn_register.Id = 355
        Me.bbtn_register.LargeGlyph = My.Resources.Resources.keys
        Me.bbtn_register.Name = "bbtn_register"
        Me.bbtn_register.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'bbtn_db_connect
        '
        Me.bbtn_db_connect.Caption = "Connexion à la base de données"
        Me.bbtn_db_connect.Glyph = My.Resources.Resources.data_copy
        Me.bbtn_db_connect.Id = 356
        Me.bbtn_db_connect.Name = "bbtn_db_connect"
        '
        'ApplicationMenu
        '
        Me.ApplicationMenu.ItemLinks.Add(Me.bbtn_db_connect)
        '
        'RibbonControl
        '
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbtn_tags, Me.bbtn_path, Me.bbtn_dtype_dplanning, Me.bbtn_add_site, Me.bbtn_dte_p, Me.bed_sdate_p, Me.bbtn_show_pln, Me.bed_check_pln, Me.rg, Me.btn_down_chks, Me.bbtn_delete_recs, Me.bbtn_reset, Me.bbtn_power_reader, Me.bbtn_test_reader, Me.bbtn_dte_r, Me.bed_sdate_calc, Me.bed_edate_calc, Me.bed_calc, Me.bed_check_only, Me.rgb, Me.bbtn_view_report, Me.bbtn_refresh_report, Me.bes_export, Me.bbtn_excel_2003, Me.bbtn_excel_2007, Me.bbtn_pdf, Me.bbtn_export_pln, Me.bbtn_export_mac, Me.bbtn_export_real, Me.rgb_config, Me.bbtn_register, Me.bbtn_db_connect})
        Me.RibbonControl.MaxItemId = 357
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rp})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit3, Me.RepositoryItemDateEdit4})
        '
        'nb
        '
        Me.nb.Controls.Add(Me.nb_container)
        Me.nb.Controls.Add(Me.nb_report_container)
        Me.nb.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.nb_randier})
        '
        'nb_randier
        '
        Me.nb_randier.Caption = "Lecteur"
        Me.nb_randier.ControlContainer = Me.nb_container
        Me.nb_randier.GroupClientHeight = 290
        Me.nb_randier.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        Me.nb_randier.Name = "nb_randier"
        Me.nb_randier.SmallImage = My.Resources.Resources.mac24
        '
        'nb_container
        '
        Me.nb_container.Controls.Add(Me.tc_reader)
        Me.nb_container.Name = "nb_container"
        Me.nb_container.Size = New System.Drawing.Size(250, 290)
        Me.nb_container.TabIndex = 1
        '
        'nb_reports
        '
        Me.nb_reports.ControlContainer = Me.nb_report_container
        Me.nb_reports.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.ControlContainer
        '
        'nb_report_container
        '
        Me.nb_report_container.Controls.Add(Me.LayoutControl4)
        Me.nb_report_container.Name = "nb_report_container"
        Me.nb_report_container.Size = New System.Drawing.Size(250, 200)
        Me.nb_report_container.TabIndex = 2
        '
        'tc_reader
        '
        Me.tc_reader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc_reader.Location = New System.Drawing.Point(0, 0)
        Me.tc_reader.Name = "tc_reader"
        Me.tc_reader.SelectedTabPage = Me.XtraTabPage2
        Me.tc_reader.Size = New System.Drawing.Size(250, 290)
        Me.tc_reader.TabIndex = 0
        Me.tc_reader.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(245, 262)
        Me.XtraTabPage2.Text = "Lecteur"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.ed_r_hrd_model)
        Me.LayoutControl3.Controls.Add(Me.ed_r_hrd_ver_firm)
        Me.LayoutControl3.Controls.Add(Me.ed_r_hrd_ver_hard)
        Me.LayoutControl3.Controls.Add(Me.ed_r_hrd_prod_date)
        Me.LayoutControl3.Controls.Add(Me.ed_r_mem_rec_count)
        Me.LayoutControl3.Controls.Add(Me.ed_r_hrd_last_time_sync)
        Me.LayoutControl3.Controls.Add(Me.ed_r_mem_clock_delai)
        Me.LayoutControl3.Controls.Add(Me.ed_vibration)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup5
        Me.LayoutControl3.Size = New System.Drawing.Size(245, 262)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'ed_r_hrd_model
        '
        Me.ed_r_hrd_model.Location = New System.Drawing.Point(118, 25)
        Me.ed_r_hrd_model.Name = "ed_r_hrd_model"
        Me.ed_r_hrd_model.Properties.ReadOnly = True
        Me.ed_r_hrd_model.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_hrd_model.StyleController = Me.LayoutControl3
        Me.ed_r_hrd_model.TabIndex = 0
        '
        'ed_r_hrd_ver_firm
        '
        Me.ed_r_hrd_ver_firm.Location = New System.Drawing.Point(118, 49)
        Me.ed_r_hrd_ver_firm.Name = "ed_r_hrd_ver_firm"
        Me.ed_r_hrd_ver_firm.Properties.ReadOnly = True
        Me.ed_r_hrd_ver_firm.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_hrd_ver_firm.StyleController = Me.LayoutControl3
        Me.ed_r_hrd_ver_firm.TabIndex = 1
        '
        'ed_r_hrd_ver_hard
        '
        Me.ed_r_hrd_ver_hard.Location = New System.Drawing.Point(118, 73)
        Me.ed_r_hrd_ver_hard.Name = "ed_r_hrd_ver_hard"
        Me.ed_r_hrd_ver_hard.Properties.ReadOnly = True
        Me.ed_r_hrd_ver_hard.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_hrd_ver_hard.StyleController = Me.LayoutControl3
        Me.ed_r_hrd_ver_hard.TabIndex = 2
        '
        'ed_r_hrd_prod_date
        '
        Me.ed_r_hrd_prod_date.Location = New System.Drawing.Point(118, 97)
        Me.ed_r_hrd_prod_date.Name = "ed_r_hrd_prod_date"
        Me.ed_r_hrd_prod_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ed_r_hrd_prod_date.Properties.ReadOnly = True
        Me.ed_r_hrd_prod_date.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_hrd_prod_date.StyleController = Me.LayoutControl3
        Me.ed_r_hrd_prod_date.TabIndex = 3
        '
        'ed_r_mem_rec_count
        '
        Me.ed_r_mem_rec_count.Location = New System.Drawing.Point(118, 121)
        Me.ed_r_mem_rec_count.Name = "ed_r_mem_rec_count"
        Me.ed_r_mem_rec_count.Properties.ReadOnly = True
        Me.ed_r_mem_rec_count.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_mem_rec_count.StyleController = Me.LayoutControl3
        Me.ed_r_mem_rec_count.TabIndex = 4
        '
        'ed_r_hrd_last_time_sync
        '
        Me.ed_r_hrd_last_time_sync.Location = New System.Drawing.Point(118, 145)
        Me.ed_r_hrd_last_time_sync.Name = "ed_r_hrd_last_time_sync"
        Me.ed_r_hrd_last_time_sync.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Redo)})
        Me.ed_r_hrd_last_time_sync.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_hrd_last_time_sync.StyleController = Me.LayoutControl3
        Me.ed_r_hrd_last_time_sync.TabIndex = 5
        '
        'ed_r_mem_clock_delai
        '
        Me.ed_r_mem_clock_delai.Location = New System.Drawing.Point(118, 169)
        Me.ed_r_mem_clock_delai.Name = "ed_r_mem_clock_delai"
        Me.ed_r_mem_clock_delai.Size = New System.Drawing.Size(115, 20)
        Me.ed_r_mem_clock_delai.StyleController = Me.LayoutControl3
        Me.ed_r_mem_clock_delai.TabIndex = 6
        '
        'ed_vibration
        '
        Me.ed_vibration.Location = New System.Drawing.Point(118, 193)
        Me.ed_vibration.Name = "ed_vibration"
        Me.ed_vibration.Size = New System.Drawing.Size(115, 20)
        Me.ed_vibration.StyleController = Me.LayoutControl3
        Me.ed_vibration.TabIndex = 7
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Valeur invalide!"
        Me.vp_vib.SetValidationRule(Me.ed_vibration, ConditionValidationRule1)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup6, Me.LayoutControlGroup8, Me.EmptySpaceItem1})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(245, 262)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "Matériel"
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem3, Me.LayoutControlItem8, Me.lci_r_mem_rec_count})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(235, 150)
        Me.LayoutControlGroup6.Text = "Matériel"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ed_r_hrd_model
        Me.LayoutControlItem5.CustomizationFormText = "Modèle :"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem5.Text = "Modèle :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.ed_r_hrd_ver_firm
        Me.LayoutControlItem6.CustomizationFormText = "Version logiciel :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem6.Text = "Version logiciel :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ed_r_hrd_ver_hard
        Me.LayoutControlItem3.CustomizationFormText = "Version matériel :"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem3.Text = "Version matériel :"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.ed_r_hrd_prod_date
        Me.LayoutControlItem8.CustomizationFormText = "Date de fabrication :"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem8.Text = "Date de fabrication :"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(110, 13)
        '
        'lci_r_mem_rec_count
        '
        Me.lci_r_mem_rec_count.Control = Me.ed_r_mem_rec_count
        Me.lci_r_mem_rec_count.CustomizationFormText = "Enregistrements :"
        Me.lci_r_mem_rec_count.Location = New System.Drawing.Point(0, 96)
        Me.lci_r_mem_rec_count.Name = "lci_r_mem_rec_count"
        Me.lci_r_mem_rec_count.Size = New System.Drawing.Size(229, 24)
        Me.lci_r_mem_rec_count.Text = "Enregistrements :"
        Me.lci_r_mem_rec_count.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "Horloge"
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.lci_r_mem_clock_delai, Me.LayoutControlItem7, Me.EmptySpaceItem2})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 150)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(235, 102)
        Me.LayoutControlGroup8.Text = "Horloge"
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.ed_r_hrd_last_time_sync
        Me.LayoutControlItem11.CustomizationFormText = "Dernière synchro. :"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem11.Text = "Dernière synchro. :"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(110, 13)
        '
        'lci_r_mem_clock_delai
        '
        Me.lci_r_mem_clock_delai.Control = Me.ed_r_mem_clock_delai
        Me.lci_r_mem_clock_delai.CustomizationFormText = "Ecart horloge :"
        Me.lci_r_mem_clock_delai.Location = New System.Drawing.Point(0, 24)
        Me.lci_r_mem_clock_delai.Name = "lci_r_mem_clock_delai"
        Me.lci_r_mem_clock_delai.Size = New System.Drawing.Size(229, 24)
        Me.lci_r_mem_clock_delai.Text = "Ecart horloge :"
        Me.lci_r_mem_clock_delai.TextSize = New System.Drawing.Size(110, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.ed_vibration
        Me.LayoutControlItem7.CustomizationFormText = "Vibration :"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem7.Text = "Vibration :"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(110, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 72)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(229, 0)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 252)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(235, 0)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup9
        Me.LayoutControl4.Size = New System.Drawing.Size(250, 200)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'ch_pourcent
        '
        Me.ch_pourcent.Location = New System.Drawing.Point(595, 330)
        Me.ch_pourcent.Name = "ch_pourcent"
        Me.ch_pourcent.Size = New System.Drawing.Size(294, 174)
        Me.ch_pourcent.TabIndex = 0
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.CustomizationFormText = "LayoutControlGroup9"
        Me.LayoutControlGroup9.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem3})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(250, 200)
        Me.LayoutControlGroup9.Text = "LayoutControlGroup9"
        Me.LayoutControlGroup9.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(250, 200)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.gc_recs)
        Me.LayoutControl1.Controls.Add(Me.gc_pln)
        Me.LayoutControl1.Controls.Add(Me.gc_calc)
        Me.LayoutControl1.Controls.Add(Me.gc_report_real)
        Me.LayoutControl1.Controls.Add(Me.ch_pourcent)
        '
        'SplitterItem1
        '
        Me.SplitterItem1.AllowHotTrack = True
        Me.SplitterItem1.CustomizationFormText = "SplitterItem1"
        Me.SplitterItem1.Location = New System.Drawing.Point(0, 300)
        Me.SplitterItem1.Name = "SplitterItem1"
        Me.SplitterItem1.Size = New System.Drawing.Size(896, 5)
        '
        'tcg
        '
        Me.tcg.CustomizationFormText = "tcg"
        Me.tcg.Location = New System.Drawing.Point(0, 305)
        Me.tcg.Name = "tcg"
        Me.tcg.SelectedTabPage = Me.lcg_rondier
        Me.tcg.Size = New System.Drawing.Size(896, 226)
        Me.tcg.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lcg_rondier, Me.lcg_pln, Me.lcg_calc, Me.lcg_report_real})
        Me.tcg.Text = "tcg"
        '
        'lcg_rondier
        '
        Me.lcg_rondier.CustomizationFormText = "Données du lecteur"
        Me.lcg_rondier.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9})
        Me.lcg_rondier.Location = New System.Drawing.Point(0, 0)
        Me.lcg_rondier.Name = "lcg_rondier"
        Me.lcg_rondier.Size = New System.Drawing.Size(890, 200)
        Me.lcg_rondier.Text = "Données du lecteur"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.gc_recs
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(890, 200)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'lcg_pln
        '
        Me.lcg_pln.CustomizationFormText = "Planning"
        Me.lcg_pln.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14})
        Me.lcg_pln.Location = New System.Drawing.Point(0, 0)
        Me.lcg_pln.Name = "lcg_pln"
        Me.lcg_pln.Size = New System.Drawing.Size(890, 200)
        Me.lcg_pln.Text = "Planning"
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.gc_pln
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(890, 200)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'lcg_calc
        '
        Me.lcg_calc.CustomizationFormText = "Calcul"
        Me.lcg_calc.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3, Me.LayoutControlGroup10})
        Me.lcg_calc.Location = New System.Drawing.Point(0, 0)
        Me.lcg_calc.Name = "lcg_calc"
        Me.lcg_calc.Size = New System.Drawing.Size(890, 200)
        Me.lcg_calc.Text = "Calcul"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(590, 200)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.gc_calc
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(590, 200)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.CustomizationFormText = "Pourcentage réalisé"
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lci_chart})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(590, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(300, 200)
        Me.LayoutControlGroup10.Text = "Pourcentage réalisé"
        '
        'lci_chart
        '
        Me.lci_chart.Control = Me.ch_pourcent
        Me.lci_chart.CustomizationFormText = "lci_chart"
        Me.lci_chart.Location = New System.Drawing.Point(0, 0)
        Me.lci_chart.Name = "lci_chart"
        Me.lci_chart.Size = New System.Drawing.Size(294, 174)
        Me.lci_chart.Text = "lci_chart"
        Me.lci_chart.TextSize = New System.Drawing.Size(0, 0)
        Me.lci_chart.TextToControlDistance = 0
        Me.lci_chart.TextVisible = False
        '
        'lcg_report_real
        '
        Me.lcg_report_real.CustomizationFormText = "Réalisé"
        Me.lcg_report_real.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4})
        Me.lcg_report_real.Location = New System.Drawing.Point(0, 0)
        Me.lcg_report_real.Name = "lcg_report_real"
        Me.lcg_report_real.Size = New System.Drawing.Size(890, 200)
        Me.lcg_report_real.Text = "Réalisé"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(890, 200)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.gc_report_real
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(890, 200)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'gc_recs
        '
        Me.gc_recs.DataSource = Me.bs_reader
        Me.gc_recs.Location = New System.Drawing.Point(5, 330)
        Me.gc_recs.MainView = Me.gv_recs
        Me.gc_recs.Name = "gc_recs"
        Me.gc_recs.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.red_do_add, Me.red_ro})
        Me.gc_recs.Size = New System.Drawing.Size(886, 196)
        Me.gc_recs.TabIndex = 1
        Me.gc_recs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_recs})
        '
        'bs_reader
        '
        Me.bs_reader.DataMember = "rlx"
        Me.bs_reader.DataSource = Me.ds_recs
        '
        'ds_recs
        '
        Me.ds_recs.DataSetName = "ds_recs"
        Me.ds_recs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gv_recs
        '
        Me.gv_recs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_num, Me.colt_lib, Me.cole_fullname1, Me.GridColumn1, Me.GridColumn2, Me.colr_dte, Me.colr_type, Me.clm_do_add})
        Me.gv_recs.GridControl = Me.gc_recs
        Me.gv_recs.Name = "gv_recs"
        Me.gv_recs.OptionsView.ShowGroupPanel = False
        '
        'colt_num
        '
        Me.colt_num.Caption = "N° tag"
        Me.colt_num.ColumnEdit = Me.red_ro
        Me.colt_num.FieldName = "t_num"
        Me.colt_num.Name = "colt_num"
        Me.colt_num.Visible = True
        Me.colt_num.VisibleIndex = 0
        '
        'colt_lib
        '
        Me.colt_lib.Caption = "Point de contrôle"
        Me.colt_lib.ColumnEdit = Me.red_ro
        Me.colt_lib.FieldName = "t_lib"
        Me.colt_lib.Name = "colt_lib"
        Me.colt_lib.Visible = True
        Me.colt_lib.VisibleIndex = 1
        '
        'cole_fullname1
        '
        Me.cole_fullname1.Caption = "Employé"
        Me.cole_fullname1.ColumnEdit = Me.red_ro
        Me.cole_fullname1.FieldName = "e_fullname"
        Me.cole_fullname1.Name = "cole_fullname1"
        Me.cole_fullname1.Visible = True
        Me.cole_fullname1.VisibleIndex = 2
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Prénom"
        Me.GridColumn1.ColumnEdit = Me.red_ro
        Me.GridColumn1.FieldName = "e_fname"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Nom"
        Me.GridColumn2.ColumnEdit = Me.red_ro
        Me.GridColumn2.FieldName = "e_lname"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colr_dte
        '
        Me.colr_dte.Caption = "Date"
        Me.colr_dte.DisplayFormat.FormatString = "g"
        Me.colr_dte.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colr_dte.ColumnEdit = Me.red_ro
        Me.colr_dte.FieldName = "r_dte"
        Me.colr_dte.Name = "colr_dte"
        Me.colr_dte.Visible = True
        Me.colr_dte.VisibleIndex = 3
        '
        'colr_type
        '
        Me.colr_type.Caption = "Type"
        Me.colr_type.ColumnEdit = Me.red_ro
        Me.colr_type.FieldName = "r_type"
        Me.colr_type.Name = "colr_type"
        Me.colr_type.Visible = True
        Me.colr_type.VisibleIndex = 4
        '
        'clm_do_add
        '
        Me.clm_do_add.Caption = "Ajouter"
        Me.clm_do_add.ColumnEdit = Me.red_do_add
        Me.clm_do_add.Width = 60
        Me.clm_do_add.Name = "clm_do_add"
        Me.clm_do_add.Visible = True
        Me.clm_do_add.VisibleIndex = 5
        '
        'red_do_add
        '
        Me.red_do_add.AutoHeight = False
        Me.red_do_add.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.red_do_add.Name = "red_do_add"
        Me.red_do_add.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'red_ro
        '
        Me.red_ro.AutoHeight = False
        Me.red_ro.Name = "red_ro"
        Me.red_ro.ReadOnly = True
        '
        'gc_pln
        '
        Me.gc_pln.DataSource = Me.bs_pln
        Me.gc_pln.Location = New System.Drawing.Point(5, 330)
        Me.gc_pln.MainView = Me.gv_pln
        Me.gc_pln.Name = "gc_pln"
        Me.gc_pln.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gc_pln.Size = New System.Drawing.Size(886, 196)
        Me.gc_pln.TabIndex = 2
        Me.gc_pln.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_pln, Me.GridView2})
        '
        'bs_pln
        '
        Me.bs_pln.DataSource = Me.ds_pln
        '
        'ds_pln
        '
        Me.ds_pln.DataSetName = "ds_pln"
        Me.ds_pln.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gv_pln
        '
        Me.gv_pln.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpl_date, Me.cole_mat, Me.cole_fullname, Me.cole_fname, Me.cole_lname, Me.coldt_libelle, Me.coldt_color, Me.coldt_start, Me.coldt_end, Me.coldt_nb_h, Me.coldt_nb_i, Me.coldt_ilib})
        Me.gv_pln.GridControl = Me.gc_pln
        Me.gv_pln.Name = "gv_pln"
        Me.gv_pln.OptionsBehavior.Editable = False
        Me.gv_pln.OptionsView.ShowGroupPanel = False
        '
        'colpl_date
        '
        Me.colpl_date.Caption = "Date"
        Me.colpl_date.DisplayFormat.FormatString = "d"
        Me.colpl_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colpl_date.FieldName = "pl_date"
        Me.colpl_date.Name = "colpl_date"
        Me.colpl_date.Visible = True
        Me.colpl_date.VisibleIndex = 0
        '
        'cole_mat
        '
        Me.cole_mat.Caption = "Matricule"
        Me.cole_mat.FieldName = "e_mat"
        Me.cole_mat.Name = "cole_mat"
        Me.cole_mat.Visible = True
        Me.cole_mat.VisibleIndex = 1
        '
        'cole_fullname
        '
        Me.cole_fullname.Caption = "Employé"
        Me.cole_fullname.FieldName = "e_fullname"
        Me.cole_fullname.Name = "cole_fullname"
        Me.cole_fullname.Visible = True
        Me.cole_fullname.VisibleIndex = 2
        '
        'cole_fname
        '
        Me.cole_fname.Caption = "Prénom"
        Me.cole_fname.FieldName = "e_fname"
        Me.cole_fname.Name = "cole_fname"
        '
        'cole_lname
        '
        Me.cole_lname.Caption = "Nom"
        Me.cole_lname.FieldName = "e_lname"
        Me.cole_lname.Name = "cole_lname"
        '
        'coldt_libelle
        '
        Me.coldt_libelle.Caption = "Jour type"
        Me.coldt_libelle.FieldName = "dt_libelle"
        Me.coldt_libelle.Name = "coldt_libelle"
        Me.coldt_libelle.Visible = True
        Me.coldt_libelle.VisibleIndex = 3
        '
        'coldt_color
        '
        Me.coldt_color.Caption = "Couleur"
        Me.coldt_color.FieldName = "dt_color"
        Me.coldt_color.Name = "coldt_color"
        Me.coldt_color.Visible = True
        Me.coldt_color.VisibleIndex = 4
        '
        'coldt_start
        '
        Me.coldt_start.Caption = "Début"
        Me.coldt_start.FieldName = "dt_start"
        Me.coldt_start.Name = "coldt_start"
        Me.coldt_start.Visible = True
        Me.coldt_start.VisibleIndex = 5
        '
        'coldt_end
        '
        Me.coldt_end.Caption = "Fin"
        Me.coldt_end.FieldName = "dt_end"
        Me.coldt_end.Name = "coldt_end"
        Me.coldt_end.Visible = True
        Me.coldt_end.VisibleIndex = 6
        '
        'coldt_nb_h
        '
        Me.coldt_nb_h.Caption = "Heures"
        Me.coldt_nb_h.FieldName = "dt_nb_h"
        Me.coldt_nb_h.Name = "coldt_nb_h"
        Me.coldt_nb_h.Visible = True
        Me.coldt_nb_h.VisibleIndex = 7
        '
        'coldt_nb_i
        '
        Me.coldt_nb_i.Caption = "Itinéraires"
        Me.coldt_nb_i.FieldName = "dt_nb_i"
        Me.coldt_nb_i.Name = "coldt_nb_i"
        Me.coldt_nb_i.Visible = True
        Me.coldt_nb_i.VisibleIndex = 8
        '
        'coldt_ilib
        '
        Me.coldt_ilib.Caption = "Itinéraire"
        Me.coldt_ilib.FieldName = "dt_ilib"
        Me.coldt_ilib.Name = "coldt_ilib"
        Me.coldt_ilib.Visible = True
        Me.coldt_ilib.VisibleIndex = 9
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.cole_id1, Me.colpl_date2, Me.coldt_id1})
        Me.GridView2.GridControl = Me.gc_pln
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'cole_id1
        '
        Me.cole_id1.Caption = "Employé"
        Me.cole_id1.FieldName = "e_id"
        Me.cole_id1.Name = "cole_id1"
        Me.cole_id1.Visible = True
        Me.cole_id1.VisibleIndex = 0
        '
        'colpl_date2
        '
        Me.colpl_date2.Caption = "Date"
        Me.colpl_date2.DisplayFormat.FormatString = "d"
        Me.colpl_date2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colpl_date2.FieldName = "pl_date"
        Me.colpl_date2.Name = "colpl_date2"
        Me.colpl_date2.Visible = True
        Me.colpl_date2.VisibleIndex = 1
        '
        'coldt_id1
        '
        Me.coldt_id1.Caption = "Jour type"
        Me.coldt_id1.FieldName = "dt_id"
        Me.coldt_id1.Name = "coldt_id1"
        Me.coldt_id1.Visible = True
        Me.coldt_id1.VisibleIndex = 2
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'gc_calc
        '
        Me.gc_calc.DataSource = Me.bs_calc
        Me.gc_calc.Location = New System.Drawing.Point(5, 330)
        Me.gc_calc.MainView = Me.gv_calc
        Me.gc_calc.Name = "gc_calc"
        Me.gc_calc.Size = New System.Drawing.Size(586, 174)
        Me.gc_calc.TabIndex = 3
        Me.gc_calc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_calc})
        '
        'bs_calc
        '
        Me.bs_calc.DataMember = "calc_res"
        Me.bs_calc.DataSource = Me.ds_calc
        '
        'ds_calc
        '
        Me.ds_calc.DataSetName = "ds_pln"
        Me.ds_calc.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gv_calc
        '
        Me.gv_calc.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.Gardien, Me.gridBand2, Me.gridBand3})
        Me.gv_calc.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.cole_fullname2, Me.GridColumn6, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.coli_id, Me.GridColumn8, Me.GridColumn9, Me.coli_dstart, Me.coli_dend, Me.colt_stime, Me.colt_etime, Me.colpt_order, Me.GridColumn7, Me.colt_time, Me.GridColumn10, Me.colp_statut})
        Me.gv_calc.GridControl = Me.gc_calc
        Me.gv_calc.Name = "gv_calc"
        Me.gv_calc.OptionsBehavior.Editable = False
        Me.gv_calc.OptionsView.ShowGroupPanel = False
        '
        'Gardien
        '
        Me.Gardien.Caption = "Gardien"
        Me.Gardien.Columns.Add(Me.cole_fullname2)
        Me.Gardien.Columns.Add(Me.GridColumn6)
        Me.Gardien.Columns.Add(Me.GridColumn3)
        Me.Gardien.Columns.Add(Me.GridColumn4)
        Me.Gardien.Columns.Add(Me.GridColumn5)
        Me.Gardien.Columns.Add(Me.coli_id)
        Me.Gardien.Name = "Gardien"
        '
        'gridBand2
        '
        Me.gridBand2.Caption = "Itinéraire"
        Me.gridBand2.Columns.Add(Me.GridColumn8)
        Me.gridBand2.Columns.Add(Me.GridColumn9)
        Me.gridBand2.Columns.Add(Me.coli_dstart)
        Me.gridBand2.Columns.Add(Me.coli_dend)
        Me.gridBand2.Columns.Add(Me.colt_stime)
        Me.gridBand2.Columns.Add(Me.colt_etime)
        Me.gridBand2.Name = "gridBand2"
        '
        'gridBand3
        '
        Me.gridBand3.Caption = "Pointage"
        Me.gridBand3.Columns.Add(Me.colpt_order)
        Me.gridBand3.Columns.Add(Me.GridColumn7)
        Me.gridBand3.Columns.Add(Me.colt_time)
        Me.gridBand3.Columns.Add(Me.GridColumn10)
        Me.gridBand3.Columns.Add(Me.colp_statut)
        Me.gridBand3.Name = "gridBand3"
        '
        'cole_fullname2
        '
        Me.cole_fullname2.Caption = "Employé"
        Me.cole_fullname2.FieldName = "e_fullname"
        Me.cole_fullname2.Name = "cole_fullname2"
        Me.cole_fullname2.Visible = True
        Me.cole_fullname2.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Matricule"
        Me.GridColumn6.FieldName = "e_mat"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Date"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "pl_date"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Jour type"
        Me.GridColumn4.FieldName = "dt_libelle"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Itinéraire"
        Me.GridColumn5.FieldName = "i_lib"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'coli_id
        '
        Me.coli_id.Caption = "N° itinéraire"
        Me.coli_id.FieldName = "i_id"
        Me.coli_id.Name = "coli_id"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Début"
        Me.GridColumn8.FieldName = "i_start"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Fin"
        Me.GridColumn9.FieldName = "i_end"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'coli_dstart
        '
        Me.coli_dstart.Caption = "Début itinéraire"
        Me.coli_dstart.DisplayFormat.FormatString = "g"
        Me.coli_dstart.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coli_dstart.FieldName = "i_dstart"
        Me.coli_dstart.Name = "coli_dstart"
        '
        'coli_dend
        '
        Me.coli_dend.Caption = "Fin itinéraire"
        Me.coli_dend.DisplayFormat.FormatString = "g"
        Me.coli_dend.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.coli_dend.FieldName = "i_dend"
        Me.coli_dend.Name = "coli_dend"
        '
        'colt_stime
        '
        Me.colt_stime.Caption = "Heure min"
        Me.colt_stime.DisplayFormat.FormatString = "t"
        Me.colt_stime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colt_stime.FieldName = "t_stime"
        Me.colt_stime.Name = "colt_stime"
        Me.colt_stime.Visible = True
        Me.colt_stime.VisibleIndex = 10
        '
        'colt_etime
        '
        Me.colt_etime.Caption = "Heure max"
        Me.colt_etime.DisplayFormat.FormatString = "t"
        Me.colt_etime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colt_etime.FieldName = "t_etime"
        Me.colt_etime.Name = "colt_etime"
        Me.colt_etime.Visible = True
        Me.colt_etime.VisibleIndex = 11
        '
        'colpt_order
        '
        Me.colpt_order.Caption = "Ordre"
        Me.colpt_order.FieldName = "pt_order"
        Me.colpt_order.Name = "colpt_order"
        Me.colpt_order.Visible = True
        Me.colpt_order.VisibleIndex = 12
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Point de contrôle"
        Me.GridColumn7.FieldName = "t_lib"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 13
        '
        'colt_time
        '
        Me.colt_time.Caption = "Heure prévue"
        Me.colt_time.DisplayFormat.FormatString = "t"
        Me.colt_time.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colt_time.FieldName = "t_time"
        Me.colt_time.Name = "colt_time"
        Me.colt_time.Visible = True
        Me.colt_time.VisibleIndex = 14
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Passage"
        Me.GridColumn10.DisplayFormat.FormatString = "g"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn10.FieldName = "r_dte"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 15
        '
        'colp_statut
        '
        Me.colp_statut.Caption = "Statut"
        Me.colp_statut.FieldName = "p_statut"
        Me.colp_statut.Name = "colp_statut"
        Me.colp_statut.Visible = True
        Me.colp_statut.VisibleIndex = 16
        '
        'gc_report_real
        '
        Me.gc_report_real.DataSource = Me.bs_rlx_calc
        Me.gc_report_real.Location = New System.Drawing.Point(5, 330)
        Me.gc_report_real.MainView = Me.gv_report_real
        Me.gc_report_real.Name = "gc_report_real"
        Me.gc_report_real.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemTextEdit1})
        Me.gc_report_real.Size = New System.Drawing.Size(886, 196)
        Me.gc_report_real.TabIndex = 4
        Me.gc_report_real.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_report_real})
        '
        'bs_rlx_calc
        '
        Me.bs_rlx_calc.DataMember = "rlx_calc"
        Me.bs_rlx_calc.DataSource = Me.ds_recs
        '
        'gv_report_real
        '
        Me.gv_report_real.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18})
        Me.gv_report_real.GridControl = Me.gc_report_real
        Me.gv_report_real.Name = "gv_report_real"
        Me.gv_report_real.OptionsBehavior.Editable = False
        Me.gv_report_real.OptionsView.ShowGroupPanel = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Employé"
        Me.GridColumn11.FieldName = "e_fullname"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Matricule"
        Me.GridColumn12.FieldName = "e_mat"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "N° tag"
        Me.GridColumn13.FieldName = "t_num"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Point de contrôle"
        Me.GridColumn14.FieldName = "t_lib"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Date"
        Me.GridColumn15.DisplayFormat.FormatString = "g"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn15.FieldName = "r_dte"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Type"
        Me.GridColumn16.FieldName = "r_type"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Statut"
        Me.GridColumn17.FieldName = "r_statut"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "N° employé"
        Me.GridColumn18.FieldName = "e_id"
        Me.GridColumn18.Name = "GridColumn18"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'Ds_paths
        '
        Me.Ds_paths.DataSetName = "ds_paths"
        Me.Ds_paths.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_pln
        '
        Me.ta_pln.ClearBeforeFill = True
        '
        'ta_dts
        '
        Me.ta_dts.ClearBeforeFill = True
        '
        'ta_emppln
        '
        Me.ta_emppln.ClearBeforeFill = True
        '
        'ta_p2tags
        '
        Me.ta_p2tags.ClearBeforeFill = True
        '
        'ta_paths
        '
        Me.ta_paths.ClearBeforeFill = True
        '
        'ta_rlx
        '
        Me.ta_rlx.ClearBeforeFill = True
        '
        'ta_rlx2
        '
        Me.ta_rlx2.ClearBeforeFill = True
        '
        'ta_emp_recs
        '
        Me.ta_emp_recs.ClearBeforeFill = True
        '
        'ta_tagrecs
        '
        Me.ta_tagrecs.ClearBeforeFill = True
        '
        'ta_ptags
        '
        Me.ta_ptags.ClearBeforeFill = True
        '
        'ta_dt2itinerary
        '
        Me.ta_dt2itinerary.ClearBeforeFill = True
        '
        'ta_pdtype
        '
        Me.ta_pdtype.ClearBeforeFill = True
        '
        'ta_dpaths
        '
        Me.ta_dpaths.ClearBeforeFill = True
        '
        'ta_dtype
        '
        Me.ta_dtype.ClearBeforeFill = True
        '
        'ta_tags
        '
        Me.ta_tags.ClearBeforeFill = True
        '
        'ta_rlx_cac
        '
        Me.ta_rlx_cac.ClearBeforeFill = True
        '
        'ta_tag_calc
        '
        Me.ta_tag_calc.ClearBeforeFill = True
        '
        'frm_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1156, 700)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frm_main"
        Me.Text = "Controle de ronde 2010"
        CType(Me.ed_r_hrd_prod_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_mem_rec_count.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_hrd_ver_firm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_hrd_ver_hard.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_hrd_model.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_hrd_last_time_sync.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_r_mem_clock_delai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_vibration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_pln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_pln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pm_rpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_report_real, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_report_real, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_report_real, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_rlx_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_pln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_pln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_rondier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_pln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_do_add, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_r_mem_rec_count, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tc_reader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_r_mem_clock_delai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_vib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_reader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_calc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.ch_pourcent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitterItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc_reader.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.nb_container.ResumeLayout(False)
        Me.nb_report_container.ResumeLayout(False)
        CType(Me.PrintRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_ports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_purgedata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.tc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_emps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ic_tree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.nb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.nb.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.tr_deps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_dtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_users, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents fl As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Ds_tags As PrireNo.ds_tags
    Friend WithEvents Ds_dtype As PrireNo.ds_dtype2
    Friend WithEvents ic_tree As DevExpress.Utils.ImageCollection
    Friend WithEvents Ds_itinerary As PrireNo.ds_itinerary
    Friend WithEvents Ds_emps As PrireNo.ds_emps
    Friend WithEvents ta_emps As CRDal.ds_empsTableAdapters.empsTableAdapter
    Friend WithEvents ta_deps As CRDal.ds_empsTableAdapters.depsTableAdapter
    Friend WithEvents bs_info As System.Windows.Forms.BindingSource
    Friend WithEvents ta_info As CRDal.ds_empsTableAdapters.infoTableAdapter
    Friend WithEvents tc As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tp_tags As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_paths As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_itinerary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_dtype As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_pln As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_mac As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_rec_info As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents bbtn_add_tag As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_modif_tag As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_tag As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgbiskins As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents bbtn_add_path As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_modif_path As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_paths As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_add_itinerary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_modif_itinerary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_itinerary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_add_dtype As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_modif_dtype As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_dtype As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_add_emps As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_edit_emps As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_emps As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_deps_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_deps_modif As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_deps_del As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnn_affect_pln As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_sync_time As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_dow_chks As DevExpress.XtraBars.BarButtonItem
End Class
