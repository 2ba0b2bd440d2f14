Partial Class uc_pln
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_pln))
		Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
		Me.ed_cylcle_type = New DevExpress.XtraEditors.LookUpEdit()
		Me.ed_edate = New DevExpress.XtraEditors.DateEdit()
		Me.ed_sdate = New DevExpress.XtraEditors.DateEdit()
		Me.btn_clear_pln = New DevExpress.XtraEditors.SimpleButton()
		Me.ed_fdw = New DevExpress.XtraEditors.LookUpEdit()
		Me.ed_cylcle_tot = New DevExpress.XtraEditors.SpinEdit()
		Me.btn2_next = New DevExpress.XtraEditors.SimpleButton()
		Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.lbl_fdw = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.bs_emps = New System.Windows.Forms.BindingSource()
		Me.ds = New PrireNo.ds_pln()
		Me.tc = New DevExpress.XtraTab.XtraTabControl()
		Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
		Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
		Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
		Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
		Me.pr = New DevExpress.XtraEditors.Repository.PersistentRepository()
		Me.red_day_type = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
		Me.bs_dts = New System.Windows.Forms.BindingSource()
		Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.coldt_color = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.coldt_lib = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.gv_days = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.btn_clear_dtype = New DevExpress.XtraEditors.SimpleButton()
		Me.btn3_next = New DevExpress.XtraEditors.SimpleButton()
		Me.btn_add_dtype = New DevExpress.XtraEditors.SimpleButton()
		Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
		Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
		Me.gc_pl_new = New DevExpress.XtraGrid.GridControl()
		Me.gv_pl_new = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.er = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.ed_pl_upd_mthd = New DevExpress.XtraEditors.LookUpEdit()
		Me.btn4_next = New DevExpress.XtraEditors.SimpleButton()
		Me.uc_draw22 = New TaltaTix.uc_draw_Dtype()
		Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
		Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
		Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
		Me.bs_empinfos = New System.Windows.Forms.BindingSource()
		Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider()
		Me.ta_pls = New CRDal.ds_plnTableAdapters.plsTableAdapter()
		Me.ta_dts = New CRDal.ds_plnTableAdapters.dtsTableAdapter()
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.LayoutControl1.SuspendLayout()
		CType(Me.ed_cylcle_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_edate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_edate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_sdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_sdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_fdw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_cylcle_tot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lbl_fdw, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bs_emps, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tc, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.tc.SuspendLayout()
		Me.XtraTabPage2.SuspendLayout()
		Me.XtraTabPage3.SuspendLayout()
		CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.LayoutControl3.SuspendLayout()
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.red_day_type, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bs_dts, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gv_days, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.XtraTabPage4.SuspendLayout()
		CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.LayoutControl4.SuspendLayout()
		CType(Me.gc_pl_new, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.gv_pl_new, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ed_pl_upd_mthd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bs_empinfos, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'LayoutControl1
		'
		resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
		Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
		Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
		Me.LayoutControl1.Controls.Add(Me.ed_cylcle_type)
		Me.LayoutControl1.Controls.Add(Me.ed_edate)
		Me.LayoutControl1.Controls.Add(Me.ed_sdate)
		Me.LayoutControl1.Controls.Add(Me.btn_clear_pln)
		Me.LayoutControl1.Controls.Add(Me.ed_fdw)
		Me.LayoutControl1.Controls.Add(Me.ed_cylcle_tot)
		Me.LayoutControl1.Controls.Add(Me.btn2_next)
		Me.LayoutControl1.Name = "LayoutControl1"
		Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(392, 215, 250, 350)
		Me.LayoutControl1.Root = Me.LayoutControlGroup1
		'
		'ed_cylcle_type
		'
		resources.ApplyResources(Me.ed_cylcle_type, "ed_cylcle_type")
		Me.ed_cylcle_type.Name = "ed_cylcle_type"
		Me.ed_cylcle_type.Properties.AccessibleDescription = resources.GetString("ed_cylcle_type.Properties.AccessibleDescription")
		Me.ed_cylcle_type.Properties.AccessibleName = resources.GetString("ed_cylcle_type.Properties.AccessibleName")
		Me.ed_cylcle_type.Properties.AutoHeight = CType(resources.GetObject("ed_cylcle_type.Properties.AutoHeight"), Boolean)
		Me.ed_cylcle_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_cylcle_type.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ed_cylcle_type.Properties.NullValuePrompt = resources.GetString("ed_cylcle_type.Properties.NullValuePrompt")
		Me.ed_cylcle_type.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_cylcle_type.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_cylcle_type.StyleController = Me.LayoutControl1
		'
		'ed_edate
		'
		resources.ApplyResources(Me.ed_edate, "ed_edate")
		Me.ed_edate.Name = "ed_edate"
		Me.ed_edate.Properties.AccessibleDescription = resources.GetString("ed_edate.Properties.AccessibleDescription")
		Me.ed_edate.Properties.AccessibleName = resources.GetString("ed_edate.Properties.AccessibleName")
		Me.ed_edate.Properties.AutoHeight = CType(resources.GetObject("ed_edate.Properties.AutoHeight"), Boolean)
		Me.ed_edate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_edate.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ed_edate.Properties.EditFormat.FormatString = "g"
		Me.ed_edate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.ed_edate.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_edate.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.ed_edate.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_edate.Properties.Mask.BeepOnError"), Boolean)
		Me.ed_edate.Properties.Mask.EditMask = resources.GetString("ed_edate.Properties.Mask.EditMask")
		Me.ed_edate.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_edate.Properties.Mask.IgnoreMaskBlank"), Boolean)
		Me.ed_edate.Properties.Mask.MaskType = CType(resources.GetObject("ed_edate.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.ed_edate.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_edate.Properties.Mask.PlaceHolder"), Char)
		Me.ed_edate.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_edate.Properties.Mask.SaveLiteral"), Boolean)
		Me.ed_edate.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_edate.Properties.Mask.ShowPlaceHolders"), Boolean)
		Me.ed_edate.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_edate.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.ed_edate.Properties.NullValuePrompt = resources.GetString("ed_edate.Properties.NullValuePrompt")
		Me.ed_edate.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_edate.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_edate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
		Me.ed_edate.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[False]
		Me.ed_edate.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("ed_edate.Properties.VistaTimeProperties.AccessibleDescription")
		Me.ed_edate.Properties.VistaTimeProperties.AccessibleName = resources.GetString("ed_edate.Properties.VistaTimeProperties.AccessibleName")
		Me.ed_edate.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.AutoHeight"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.ed_edate.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("ed_edate.Properties.VistaTimeProperties.Mask.EditMask")
		Me.ed_edate.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.ed_edate.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("ed_edate.Properties.VistaTimeProperties.NullValuePrompt")
		Me.ed_edate.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_edate.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_edate.StyleController = Me.LayoutControl1
		'
		'ed_sdate
		'
		resources.ApplyResources(Me.ed_sdate, "ed_sdate")
		Me.ed_sdate.Name = "ed_sdate"
		Me.ed_sdate.Properties.AccessibleDescription = resources.GetString("ed_sdate.Properties.AccessibleDescription")
		Me.ed_sdate.Properties.AccessibleName = resources.GetString("ed_sdate.Properties.AccessibleName")
		Me.ed_sdate.Properties.AutoHeight = CType(resources.GetObject("ed_sdate.Properties.AutoHeight"), Boolean)
		Me.ed_sdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_sdate.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ed_sdate.Properties.EditFormat.FormatString = "g"
		Me.ed_sdate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.ed_sdate.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sdate.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.ed_sdate.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sdate.Properties.Mask.BeepOnError"), Boolean)
		Me.ed_sdate.Properties.Mask.EditMask = resources.GetString("ed_sdate.Properties.Mask.EditMask")
		Me.ed_sdate.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sdate.Properties.Mask.IgnoreMaskBlank"), Boolean)
		Me.ed_sdate.Properties.Mask.MaskType = CType(resources.GetObject("ed_sdate.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.ed_sdate.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sdate.Properties.Mask.PlaceHolder"), Char)
		Me.ed_sdate.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sdate.Properties.Mask.SaveLiteral"), Boolean)
		Me.ed_sdate.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sdate.Properties.Mask.ShowPlaceHolders"), Boolean)
		Me.ed_sdate.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sdate.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.ed_sdate.Properties.NullValuePrompt = resources.GetString("ed_sdate.Properties.NullValuePrompt")
		Me.ed_sdate.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sdate.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_sdate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
		Me.ed_sdate.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("ed_sdate.Properties.VistaTimeProperties.AccessibleDescription")
		Me.ed_sdate.Properties.VistaTimeProperties.AccessibleName = resources.GetString("ed_sdate.Properties.VistaTimeProperties.AccessibleName")
		Me.ed_sdate.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.AutoHeight"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("ed_sdate.Properties.VistaTimeProperties.Mask.EditMask")
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.ed_sdate.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("ed_sdate.Properties.VistaTimeProperties.NullValuePrompt")
		Me.ed_sdate.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sdate.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_sdate.StyleController = Me.LayoutControl1
		'
		'btn_clear_pln
		'
		resources.ApplyResources(Me.btn_clear_pln, "btn_clear_pln")
		Me.btn_clear_pln.Image = My.Resources.Resources.DeleteAll
		Me.btn_clear_pln.Name = "btn_clear_pln"
		Me.btn_clear_pln.StyleController = Me.LayoutControl1
		'
		'ed_fdw
		'
		resources.ApplyResources(Me.ed_fdw, "ed_fdw")
		Me.ed_fdw.Name = "ed_fdw"
		Me.ed_fdw.Properties.AccessibleDescription = resources.GetString("ed_fdw.Properties.AccessibleDescription")
		Me.ed_fdw.Properties.AccessibleName = resources.GetString("ed_fdw.Properties.AccessibleName")
		Me.ed_fdw.Properties.AutoHeight = CType(resources.GetObject("ed_fdw.Properties.AutoHeight"), Boolean)
		Me.ed_fdw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_fdw.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ed_fdw.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_fdw.Properties.Columns"), resources.GetString("ed_fdw.Properties.Columns1"))})
		Me.ed_fdw.Properties.DisplayMember = "v"
		Me.ed_fdw.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
		Me.ed_fdw.Properties.NullText = resources.GetString("ed_fdw.Properties.NullText")
		Me.ed_fdw.Properties.NullValuePrompt = resources.GetString("ed_fdw.Properties.NullValuePrompt")
		Me.ed_fdw.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_fdw.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_fdw.Properties.ShowFooter = False
		Me.ed_fdw.Properties.ShowHeader = False
		Me.ed_fdw.Properties.ValueMember = "k"
		Me.ed_fdw.StyleController = Me.LayoutControl1
		'
		'ed_cylcle_tot
		'
		resources.ApplyResources(Me.ed_cylcle_tot, "ed_cylcle_tot")
		Me.ed_cylcle_tot.Name = "ed_cylcle_tot"
		Me.ed_cylcle_tot.Properties.AccessibleDescription = resources.GetString("ed_cylcle_tot.Properties.AccessibleDescription")
		Me.ed_cylcle_tot.Properties.AccessibleName = resources.GetString("ed_cylcle_tot.Properties.AccessibleName")
		Me.ed_cylcle_tot.Properties.AutoHeight = CType(resources.GetObject("ed_cylcle_tot.Properties.AutoHeight"), Boolean)
		Me.ed_cylcle_tot.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
		Me.ed_cylcle_tot.Properties.IsFloatValue = False
		Me.ed_cylcle_tot.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
		Me.ed_cylcle_tot.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.BeepOnError"), Boolean)
		Me.ed_cylcle_tot.Properties.Mask.EditMask = resources.GetString("ed_cylcle_tot.Properties.Mask.EditMask")
		Me.ed_cylcle_tot.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.IgnoreMaskBlank"), Boolean)
		Me.ed_cylcle_tot.Properties.Mask.MaskType = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
		Me.ed_cylcle_tot.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.PlaceHolder"), Char)
		Me.ed_cylcle_tot.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.SaveLiteral"), Boolean)
		Me.ed_cylcle_tot.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.ShowPlaceHolders"), Boolean)
		Me.ed_cylcle_tot.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_cylcle_tot.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
		Me.ed_cylcle_tot.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
		Me.ed_cylcle_tot.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
		Me.ed_cylcle_tot.Properties.NullValuePrompt = resources.GetString("ed_cylcle_tot.Properties.NullValuePrompt")
		Me.ed_cylcle_tot.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_cylcle_tot.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_cylcle_tot.StyleController = Me.LayoutControl1
		'
		'btn2_next
		'
		resources.ApplyResources(Me.btn2_next, "btn2_next")
		Me.btn2_next.Image = My.Resources.Resources.nav_right_green
		Me.btn2_next.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
		Me.btn2_next.Name = "btn2_next"
		Me.btn2_next.StyleController = Me.LayoutControl1
		'
		'LayoutControlGroup1
		'
		resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
		Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlGroup2, Me.LayoutControlGroup5, Me.LayoutControlItem1})
		Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
		Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
		Me.LayoutControlGroup1.Size = New System.Drawing.Size(587, 392)
		Me.LayoutControlGroup1.TextVisible = False
		'
		'EmptySpaceItem2
		'
		Me.EmptySpaceItem2.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
		Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 104)
		Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
		Me.EmptySpaceItem2.Size = New System.Drawing.Size(581, 254)
		Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
		'
		'EmptySpaceItem3
		'
		Me.EmptySpaceItem3.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem3, "EmptySpaceItem3")
		Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 358)
		Me.EmptySpaceItem3.MinSize = New System.Drawing.Size(104, 24)
		Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
		Me.EmptySpaceItem3.Size = New System.Drawing.Size(512, 28)
		Me.EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.EmptySpaceItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
		Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlGroup2
		'
		resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
		Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem8, Me.LayoutControlItem9, Me.LayoutControlItem5, Me.LayoutControlItem4})
		Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
		Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
		Me.LayoutControlGroup2.Size = New System.Drawing.Size(581, 51)
		'
		'EmptySpaceItem8
		'
		Me.EmptySpaceItem8.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem8, "EmptySpaceItem8")
		Me.EmptySpaceItem8.Location = New System.Drawing.Point(254, 0)
		Me.EmptySpaceItem8.MaxSize = New System.Drawing.Size(0, 24)
		Me.EmptySpaceItem8.MinSize = New System.Drawing.Size(104, 24)
		Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
		Me.EmptySpaceItem8.Size = New System.Drawing.Size(112, 26)
		Me.EmptySpaceItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem9
		'
		Me.LayoutControlItem9.Control = Me.btn_clear_pln
		resources.ApplyResources(Me.LayoutControlItem9, "LayoutControlItem9")
		Me.LayoutControlItem9.Location = New System.Drawing.Point(366, 0)
		Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(209, 26)
		Me.LayoutControlItem9.MinSize = New System.Drawing.Size(209, 26)
		Me.LayoutControlItem9.Name = "LayoutControlItem9"
		Me.LayoutControlItem9.Size = New System.Drawing.Size(209, 26)
		Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem9.TextToControlDistance = 0
		Me.LayoutControlItem9.TextVisible = False
		'
		'LayoutControlItem5
		'
		Me.LayoutControlItem5.Control = Me.ed_sdate
		resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
		Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(130, 26)
		Me.LayoutControlItem5.MinSize = New System.Drawing.Size(130, 26)
		Me.LayoutControlItem5.Name = "LayoutControlItem5"
		Me.LayoutControlItem5.Size = New System.Drawing.Size(130, 26)
		Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
		Me.LayoutControlItem5.TextSize = New System.Drawing.Size(31, 13)
		Me.LayoutControlItem5.TextToControlDistance = 5
		'
		'LayoutControlItem4
		'
		Me.LayoutControlItem4.Control = Me.ed_edate
		resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
		Me.LayoutControlItem4.Location = New System.Drawing.Point(130, 0)
		Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(124, 26)
		Me.LayoutControlItem4.MinSize = New System.Drawing.Size(124, 26)
		Me.LayoutControlItem4.Name = "LayoutControlItem4"
		Me.LayoutControlItem4.Size = New System.Drawing.Size(124, 26)
		Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
		Me.LayoutControlItem4.TextSize = New System.Drawing.Size(25, 13)
		Me.LayoutControlItem4.TextToControlDistance = 5
		'
		'LayoutControlGroup5
		'
		resources.ApplyResources(Me.LayoutControlGroup5, "LayoutControlGroup5")
		Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lbl_fdw, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.EmptySpaceItem1})
		Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 51)
		Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
		Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
		Me.LayoutControlGroup5.Size = New System.Drawing.Size(581, 53)
		'
		'lbl_fdw
		'
		Me.lbl_fdw.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lbl_fdw.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.lbl_fdw.AppearanceItemCaption.Image = CType(resources.GetObject("lbl_fdw.AppearanceItemCaption.Image"), System.Drawing.Image)
		Me.lbl_fdw.AppearanceItemCaption.Options.UseTextOptions = True
		Me.lbl_fdw.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.lbl_fdw.Control = Me.ed_fdw
		resources.ApplyResources(Me.lbl_fdw, "lbl_fdw")
		Me.lbl_fdw.Location = New System.Drawing.Point(130, 0)
		Me.lbl_fdw.MaxSize = New System.Drawing.Size(214, 0)
		Me.lbl_fdw.MinSize = New System.Drawing.Size(214, 24)
		Me.lbl_fdw.Name = "lbl_fdw"
		Me.lbl_fdw.Size = New System.Drawing.Size(214, 24)
		Me.lbl_fdw.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.lbl_fdw.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
		Me.lbl_fdw.TextSize = New System.Drawing.Size(133, 13)
		Me.lbl_fdw.TextToControlDistance = 5
		'
		'LayoutControlItem3
		'
		Me.LayoutControlItem3.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControlItem3.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Image"), System.Drawing.Image)
		Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
		Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.LayoutControlItem3.Control = Me.ed_cylcle_tot
		resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
		Me.LayoutControlItem3.Location = New System.Drawing.Point(344, 0)
		Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(150, 0)
		Me.LayoutControlItem3.MinSize = New System.Drawing.Size(150, 24)
		Me.LayoutControlItem3.Name = "LayoutControlItem3"
		Me.LayoutControlItem3.Size = New System.Drawing.Size(150, 24)
		Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
		Me.LayoutControlItem3.TextSize = New System.Drawing.Size(89, 13)
		Me.LayoutControlItem3.TextToControlDistance = 5
		'
		'LayoutControlItem2
		'
		Me.LayoutControlItem2.Control = Me.ed_cylcle_type
		resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
		Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlItem2.Name = "LayoutControlItem2"
		Me.LayoutControlItem2.Size = New System.Drawing.Size(130, 24)
		Me.LayoutControlItem2.TextSize = New System.Drawing.Size(33, 13)
		'
		'EmptySpaceItem1
		'
		Me.EmptySpaceItem1.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
		Me.EmptySpaceItem1.Location = New System.Drawing.Point(494, 0)
		Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
		Me.EmptySpaceItem1.Size = New System.Drawing.Size(77, 24)
		Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem1
		'
		Me.LayoutControlItem1.Control = Me.btn2_next
		resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
		Me.LayoutControlItem1.Location = New System.Drawing.Point(512, 358)
		Me.LayoutControlItem1.MinSize = New System.Drawing.Size(69, 26)
		Me.LayoutControlItem1.Name = "LayoutControlItem1"
		Me.LayoutControlItem1.Size = New System.Drawing.Size(69, 28)
		Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem1.TextToControlDistance = 0
		Me.LayoutControlItem1.TextVisible = False
		'
		'bs_emps
		'
		Me.bs_emps.DataSource = Me.ds
		Me.bs_emps.Position = 0
		'
		'ds
		'
		Me.ds.DataSetName = "ds_pln"
		Me.ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'tc
		'
		resources.ApplyResources(Me.tc, "tc")
		Me.tc.Name = "tc"
		Me.tc.SelectedTabPage = Me.XtraTabPage2
		Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
		'
		'XtraTabPage2
		'
		resources.ApplyResources(Me.XtraTabPage2, "XtraTabPage2")
		Me.XtraTabPage2.Controls.Add(Me.LayoutControl1)
		Me.XtraTabPage2.Name = "XtraTabPage2"
		Me.XtraTabPage2.Tag = "cycles"
		'
		'XtraTabPage3
		'
		resources.ApplyResources(Me.XtraTabPage3, "XtraTabPage3")
		Me.XtraTabPage3.Controls.Add(Me.LayoutControl3)
		Me.XtraTabPage3.Name = "XtraTabPage3"
		Me.XtraTabPage3.Tag = "affect"
		'
		'LayoutControl3
		'
		resources.ApplyResources(Me.LayoutControl3, "LayoutControl3")
		Me.LayoutControl3.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl3.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl3.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl3.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
		Me.LayoutControl3.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl3.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl3.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl3.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
		Me.LayoutControl3.Controls.Add(Me.GridControl1)
		Me.LayoutControl3.Controls.Add(Me.btn_clear_dtype)
		Me.LayoutControl3.Controls.Add(Me.btn3_next)
		Me.LayoutControl3.Controls.Add(Me.btn_add_dtype)
		Me.LayoutControl3.Name = "LayoutControl3"
		Me.LayoutControl3.Root = Me.LayoutControlGroup3
		'
		'GridControl1
		'
		resources.ApplyResources(Me.GridControl1, "GridControl1")
		Me.GridControl1.EmbeddedNavigator.AccessibleDescription = resources.GetString("GridControl1.EmbeddedNavigator.AccessibleDescription")
		Me.GridControl1.EmbeddedNavigator.AccessibleName = resources.GetString("GridControl1.EmbeddedNavigator.AccessibleName")
		Me.GridControl1.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridControl1.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
		Me.GridControl1.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridControl1.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GridControl1.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("GridControl1.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
		Me.GridControl1.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridControl1.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
		Me.GridControl1.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridControl1.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GridControl1.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("GridControl1.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
		Me.GridControl1.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridControl1.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
		Me.GridControl1.EmbeddedNavigator.ToolTip = resources.GetString("GridControl1.EmbeddedNavigator.ToolTip")
		Me.GridControl1.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridControl1.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.GridControl1.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridControl1.EmbeddedNavigator.ToolTipTitle")
		Me.GridControl1.ExternalRepository = Me.pr
		Me.GridControl1.MainView = Me.gv_days
		Me.GridControl1.Name = "GridControl1"
		Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_days})
		'
		'pr
		'
		Me.pr.Items.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.red_day_type})
		'
		'red_day_type
		'
		resources.ApplyResources(Me.red_day_type, "red_day_type")
		Me.red_day_type.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("red_day_type.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.red_day_type.DataSource = Me.bs_dts
		Me.red_day_type.DisplayMember = "dt_lib"
		Me.red_day_type.Name = "red_day_type"
		Me.red_day_type.ShowFooter = False
		Me.red_day_type.ValueMember = "dt_id"
		Me.red_day_type.View = Me.RepositoryItemGridLookUpEdit1View
		'
		'bs_dts
		'
		Me.bs_dts.DataMember = "dts"
		Me.bs_dts.DataSource = Me.ds
		'
		'RepositoryItemGridLookUpEdit1View
		'
		resources.ApplyResources(Me.RepositoryItemGridLookUpEdit1View, "RepositoryItemGridLookUpEdit1View")
		Me.RepositoryItemGridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldt_color, Me.coldt_lib})
		Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
		Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
		Me.RepositoryItemGridLookUpEdit1View.OptionsBehavior.Editable = False
		Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
		Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowColumnHeaders = False
		Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
		Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowIndicator = False
		'
		'coldt_color
		'
		resources.ApplyResources(Me.coldt_color, "coldt_color")
		Me.coldt_color.FieldName = "dt_color"
		Me.coldt_color.MaxWidth = 25
		Me.coldt_color.MinWidth = 25
		Me.coldt_color.Name = "coldt_color"
		'
		'coldt_lib
		'
		resources.ApplyResources(Me.coldt_lib, "coldt_lib")
		Me.coldt_lib.FieldName = "dt_lib"
		Me.coldt_lib.Name = "coldt_lib"
		'
		'gv_days
		'
		resources.ApplyResources(Me.gv_days, "gv_days")
		Me.gv_days.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
		Me.gv_days.GridControl = Me.GridControl1
		Me.gv_days.Name = "gv_days"
		Me.gv_days.OptionsView.ColumnAutoWidth = False
		Me.gv_days.OptionsView.ShowGroupPanel = False
		'
		'GridColumn1
		'
		resources.ApplyResources(Me.GridColumn1, "GridColumn1")
		Me.GridColumn1.FieldName = "d_name"
		Me.GridColumn1.Name = "GridColumn1"
		Me.GridColumn1.OptionsColumn.AllowEdit = False
		Me.GridColumn1.OptionsColumn.ReadOnly = True
		Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
		'
		'GridColumn2
		'
		Me.GridColumn2.AppearanceCell.GradientMode = CType(resources.GetObject("GridColumn2.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.GridColumn2.AppearanceCell.Image = CType(resources.GetObject("GridColumn2.AppearanceCell.Image"), System.Drawing.Image)
		Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn2.AppearanceHeader.GradientMode = CType(resources.GetObject("GridColumn2.AppearanceHeader.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.GridColumn2.AppearanceHeader.Image = CType(resources.GetObject("GridColumn2.AppearanceHeader.Image"), System.Drawing.Image)
		Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		resources.ApplyResources(Me.GridColumn2, "GridColumn2")
		Me.GridColumn2.ColumnEdit = Me.red_day_type
		Me.GridColumn2.FieldName = "dt_id"
		Me.GridColumn2.Name = "GridColumn2"
		Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
		'
		'GridColumn3
		'
		resources.ApplyResources(Me.GridColumn3, "GridColumn3")
		Me.GridColumn3.FieldName = "dt_color"
		Me.GridColumn3.Name = "GridColumn3"
		Me.GridColumn3.OptionsColumn.AllowEdit = False
		Me.GridColumn3.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
		'
		'btn_clear_dtype
		'
		resources.ApplyResources(Me.btn_clear_dtype, "btn_clear_dtype")
		Me.btn_clear_dtype.Image = My.Resources.Resources.DeleteAll
		Me.btn_clear_dtype.Name = "btn_clear_dtype"
		Me.btn_clear_dtype.StyleController = Me.LayoutControl3
		'
		'btn3_next
		'
		resources.ApplyResources(Me.btn3_next, "btn3_next")
		Me.btn3_next.Image = My.Resources.Resources.nav_right_green
		Me.btn3_next.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
		Me.btn3_next.Name = "btn3_next"
		Me.btn3_next.StyleController = Me.LayoutControl3
		'
		'btn_add_dtype
		'
		resources.ApplyResources(Me.btn_add_dtype, "btn_add_dtype")
		Me.btn_add_dtype.Image = My.Resources.Resources.plus_16
		Me.btn_add_dtype.Name = "btn_add_dtype"
		Me.btn_add_dtype.StyleController = Me.LayoutControl3
		'
		'LayoutControlGroup3
		'
		resources.ApplyResources(Me.LayoutControlGroup3, "LayoutControlGroup3")
		Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem11, Me.EmptySpaceItem4, Me.EmptySpaceItem7, Me.LayoutControlItem6, Me.LayoutControlItem24, Me.LayoutControlItem10})
		Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
		Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
		Me.LayoutControlGroup3.Size = New System.Drawing.Size(587, 392)
		Me.LayoutControlGroup3.TextVisible = False
		'
		'LayoutControlItem11
		'
		Me.LayoutControlItem11.Control = Me.btn3_next
		resources.ApplyResources(Me.LayoutControlItem11, "LayoutControlItem11")
		Me.LayoutControlItem11.Location = New System.Drawing.Point(510, 360)
		Me.LayoutControlItem11.MaxSize = New System.Drawing.Size(0, 26)
		Me.LayoutControlItem11.MinSize = New System.Drawing.Size(51, 26)
		Me.LayoutControlItem11.Name = "LayoutControlItem11"
		Me.LayoutControlItem11.Size = New System.Drawing.Size(71, 26)
		Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem11.TextToControlDistance = 0
		Me.LayoutControlItem11.TextVisible = False
		'
		'EmptySpaceItem4
		'
		Me.EmptySpaceItem4.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem4, "EmptySpaceItem4")
		Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 360)
		Me.EmptySpaceItem4.MaxSize = New System.Drawing.Size(0, 26)
		Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(358, 26)
		Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
		Me.EmptySpaceItem4.Size = New System.Drawing.Size(510, 26)
		Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
		'
		'EmptySpaceItem7
		'
		Me.EmptySpaceItem7.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem7, "EmptySpaceItem7")
		Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 0)
		Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
		Me.EmptySpaceItem7.Size = New System.Drawing.Size(417, 26)
		Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem6
		'
		Me.LayoutControlItem6.Control = Me.GridControl1
		resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
		Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 26)
		Me.LayoutControlItem6.Name = "LayoutControlItem6"
		Me.LayoutControlItem6.Size = New System.Drawing.Size(581, 334)
		Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem6.TextToControlDistance = 0
		Me.LayoutControlItem6.TextVisible = False
		'
		'LayoutControlItem24
		'
		Me.LayoutControlItem24.Control = Me.btn_clear_dtype
		resources.ApplyResources(Me.LayoutControlItem24, "LayoutControlItem24")
		Me.LayoutControlItem24.Location = New System.Drawing.Point(487, 0)
		Me.LayoutControlItem24.Name = "LayoutControlItem24"
		Me.LayoutControlItem24.Size = New System.Drawing.Size(94, 26)
		Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem24.TextToControlDistance = 0
		Me.LayoutControlItem24.TextVisible = False
		'
		'LayoutControlItem10
		'
		Me.LayoutControlItem10.Control = Me.btn_add_dtype
		resources.ApplyResources(Me.LayoutControlItem10, "LayoutControlItem10")
		Me.LayoutControlItem10.Location = New System.Drawing.Point(417, 0)
		Me.LayoutControlItem10.Name = "LayoutControlItem10"
		Me.LayoutControlItem10.Size = New System.Drawing.Size(70, 26)
		Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem10.TextToControlDistance = 0
		Me.LayoutControlItem10.TextVisible = False
		'
		'XtraTabPage4
		'
		resources.ApplyResources(Me.XtraTabPage4, "XtraTabPage4")
		Me.XtraTabPage4.Controls.Add(Me.LayoutControl4)
		Me.XtraTabPage4.Name = "XtraTabPage4"
		Me.XtraTabPage4.Tag = "preview"
		'
		'LayoutControl4
		'
		resources.ApplyResources(Me.LayoutControl4, "LayoutControl4")
		Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
		Me.LayoutControl4.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.LayoutControl4.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
		Me.LayoutControl4.Controls.Add(Me.gc_pl_new)
		Me.LayoutControl4.Controls.Add(Me.ed_pl_upd_mthd)
		Me.LayoutControl4.Controls.Add(Me.btn4_next)
		Me.LayoutControl4.Controls.Add(Me.uc_draw22)
		Me.LayoutControl4.Name = "LayoutControl4"
		Me.LayoutControl4.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(392, 215, 250, 350)
		Me.LayoutControl4.Root = Me.LayoutControlGroup4
		'
		'gc_pl_new
		'
		resources.ApplyResources(Me.gc_pl_new, "gc_pl_new")
		Me.gc_pl_new.EmbeddedNavigator.AccessibleDescription = resources.GetString("gc_pl_new.EmbeddedNavigator.AccessibleDescription")
		Me.gc_pl_new.EmbeddedNavigator.AccessibleName = resources.GetString("gc_pl_new.EmbeddedNavigator.AccessibleName")
		Me.gc_pl_new.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
		Me.gc_pl_new.EmbeddedNavigator.Anchor = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.gc_pl_new.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
		Me.gc_pl_new.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
		Me.gc_pl_new.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
		Me.gc_pl_new.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
		Me.gc_pl_new.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
		Me.gc_pl_new.EmbeddedNavigator.ToolTip = resources.GetString("gc_pl_new.EmbeddedNavigator.ToolTip")
		Me.gc_pl_new.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gc_pl_new.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
		Me.gc_pl_new.EmbeddedNavigator.ToolTipTitle = resources.GetString("gc_pl_new.EmbeddedNavigator.ToolTipTitle")
		Me.gc_pl_new.ExternalRepository = Me.pr
		Me.gc_pl_new.MainView = Me.gv_pl_new
		Me.gc_pl_new.Name = "gc_pl_new"
		Me.gc_pl_new.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_pl_new})
		'
		'gv_pl_new
		'
		resources.ApplyResources(Me.gv_pl_new, "gv_pl_new")
		Me.gv_pl_new.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.er, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
		Me.gv_pl_new.GridControl = Me.gc_pl_new
		Me.gv_pl_new.Name = "gv_pl_new"
		Me.gv_pl_new.OptionsView.ColumnAutoWidth = False
		Me.gv_pl_new.OptionsView.ShowGroupPanel = False
		'
		'er
		'
		resources.ApplyResources(Me.er, "er")
		Me.er.FieldName = "d_num"
		Me.er.MaxWidth = 35
		Me.er.MinWidth = 35
		Me.er.Name = "er"
		Me.er.OptionsColumn.AllowEdit = False
		Me.er.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
		'
		'GridColumn5
		'
		resources.ApplyResources(Me.GridColumn5, "GridColumn5")
		Me.GridColumn5.DisplayFormat.FormatString = "dd/MM/yy ddd"
		Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
		Me.GridColumn5.FieldName = "d_date"
		Me.GridColumn5.MinWidth = 10
		Me.GridColumn5.Name = "GridColumn5"
		Me.GridColumn5.OptionsColumn.AllowEdit = False
		Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
		'
		'GridColumn6
		'
		Me.GridColumn6.AppearanceCell.GradientMode = CType(resources.GetObject("GridColumn6.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.GridColumn6.AppearanceCell.Image = CType(resources.GetObject("GridColumn6.AppearanceCell.Image"), System.Drawing.Image)
		Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
		Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.GridColumn6.AppearanceHeader.GradientMode = CType(resources.GetObject("GridColumn6.AppearanceHeader.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
		Me.GridColumn6.AppearanceHeader.Image = CType(resources.GetObject("GridColumn6.AppearanceHeader.Image"), System.Drawing.Image)
		Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
		Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		resources.ApplyResources(Me.GridColumn6, "GridColumn6")
		Me.GridColumn6.ColumnEdit = Me.red_day_type
		Me.GridColumn6.FieldName = "dt_id"
		Me.GridColumn6.Name = "GridColumn6"
		Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
		'
		'GridColumn7
		'
		resources.ApplyResources(Me.GridColumn7, "GridColumn7")
		Me.GridColumn7.FieldName = "dt_color"
		Me.GridColumn7.MaxWidth = 25
		Me.GridColumn7.MinWidth = 25
		Me.GridColumn7.Name = "GridColumn7"
		Me.GridColumn7.OptionsColumn.AllowEdit = False
		Me.GridColumn7.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
		'
		'ed_pl_upd_mthd
		'
		resources.ApplyResources(Me.ed_pl_upd_mthd, "ed_pl_upd_mthd")
		Me.ed_pl_upd_mthd.Name = "ed_pl_upd_mthd"
		Me.ed_pl_upd_mthd.Properties.AccessibleDescription = resources.GetString("ed_pl_upd_mthd.Properties.AccessibleDescription")
		Me.ed_pl_upd_mthd.Properties.AccessibleName = resources.GetString("ed_pl_upd_mthd.Properties.AccessibleName")
		Me.ed_pl_upd_mthd.Properties.AutoHeight = CType(resources.GetObject("ed_pl_upd_mthd.Properties.AutoHeight"), Boolean)
		Me.ed_pl_upd_mthd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_pl_upd_mthd.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
		Me.ed_pl_upd_mthd.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_pl_upd_mthd.Properties.Columns"), resources.GetString("ed_pl_upd_mthd.Properties.Columns1"))})
		Me.ed_pl_upd_mthd.Properties.DisplayMember = "v"
		Me.ed_pl_upd_mthd.Properties.DropDownRows = 2
		Me.ed_pl_upd_mthd.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
		Me.ed_pl_upd_mthd.Properties.NullText = resources.GetString("ed_pl_upd_mthd.Properties.NullText")
		Me.ed_pl_upd_mthd.Properties.NullValuePrompt = resources.GetString("ed_pl_upd_mthd.Properties.NullValuePrompt")
		Me.ed_pl_upd_mthd.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_pl_upd_mthd.Properties.NullValuePromptShowForEmptyValue"), Boolean)
		Me.ed_pl_upd_mthd.Properties.ShowFooter = False
		Me.ed_pl_upd_mthd.Properties.ShowHeader = False
		Me.ed_pl_upd_mthd.Properties.ValueMember = "k"
		Me.ed_pl_upd_mthd.StyleController = Me.LayoutControl4
		'
		'btn4_next
		'
		resources.ApplyResources(Me.btn4_next, "btn4_next")
		Me.btn4_next.Image = My.Resources.Resources.Check_16x16
		Me.btn4_next.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
		Me.btn4_next.Name = "btn4_next"
		Me.btn4_next.StyleController = Me.LayoutControl4
		'
		'uc_draw22
		'
		resources.ApplyResources(Me.uc_draw22, "uc_draw22")
		Me.uc_draw22.Name = "uc_draw22"
		'
		'LayoutControlGroup4
		'
		resources.ApplyResources(Me.LayoutControlGroup4, "LayoutControlGroup4")
		Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem16, Me.EmptySpaceItem5, Me.LayoutControlItem29, Me.EmptySpaceItem9, Me.LayoutControlItem7})
		Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlGroup4.Name = "LayoutControlGroup3"
		Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
		Me.LayoutControlGroup4.Size = New System.Drawing.Size(587, 392)
		Me.LayoutControlGroup4.TextVisible = False
		'
		'LayoutControlItem16
		'
		Me.LayoutControlItem16.Control = Me.btn4_next
		resources.ApplyResources(Me.LayoutControlItem16, "LayoutControlItem16")
		Me.LayoutControlItem16.Location = New System.Drawing.Point(529, 360)
		Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(0, 26)
		Me.LayoutControlItem16.MinSize = New System.Drawing.Size(29, 26)
		Me.LayoutControlItem16.Name = "LayoutControlItem11"
		Me.LayoutControlItem16.Size = New System.Drawing.Size(52, 26)
		Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem16.TextToControlDistance = 0
		Me.LayoutControlItem16.TextVisible = False
		'
		'EmptySpaceItem5
		'
		Me.EmptySpaceItem5.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem5, "EmptySpaceItem5")
		Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 360)
		Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(0, 26)
		Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(104, 26)
		Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
		Me.EmptySpaceItem5.Size = New System.Drawing.Size(529, 26)
		Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem29
		'
		Me.LayoutControlItem29.Control = Me.ed_pl_upd_mthd
		resources.ApplyResources(Me.LayoutControlItem29, "LayoutControlItem29")
		Me.LayoutControlItem29.Location = New System.Drawing.Point(216, 336)
		Me.LayoutControlItem29.MaxSize = New System.Drawing.Size(365, 24)
		Me.LayoutControlItem29.MinSize = New System.Drawing.Size(365, 24)
		Me.LayoutControlItem29.Name = "LayoutControlItem29"
		Me.LayoutControlItem29.Size = New System.Drawing.Size(365, 24)
		Me.LayoutControlItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
		Me.LayoutControlItem29.TextSize = New System.Drawing.Size(43, 13)
		'
		'EmptySpaceItem9
		'
		Me.EmptySpaceItem9.AllowHotTrack = False
		resources.ApplyResources(Me.EmptySpaceItem9, "EmptySpaceItem9")
		Me.EmptySpaceItem9.Location = New System.Drawing.Point(0, 336)
		Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
		Me.EmptySpaceItem9.Size = New System.Drawing.Size(216, 24)
		Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
		'
		'LayoutControlItem7
		'
		Me.LayoutControlItem7.Control = Me.gc_pl_new
		resources.ApplyResources(Me.LayoutControlItem7, "LayoutControlItem7")
		Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
		Me.LayoutControlItem7.Name = "LayoutControlItem7"
		Me.LayoutControlItem7.Size = New System.Drawing.Size(581, 336)
		Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
		Me.LayoutControlItem7.TextToControlDistance = 0
		Me.LayoutControlItem7.TextVisible = False
		'
		'bs_empinfos
		'
		Me.bs_empinfos.DataSource = Me.ds
		Me.bs_empinfos.Position = 0
		'
		'ta_pls
		'
		Me.ta_pls.ClearBeforeFill = True
		'
		'ta_dts
		'
		Me.ta_dts.ClearBeforeFill = True
		'
		'uc_pln
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.tc)
		Me.Name = "uc_pln"
		CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.LayoutControl1.ResumeLayout(False)
		CType(Me.ed_cylcle_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_edate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_edate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_sdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_sdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_fdw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_cylcle_tot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lbl_fdw, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bs_emps, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tc, System.ComponentModel.ISupportInitialize).EndInit()
		Me.tc.ResumeLayout(False)
		Me.XtraTabPage2.ResumeLayout(False)
		Me.XtraTabPage3.ResumeLayout(False)
		CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.LayoutControl3.ResumeLayout(False)
		CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.red_day_type, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bs_dts, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gv_days, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
		Me.XtraTabPage4.ResumeLayout(False)
		CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.LayoutControl4.ResumeLayout(False)
		CType(Me.gc_pl_new, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.gv_pl_new, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ed_pl_upd_mthd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bs_empinfos, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
