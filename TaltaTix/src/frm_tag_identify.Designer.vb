<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tag_identify
    Inherits DevExpress.XtraEditors.XtraForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tag_identify))
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.bs_tags_unk = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_recs = New PrireNo.ds_recs()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.bs_tags = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_tags = New PrireNo.ds_tags()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colt_lib2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_num2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.bs_tevts = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_evnts = New PrireNo.ds_evnts()
        Me.ta_tags = New CRDal.ds_tagsTableAdapters.tagsTableAdapter()
        Me.ta_rlx = New CRDal.ds_recsTableAdapters.rlxTableAdapter()
        Me.ta_tevts = New CRDal.ds_evntsTableAdapters.t_evtsTableAdapter()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colt_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_num = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btn_tag_iden = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colt_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_lib1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_num1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_desc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.coltu_num = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_num = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coltu_num1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_num1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_evts_lib1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colt_type1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltu_num2 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_tags_unk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_tags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_tevts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_cancel
        '
        Me.btn_cancel.Image = Global.TaltaTix.My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Location = New System.Drawing.Point(491, 316)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(67, 22)
        Me.btn_cancel.StyleController = Me.LayoutControl3
        Me.btn_cancel.TabIndex = 12
        Me.btn_cancel.Text = "Annuler"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl3.Controls.Add(Me.GridControl4)
        Me.LayoutControl3.Controls.Add(Me.GridControl3)
        Me.LayoutControl3.Controls.Add(Me.btn_cancel)
        Me.LayoutControl3.Controls.Add(Me.btn_valid)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(560, 340)
        Me.LayoutControl3.TabIndex = 1
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = Global.TaltaTix.My.Resources.Resources.arrow_left_green
        Me.SimpleButton1.Location = New System.Drawing.Point(275, 287)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(80, 22)
        Me.SimpleButton1.StyleController = Me.LayoutControl3
        Me.SimpleButton1.TabIndex = 15
        Me.SimpleButton1.Text = "Définir tag"
        '
        'GridControl4
        '
        Me.GridControl4.DataSource = Me.bs_tags_unk
        Me.GridControl4.Location = New System.Drawing.Point(275, 24)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(280, 259)
        Me.GridControl4.TabIndex = 14
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'bs_tags_unk
        '
        Me.bs_tags_unk.DataMember = "tags_unk"
        Me.bs_tags_unk.DataSource = Me.Ds_recs
        '
        'Ds_recs
        '
        Me.Ds_recs.DataSetName = "ds_recs"
        Me.Ds_recs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Numéro du tag"
        Me.GridColumn4.FieldName = "tu_num"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.bs_tags
        Me.GridControl3.Location = New System.Drawing.Point(5, 24)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(260, 285)
        Me.GridControl3.TabIndex = 13
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'bs_tags
        '
        Me.bs_tags.DataMember = "tags"
        Me.bs_tags.DataSource = Me.Ds_tags
        '
        'Ds_tags
        '
        Me.Ds_tags.DataSetName = "ds_tags"
        Me.Ds_tags.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_lib2, Me.colt_num2})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colt_lib2
        '
        Me.colt_lib2.Caption = "Libellé"
        Me.colt_lib2.FieldName = "t_lib"
        Me.colt_lib2.Name = "colt_lib2"
        Me.colt_lib2.Visible = True
        Me.colt_lib2.VisibleIndex = 0
        '
        'colt_num2
        '
        Me.colt_num2.Caption = "Numéro"
        Me.colt_num2.FieldName = "t_num"
        Me.colt_num2.Name = "colt_num2"
        Me.colt_num2.Visible = True
        Me.colt_num2.VisibleIndex = 1
        '
        'btn_valid
        '
        Me.btn_valid.Image = Global.TaltaTix.My.Resources.Resources.Check_16x16
        Me.btn_valid.Location = New System.Drawing.Point(444, 316)
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.Size = New System.Drawing.Size(43, 22)
        Me.btn_valid.StyleController = Me.LayoutControl3
        Me.btn_valid.TabIndex = 11
        Me.btn_valid.Text = "Ok"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup5, Me.LayoutControlGroup7, Me.LayoutControlItem5, Me.LayoutControlItem4, Me.EmptySpaceItem3})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(560, 340)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup5.CustomizationFormText = "Tags non enregistrés :"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem8, Me.EmptySpaceItem4})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(270, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(290, 314)
        Me.LayoutControlGroup5.Text = "Tags non enregistrés :"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.GridControl4
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(284, 263)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.SimpleButton1
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 263)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(84, 263)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(200, 26)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup7.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup7.CustomizationFormText = "Tags d'évènements :"
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(270, 314)
        Me.LayoutControlGroup7.Text = "Tags Enregistrés  :"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GridControl3
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(264, 289)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_cancel
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(489, 314)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_valid
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(442, 314)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 314)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(442, 26)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'bs_tevts
        '
        Me.bs_tevts.DataMember = "t_evts"
        Me.bs_tevts.DataSource = Me.Ds_evnts
        '
        'Ds_evnts
        '
        Me.Ds_evnts.DataSetName = "ds_evnts"
        Me.Ds_evnts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_tags
        '
        Me.ta_tags.ClearBeforeFill = True
        '
        'ta_rlx
        '
        Me.ta_rlx.ClearBeforeFill = True
        '
        'ta_tevts
        '
        Me.ta_tevts.ClearBeforeFill = True
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.GridControl1)
        Me.LayoutControl2.Controls.Add(Me.btn_tag_iden)
        Me.LayoutControl2.Controls.Add(Me.GridControl2)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup6
        Me.LayoutControl2.Size = New System.Drawing.Size(864, 330)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "Points de controle"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bs_tags_unk
        Me.GridControl1.Location = New System.Drawing.Point(590, 46)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(250, 260)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_id, Me.colt_lib, Me.colt_num, Me.colt_desc})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colt_id
        '
        Me.colt_id.FieldName = "t_id"
        Me.colt_id.Name = "colt_id"
        Me.colt_id.Visible = True
        Me.colt_id.VisibleIndex = 3
        '
        'colt_lib
        '
        Me.colt_lib.Caption = "Libellé"
        Me.colt_lib.FieldName = "t_lib"
        Me.colt_lib.Name = "colt_lib"
        Me.colt_lib.Visible = True
        Me.colt_lib.VisibleIndex = 0
        '
        'colt_num
        '
        Me.colt_num.Caption = "Numéro"
        Me.colt_num.FieldName = "t_num"
        Me.colt_num.Name = "colt_num"
        Me.colt_num.Visible = True
        Me.colt_num.VisibleIndex = 1
        '
        'colt_desc
        '
        Me.colt_desc.Caption = "Description"
        Me.colt_desc.FieldName = "t_desc"
        Me.colt_desc.Name = "colt_desc"
        Me.colt_desc.Visible = True
        Me.colt_desc.VisibleIndex = 2
        '
        'btn_tag_iden
        '
        Me.btn_tag_iden.Image = Global.TaltaTix.My.Resources.Resources.arrow_left_green
        Me.btn_tag_iden.Location = New System.Drawing.Point(374, 154)
        Me.btn_tag_iden.Name = "btn_tag_iden"
        Me.btn_tag_iden.Size = New System.Drawing.Size(200, 22)
        Me.btn_tag_iden.StyleController = Me.LayoutControl2
        Me.btn_tag_iden.TabIndex = 5
        '
        'GridControl2
        '
        Me.GridControl2.DataSource = Me.bs_tags
        Me.GridControl2.Location = New System.Drawing.Point(24, 46)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(334, 260)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colt_id1, Me.colt_lib1, Me.colt_num1, Me.colt_desc1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colt_id1
        '
        Me.colt_id1.FieldName = "t_id"
        Me.colt_id1.Name = "colt_id1"
        Me.colt_id1.Visible = True
        Me.colt_id1.VisibleIndex = 0
        '
        'colt_lib1
        '
        Me.colt_lib1.FieldName = "t_lib"
        Me.colt_lib1.Name = "colt_lib1"
        Me.colt_lib1.Visible = True
        Me.colt_lib1.VisibleIndex = 1
        '
        'colt_num1
        '
        Me.colt_num1.FieldName = "t_num"
        Me.colt_num1.Name = "colt_num1"
        Me.colt_num1.Visible = True
        Me.colt_num1.VisibleIndex = 2
        '
        'colt_desc1
        '
        Me.colt_desc1.FieldName = "t_desc"
        Me.colt_desc1.Name = "colt_desc1"
        Me.colt_desc1.Visible = True
        Me.colt_desc1.VisibleIndex = 3
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "LayoutControlGroup6"
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlGroup2, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlGroup4})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(864, 330)
        Me.LayoutControlGroup6.Text = "LayoutControlGroup6"
        Me.LayoutControlGroup6.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_tag_iden
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(362, 142)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(204, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(362, 310)
        Me.LayoutControlGroup2.Text = "Tags enregistrés :"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl2
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(338, 264)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(362, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(204, 142)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(362, 168)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(204, 142)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup4.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup4.CustomizationFormText = "Tags non enregistrés :"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(566, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(278, 310)
        Me.LayoutControlGroup4.Text = "Tags non enregistrés :"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(254, 264)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'coltu_num
        '
        Me.coltu_num.Caption = "Numéro du tag"
        Me.coltu_num.FieldName = "tu_num"
        Me.coltu_num.Name = "coltu_num"
        Me.coltu_num.Visible = True
        Me.coltu_num.VisibleIndex = 0
        '
        'colt_evts_id
        '
        Me.colt_evts_id.FieldName = "t_evts_id"
        Me.colt_evts_id.Name = "colt_evts_id"
        Me.colt_evts_id.Visible = True
        Me.colt_evts_id.VisibleIndex = 0
        '
        'colt_evts_num
        '
        Me.colt_evts_num.FieldName = "t_evts_num"
        Me.colt_evts_num.Name = "colt_evts_num"
        Me.colt_evts_num.Visible = True
        Me.colt_evts_num.VisibleIndex = 1
        '
        'colt_evts_lib
        '
        Me.colt_evts_lib.FieldName = "t_evts_lib"
        Me.colt_evts_lib.Name = "colt_evts_lib"
        Me.colt_evts_lib.Visible = True
        Me.colt_evts_lib.VisibleIndex = 2
        '
        'colt_type
        '
        Me.colt_type.FieldName = "t_type"
        Me.colt_type.Name = "colt_type"
        Me.colt_type.Visible = True
        Me.colt_type.VisibleIndex = 3
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coltu_num1})
        Me.GridView5.Name = "GridView5"
        '
        'coltu_num1
        '
        Me.coltu_num1.FieldName = "tu_num"
        Me.coltu_num1.Name = "coltu_num1"
        Me.coltu_num1.Visible = True
        Me.coltu_num1.VisibleIndex = 0
        '
        'colt_evts_id1
        '
        Me.colt_evts_id1.FieldName = "t_evts_id"
        Me.colt_evts_id1.Name = "colt_evts_id1"
        Me.colt_evts_id1.Visible = True
        Me.colt_evts_id1.VisibleIndex = 0
        '
        'colt_evts_num1
        '
        Me.colt_evts_num1.FieldName = "t_evts_num"
        Me.colt_evts_num1.Name = "colt_evts_num1"
        Me.colt_evts_num1.Visible = True
        Me.colt_evts_num1.VisibleIndex = 1
        '
        'colt_evts_lib1
        '
        Me.colt_evts_lib1.FieldName = "t_evts_lib"
        Me.colt_evts_lib1.Name = "colt_evts_lib1"
        Me.colt_evts_lib1.Visible = True
        Me.colt_evts_lib1.VisibleIndex = 2
        '
        'colt_type1
        '
        Me.colt_type1.FieldName = "t_type"
        Me.colt_type1.Name = "colt_type1"
        Me.colt_type1.Visible = True
        Me.colt_type1.VisibleIndex = 3
        '
        'coltu_num2
        '
        Me.coltu_num2.FieldName = "tu_num"
        Me.coltu_num2.Name = "coltu_num2"
        Me.coltu_num2.Visible = True
        Me.coltu_num2.VisibleIndex = 0
        '
        'frm_tag_identify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 340)
        Me.Controls.Add(Me.LayoutControl3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_tag_identify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Identification des tags"
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_tags_unk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_tevts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Ds_tags As PrireNo.ds_tags
    Friend WithEvents bs_tags As System.Windows.Forms.BindingSource
    Friend WithEvents ta_tags As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Friend WithEvents bs_tags_unk As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_recs As PrireNo.ds_recs
    Friend WithEvents ta_rlx As CRDal.ds_recsTableAdapters.rlxTableAdapter
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ds_evnts As PrireNo.ds_evnts
    Friend WithEvents bs_tevts As System.Windows.Forms.BindingSource
    Friend WithEvents ta_tevts As CRDal.ds_evntsTableAdapters.t_evtsTableAdapter
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colt_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btn_tag_iden As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colt_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_lib1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_desc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents coltu_num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coltu_num1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_num1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_evts_lib1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_type1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltu_num2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_lib2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
