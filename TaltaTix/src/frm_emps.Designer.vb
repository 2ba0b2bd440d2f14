<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_emps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_emps))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_photo = New DevExpress.XtraEditors.PictureEdit
        Me.tr_deps = New DevExpress.XtraTreeList.TreeList
        Me.cold_code = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.cold_lib = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.bs = New System.Windows.Forms.BindingSource
        Me.ds = New PrireNo.ds_emps
        Me.ic_tree = New DevExpress.Utils.ImageCollection
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.ed_fname = New DevExpress.XtraEditors.TextEdit
        Me.ed_lname = New DevExpress.XtraEditors.TextEdit
        Me.ed_e_mat = New DevExpress.XtraEditors.SpinEdit
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.ed_tag = New DevExpress.XtraEditors.ButtonEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.vp_emps = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
        Me.ta_emps = New CRDal.ds_empsTableAdapters.empsTableAdapter
        Me.ta_deps = New CRDal.ds_empsTableAdapters.depsTableAdapter
        Me.Cpncomm = New TaltaTix.cpn_comm
        Me.ep = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_photo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tr_deps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ic_tree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_fname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_lname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_e_mat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_emps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl1.Controls.Add(Me.ed_photo)
        Me.LayoutControl1.Controls.Add(Me.tr_deps)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.ed_fname)
        Me.LayoutControl1.Controls.Add(Me.ed_lname)
        Me.LayoutControl1.Controls.Add(Me.ed_e_mat)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Controls.Add(Me.ed_tag)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'ed_photo
        '
        resources.ApplyResources(Me.ed_photo, "ed_photo")
        Me.ed_photo.Name = "ed_photo"
        Me.ed_photo.Properties.AccessibleDescription = resources.GetString("ed_photo.Properties.AccessibleDescription")
        Me.ed_photo.Properties.AccessibleName = resources.GetString("ed_photo.Properties.AccessibleName")
        Me.ed_photo.Properties.PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
        Me.ed_photo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.ed_photo.StyleController = Me.LayoutControl1
        '
        'tr_deps
        '
        resources.ApplyResources(Me.tr_deps, "tr_deps")
        Me.tr_deps.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.cold_code, Me.cold_lib})
        Me.tr_deps.DataSource = Me.bs
        Me.tr_deps.KeyFieldName = "d_id"
        Me.tr_deps.Name = "tr_deps"
        Me.tr_deps.ParentFieldName = "d_pid"
        Me.tr_deps.SelectImageList = Me.ic_tree
        '
        'cold_code
        '
        resources.ApplyResources(Me.cold_code, "cold_code")
        Me.cold_code.FieldName = "d_code"
        Me.cold_code.Name = "cold_code"
        Me.cold_code.OptionsColumn.AllowEdit = False
        '
        'cold_lib
        '
        resources.ApplyResources(Me.cold_lib, "cold_lib")
        Me.cold_lib.FieldName = "d_lib"
        Me.cold_lib.Name = "cold_lib"
        Me.cold_lib.OptionsColumn.AllowEdit = False
        '
        'bs
        '
        Me.bs.DataMember = "deps"
        Me.bs.DataSource = Me.ds
        '
        'ds
        '
        Me.ds.DataSetName = "ds_emps"
        Me.ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ic_tree
        '
        Me.ic_tree.ImageStream = CType(resources.GetObject("ic_tree.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ic_tree.Images.SetKeyName(0, "building_16.png")
        Me.ic_tree.Images.SetKeyName(1, "1.png")
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'ed_fname
        '
        resources.ApplyResources(Me.ed_fname, "ed_fname")
        Me.ed_fname.Name = "ed_fname"
        Me.ed_fname.Properties.AccessibleDescription = resources.GetString("ed_fname.Properties.AccessibleDescription")
        Me.ed_fname.Properties.AccessibleName = resources.GetString("ed_fname.Properties.AccessibleName")
        Me.ed_fname.Properties.AutoHeight = CType(resources.GetObject("ed_fname.Properties.AutoHeight"), Boolean)
        Me.ed_fname.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_fname.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_fname.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_fname.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_fname.Properties.Mask.EditMask = resources.GetString("ed_fname.Properties.Mask.EditMask")
        Me.ed_fname.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_fname.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_fname.Properties.Mask.MaskType = CType(resources.GetObject("ed_fname.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_fname.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_fname.Properties.Mask.PlaceHolder"), Char)
        Me.ed_fname.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_fname.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_fname.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_fname.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_fname.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_fname.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_fname.Properties.NullValuePrompt = resources.GetString("ed_fname.Properties.NullValuePrompt")
        Me.ed_fname.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_fname.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_fname.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp_emps.SetValidationRule(Me.ed_fname, ConditionValidationRule1)
        '
        'ed_lname
        '
        resources.ApplyResources(Me.ed_lname, "ed_lname")
        Me.ed_lname.Name = "ed_lname"
        Me.ed_lname.Properties.AccessibleDescription = resources.GetString("ed_lname.Properties.AccessibleDescription")
        Me.ed_lname.Properties.AccessibleName = resources.GetString("ed_lname.Properties.AccessibleName")
        Me.ed_lname.Properties.AutoHeight = CType(resources.GetObject("ed_lname.Properties.AutoHeight"), Boolean)
        Me.ed_lname.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_lname.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_lname.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_lname.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_lname.Properties.Mask.EditMask = resources.GetString("ed_lname.Properties.Mask.EditMask")
        Me.ed_lname.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_lname.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_lname.Properties.Mask.MaskType = CType(resources.GetObject("ed_lname.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_lname.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_lname.Properties.Mask.PlaceHolder"), Char)
        Me.ed_lname.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_lname.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_lname.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_lname.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_lname.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_lname.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_lname.Properties.NullValuePrompt = resources.GetString("ed_lname.Properties.NullValuePrompt")
        Me.ed_lname.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_lname.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_lname.StyleController = Me.LayoutControl1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.vp_emps.SetValidationRule(Me.ed_lname, ConditionValidationRule2)
        '
        'ed_e_mat
        '
        resources.ApplyResources(Me.ed_e_mat, "ed_e_mat")
        Me.ed_e_mat.Name = "ed_e_mat"
        Me.ed_e_mat.Properties.AccessibleDescription = resources.GetString("ed_e_mat.Properties.AccessibleDescription")
        Me.ed_e_mat.Properties.AccessibleName = resources.GetString("ed_e_mat.Properties.AccessibleName")
        Me.ed_e_mat.Properties.AutoHeight = CType(resources.GetObject("ed_e_mat.Properties.AutoHeight"), Boolean)
        Me.ed_e_mat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_e_mat.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_e_mat.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_e_mat.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_e_mat.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_e_mat.Properties.Mask.EditMask = resources.GetString("ed_e_mat.Properties.Mask.EditMask")
        Me.ed_e_mat.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_e_mat.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_e_mat.Properties.Mask.MaskType = CType(resources.GetObject("ed_e_mat.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_e_mat.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_e_mat.Properties.Mask.PlaceHolder"), Char)
        Me.ed_e_mat.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_e_mat.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_e_mat.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_e_mat.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_e_mat.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_e_mat.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_e_mat.Properties.NullValuePrompt = resources.GetString("ed_e_mat.Properties.NullValuePrompt")
        Me.ed_e_mat.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_e_mat.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_e_mat.StyleController = Me.LayoutControl1
        '
        'btn_valid
        '
        resources.ApplyResources(Me.btn_valid, "btn_valid")
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl1
        '
        'ed_tag
        '
        resources.ApplyResources(Me.ed_tag, "ed_tag")
        Me.ed_tag.Name = "ed_tag"
        Me.ed_tag.Properties.AccessibleDescription = resources.GetString("ed_tag.Properties.AccessibleDescription")
        Me.ed_tag.Properties.AccessibleName = resources.GetString("ed_tag.Properties.AccessibleName")
        Me.ed_tag.Properties.AutoHeight = CType(resources.GetObject("ed_tag.Properties.AutoHeight"), Boolean)
        resources.ApplyResources(SerializableAppearanceObject1, "SerializableAppearanceObject1")
        Me.ed_tag.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_tag.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("ed_tag.Properties.Buttons1"), CType(resources.GetObject("ed_tag.Properties.Buttons2"), Integer), CType(resources.GetObject("ed_tag.Properties.Buttons3"), Boolean), CType(resources.GetObject("ed_tag.Properties.Buttons4"), Boolean), CType(resources.GetObject("ed_tag.Properties.Buttons5"), Boolean), CType(resources.GetObject("ed_tag.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), My.Resources.Resources.import11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, resources.GetString("ed_tag.Properties.Buttons7"), resources.GetString("ed_tag.Properties.Buttons8"), CType(resources.GetObject("ed_tag.Properties.Buttons9"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("ed_tag.Properties.Buttons10"), Boolean))})
        Me.ed_tag.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ed_tag.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.ed_tag.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.ed_tag.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tag.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tag.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tag.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tag.Properties.Mask.EditMask = resources.GetString("ed_tag.Properties.Mask.EditMask")
        Me.ed_tag.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tag.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tag.Properties.Mask.MaskType = CType(resources.GetObject("ed_tag.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tag.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tag.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tag.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tag.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tag.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tag.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tag.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tag.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tag.Properties.NullValuePrompt = resources.GetString("ed_tag.Properties.NullValuePrompt")
        Me.ed_tag.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tag.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tag.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.LayoutControlItem9, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem7, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(420, 370)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_e_mat
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 16)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(254, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(67, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_lname
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 64)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(254, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(67, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem4.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.ed_tag
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 88)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(254, 26)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(67, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem9.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutControlItem9.Control = Me.ed_photo
        resources.ApplyResources(Me.LayoutControlItem9, "LayoutControlItem9")
        Me.LayoutControlItem9.Location = New System.Drawing.Point(254, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(166, 114)
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(67, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(302, 344)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
        Me.LayoutControlItem6.Location = New System.Drawing.Point(349, 344)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 114)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(420, 18)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(254, 16)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem3, "EmptySpaceItem3")
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 344)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(302, 26)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Font = CType(resources.GetObject("LayoutControlItem7.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.LayoutControlItem7.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem7.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem7.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem7.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem7.Control = Me.tr_deps
        resources.ApplyResources(Me.LayoutControlItem7, "LayoutControlItem7")
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 132)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(420, 212)
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem3.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.ed_fname
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 40)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(254, 24)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(67, 13)
        '
        'ta_emps
        '
        Me.ta_emps.ClearBeforeFill = True
        '
        'ta_deps
        '
        Me.ta_deps.ClearBeforeFill = True
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        '
        'frm_emps
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_emps"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_photo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tr_deps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ic_tree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_fname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_lname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_e_mat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_emps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_e_mat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_fname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_lname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ds As PrireNo.ds_emps
    Friend WithEvents ta_emps As CRDal.ds_empsTableAdapters.empsTableAdapter
    Friend WithEvents vp_emps As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents tr_deps As DevExpress.XtraTreeList.TreeList
    Friend WithEvents cold_code As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents cold_lib As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents bs As System.Windows.Forms.BindingSource
    Friend WithEvents ta_deps As CRDal.ds_empsTableAdapters.depsTableAdapter
    Friend WithEvents Cpncomm As TaltaTix.cpn_comm
    Friend WithEvents ed_photo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_tag As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ic_tree As DevExpress.Utils.ImageCollection
    Friend WithEvents ep As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
End Class
