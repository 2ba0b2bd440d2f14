<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_userrights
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_userrights))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_psw = New DevExpress.XtraEditors.SimpleButton()
        Me.ed_sa = New DevExpress.XtraEditors.CheckEdit()
        Me.ed_usr = New DevExpress.XtraEditors.LookUpEdit()
        Me.bs_sftuser = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds = New TaltaTix.ds_su()
        Me.gc_rights = New DevExpress.XtraGrid.GridControl()
        Me.bs_sftintrf = New System.Windows.Forms.BindingSource(Me.components)
        Me.gv_rights = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colsi_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsi_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsi_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcan_view = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcan_edit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.red_cbx = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.red_cbx_ro = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.bs_syrevan_ui = New System.Windows.Forms.BindingSource(Me.components)
        Me.ta_syrevan_ui = New TaltaTix.ds_suTableAdapters.syrevan_uiTableAdapter()
        Me.ta_syrevan_intrf = New TaltaTix.ds_suTableAdapters.syrevan_intrfTableAdapter()
        Me.ta_syrevan_user = New TaltaTix.ds_suTableAdapters.syrevan_userTableAdapter()
        Me.ta_syrevan_oplogs = New TaltaTix.ds_suTableAdapters.syrevan_oplogsTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_sa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_usr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_sftuser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_rights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_sftintrf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_rights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_cbx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_cbx_ro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_syrevan_ui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btn_psw)
        Me.LayoutControl1.Controls.Add(Me.ed_sa)
        Me.LayoutControl1.Controls.Add(Me.ed_usr)
        Me.LayoutControl1.Controls.Add(Me.gc_rights)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(559, 504)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btn_psw
        '
        Me.btn_psw.Enabled = False
        Me.btn_psw.Location = New System.Drawing.Point(406, 30)
        Me.btn_psw.Name = "btn_psw"
        Me.btn_psw.Size = New System.Drawing.Size(149, 20)
        Me.btn_psw.StyleController = Me.LayoutControl1
        Me.btn_psw.TabIndex = 8
        Me.btn_psw.Text = "Change Password"
        '
        'ed_sa
        '
        Me.ed_sa.Location = New System.Drawing.Point(4, 30)
        Me.ed_sa.Name = "ed_sa"
        Me.ed_sa.Properties.Caption = "Super Administrator"
        Me.ed_sa.Size = New System.Drawing.Size(398, 18)
        Me.ed_sa.StyleController = Me.LayoutControl1
        Me.ed_sa.TabIndex = 7
        '
        'ed_usr
        '
        Me.ed_usr.Location = New System.Drawing.Point(42, 4)
        Me.ed_usr.Name = "ed_usr"
        Me.ed_usr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Delete", -1, False, True, True, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ed_usr.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", "del", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Save", -1, False, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ed_usr.Properties.Buttons1"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", "save", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Add", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ed_usr.Properties.Buttons2"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", "add", Nothing, True)})
        Me.ed_usr.Properties.DataSource = Me.bs_sftuser
        Me.ed_usr.Properties.DisplayMember = "u_name"
        Me.ed_usr.Properties.ValueMember = "u_id"
        Me.ed_usr.Size = New System.Drawing.Size(513, 22)
        Me.ed_usr.StyleController = Me.LayoutControl1
        Me.ed_usr.TabIndex = 5
        '
        'bs_sftuser
        '
        Me.bs_sftuser.DataMember = "syrevan_user"
        Me.bs_sftuser.DataSource = Me.ds
        '
        'ds
        '
        Me.ds.DataSetName = "ds_prj"
        Me.ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gc_rights
        '
        Me.gc_rights.DataSource = Me.bs_sftintrf
        Me.gc_rights.Location = New System.Drawing.Point(4, 54)
        Me.gc_rights.MainView = Me.gv_rights
        Me.gc_rights.Name = "gc_rights"
        Me.gc_rights.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.red_cbx, Me.red_cbx_ro})
        Me.gc_rights.Size = New System.Drawing.Size(551, 446)
        Me.gc_rights.TabIndex = 4
        Me.gc_rights.UseDisabledStatePainter = False
        Me.gc_rights.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_rights})
        '
        'bs_sftintrf
        '
        Me.bs_sftintrf.DataMember = "syrevan_intrf"
        Me.bs_sftintrf.DataSource = Me.ds
        '
        'gv_rights
        '
        Me.gv_rights.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colsi_id, Me.colsi_lib, Me.colsi_desc, Me.colcan_view, Me.colcan_edit, Me.GridColumn1, Me.GridColumn2})
        Me.gv_rights.GridControl = Me.gc_rights
        Me.gv_rights.Name = "gv_rights"
        Me.gv_rights.OptionsBehavior.Editable = False
        Me.gv_rights.OptionsView.EnableAppearanceOddRow = True
        Me.gv_rights.OptionsView.ShowGroupPanel = False
        '
        'colsi_id
        '
        Me.colsi_id.FieldName = "si_id"
        Me.colsi_id.Name = "colsi_id"
        '
        'colsi_lib
        '
        Me.colsi_lib.FieldName = "si_lib"
        Me.colsi_lib.Name = "colsi_lib"
        '
        'colsi_desc
        '
        Me.colsi_desc.Caption = "Interface"
        Me.colsi_desc.FieldName = "si_desc"
        Me.colsi_desc.Name = "colsi_desc"
        Me.colsi_desc.Visible = True
        Me.colsi_desc.VisibleIndex = 0
        '
        'colcan_view
        '
        Me.colcan_view.FieldName = "can_view"
        Me.colcan_view.Name = "colcan_view"
        '
        'colcan_edit
        '
        Me.colcan_edit.ColumnEdit = Me.red_cbx
        Me.colcan_edit.FieldName = "can_edit"
        Me.colcan_edit.Name = "colcan_edit"
        '
        'red_cbx
        '
        Me.red_cbx.AllowGrayed = True
        Me.red_cbx.AutoHeight = False
        Me.red_cbx.Name = "red_cbx"
        Me.red_cbx.ValueChecked = 1
        Me.red_cbx.ValueGrayed = 2
        Me.red_cbx.ValueUnchecked = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Write"
        Me.GridColumn1.ColumnEdit = Me.red_cbx
        Me.GridColumn1.FieldName = "ce"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.FixedWidth = True
        Me.GridColumn1.UnboundExpression = "[can_edit]"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 68
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Read"
        Me.GridColumn2.ColumnEdit = Me.red_cbx
        Me.GridColumn2.FieldName = "cv"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.FixedWidth = True
        Me.GridColumn2.UnboundExpression = "[can_view]"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 87
        '
        'red_cbx_ro
        '
        Me.red_cbx_ro.AutoHeight = False
        Me.red_cbx_ro.Name = "red_cbx_ro"
        Me.red_cbx_ro.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.red_cbx_ro.ReadOnly = True
        Me.red_cbx_ro.ValueChecked = 100
        Me.red_cbx_ro.ValueGrayed = 0
        Me.red_cbx_ro.ValueUnchecked = 0
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(559, 504)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.gc_rights
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(555, 450)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ed_usr
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(555, 26)
        Me.LayoutControlItem2.Text = "Users :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(34, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ed_sa
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(402, 24)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_psw
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(402, 26)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(153, 24)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(153, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(153, 24)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'bs_syrevan_ui
        '
        Me.bs_syrevan_ui.DataMember = "syrevan_ui"
        Me.bs_syrevan_ui.DataSource = Me.ds
        '
        'ta_syrevan_ui
        '
        Me.ta_syrevan_ui.ClearBeforeFill = True
        '
        'ta_syrevan_intrf
        '
        Me.ta_syrevan_intrf.ClearBeforeFill = True
        '
        'ta_syrevan_user
        '
        Me.ta_syrevan_user.ClearBeforeFill = True
        '
        'ta_syrevan_oplogs
        '
        Me.ta_syrevan_oplogs.ClearBeforeFill = True
        '
        'frm_userrights
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 504)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_userrights"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Software Users"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_sa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_usr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_sftuser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_rights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_sftintrf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_rights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_cbx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_cbx_ro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_syrevan_ui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_usr As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents gc_rights As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_rights As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ds As TaltaTix.ds_su
    Friend WithEvents bs_syrevan_ui As System.Windows.Forms.BindingSource
    Friend WithEvents ta_syrevan_ui As TaltaTix.ds_suTableAdapters.syrevan_uiTableAdapter
    Friend WithEvents bs_sftintrf As System.Windows.Forms.BindingSource
    Friend WithEvents ta_syrevan_intrf As TaltaTix.ds_suTableAdapters.syrevan_intrfTableAdapter
    Friend WithEvents bs_sftuser As System.Windows.Forms.BindingSource
    Friend WithEvents ta_syrevan_user As TaltaTix.ds_suTableAdapters.syrevan_userTableAdapter
    Friend WithEvents colsi_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsi_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsi_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcan_view As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcan_edit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents red_cbx As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents red_cbx_ro As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ed_sa As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_psw As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ta_syrevan_oplogs As TaltaTix.ds_suTableAdapters.syrevan_oplogsTableAdapter
End Class
