<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_affect_it
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_affect_it))
        Me.bs_itinerary = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_dtype = New PrireNo.ds_dtype2
        Me.ta_it2paths = New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
        Me.Ds_itinerary = New PrireNo.ds_itinerary
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_ibreak = New DevExpress.XtraEditors.TimeEdit
        Me.ed_nb_rep = New DevExpress.XtraEditors.SpinEdit
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.ed_tstart1 = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_ibreak2 = New DevExpress.XtraEditors.TimeEdit
        Me.btn_ok2 = New DevExpress.XtraEditors.SimpleButton
        Me.ed_tend2 = New DevExpress.XtraEditors.TimeEdit
        Me.btn_cancel_2 = New DevExpress.XtraEditors.SimpleButton
        Me.ed_tstart2 = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.led_itinerary = New DevExpress.XtraEditors.LookUpEdit
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem
        Me.bs_dt2itinerary1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ta_itinerary = New CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
        Me.ta_dt2itinerary1 = New CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
        Me.ta_dt2itinerary = New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter
        Me.ta_path_tags = New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        Me.ta_it2path1 = New CRDal.ds_itineraryTableAdapters.it2paths1TableAdapter
        Me.ta_path2tags1 = New CRDal.ds_pathsTableAdapters.path2tags1TableAdapter
        Me.Ds_paths = New PrireNo.ds_paths
        Me.ta_path2tags = New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
        Me.bs_paths = New System.Windows.Forms.BindingSource(Me.components)
        Me.ta_paths = New CRDal.ds_dtype2TableAdapters.pathsTableAdapter
        Me.vp_dt_it = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ed_nb_rep1 = New DevExpress.XtraEditors.SpinEdit
        Me.LayoutControl7 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_brk1 = New DevExpress.XtraEditors.TimeEdit
        Me.ed_start1 = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControl5 = New DevExpress.XtraLayout.LayoutControl
        Me.btn_add_paths = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.tp_nbre_rep = New DevExpress.XtraTab.XtraTabPage
        Me.tp_date = New DevExpress.XtraTab.XtraTabPage
        Me.LayoutControl8 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_brk2 = New DevExpress.XtraEditors.TimeEdit
        Me.ed_end2 = New DevExpress.XtraEditors.TimeEdit
        Me.ed_start2 = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.gc_itinerary = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coli_lib = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coli_desc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem
        CType(Me.bs_itinerary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_dtype, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.ed_ibreak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_nb_rep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tstart1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.ed_ibreak2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tend2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tstart2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.led_itinerary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_dt2itinerary1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_dt_it, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_nb_rep1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl7.SuspendLayout()
        CType(Me.ed_brk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_start1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl5.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.tp_nbre_rep.SuspendLayout()
        Me.tp_date.SuspendLayout()
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl8.SuspendLayout()
        CType(Me.ed_brk2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_end2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_start2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_itinerary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bs_itinerary
        '
        Me.bs_itinerary.DataMember = "itinerary"
        Me.bs_itinerary.DataSource = Me.Ds_dtype
        '
        'Ds_dtype
        '
        Me.Ds_dtype.DataSetName = "ds_dtype"
        Me.Ds_dtype.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_it2paths
        '
        Me.ta_it2paths.ClearBeforeFill = True
        '
        'Ds_itinerary
        '
        Me.Ds_itinerary.DataSetName = "ds_itinerary"
        Me.Ds_itinerary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.XtraTabControl1)
        Me.LayoutControl2.Controls.Add(Me.led_itinerary)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup7
        Me.LayoutControl2.Size = New System.Drawing.Size(506, 216)
        Me.LayoutControl2.TabIndex = 4
        Me.LayoutControl2.Text = "LayoutControl1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(24, 69)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(458, 123)
        Me.XtraTabControl1.TabIndex = 13
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(450, 95)
        Me.XtraTabPage1.Text = "Affecation par Nombre de répétition "
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.ed_ibreak)
        Me.LayoutControl3.Controls.Add(Me.ed_nb_rep)
        Me.LayoutControl3.Controls.Add(Me.btn_valid)
        Me.LayoutControl3.Controls.Add(Me.btn_cancel)
        Me.LayoutControl3.Controls.Add(Me.ed_tstart1)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup2
        Me.LayoutControl3.Size = New System.Drawing.Size(450, 95)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl2"
        '
        'ed_ibreak
        '
        Me.ed_ibreak.EditValue = New Date(2009, 12, 11, 0, 0, 0, 0)
        Me.ed_ibreak.Location = New System.Drawing.Point(383, 36)
        Me.ed_ibreak.Name = "ed_ibreak"
        Me.ed_ibreak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_ibreak.Properties.Mask.EditMask = "t"
        Me.ed_ibreak.Size = New System.Drawing.Size(55, 20)
        Me.ed_ibreak.StyleController = Me.LayoutControl3
        Me.ed_ibreak.TabIndex = 13
        '
        'ed_nb_rep
        '
        Me.ed_nb_rep.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ed_nb_rep.Location = New System.Drawing.Point(168, 36)
        Me.ed_nb_rep.Name = "ed_nb_rep"
        Me.ed_nb_rep.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_nb_rep.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ed_nb_rep.Size = New System.Drawing.Size(55, 20)
        Me.ed_nb_rep.StyleController = Me.LayoutControl3
        Me.ed_nb_rep.TabIndex = 12
        '
        'btn_valid
        '
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Location = New System.Drawing.Point(323, 60)
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.Size = New System.Drawing.Size(43, 22)
        Me.btn_valid.StyleController = Me.LayoutControl3
        Me.btn_valid.TabIndex = 7
        Me.btn_valid.Text = "Ok"
        '
        'btn_cancel
        '
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Location = New System.Drawing.Point(370, 60)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(68, 22)
        Me.btn_cancel.StyleController = Me.LayoutControl3
        Me.btn_cancel.TabIndex = 8
        Me.btn_cancel.Text = "Annuler"
        '
        'ed_tstart1
        '
        Me.ed_tstart1.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_tstart1.Location = New System.Drawing.Point(168, 12)
        Me.ed_tstart1.Name = "ed_tstart1"
        Me.ed_tstart1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_tstart1.Properties.Mask.EditMask = "t"
        Me.ed_tstart1.Size = New System.Drawing.Size(270, 20)
        Me.ed_tstart1.StyleController = Me.LayoutControl3
        Me.ed_tstart1.TabIndex = 10
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem9, Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.LayoutControlItem12})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(450, 95)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_nb_rep
        Me.LayoutControlItem1.CustomizationFormText = "Nombre de répétition :"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem3"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(215, 24)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "Nombre de répétition :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(153, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_valid
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(311, 48)
        Me.LayoutControlItem2.Name = "LayoutControlItem4"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(47, 27)
        Me.LayoutControlItem2.Text = "LayoutControlItem4"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btn_cancel
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(358, 48)
        Me.LayoutControlItem9.Name = "LayoutControlItem5"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(72, 27)
        Me.LayoutControlItem9.Text = "LayoutControlItem5"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(311, 27)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem11.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem11.Control = Me.ed_tstart1
        Me.LayoutControlItem11.CustomizationFormText = "Temps de départ :"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem2"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(430, 24)
        Me.LayoutControlItem11.Text = "Temps de départ :"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(153, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem12.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem12.Control = Me.ed_ibreak
        Me.LayoutControlItem12.CustomizationFormText = "Pause entre chaque Itinéraire : "
        Me.LayoutControlItem12.Location = New System.Drawing.Point(215, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem7"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(215, 24)
        Me.LayoutControlItem12.Text = "Pause entre chaque Itinéraire : "
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(153, 13)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(450, 95)
        Me.XtraTabPage2.Text = "Affectation par periode de temps :"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.ed_ibreak2)
        Me.LayoutControl4.Controls.Add(Me.btn_ok2)
        Me.LayoutControl4.Controls.Add(Me.ed_tend2)
        Me.LayoutControl4.Controls.Add(Me.btn_cancel_2)
        Me.LayoutControl4.Controls.Add(Me.ed_tstart2)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup5
        Me.LayoutControl4.Size = New System.Drawing.Size(450, 95)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl3"
        '
        'ed_ibreak2
        '
        Me.ed_ibreak2.EditValue = New Date(2009, 12, 11, 0, 0, 0, 0)
        Me.ed_ibreak2.Location = New System.Drawing.Point(161, 36)
        Me.ed_ibreak2.Name = "ed_ibreak2"
        Me.ed_ibreak2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_ibreak2.Properties.Mask.EditMask = "t"
        Me.ed_ibreak2.Size = New System.Drawing.Size(277, 20)
        Me.ed_ibreak2.StyleController = Me.LayoutControl4
        Me.ed_ibreak2.TabIndex = 14
        '
        'btn_ok2
        '
        Me.btn_ok2.Image = My.Resources.Resources.Check_16x16
        Me.btn_ok2.Location = New System.Drawing.Point(323, 60)
        Me.btn_ok2.Name = "btn_ok2"
        Me.btn_ok2.Size = New System.Drawing.Size(43, 22)
        Me.btn_ok2.StyleController = Me.LayoutControl4
        Me.btn_ok2.TabIndex = 9
        Me.btn_ok2.Text = "Ok"
        '
        'ed_tend2
        '
        Me.ed_tend2.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_tend2.Location = New System.Drawing.Point(377, 12)
        Me.ed_tend2.Name = "ed_tend2"
        Me.ed_tend2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_tend2.Properties.Mask.EditMask = "t"
        Me.ed_tend2.Size = New System.Drawing.Size(61, 20)
        Me.ed_tend2.StyleController = Me.LayoutControl4
        Me.ed_tend2.TabIndex = 12
        '
        'btn_cancel_2
        '
        Me.btn_cancel_2.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel_2.Location = New System.Drawing.Point(370, 60)
        Me.btn_cancel_2.Name = "btn_cancel_2"
        Me.btn_cancel_2.Size = New System.Drawing.Size(68, 22)
        Me.btn_cancel_2.StyleController = Me.LayoutControl4
        Me.btn_cancel_2.TabIndex = 10
        Me.btn_cancel_2.Text = "Annuler"
        '
        'ed_tstart2
        '
        Me.ed_tstart2.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_tstart2.Location = New System.Drawing.Point(161, 12)
        Me.ed_tstart2.Name = "ed_tstart2"
        Me.ed_tstart2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_tstart2.Properties.Mask.EditMask = "t"
        Me.ed_tstart2.Size = New System.Drawing.Size(63, 20)
        Me.ed_tstart2.StyleController = Me.LayoutControl4
        Me.ed_tstart2.TabIndex = 11
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.EmptySpaceItem3})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(450, 95)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem13.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem13.Control = Me.ed_tstart2
        Me.LayoutControlItem13.CustomizationFormText = "Temps de départ :"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem8"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(216, 24)
        Me.LayoutControlItem13.Text = "Temps de début :"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(146, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem14.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem14.Control = Me.ed_tend2
        Me.LayoutControlItem14.CustomizationFormText = "Temps de fin :"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(216, 0)
        Me.LayoutControlItem14.Name = "LayoutControlItem9"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(214, 24)
        Me.LayoutControlItem14.Text = "Temps de fin :"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(146, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem15.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem15.Control = Me.ed_ibreak2
        Me.LayoutControlItem15.CustomizationFormText = "Pause entre chaque itnéraire :"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem15.Name = "LayoutControlItem10"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(430, 24)
        Me.LayoutControlItem15.Text = "Pause entre chaque itnéraire :"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(146, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btn_ok2
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(311, 48)
        Me.LayoutControlItem16.Name = "LayoutControlItem12"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(47, 27)
        Me.LayoutControlItem16.Text = "LayoutControlItem12"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btn_cancel_2
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(358, 48)
        Me.LayoutControlItem17.Name = "LayoutControlItem11"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(72, 27)
        Me.LayoutControlItem17.Text = "LayoutControlItem11"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(311, 27)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'led_itinerary
        '
        Me.led_itinerary.EditValue = ""
        Me.led_itinerary.Location = New System.Drawing.Point(82, 12)
        Me.led_itinerary.Name = "led_itinerary"
        Me.led_itinerary.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Clear)})
        Me.led_itinerary.Properties.DisplayMember = "i_lib"
        Me.led_itinerary.Properties.NullText = ""
        Me.led_itinerary.Properties.ValueMember = "i_id"
        Me.led_itinerary.Size = New System.Drawing.Size(412, 20)
        Me.led_itinerary.StyleController = Me.LayoutControl2
        Me.led_itinerary.TabIndex = 11
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup7.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup7.GroupBordersVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem18, Me.LayoutControlGroup8})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(506, 216)
        Me.LayoutControlGroup7.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem18.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem18.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem18.Control = Me.led_itinerary
        Me.LayoutControlItem18.CustomizationFormText = "Itinéraires :"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem1"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(486, 24)
        Me.LayoutControlItem18.Text = "Itinéraires :"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(67, 16)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "Options avancés :"
        Me.LayoutControlGroup8.ExpandButtonVisible = True
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem19})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(486, 172)
        Me.LayoutControlGroup8.Text = "Options avancés :"
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.XtraTabControl1
        Me.LayoutControlItem19.CustomizationFormText = "Options :"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem6"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(462, 127)
        Me.LayoutControlItem19.Text = "Options :"
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'bs_dt2itinerary1
        '
        Me.bs_dt2itinerary1.DataMember = "dt2itinerary1"
        '
        'ta_itinerary
        '
        Me.ta_itinerary.ClearBeforeFill = True
        '
        'ta_dt2itinerary1
        '
        Me.ta_dt2itinerary1.ClearBeforeFill = True
        '
        'ta_dt2itinerary
        '
        Me.ta_dt2itinerary.ClearBeforeFill = True
        '
        'ta_path_tags
        '
        Me.ta_path_tags.ClearBeforeFill = True
        '
        'ta_it2path1
        '
        Me.ta_it2path1.ClearBeforeFill = True
        '
        'ta_path2tags1
        '
        Me.ta_path2tags1.ClearBeforeFill = True
        '
        'Ds_paths
        '
        Me.Ds_paths.DataSetName = "ds_paths"
        Me.Ds_paths.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_path2tags
        '
        Me.ta_path2tags.ClearBeforeFill = True
        '
        'bs_paths
        '
        Me.bs_paths.DataMember = "paths"
        '
        'ta_paths
        '
        Me.ta_paths.ClearBeforeFill = True
        '
        'ed_nb_rep1
        '
        Me.ed_nb_rep1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ed_nb_rep1.Location = New System.Drawing.Point(158, 26)
        Me.ed_nb_rep1.Name = "ed_nb_rep1"
        Me.ed_nb_rep1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_nb_rep1.Properties.Mask.EditMask = "d"
        Me.ed_nb_rep1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ed_nb_rep1.Size = New System.Drawing.Size(58, 20)
        Me.ed_nb_rep1.StyleController = Me.LayoutControl7
        Me.ed_nb_rep1.TabIndex = 12
        '
        'LayoutControl7
        '
        Me.LayoutControl7.Controls.Add(Me.ed_brk1)
        Me.LayoutControl7.Controls.Add(Me.ed_nb_rep1)
        Me.LayoutControl7.Controls.Add(Me.ed_start1)
        Me.LayoutControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl7.Name = "LayoutControl7"
        Me.LayoutControl7.Root = Me.LayoutControlGroup3
        Me.LayoutControl7.Size = New System.Drawing.Size(435, 66)
        Me.LayoutControl7.TabIndex = 0
        Me.LayoutControl7.Text = "LayoutControl7"
        '
        'ed_brk1
        '
        Me.ed_brk1.EditValue = New Date(2009, 12, 11, 0, 0, 0, 0)
        Me.ed_brk1.Location = New System.Drawing.Point(376, 26)
        Me.ed_brk1.Name = "ed_brk1"
        Me.ed_brk1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_brk1.Properties.Mask.EditMask = "t"
        Me.ed_brk1.Size = New System.Drawing.Size(57, 20)
        Me.ed_brk1.StyleController = Me.LayoutControl7
        Me.ed_brk1.TabIndex = 13
        '
        'ed_start1
        '
        Me.ed_start1.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_start1.Location = New System.Drawing.Point(158, 2)
        Me.ed_start1.Name = "ed_start1"
        Me.ed_start1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_start1.Properties.Mask.EditMask = "t"
        Me.ed_start1.Size = New System.Drawing.Size(275, 20)
        Me.ed_start1.StyleController = Me.LayoutControl7
        Me.ed_start1.TabIndex = 10
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.EmptySpaceItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(435, 66)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.ed_nb_rep1
        Me.LayoutControlItem6.CustomizationFormText = "Nombre de répétition :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem3"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(218, 24)
        Me.LayoutControlItem6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem6.Text = "Nombre de répétition :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(153, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem22.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem22.Control = Me.ed_start1
        Me.LayoutControlItem22.CustomizationFormText = "Temps de départ :"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem2"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(435, 24)
        Me.LayoutControlItem22.Text = "Temps de départ :"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(153, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem23.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem23.Control = Me.ed_brk1
        Me.LayoutControlItem23.CustomizationFormText = "Pause entre chaque Itinéraire : "
        Me.LayoutControlItem23.Location = New System.Drawing.Point(218, 24)
        Me.LayoutControlItem23.Name = "LayoutControlItem7"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(217, 24)
        Me.LayoutControlItem23.Text = "Pause entre chaque Itinéraire : "
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(153, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(435, 18)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl5
        '
        Me.LayoutControl5.Controls.Add(Me.btn_add_paths)
        Me.LayoutControl5.Controls.Add(Me.XtraTabControl2)
        Me.LayoutControl5.Controls.Add(Me.gc_itinerary)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl5.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl5.Name = "LayoutControl5"
        Me.LayoutControl5.Root = Me.LayoutControlGroup6
        Me.LayoutControl5.Size = New System.Drawing.Size(450, 342)
        Me.LayoutControl5.TabIndex = 1
        Me.LayoutControl5.Text = "LayoutControl5"
        '
        'btn_add_paths
        '
        Me.btn_add_paths.Image = My.Resources.Resources.import12
        Me.btn_add_paths.Location = New System.Drawing.Point(329, 24)
        Me.btn_add_paths.Name = "btn_add_paths"
        Me.btn_add_paths.Size = New System.Drawing.Size(116, 22)
        Me.btn_add_paths.StyleController = Me.LayoutControl5
        Me.btn_add_paths.TabIndex = 14
        Me.btn_add_paths.Text = "Importer chemins "
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Location = New System.Drawing.Point(5, 219)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.tp_nbre_rep
        Me.XtraTabControl2.Size = New System.Drawing.Size(440, 92)
        Me.XtraTabControl2.TabIndex = 13
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tp_nbre_rep, Me.tp_date})
        '
        'tp_nbre_rep
        '
        Me.tp_nbre_rep.Controls.Add(Me.LayoutControl7)
        Me.tp_nbre_rep.Name = "tp_nbre_rep"
        Me.tp_nbre_rep.Size = New System.Drawing.Size(435, 66)
        Me.tp_nbre_rep.Text = "Affecation par Nombre de répétition "
        '
        'tp_date
        '
        Me.tp_date.Controls.Add(Me.LayoutControl8)
        Me.tp_date.Name = "tp_date"
        Me.tp_date.Size = New System.Drawing.Size(435, 66)
        Me.tp_date.Text = "Affectation par periode de temps "
        '
        'LayoutControl8
        '
        Me.LayoutControl8.Controls.Add(Me.ed_brk2)
        Me.LayoutControl8.Controls.Add(Me.ed_end2)
        Me.LayoutControl8.Controls.Add(Me.ed_start2)
        Me.LayoutControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl8.Name = "LayoutControl8"
        Me.LayoutControl8.Root = Me.LayoutControlGroup9
        Me.LayoutControl8.Size = New System.Drawing.Size(435, 66)
        Me.LayoutControl8.TabIndex = 0
        Me.LayoutControl8.Text = "LayoutControl8"
        '
        'ed_brk2
        '
        Me.ed_brk2.EditValue = New Date(2009, 12, 11, 0, 0, 0, 0)
        Me.ed_brk2.Location = New System.Drawing.Point(151, 26)
        Me.ed_brk2.Name = "ed_brk2"
        Me.ed_brk2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_brk2.Properties.Mask.EditMask = "t"
        Me.ed_brk2.Size = New System.Drawing.Size(282, 20)
        Me.ed_brk2.StyleController = Me.LayoutControl8
        Me.ed_brk2.TabIndex = 14
        '
        'ed_end2
        '
        Me.ed_end2.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_end2.Location = New System.Drawing.Point(371, 2)
        Me.ed_end2.Name = "ed_end2"
        Me.ed_end2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_end2.Properties.Mask.EditMask = "t"
        Me.ed_end2.Size = New System.Drawing.Size(62, 20)
        Me.ed_end2.StyleController = Me.LayoutControl8
        Me.ed_end2.TabIndex = 12
        '
        'ed_start2
        '
        Me.ed_start2.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_start2.Location = New System.Drawing.Point(151, 2)
        Me.ed_start2.Name = "ed_start2"
        Me.ed_start2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_start2.Properties.Mask.EditMask = "t"
        Me.ed_start2.Size = New System.Drawing.Size(67, 20)
        Me.ed_start2.StyleController = Me.LayoutControl8
        Me.ed_start2.TabIndex = 11
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup9.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.EmptySpaceItem4})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup9.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(435, 66)
        Me.LayoutControlGroup9.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup9.TextVisible = False
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem24.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem24.Control = Me.ed_start2
        Me.LayoutControlItem24.CustomizationFormText = "Temps de départ :"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem8"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(220, 24)
        Me.LayoutControlItem24.Text = "Temps de début :"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(146, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem25.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem25.Control = Me.ed_end2
        Me.LayoutControlItem25.CustomizationFormText = "Temps de fin :"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(220, 0)
        Me.LayoutControlItem25.Name = "LayoutControlItem9"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(215, 24)
        Me.LayoutControlItem25.Text = "Temps de fin :"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(146, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem26.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem26.Control = Me.ed_brk2
        Me.LayoutControlItem26.CustomizationFormText = "Pause entre chaque itnéraire :"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem26.Name = "LayoutControlItem10"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(435, 24)
        Me.LayoutControlItem26.Text = "Pause entre chaque itnéraire :"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(146, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(435, 18)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'gc_itinerary
        '
        Me.gc_itinerary.DataSource = Me.bs_itinerary
        Me.gc_itinerary.Location = New System.Drawing.Point(5, 50)
        Me.gc_itinerary.MainView = Me.GridView4
        Me.gc_itinerary.Name = "gc_itinerary"
        Me.gc_itinerary.Size = New System.Drawing.Size(440, 138)
        Me.gc_itinerary.TabIndex = 4
        Me.gc_itinerary.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.GridView5})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coli_lib, Me.coli_desc})
        Me.GridView4.GridControl = Me.gc_itinerary
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'coli_lib
        '
        Me.coli_lib.Caption = "Libellé"
        Me.coli_lib.FieldName = "i_lib"
        Me.coli_lib.Name = "coli_lib"
        Me.coli_lib.Visible = True
        Me.coli_lib.VisibleIndex = 0
        '
        'coli_desc
        '
        Me.coli_desc.Caption = "Description"
        Me.coli_desc.FieldName = "i_desc"
        Me.coli_desc.Name = "coli_desc"
        Me.coli_desc.Visible = True
        Me.coli_desc.VisibleIndex = 1
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gc_itinerary
        Me.GridView5.Name = "GridView5"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = My.Resources.Resources.Cancel_16x16
        Me.SimpleButton3.Location = New System.Drawing.Point(378, 315)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(67, 22)
        Me.SimpleButton3.StyleController = Me.LayoutControl5
        Me.SimpleButton3.TabIndex = 8
        Me.SimpleButton3.Text = "Annuler"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = My.Resources.Resources.Check_16x16
        Me.SimpleButton2.Location = New System.Drawing.Point(331, 315)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(43, 22)
        Me.SimpleButton2.StyleController = Me.LayoutControl5
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Ok"
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "LayoutControlGroup6"
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup10, Me.LayoutControlGroup4})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(450, 342)
        Me.LayoutControlGroup6.Text = "LayoutControlGroup6"
        Me.LayoutControlGroup6.TextVisible = False
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup10.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup10.CustomizationFormText = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem8, Me.EmptySpaceItem6})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(450, 193)
        Me.LayoutControlGroup10.Text = "Itinéraires :"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.gc_itinerary
        Me.LayoutControlItem3.CustomizationFormText = "Chemins :"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(444, 142)
        Me.LayoutControlItem3.Text = "Itinéraires :"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btn_add_paths
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(324, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(120, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(324, 26)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.ExpandButtonVisible = True
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.EmptySpaceItem5})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 193)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(450, 149)
        Me.LayoutControlGroup4.Text = "Options avancés :"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.XtraTabControl2
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(444, 96)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.SimpleButton3
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(373, 96)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.SimpleButton2
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(326, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 96)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(326, 26)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'frm_affect_it
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 342)
        Me.Controls.Add(Me.LayoutControl5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_affect_it"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Affectation des itinéraires "
        CType(Me.bs_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_dtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.ed_ibreak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_nb_rep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tstart1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.ed_ibreak2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tend2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tstart2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.led_itinerary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_dt2itinerary1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_dt_it, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_nb_rep1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl7.ResumeLayout(False)
        CType(Me.ed_brk1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_start1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.tp_nbre_rep.ResumeLayout(False)
        Me.tp_date.ResumeLayout(False)
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl8.ResumeLayout(False)
        CType(Me.ed_brk2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_end2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_start2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ed_ibreak As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_nb_rep As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_tstart1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ed_ibreak2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btn_ok2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_tend2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btn_cancel_2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_tstart2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents led_itinerary As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ta_itinerary As CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
    Friend WithEvents bs_dt2itinerary1 As System.Windows.Forms.BindingSource
    Friend WithEvents ta_dt2itinerary1 As CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
    Friend WithEvents ta_dt2itinerary As CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter
    Friend WithEvents ta_path_tags As CRDal.ds_pathsTableAdapters.pathsTableAdapter
    Friend WithEvents ta_it2paths As CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
    Friend WithEvents Ds_itinerary As PrireNo.ds_itinerary
    Friend WithEvents ta_it2path1 As CRDal.ds_itineraryTableAdapters.it2paths1TableAdapter
    Friend WithEvents ta_path2tags1 As CRDal.ds_pathsTableAdapters.path2tags1TableAdapter
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Friend WithEvents ta_path2tags As CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
    Friend WithEvents bs_paths As System.Windows.Forms.BindingSource
    Friend WithEvents ta_paths As CRDal.ds_dtype2TableAdapters.pathsTableAdapter
    Friend WithEvents Ds_dtype As PrireNo.ds_dtype2
    Friend WithEvents bs_itinerary As System.Windows.Forms.BindingSource
    Friend WithEvents vp_dt_it As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tp_nbre_rep As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ed_brk1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_nb_rep1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ed_start1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tp_date As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl8 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ed_brk2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_end2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_start2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents gc_itinerary As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coli_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents coli_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btn_add_paths As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
End Class
