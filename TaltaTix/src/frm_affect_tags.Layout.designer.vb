Partial Class frm_affect_tags
    Inherits DevExpress.XtraEditors.XtraForm

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_affect_tags))
      Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
      Me.tc = New DevExpress.XtraTab.XtraTabControl
      Me.tp_ordre = New DevExpress.XtraTab.XtraTabPage
      Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
      Me.ed_tol2 = New DevExpress.XtraEditors.TimeEdit
      Me.ed_tol = New DevExpress.XtraEditors.TimeEdit
      Me.ed_length1 = New DevExpress.XtraEditors.TimeEdit
      Me.ed_etime = New DevExpress.XtraEditors.TimeEdit
      Me.ed_stime = New DevExpress.XtraEditors.TimeEdit
      Me.ed_length2 = New DevExpress.XtraEditors.TimeEdit
      Me.ch_no_order = New DevExpress.XtraEditors.CheckEdit
      Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
      Me.ch_first_last = New DevExpress.XtraEditors.CheckEdit
      Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton
      Me.ch_first = New DevExpress.XtraEditors.CheckEdit
      Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
      Me.btn_affect = New DevExpress.XtraEditors.SimpleButton
      Me.gc_tags2 = New DevExpress.XtraGrid.GridControl
      Me.bs_tags = New System.Windows.Forms.BindingSource(Me.components)
      Me.Ds_paths = New PrireNo.ds_paths
      Me.gv_tags1 = New DevExpress.XtraGrid.Views.Grid.GridView
      Me.colt_lib = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colt_num = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colt_desc1 = New DevExpress.XtraGrid.Columns.GridColumn
      Me.gc_order = New DevExpress.XtraGrid.GridControl
      Me.bs_order = New System.Windows.Forms.BindingSource(Me.components)
      Me.gv_order = New DevExpress.XtraGrid.Views.Grid.GridView
      Me.colt_lib3 = New DevExpress.XtraGrid.Columns.GridColumn
      Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
      Me.btn_remove = New DevExpress.XtraEditors.SimpleButton
      Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_length2 = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_stime = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_etime = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_length1 = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_tol = New DevExpress.XtraLayout.LayoutControlItem
      Me.lc_tol2 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem14 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem16 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.tp_time = New DevExpress.XtraTab.XtraTabPage
      Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
      Me.btn_edit = New DevExpress.XtraEditors.SimpleButton
      Me.ed_path_length = New DevExpress.XtraEditors.TextEdit
      Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
      Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
      Me.btn_affect_tags = New DevExpress.XtraEditors.SimpleButton
      Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
      Me.gc_tags = New DevExpress.XtraGrid.GridControl
      Me.bs_tagss = New System.Windows.Forms.BindingSource(Me.components)
      Me.Ds_tags = New PrireNo.ds_tags
      Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
      Me.colt_lib1 = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colt_num1 = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colt_desc = New DevExpress.XtraGrid.Columns.GridColumn
      Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
      Me.gc_p2t = New DevExpress.XtraGrid.GridControl
      Me.bs_time = New System.Windows.Forms.BindingSource(Me.components)
      Me.gv_p2t = New DevExpress.XtraGrid.Views.Grid.GridView
      Me.colpt_tol = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colt_lib2 = New DevExpress.XtraGrid.Columns.GridColumn
      Me.colpt_dtime = New DevExpress.XtraGrid.Columns.GridColumn
      Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
      Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem
      Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
      Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
      Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
      Me.bs_path2tags1 = New System.Windows.Forms.BindingSource(Me.components)
      Me.ta_tags = New CRDal.ds_pathsTableAdapters.tagsTableAdapter
      Me.ta_path2tags = New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
      Me.ta_tagss = New CRDal.ds_tagsTableAdapters.tagsTableAdapter
      CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.LayoutControl2.SuspendLayout()
      CType(Me.tc, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tc.SuspendLayout()
      Me.tp_ordre.SuspendLayout()
      CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.LayoutControl3.SuspendLayout()
      CType(Me.ed_tol2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ed_tol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ed_length1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ed_etime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ed_stime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ed_length2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ch_no_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ch_first_last.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.ch_first.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gc_tags2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.bs_tags, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gv_tags1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gc_order, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.bs_order, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gv_order, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_length2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_stime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_etime, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_length1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_tol, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.lc_tol2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.tp_time.SuspendLayout()
      CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.LayoutControl1.SuspendLayout()
      CType(Me.ed_path_length.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gc_tags, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.bs_tagss, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gc_p2t, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.bs_time, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.gv_p2t, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.bs_path2tags1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'LayoutControl2
      '
      Me.LayoutControl2.Controls.Add(Me.tc)
      Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
      Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControl2.Name = "LayoutControl2"
      Me.LayoutControl2.Root = Me.LayoutControlGroup2
      Me.LayoutControl2.Size = New System.Drawing.Size(724, 407)
      Me.LayoutControl2.TabIndex = 1
      Me.LayoutControl2.Text = "LayoutControl2"
      '
      'tc
      '
      Me.tc.Location = New System.Drawing.Point(2, 2)
      Me.tc.Name = "tc"
      Me.tc.SelectedTabPage = Me.tp_ordre
      Me.tc.Size = New System.Drawing.Size(720, 403)
      Me.tc.TabIndex = 16
      Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tp_ordre, Me.tp_time})
      '
      'tp_ordre
      '
      Me.tp_ordre.Controls.Add(Me.LayoutControl3)
      Me.tp_ordre.Name = "tp_ordre"
      Me.tp_ordre.Size = New System.Drawing.Size(715, 377)
      Me.tp_ordre.Text = "Affectation par ordre"
      '
      'LayoutControl3
      '
      Me.LayoutControl3.Controls.Add(Me.ed_tol2)
      Me.LayoutControl3.Controls.Add(Me.ed_tol)
      Me.LayoutControl3.Controls.Add(Me.ed_length1)
      Me.LayoutControl3.Controls.Add(Me.ed_etime)
      Me.LayoutControl3.Controls.Add(Me.ed_stime)
      Me.LayoutControl3.Controls.Add(Me.ed_length2)
      Me.LayoutControl3.Controls.Add(Me.ch_no_order)
      Me.LayoutControl3.Controls.Add(Me.SimpleButton6)
      Me.LayoutControl3.Controls.Add(Me.ch_first_last)
      Me.LayoutControl3.Controls.Add(Me.SimpleButton7)
      Me.LayoutControl3.Controls.Add(Me.ch_first)
      Me.LayoutControl3.Controls.Add(Me.SimpleButton4)
      Me.LayoutControl3.Controls.Add(Me.btn_affect)
      Me.LayoutControl3.Controls.Add(Me.gc_tags2)
      Me.LayoutControl3.Controls.Add(Me.gc_order)
      Me.LayoutControl3.Controls.Add(Me.SimpleButton5)
      Me.LayoutControl3.Controls.Add(Me.btn_remove)
      Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
      Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControl3.Name = "LayoutControl3"
      Me.LayoutControl3.Root = Me.LayoutControlGroup6
      Me.LayoutControl3.Size = New System.Drawing.Size(715, 377)
      Me.LayoutControl3.TabIndex = 0
      Me.LayoutControl3.Text = "LayoutControl3"
      '
      'ed_tol2
      '
      Me.ed_tol2.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_tol2.Location = New System.Drawing.Point(659, 326)
      Me.ed_tol2.Name = "ed_tol2"
      Me.ed_tol2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_tol2.Properties.Mask.EditMask = "t"
      Me.ed_tol2.Size = New System.Drawing.Size(51, 20)
      Me.ed_tol2.StyleController = Me.LayoutControl3
      Me.ed_tol2.TabIndex = 35
      '
      'ed_tol
      '
      Me.ed_tol.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_tol.Location = New System.Drawing.Point(544, 302)
      Me.ed_tol.Name = "ed_tol"
      Me.ed_tol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_tol.Properties.Mask.EditMask = "t"
      Me.ed_tol.Size = New System.Drawing.Size(166, 20)
      Me.ed_tol.StyleController = Me.LayoutControl3
      Me.ed_tol.TabIndex = 34
      '
      'ed_length1
      '
      Me.ed_length1.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_length1.Location = New System.Drawing.Point(335, 278)
      Me.ed_length1.Name = "ed_length1"
      Me.ed_length1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_length1.Properties.Mask.EditMask = "t"
      Me.ed_length1.Size = New System.Drawing.Size(99, 20)
      Me.ed_length1.StyleController = Me.LayoutControl3
      Me.ed_length1.TabIndex = 33
      '
      'ed_etime
      '
      Me.ed_etime.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_etime.Location = New System.Drawing.Point(496, 326)
      Me.ed_etime.Name = "ed_etime"
      Me.ed_etime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_etime.Properties.Mask.EditMask = "t"
      Me.ed_etime.Size = New System.Drawing.Size(53, 20)
      Me.ed_etime.StyleController = Me.LayoutControl3
      Me.ed_etime.TabIndex = 32
      '
      'ed_stime
      '
      Me.ed_stime.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_stime.Location = New System.Drawing.Point(335, 326)
      Me.ed_stime.Name = "ed_stime"
      Me.ed_stime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_stime.Properties.Mask.EditMask = "t"
      Me.ed_stime.Properties.ReadOnly = True
      Me.ed_stime.Size = New System.Drawing.Size(51, 20)
      Me.ed_stime.StyleController = Me.LayoutControl3
      Me.ed_stime.TabIndex = 31
      '
      'ed_length2
      '
      Me.ed_length2.EditValue = New Date(2010, 1, 29, 0, 0, 0, 0)
      Me.ed_length2.Location = New System.Drawing.Point(335, 302)
      Me.ed_length2.Name = "ed_length2"
      Me.ed_length2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
      Me.ed_length2.Properties.Mask.EditMask = "t"
      Me.ed_length2.Size = New System.Drawing.Size(99, 20)
      Me.ed_length2.StyleController = Me.LayoutControl3
      Me.ed_length2.TabIndex = 30
      '
      'ch_no_order
      '
      Me.ch_no_order.Location = New System.Drawing.Point(5, 278)
      Me.ch_no_order.Name = "ch_no_order"
      Me.ch_no_order.Properties.Caption = "Ignorer l'ordre"
      Me.ch_no_order.Size = New System.Drawing.Size(220, 19)
      Me.ch_no_order.StyleController = Me.LayoutControl3
      Me.ch_no_order.TabIndex = 29
      '
      'SimpleButton6
      '
      Me.SimpleButton6.Image = My.Resources.Resources.Check_16x16
      Me.SimpleButton6.Location = New System.Drawing.Point(599, 353)
      Me.SimpleButton6.Name = "SimpleButton6"
      Me.SimpleButton6.Size = New System.Drawing.Size(43, 22)
      Me.SimpleButton6.StyleController = Me.LayoutControl3
      Me.SimpleButton6.TabIndex = 18
      Me.SimpleButton6.Text = "Ok"
      '
      'ch_first_last
      '
      Me.ch_first_last.Location = New System.Drawing.Point(5, 326)
      Me.ch_first_last.Name = "ch_first_last"
      Me.ch_first_last.Properties.Caption = "le premier point et le dernier est en ordre"
      Me.ch_first_last.Size = New System.Drawing.Size(220, 19)
      Me.ch_first_last.StyleController = Me.LayoutControl3
      Me.ch_first_last.TabIndex = 28
      '
      'SimpleButton7
      '
      Me.SimpleButton7.Image = My.Resources.Resources.Cancel_16x16
      Me.SimpleButton7.Location = New System.Drawing.Point(646, 353)
      Me.SimpleButton7.Name = "SimpleButton7"
      Me.SimpleButton7.Size = New System.Drawing.Size(67, 22)
      Me.SimpleButton7.StyleController = Me.LayoutControl3
      Me.SimpleButton7.TabIndex = 19
      Me.SimpleButton7.Text = "Annuler"
      '
      'ch_first
      '
      Me.ch_first.Location = New System.Drawing.Point(5, 302)
      Me.ch_first.Name = "ch_first"
      Me.ch_first.Properties.Caption = "le premier point est en ordre"
      Me.ch_first.Size = New System.Drawing.Size(220, 19)
      Me.ch_first.StyleController = Me.LayoutControl3
      Me.ch_first.TabIndex = 27
      '
      'SimpleButton4
      '
      Me.SimpleButton4.Image = My.Resources.Resources.up
      Me.SimpleButton4.Location = New System.Drawing.Point(520, 222)
      Me.SimpleButton4.Name = "SimpleButton4"
      Me.SimpleButton4.Size = New System.Drawing.Size(34, 30)
      Me.SimpleButton4.StyleController = Me.LayoutControl3
      Me.SimpleButton4.TabIndex = 24
      '
      'btn_affect
      '
      Me.btn_affect.Image = My.Resources.Resources.rigth
      Me.btn_affect.Location = New System.Drawing.Point(339, 87)
      Me.btn_affect.Name = "btn_affect"
      Me.btn_affect.Size = New System.Drawing.Size(34, 30)
      Me.btn_affect.StyleController = Me.LayoutControl3
      Me.btn_affect.TabIndex = 20
      '
      'gc_tags2
      '
      Me.gc_tags2.DataSource = Me.bs_tags
      Me.gc_tags2.Location = New System.Drawing.Point(5, 24)
      Me.gc_tags2.MainView = Me.gv_tags1
      Me.gc_tags2.Name = "gc_tags2"
      Me.gc_tags2.Size = New System.Drawing.Size(327, 191)
      Me.gc_tags2.TabIndex = 4
      Me.gc_tags2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_tags1})
      '
      'bs_tags
      '
      Me.bs_tags.DataMember = "tags"
      Me.bs_tags.DataSource = Me.Ds_paths
      '
      'Ds_paths
      '
      Me.Ds_paths.DataSetName = "ds_paths"
      Me.Ds_paths.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'gv_tags1
      '
      Me.gv_tags1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_lib, Me.colt_num, Me.colt_desc1})
      Me.gv_tags1.GridControl = Me.gc_tags2
      Me.gv_tags1.Name = "gv_tags1"
      Me.gv_tags1.OptionsView.ShowGroupPanel = False
      '
      'colt_lib
      '
      Me.colt_lib.Caption = "Libellé"
      Me.colt_lib.FieldName = "t_lib"
      Me.colt_lib.Name = "colt_lib"
      Me.colt_lib.OptionsColumn.AllowEdit = False
      Me.colt_lib.Visible = True
      Me.colt_lib.VisibleIndex = 0
      '
      'colt_num
      '
      Me.colt_num.Caption = "Numéro"
      Me.colt_num.FieldName = "t_num"
      Me.colt_num.Name = "colt_num"
      Me.colt_num.OptionsColumn.AllowEdit = False
      Me.colt_num.Visible = True
      Me.colt_num.VisibleIndex = 1
      '
      'colt_desc1
      '
      Me.colt_desc1.Caption = "Description"
      Me.colt_desc1.FieldName = "t_desc"
      Me.colt_desc1.Name = "colt_desc1"
      Me.colt_desc1.OptionsColumn.AllowEdit = False
      Me.colt_desc1.Visible = True
      Me.colt_desc1.VisibleIndex = 2
      '
      'gc_order
      '
      Me.gc_order.DataSource = Me.bs_order
      Me.gc_order.Location = New System.Drawing.Point(380, 24)
      Me.gc_order.MainView = Me.gv_order
      Me.gc_order.Name = "gc_order"
      Me.gc_order.Size = New System.Drawing.Size(330, 191)
      Me.gc_order.TabIndex = 22
      Me.gc_order.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_order})
      '
      'bs_order
      '
      Me.bs_order.DataMember = "p_tags"
      Me.bs_order.DataSource = Me.Ds_paths
      '
      'gv_order
      '
      Me.gv_order.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_lib3})
      Me.gv_order.GridControl = Me.gc_order
      Me.gv_order.Name = "gv_order"
      Me.gv_order.OptionsBehavior.Editable = False
      Me.gv_order.OptionsView.ShowGroupPanel = False
      '
      'colt_lib3
      '
      Me.colt_lib3.Caption = "Libellé"
      Me.colt_lib3.FieldName = "t_lib"
      Me.colt_lib3.Name = "colt_lib3"
      Me.colt_lib3.Visible = True
      Me.colt_lib3.VisibleIndex = 0
      '
      'SimpleButton5
      '
      Me.SimpleButton5.Image = My.Resources.Resources.down
      Me.SimpleButton5.Location = New System.Drawing.Point(558, 222)
      Me.SimpleButton5.Name = "SimpleButton5"
      Me.SimpleButton5.Size = New System.Drawing.Size(34, 30)
      Me.SimpleButton5.StyleController = Me.LayoutControl3
      Me.SimpleButton5.TabIndex = 23
      '
      'btn_remove
      '
      Me.btn_remove.Image = My.Resources.Resources.left
      Me.btn_remove.Location = New System.Drawing.Point(339, 121)
      Me.btn_remove.Name = "btn_remove"
      Me.btn_remove.Size = New System.Drawing.Size(34, 30)
      Me.btn_remove.StyleController = Me.LayoutControl3
      Me.btn_remove.TabIndex = 21
      '
      'LayoutControlGroup6
      '
      Me.LayoutControlGroup6.CustomizationFormText = "LayoutControlGroup6"
      Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
      Me.LayoutControlGroup6.GroupBordersVisible = False
      Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup7, Me.LayoutControlGroup1, Me.LayoutControlItem21, Me.LayoutControlItem20, Me.EmptySpaceItem12, Me.LayoutControlItem14, Me.EmptySpaceItem7, Me.LayoutControlItem15, Me.EmptySpaceItem11, Me.LayoutControlGroup5, Me.LayoutControlItem11, Me.EmptySpaceItem16, Me.LayoutControlItem12, Me.EmptySpaceItem6})
      Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
      Me.LayoutControlGroup6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup6.Size = New System.Drawing.Size(715, 377)
      Me.LayoutControlGroup6.Text = "LayoutControlGroup6"
      Me.LayoutControlGroup6.TextVisible = False
      '
      'LayoutControlGroup7
      '
      Me.LayoutControlGroup7.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LayoutControlGroup7.AppearanceGroup.Options.UseFont = True
      Me.LayoutControlGroup7.CustomizationFormText = "Liste des tags disponibles :"
      Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10})
      Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
      Me.LayoutControlGroup7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup7.Size = New System.Drawing.Size(337, 220)
      Me.LayoutControlGroup7.Text = "Liste des tags disponibles :"
      '
      'LayoutControlItem10
      '
      Me.LayoutControlItem10.Control = Me.gc_tags2
      Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
      Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem10.Name = "LayoutControlItem10"
      Me.LayoutControlItem10.Size = New System.Drawing.Size(331, 195)
      Me.LayoutControlItem10.Text = "LayoutControlItem10"
      Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem10.TextToControlDistance = 0
      Me.LayoutControlItem10.TextVisible = False
      '
      'LayoutControlGroup1
      '
      Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
      Me.LayoutControlGroup1.CustomizationFormText = "Options :"
      Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18, Me.LayoutControlItem19, Me.lc_length2, Me.lc_stime, Me.lc_etime, Me.LayoutControlItem16, Me.lc_length1, Me.lc_tol, Me.lc_tol2, Me.EmptySpaceItem14})
      Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 254)
      Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
      Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup1.Size = New System.Drawing.Size(715, 97)
      Me.LayoutControlGroup1.Text = "Options :"
      '
      'LayoutControlItem18
      '
      Me.LayoutControlItem18.Control = Me.ch_first
      Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
      Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 24)
      Me.LayoutControlItem18.Name = "LayoutControlItem18"
      Me.LayoutControlItem18.Size = New System.Drawing.Size(224, 24)
      Me.LayoutControlItem18.Text = "LayoutControlItem18"
      Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem18.TextToControlDistance = 0
      Me.LayoutControlItem18.TextVisible = False
      '
      'LayoutControlItem19
      '
      Me.LayoutControlItem19.Control = Me.ch_first_last
      Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
      Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 48)
      Me.LayoutControlItem19.Name = "LayoutControlItem19"
      Me.LayoutControlItem19.Size = New System.Drawing.Size(224, 24)
      Me.LayoutControlItem19.Text = "LayoutControlItem19"
      Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem19.TextToControlDistance = 0
      Me.LayoutControlItem19.TextVisible = False
      '
      'lc_length2
      '
      Me.lc_length2.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_length2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_length2.Control = Me.ed_length2
      Me.lc_length2.CustomizationFormText = "Longueur du chemin :"
      Me.lc_length2.Location = New System.Drawing.Point(224, 24)
      Me.lc_length2.Name = "lc_length2"
      Me.lc_length2.Size = New System.Drawing.Size(209, 24)
      Me.lc_length2.Text = "Longueur du chemin :"
      Me.lc_length2.TextSize = New System.Drawing.Size(103, 13)
      '
      'lc_stime
      '
      Me.lc_stime.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_stime.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_stime.Control = Me.ed_stime
      Me.lc_stime.CustomizationFormText = "Début de chemin :"
      Me.lc_stime.Location = New System.Drawing.Point(224, 48)
      Me.lc_stime.Name = "lc_stime"
      Me.lc_stime.Size = New System.Drawing.Size(161, 24)
      Me.lc_stime.Text = "Début de chemin :"
      Me.lc_stime.TextSize = New System.Drawing.Size(103, 13)
      '
      'lc_etime
      '
      Me.lc_etime.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_etime.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_etime.Control = Me.ed_etime
      Me.lc_etime.CustomizationFormText = "Fin du chemin :"
      Me.lc_etime.Location = New System.Drawing.Point(385, 48)
      Me.lc_etime.Name = "lc_etime"
      Me.lc_etime.Size = New System.Drawing.Size(163, 24)
      Me.lc_etime.Text = "Fin du chemin :"
      Me.lc_etime.TextSize = New System.Drawing.Size(103, 13)
      '
      'LayoutControlItem16
      '
      Me.LayoutControlItem16.Control = Me.ch_no_order
      Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
      Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem16.Name = "LayoutControlItem16"
      Me.LayoutControlItem16.Size = New System.Drawing.Size(224, 24)
      Me.LayoutControlItem16.Text = "LayoutControlItem16"
      Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem16.TextToControlDistance = 0
      Me.LayoutControlItem16.TextVisible = False
      '
      'lc_length1
      '
      Me.lc_length1.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_length1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_length1.Control = Me.ed_length1
      Me.lc_length1.CustomizationFormText = "Longueur du chemin :"
      Me.lc_length1.Location = New System.Drawing.Point(224, 0)
      Me.lc_length1.Name = "lc_length1"
      Me.lc_length1.Size = New System.Drawing.Size(209, 24)
      Me.lc_length1.Text = "Longueur du chemin :"
      Me.lc_length1.TextSize = New System.Drawing.Size(103, 13)
      '
      'lc_tol
      '
      Me.lc_tol.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_tol.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_tol.Control = Me.ed_tol
      Me.lc_tol.CustomizationFormText = "Tolérence :"
      Me.lc_tol.Location = New System.Drawing.Point(433, 24)
      Me.lc_tol.Name = "lc_tol"
      Me.lc_tol.Size = New System.Drawing.Size(276, 24)
      Me.lc_tol.Text = "Tolérence :"
      Me.lc_tol.TextSize = New System.Drawing.Size(103, 13)
      '
      'lc_tol2
      '
      Me.lc_tol2.AppearanceItemCaption.Options.UseTextOptions = True
      Me.lc_tol2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
      Me.lc_tol2.Control = Me.ed_tol2
      Me.lc_tol2.CustomizationFormText = "Tolérence :"
      Me.lc_tol2.Location = New System.Drawing.Point(548, 48)
      Me.lc_tol2.Name = "lc_tol2"
      Me.lc_tol2.Size = New System.Drawing.Size(161, 24)
      Me.lc_tol2.Text = "Tolérence :"
      Me.lc_tol2.TextSize = New System.Drawing.Size(103, 13)
      '
      'EmptySpaceItem14
      '
      Me.EmptySpaceItem14.AllowHotTrack = False
      Me.EmptySpaceItem14.CustomizationFormText = "EmptySpaceItem14"
      Me.EmptySpaceItem14.Location = New System.Drawing.Point(433, 0)
      Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
      Me.EmptySpaceItem14.Size = New System.Drawing.Size(276, 24)
      Me.EmptySpaceItem14.Text = "EmptySpaceItem14"
      Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem21
      '
      Me.LayoutControlItem21.Control = Me.SimpleButton6
      Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
      Me.LayoutControlItem21.Location = New System.Drawing.Point(597, 351)
      Me.LayoutControlItem21.Name = "LayoutControlItem21"
      Me.LayoutControlItem21.Size = New System.Drawing.Size(47, 26)
      Me.LayoutControlItem21.Text = "LayoutControlItem21"
      Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem21.TextToControlDistance = 0
      Me.LayoutControlItem21.TextVisible = False
      '
      'LayoutControlItem20
      '
      Me.LayoutControlItem20.Control = Me.SimpleButton7
      Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
      Me.LayoutControlItem20.Location = New System.Drawing.Point(644, 351)
      Me.LayoutControlItem20.Name = "LayoutControlItem20"
      Me.LayoutControlItem20.Size = New System.Drawing.Size(71, 26)
      Me.LayoutControlItem20.Text = "LayoutControlItem20"
      Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem20.TextToControlDistance = 0
      Me.LayoutControlItem20.TextVisible = False
      '
      'EmptySpaceItem12
      '
      Me.EmptySpaceItem12.AllowHotTrack = False
      Me.EmptySpaceItem12.CustomizationFormText = "EmptySpaceItem12"
      Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 351)
      Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
      Me.EmptySpaceItem12.Size = New System.Drawing.Size(597, 26)
      Me.EmptySpaceItem12.Text = "EmptySpaceItem12"
      Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem14
      '
      Me.LayoutControlItem14.Control = Me.SimpleButton4
      Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
      Me.LayoutControlItem14.Location = New System.Drawing.Point(518, 220)
      Me.LayoutControlItem14.Name = "LayoutControlItem14"
      Me.LayoutControlItem14.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem14.Text = "LayoutControlItem14"
      Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem14.TextToControlDistance = 0
      Me.LayoutControlItem14.TextVisible = False
      '
      'EmptySpaceItem7
      '
      Me.EmptySpaceItem7.AllowHotTrack = False
      Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
      Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 220)
      Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(104, 24)
      Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
      Me.EmptySpaceItem7.Size = New System.Drawing.Size(518, 34)
      Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
      Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
      Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem15
      '
      Me.LayoutControlItem15.Control = Me.SimpleButton5
      Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
      Me.LayoutControlItem15.Location = New System.Drawing.Point(556, 220)
      Me.LayoutControlItem15.MinSize = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem15.Name = "LayoutControlItem15"
      Me.LayoutControlItem15.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
      Me.LayoutControlItem15.Text = "LayoutControlItem15"
      Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem15.TextToControlDistance = 0
      Me.LayoutControlItem15.TextVisible = False
      '
      'EmptySpaceItem11
      '
      Me.EmptySpaceItem11.AllowHotTrack = False
      Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
      Me.EmptySpaceItem11.Location = New System.Drawing.Point(594, 220)
      Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
      Me.EmptySpaceItem11.Size = New System.Drawing.Size(121, 34)
      Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
      Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlGroup5
      '
      Me.LayoutControlGroup5.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LayoutControlGroup5.AppearanceGroup.Options.UseFont = True
      Me.LayoutControlGroup5.CustomizationFormText = "Tags ajoutés :"
      Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13})
      Me.LayoutControlGroup5.Location = New System.Drawing.Point(375, 0)
      Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
      Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup5.Size = New System.Drawing.Size(340, 220)
      Me.LayoutControlGroup5.Text = "Tags ajoutés :"
      '
      'LayoutControlItem13
      '
      Me.LayoutControlItem13.Control = Me.gc_order
      Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
      Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem13.Name = "LayoutControlItem13"
      Me.LayoutControlItem13.Size = New System.Drawing.Size(334, 195)
      Me.LayoutControlItem13.Text = "LayoutControlItem13"
      Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem13.TextToControlDistance = 0
      Me.LayoutControlItem13.TextVisible = False
      '
      'LayoutControlItem11
      '
      Me.LayoutControlItem11.Control = Me.btn_remove
      Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
      Me.LayoutControlItem11.Location = New System.Drawing.Point(337, 119)
      Me.LayoutControlItem11.Name = "LayoutControlItem11"
      Me.LayoutControlItem11.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem11.Text = "LayoutControlItem11"
      Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem11.TextToControlDistance = 0
      Me.LayoutControlItem11.TextVisible = False
      '
      'EmptySpaceItem16
      '
      Me.EmptySpaceItem16.AllowHotTrack = False
      Me.EmptySpaceItem16.CustomizationFormText = "EmptySpaceItem16"
      Me.EmptySpaceItem16.Location = New System.Drawing.Point(337, 0)
      Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
      Me.EmptySpaceItem16.Size = New System.Drawing.Size(38, 85)
      Me.EmptySpaceItem16.Text = "EmptySpaceItem16"
      Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem12
      '
      Me.LayoutControlItem12.Control = Me.btn_affect
      Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
      Me.LayoutControlItem12.Location = New System.Drawing.Point(337, 85)
      Me.LayoutControlItem12.Name = "LayoutControlItem12"
      Me.LayoutControlItem12.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem12.Text = "LayoutControlItem12"
      Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem12.TextToControlDistance = 0
      Me.LayoutControlItem12.TextVisible = False
      '
      'EmptySpaceItem6
      '
      Me.EmptySpaceItem6.AllowHotTrack = False
      Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
      Me.EmptySpaceItem6.Location = New System.Drawing.Point(337, 153)
      Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
      Me.EmptySpaceItem6.Size = New System.Drawing.Size(38, 67)
      Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
      Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
      '
      'tp_time
      '
      Me.tp_time.Controls.Add(Me.LayoutControl1)
      Me.tp_time.Name = "tp_time"
      Me.tp_time.Size = New System.Drawing.Size(714, 375)
      Me.tp_time.Text = "Affectation par temps"
      '
      'LayoutControl1
      '
      Me.LayoutControl1.Controls.Add(Me.btn_edit)
      Me.LayoutControl1.Controls.Add(Me.ed_path_length)
      Me.LayoutControl1.Controls.Add(Me.btn_cancel)
      Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
      Me.LayoutControl1.Controls.Add(Me.btn_affect_tags)
      Me.LayoutControl1.Controls.Add(Me.btn_valid)
      Me.LayoutControl1.Controls.Add(Me.gc_tags)
      Me.LayoutControl1.Controls.Add(Me.gc_p2t)
      Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControl1.Name = "LayoutControl1"
      Me.LayoutControl1.Root = Me.LayoutControlGroup3
      Me.LayoutControl1.Size = New System.Drawing.Size(714, 375)
      Me.LayoutControl1.TabIndex = 5
      Me.LayoutControl1.Text = "LayoutControl1"
      '
      'btn_edit
      '
      Me.btn_edit.Image = My.Resources.Resources.pencil_16
      Me.btn_edit.Location = New System.Drawing.Point(654, 325)
      Me.btn_edit.Name = "btn_edit"
      Me.btn_edit.Size = New System.Drawing.Size(58, 22)
      Me.btn_edit.StyleController = Me.LayoutControl1
      Me.btn_edit.TabIndex = 21
      Me.btn_edit.Text = "Editer"
      '
      'ed_path_length
      '
      Me.ed_path_length.Location = New System.Drawing.Point(108, 325)
      Me.ed_path_length.Name = "ed_path_length"
      Me.ed_path_length.Properties.ReadOnly = True
      Me.ed_path_length.Size = New System.Drawing.Size(64, 20)
      Me.ed_path_length.StyleController = Me.LayoutControl1
      Me.ed_path_length.TabIndex = 20
      '
      'btn_cancel
      '
      Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
      Me.btn_cancel.Location = New System.Drawing.Point(645, 351)
      Me.btn_cancel.Name = "btn_cancel"
      Me.btn_cancel.Size = New System.Drawing.Size(67, 22)
      Me.btn_cancel.StyleController = Me.LayoutControl1
      Me.btn_cancel.TabIndex = 17
      Me.btn_cancel.Text = "Annuler"
      '
      'SimpleButton1
      '
      Me.SimpleButton1.Image = My.Resources.Resources.left
      Me.SimpleButton1.Location = New System.Drawing.Point(306, 157)
      Me.SimpleButton1.Name = "SimpleButton1"
      Me.SimpleButton1.Size = New System.Drawing.Size(34, 30)
      Me.SimpleButton1.StyleController = Me.LayoutControl1
      Me.SimpleButton1.TabIndex = 19
      '
      'btn_affect_tags
      '
      Me.btn_affect_tags.Image = My.Resources.Resources.rigth
      Me.btn_affect_tags.Location = New System.Drawing.Point(306, 123)
      Me.btn_affect_tags.Name = "btn_affect_tags"
      Me.btn_affect_tags.Size = New System.Drawing.Size(34, 30)
      Me.btn_affect_tags.StyleController = Me.LayoutControl1
      Me.btn_affect_tags.TabIndex = 18
      '
      'btn_valid
      '
      Me.btn_valid.Image = My.Resources.Resources.Check_16x16
      Me.btn_valid.Location = New System.Drawing.Point(598, 351)
      Me.btn_valid.Name = "btn_valid"
      Me.btn_valid.Size = New System.Drawing.Size(43, 22)
      Me.btn_valid.StyleController = Me.LayoutControl1
      Me.btn_valid.TabIndex = 16
      Me.btn_valid.Text = "Ok"
      '
      'gc_tags
      '
      Me.gc_tags.DataSource = Me.bs_tagss
      Me.gc_tags.Location = New System.Drawing.Point(5, 24)
      Me.gc_tags.MainView = Me.GridView4
      Me.gc_tags.Name = "gc_tags"
      Me.gc_tags.Size = New System.Drawing.Size(294, 294)
      Me.gc_tags.TabIndex = 4
      Me.gc_tags.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.GridView5})
      '
      'bs_tagss
      '
      Me.bs_tagss.DataMember = "tags"
      Me.bs_tagss.DataSource = Me.Ds_tags
      '
      'Ds_tags
      '
      Me.Ds_tags.DataSetName = "ds_tags"
      Me.Ds_tags.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'GridView4
      '
      Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_lib1, Me.colt_num1, Me.colt_desc})
      Me.GridView4.GridControl = Me.gc_tags
      Me.GridView4.Name = "GridView4"
      Me.GridView4.OptionsBehavior.Editable = False
      Me.GridView4.OptionsView.ShowGroupPanel = False
      '
      'colt_lib1
      '
      Me.colt_lib1.Caption = "Libellé"
      Me.colt_lib1.FieldName = "t_lib"
      Me.colt_lib1.Name = "colt_lib1"
      Me.colt_lib1.Visible = True
      Me.colt_lib1.VisibleIndex = 0
      '
      'colt_num1
      '
      Me.colt_num1.Caption = "Numéro"
      Me.colt_num1.FieldName = "t_num"
      Me.colt_num1.Name = "colt_num1"
      Me.colt_num1.Visible = True
      Me.colt_num1.VisibleIndex = 1
      '
      'colt_desc
      '
      Me.colt_desc.Caption = "Description"
      Me.colt_desc.FieldName = "t_desc"
      Me.colt_desc.Name = "colt_desc"
      Me.colt_desc.Visible = True
      Me.colt_desc.VisibleIndex = 2
      '
      'GridView5
      '
      Me.GridView5.GridControl = Me.gc_tags
      Me.GridView5.Name = "GridView5"
      '
      'gc_p2t
      '
      Me.gc_p2t.DataSource = Me.bs_time
      Me.gc_p2t.Location = New System.Drawing.Point(347, 24)
      Me.gc_p2t.MainView = Me.gv_p2t
      Me.gc_p2t.Name = "gc_p2t"
      Me.gc_p2t.Size = New System.Drawing.Size(362, 294)
      Me.gc_p2t.TabIndex = 17
      Me.gc_p2t.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_p2t})
      '
      'bs_time
      '
      Me.bs_time.DataMember = "dd1"
      Me.bs_time.DataSource = Me.Ds_paths
      '
      'gv_p2t
      '
      Me.gv_p2t.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpt_tol, Me.colt_lib2, Me.colpt_dtime})
      Me.gv_p2t.GridControl = Me.gc_p2t
      Me.gv_p2t.Name = "gv_p2t"
      Me.gv_p2t.OptionsBehavior.Editable = False
      Me.gv_p2t.OptionsView.ShowGroupPanel = False
      Me.gv_p2t.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colpt_dtime, DevExpress.Data.ColumnSortOrder.Ascending)})
      '
      'colpt_tol
      '
      Me.colpt_tol.Caption = "Tolérence"
      Me.colpt_tol.FieldName = "pt_tol"
      Me.colpt_tol.Name = "colpt_tol"
      Me.colpt_tol.Visible = True
      Me.colpt_tol.VisibleIndex = 2
      Me.colpt_tol.Width = 69
      '
      'colt_lib2
      '
      Me.colt_lib2.Caption = "Libellé"
      Me.colt_lib2.FieldName = "t_lib"
      Me.colt_lib2.Name = "colt_lib2"
      Me.colt_lib2.Visible = True
      Me.colt_lib2.VisibleIndex = 0
      Me.colt_lib2.Width = 51
      '
      'colpt_dtime
      '
      Me.colpt_dtime.Caption = "Temps du passage"
      Me.colpt_dtime.FieldName = "pt_dtime"
      Me.colpt_dtime.Name = "colpt_dtime"
      Me.colpt_dtime.Visible = True
      Me.colpt_dtime.VisibleIndex = 1
      Me.colpt_dtime.Width = 111
      '
      'LayoutControlGroup3
      '
      Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
      Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
      Me.LayoutControlGroup3.GroupBordersVisible = False
      Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.EmptySpaceItem3, Me.LayoutControlGroup8, Me.LayoutControlItem9, Me.EmptySpaceItem2, Me.LayoutControlItem8, Me.EmptySpaceItem4, Me.LayoutControlItem23, Me.EmptySpaceItem5, Me.LayoutControlItem22})
      Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
      Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup3.Size = New System.Drawing.Size(714, 375)
      Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
      Me.LayoutControlGroup3.TextVisible = False
      '
      'LayoutControlGroup4
      '
      Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
      Me.LayoutControlGroup4.CustomizationFormText = "Tags :"
      Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
      Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
      Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup4.Size = New System.Drawing.Size(304, 323)
      Me.LayoutControlGroup4.Text = "Liste des tags disponible :"
      '
      'LayoutControlItem3
      '
      Me.LayoutControlItem3.Control = Me.gc_tags
      Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
      Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem3.Name = "LayoutControlItem3"
      Me.LayoutControlItem3.Size = New System.Drawing.Size(298, 298)
      Me.LayoutControlItem3.Text = "LayoutControlItem3"
      Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem3.TextToControlDistance = 0
      Me.LayoutControlItem3.TextVisible = False
      '
      'LayoutControlItem4
      '
      Me.LayoutControlItem4.Control = Me.btn_cancel
      Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
      Me.LayoutControlItem4.Location = New System.Drawing.Point(643, 349)
      Me.LayoutControlItem4.Name = "LayoutControlItem4"
      Me.LayoutControlItem4.Size = New System.Drawing.Size(71, 26)
      Me.LayoutControlItem4.Text = "LayoutControlItem4"
      Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem4.TextToControlDistance = 0
      Me.LayoutControlItem4.TextVisible = False
      '
      'LayoutControlItem2
      '
      Me.LayoutControlItem2.Control = Me.btn_valid
      Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
      Me.LayoutControlItem2.Location = New System.Drawing.Point(596, 349)
      Me.LayoutControlItem2.Name = "LayoutControlItem2"
      Me.LayoutControlItem2.Size = New System.Drawing.Size(47, 26)
      Me.LayoutControlItem2.Text = "LayoutControlItem2"
      Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem2.TextToControlDistance = 0
      Me.LayoutControlItem2.TextVisible = False
      '
      'EmptySpaceItem3
      '
      Me.EmptySpaceItem3.AllowHotTrack = False
      Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
      Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 349)
      Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
      Me.EmptySpaceItem3.Size = New System.Drawing.Size(596, 26)
      Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
      Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlGroup8
      '
      Me.LayoutControlGroup8.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.LayoutControlGroup8.AppearanceGroup.Options.UseFont = True
      Me.LayoutControlGroup8.CustomizationFormText = "Tags ajoutés :"
      Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7})
      Me.LayoutControlGroup8.Location = New System.Drawing.Point(342, 0)
      Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
      Me.LayoutControlGroup8.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup8.Size = New System.Drawing.Size(372, 323)
      Me.LayoutControlGroup8.Text = "Tags ajoutés :"
      '
      'LayoutControlItem7
      '
      Me.LayoutControlItem7.Control = Me.gc_p2t
      Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
      Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem7.Name = "LayoutControlItem7"
      Me.LayoutControlItem7.Size = New System.Drawing.Size(366, 298)
      Me.LayoutControlItem7.Text = "LayoutControlItem7"
      Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem7.TextToControlDistance = 0
      Me.LayoutControlItem7.TextVisible = False
      '
      'LayoutControlItem9
      '
      Me.LayoutControlItem9.Control = Me.SimpleButton1
      Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
      Me.LayoutControlItem9.Location = New System.Drawing.Point(304, 155)
      Me.LayoutControlItem9.Name = "LayoutControlItem9"
      Me.LayoutControlItem9.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem9.Text = "LayoutControlItem9"
      Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem9.TextToControlDistance = 0
      Me.LayoutControlItem9.TextVisible = False
      '
      'EmptySpaceItem2
      '
      Me.EmptySpaceItem2.AllowHotTrack = False
      Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
      Me.EmptySpaceItem2.Location = New System.Drawing.Point(304, 0)
      Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
      Me.EmptySpaceItem2.Size = New System.Drawing.Size(38, 121)
      Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
      Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem8
      '
      Me.LayoutControlItem8.Control = Me.btn_affect_tags
      Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
      Me.LayoutControlItem8.Location = New System.Drawing.Point(304, 121)
      Me.LayoutControlItem8.Name = "LayoutControlItem8"
      Me.LayoutControlItem8.Size = New System.Drawing.Size(38, 34)
      Me.LayoutControlItem8.Text = "LayoutControlItem8"
      Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem8.TextToControlDistance = 0
      Me.LayoutControlItem8.TextVisible = False
      '
      'EmptySpaceItem4
      '
      Me.EmptySpaceItem4.AllowHotTrack = False
      Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
      Me.EmptySpaceItem4.Location = New System.Drawing.Point(304, 189)
      Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
      Me.EmptySpaceItem4.Size = New System.Drawing.Size(38, 134)
      Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
      Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem23
      '
      Me.LayoutControlItem23.Control = Me.btn_edit
      Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem23"
      Me.LayoutControlItem23.Location = New System.Drawing.Point(652, 323)
      Me.LayoutControlItem23.Name = "LayoutControlItem23"
      Me.LayoutControlItem23.Size = New System.Drawing.Size(62, 26)
      Me.LayoutControlItem23.Text = "LayoutControlItem23"
      Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem23.TextToControlDistance = 0
      Me.LayoutControlItem23.TextVisible = False
      '
      'EmptySpaceItem5
      '
      Me.EmptySpaceItem5.AllowHotTrack = False
      Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
      Me.EmptySpaceItem5.Location = New System.Drawing.Point(174, 323)
      Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
      Me.EmptySpaceItem5.Size = New System.Drawing.Size(478, 26)
      Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
      Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
      '
      'LayoutControlItem22
      '
      Me.LayoutControlItem22.Control = Me.ed_path_length
      Me.LayoutControlItem22.CustomizationFormText = "Longueur du chemin :"
      Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 323)
      Me.LayoutControlItem22.MaxSize = New System.Drawing.Size(174, 26)
      Me.LayoutControlItem22.MinSize = New System.Drawing.Size(174, 26)
      Me.LayoutControlItem22.Name = "LayoutControlItem22"
      Me.LayoutControlItem22.Size = New System.Drawing.Size(174, 26)
      Me.LayoutControlItem22.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
      Me.LayoutControlItem22.Text = "Longueur du chemin :"
      Me.LayoutControlItem22.TextSize = New System.Drawing.Size(103, 13)
      '
      'LayoutControlGroup2
      '
      Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
      Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
      Me.LayoutControlGroup2.GroupBordersVisible = False
      Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6})
      Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
      Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
      Me.LayoutControlGroup2.Size = New System.Drawing.Size(724, 407)
      Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
      Me.LayoutControlGroup2.TextVisible = False
      '
      'LayoutControlItem6
      '
      Me.LayoutControlItem6.Control = Me.tc
      Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
      Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
      Me.LayoutControlItem6.Name = "LayoutControlItem6"
      Me.LayoutControlItem6.Size = New System.Drawing.Size(724, 407)
      Me.LayoutControlItem6.Text = "LayoutControlItem6"
      Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
      Me.LayoutControlItem6.TextToControlDistance = 0
      Me.LayoutControlItem6.TextVisible = False
      '
      'bs_path2tags1
      '
      Me.bs_path2tags1.DataMember = "path2tags1"
      Me.bs_path2tags1.DataSource = Me.Ds_paths
      '
      'ta_tags
      '
      Me.ta_tags.ClearBeforeFill = True
      '
      'ta_path2tags
      '
      Me.ta_path2tags.ClearBeforeFill = True
      '
      'ta_tagss
      '
      Me.ta_tagss.ClearBeforeFill = True
      '
      'frm_affect_tags
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(724, 407)
      Me.Controls.Add(Me.LayoutControl2)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "frm_affect_tags"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Affectation des tags "
      CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
      Me.LayoutControl2.ResumeLayout(False)
      CType(Me.tc, System.ComponentModel.ISupportInitialize).EndInit()
      Me.tc.ResumeLayout(False)
      Me.tp_ordre.ResumeLayout(False)
      CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
      Me.LayoutControl3.ResumeLayout(False)
      CType(Me.ed_tol2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ed_tol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ed_length1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ed_etime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ed_stime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ed_length2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ch_no_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ch_first_last.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ch_first.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gc_tags2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.bs_tags, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gv_tags1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gc_order, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.bs_order, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gv_order, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_length2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_stime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_etime, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_length1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_tol, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.lc_tol2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
      Me.tp_time.ResumeLayout(False)
      CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.LayoutControl1.ResumeLayout(False)
      CType(Me.ed_path_length.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gc_tags, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.bs_tagss, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gc_p2t, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.bs_time, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.gv_p2t, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.bs_path2tags1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

    End Sub
End Class
