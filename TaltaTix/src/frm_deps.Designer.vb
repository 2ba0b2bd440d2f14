<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_deps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_deps))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.tr_deps = New DevExpress.XtraTreeList.TreeList
        Me.cold_code = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.cold_lib = New DevExpress.XtraTreeList.Columns.TreeListColumn
        Me.bs = New System.Windows.Forms.BindingSource
        Me.ds = New PrireNo.ds_emps
        Me.ic_tree = New DevExpress.Utils.ImageCollection
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.ed_lib = New DevExpress.XtraEditors.TextEdit
        Me.ed_code = New DevExpress.XtraEditors.SpinEdit
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.ta_deps = New CRDal.ds_empsTableAdapters.depsTableAdapter
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tr_deps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ic_tree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_lib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.tr_deps)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.ed_lib)
        Me.LayoutControl1.Controls.Add(Me.ed_code)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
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
        'ed_lib
        '
        resources.ApplyResources(Me.ed_lib, "ed_lib")
        Me.ed_lib.Name = "ed_lib"
        Me.ed_lib.Properties.AccessibleDescription = resources.GetString("ed_lib.Properties.AccessibleDescription")
        Me.ed_lib.Properties.AccessibleName = resources.GetString("ed_lib.Properties.AccessibleName")
        Me.ed_lib.Properties.AutoHeight = CType(resources.GetObject("ed_lib.Properties.AutoHeight"), Boolean)
        Me.ed_lib.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_lib.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_lib.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_lib.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_lib.Properties.Mask.EditMask = resources.GetString("ed_lib.Properties.Mask.EditMask")
        Me.ed_lib.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_lib.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_lib.Properties.Mask.MaskType = CType(resources.GetObject("ed_lib.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_lib.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_lib.Properties.Mask.PlaceHolder"), Char)
        Me.ed_lib.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_lib.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_lib.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_lib.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_lib.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_lib.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_lib.Properties.NullValuePrompt = resources.GetString("ed_lib.Properties.NullValuePrompt")
        Me.ed_lib.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_lib.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_lib.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_lib, ConditionValidationRule1)
        '
        'ed_code
        '
        resources.ApplyResources(Me.ed_code, "ed_code")
        Me.ed_code.Name = "ed_code"
        Me.ed_code.Properties.AccessibleDescription = resources.GetString("ed_code.Properties.AccessibleDescription")
        Me.ed_code.Properties.AccessibleName = resources.GetString("ed_code.Properties.AccessibleName")
        Me.ed_code.Properties.AutoHeight = CType(resources.GetObject("ed_code.Properties.AutoHeight"), Boolean)
        Me.ed_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_code.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_code.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_code.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_code.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_code.Properties.Mask.EditMask = resources.GetString("ed_code.Properties.Mask.EditMask")
        Me.ed_code.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_code.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_code.Properties.Mask.MaskType = CType(resources.GetObject("ed_code.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_code.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_code.Properties.Mask.PlaceHolder"), Char)
        Me.ed_code.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_code.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_code.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_code.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_code.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_code.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_code.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ed_code.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ed_code.Properties.NullValuePrompt = resources.GetString("ed_code.Properties.NullValuePrompt")
        Me.ed_code.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_code.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_code.StyleController = Me.LayoutControl1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_code, ConditionValidationRule2)
        '
        'btn_valid
        '
        resources.ApplyResources(Me.btn_valid, "btn_valid")
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem6, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(352, 323)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_code
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(352, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(34, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_lib
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(352, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(34, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
        Me.LayoutControlItem6.Location = New System.Drawing.Point(275, 297)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(77, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(228, 297)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 297)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(228, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.GradientMode = CType(resources.GetObject("LayoutControlGroup2.AppearanceGroup.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlGroup2.AppearanceGroup.Image = CType(resources.GetObject("LayoutControlGroup2.AppearanceGroup.Image"), System.Drawing.Image)
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseFont = True
        resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(352, 249)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.LayoutControlItem3.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem3.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.tr_deps
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(346, 224)
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'ta_deps
        '
        Me.ta_deps.ClearBeforeFill = True
        '
        'frm_deps
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_deps"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tr_deps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ic_tree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_lib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents tr_deps As DevExpress.XtraTreeList.TreeList
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_lib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_code As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ds As PrireNo.ds_emps
    Friend WithEvents bs As System.Windows.Forms.BindingSource
    Friend WithEvents ta_deps As CRDal.ds_empsTableAdapters.depsTableAdapter
    Friend WithEvents cold_code As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents cold_lib As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ic_tree As DevExpress.Utils.ImageCollection
End Class
