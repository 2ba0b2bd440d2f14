<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_tags_edit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_tags_edit))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton()
        Me.ed_tag_desc = New DevExpress.XtraEditors.TextEdit()
        Me.ed_tag_lib = New DevExpress.XtraEditors.TextEdit()
        Me.ed_tag_num = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lc_lib = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lc_num = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lc_desc = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.vp_tags = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider()
        Me.Ds_tags = New PrireNo.ds_tags()
        Me.ep = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider()
        Me.ta_tags = New CRDal.ds_tagsTableAdapters.tagsTableAdapter()
        Me.cpncomm = New cpn_comm()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_tag_desc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tag_lib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tag_num.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_desc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_tags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Controls.Add(Me.ed_tag_desc)
        Me.LayoutControl1.Controls.Add(Me.ed_tag_lib)
        Me.LayoutControl1.Controls.Add(Me.ed_tag_num)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'btn_valid
        '
        resources.ApplyResources(Me.btn_valid, "btn_valid")
        Me.btn_valid.Image = CType(resources.GetObject("btn_valid.Image"), System.Drawing.Image)
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl1
        '
        'ed_tag_desc
        '
        resources.ApplyResources(Me.ed_tag_desc, "ed_tag_desc")
        Me.ed_tag_desc.Name = "ed_tag_desc"
        Me.ed_tag_desc.Properties.AccessibleDescription = resources.GetString("ed_tag_desc.Properties.AccessibleDescription")
        Me.ed_tag_desc.Properties.AccessibleName = resources.GetString("ed_tag_desc.Properties.AccessibleName")
        Me.ed_tag_desc.Properties.AutoHeight = CType(resources.GetObject("ed_tag_desc.Properties.AutoHeight"), Boolean)
        Me.ed_tag_desc.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tag_desc.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tag_desc.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tag_desc.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tag_desc.Properties.Mask.EditMask = resources.GetString("ed_tag_desc.Properties.Mask.EditMask")
        Me.ed_tag_desc.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tag_desc.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tag_desc.Properties.Mask.MaskType = CType(resources.GetObject("ed_tag_desc.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tag_desc.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tag_desc.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tag_desc.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tag_desc.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tag_desc.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tag_desc.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tag_desc.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tag_desc.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tag_desc.Properties.NullValuePrompt = resources.GetString("ed_tag_desc.Properties.NullValuePrompt")
        Me.ed_tag_desc.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tag_desc.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tag_desc.StyleController = Me.LayoutControl1
        '
        'ed_tag_lib
        '
        resources.ApplyResources(Me.ed_tag_lib, "ed_tag_lib")
        Me.ed_tag_lib.Name = "ed_tag_lib"
        Me.ed_tag_lib.Properties.AccessibleDescription = resources.GetString("ed_tag_lib.Properties.AccessibleDescription")
        Me.ed_tag_lib.Properties.AccessibleName = resources.GetString("ed_tag_lib.Properties.AccessibleName")
        Me.ed_tag_lib.Properties.AutoHeight = CType(resources.GetObject("ed_tag_lib.Properties.AutoHeight"), Boolean)
        Me.ed_tag_lib.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tag_lib.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tag_lib.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tag_lib.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tag_lib.Properties.Mask.EditMask = resources.GetString("ed_tag_lib.Properties.Mask.EditMask")
        Me.ed_tag_lib.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tag_lib.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tag_lib.Properties.Mask.MaskType = CType(resources.GetObject("ed_tag_lib.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tag_lib.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tag_lib.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tag_lib.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tag_lib.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tag_lib.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tag_lib.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tag_lib.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tag_lib.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tag_lib.Properties.NullValuePrompt = resources.GetString("ed_tag_lib.Properties.NullValuePrompt")
        Me.ed_tag_lib.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tag_lib.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tag_lib.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp_tags.SetValidationRule(Me.ed_tag_lib, ConditionValidationRule1)
        '
        'ed_tag_num
        '
        resources.ApplyResources(Me.ed_tag_num, "ed_tag_num")
        Me.ed_tag_num.Name = "ed_tag_num"
        Me.ed_tag_num.Properties.AccessibleDescription = resources.GetString("ed_tag_num.Properties.AccessibleDescription")
        Me.ed_tag_num.Properties.AccessibleName = resources.GetString("ed_tag_num.Properties.AccessibleName")
        Me.ed_tag_num.Properties.AutoHeight = CType(resources.GetObject("ed_tag_num.Properties.AutoHeight"), Boolean)
        resources.ApplyResources(SerializableAppearanceObject1, "SerializableAppearanceObject1")
        Me.ed_tag_num.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_tag_num.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("ed_tag_num.Properties.Buttons1"), CType(resources.GetObject("ed_tag_num.Properties.Buttons2"), Integer), CType(resources.GetObject("ed_tag_num.Properties.Buttons3"), Boolean), CType(resources.GetObject("ed_tag_num.Properties.Buttons4"), Boolean), CType(resources.GetObject("ed_tag_num.Properties.Buttons5"), Boolean), CType(resources.GetObject("ed_tag_num.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), My.Resources.Resources.import11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, resources.GetString("ed_tag_num.Properties.Buttons7"), CType(resources.GetObject("ed_tag_num.Properties.Buttons8"), Object), CType(resources.GetObject("ed_tag_num.Properties.Buttons9"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("ed_tag_num.Properties.Buttons10"), Boolean))})
        Me.ed_tag_num.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tag_num.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tag_num.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tag_num.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tag_num.Properties.Mask.EditMask = resources.GetString("ed_tag_num.Properties.Mask.EditMask")
        Me.ed_tag_num.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tag_num.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tag_num.Properties.Mask.MaskType = CType(resources.GetObject("ed_tag_num.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tag_num.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tag_num.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tag_num.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tag_num.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tag_num.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tag_num.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tag_num.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tag_num.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tag_num.Properties.NullValuePrompt = resources.GetString("ed_tag_num.Properties.NullValuePrompt")
        Me.ed_tag_num.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tag_num.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tag_num.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lc_lib, Me.lc_num, Me.lc_desc, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(303, 101)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lc_lib
        '
        Me.lc_lib.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lc_lib.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lc_lib.AppearanceItemCaption.Image = CType(resources.GetObject("lc_lib.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lc_lib.AppearanceItemCaption.Options.UseFont = True
        Me.lc_lib.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_lib.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_lib.Control = Me.ed_tag_lib
        resources.ApplyResources(Me.lc_lib, "lc_lib")
        Me.lc_lib.Location = New System.Drawing.Point(0, 0)
        Me.lc_lib.Name = "lc_lib"
        Me.lc_lib.Size = New System.Drawing.Size(303, 24)
        Me.lc_lib.TextSize = New System.Drawing.Size(60, 13)
        '
        'lc_num
        '
        Me.lc_num.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lc_num.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lc_num.AppearanceItemCaption.Image = CType(resources.GetObject("lc_num.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lc_num.AppearanceItemCaption.Options.UseFont = True
        Me.lc_num.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_num.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_num.Control = Me.ed_tag_num
        resources.ApplyResources(Me.lc_num, "lc_num")
        Me.lc_num.Location = New System.Drawing.Point(0, 24)
        Me.lc_num.Name = "lc_num"
        Me.lc_num.Size = New System.Drawing.Size(303, 26)
        Me.lc_num.TextSize = New System.Drawing.Size(60, 13)
        '
        'lc_desc
        '
        Me.lc_desc.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lc_desc.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lc_desc.AppearanceItemCaption.Image = CType(resources.GetObject("lc_desc.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lc_desc.AppearanceItemCaption.Options.UseFont = True
        Me.lc_desc.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_desc.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_desc.Control = Me.ed_tag_desc
        resources.ApplyResources(Me.lc_desc, "lc_desc")
        Me.lc_desc.Location = New System.Drawing.Point(0, 50)
        Me.lc_desc.Name = "lc_desc"
        Me.lc_desc.Size = New System.Drawing.Size(303, 24)
        Me.lc_desc.TextSize = New System.Drawing.Size(60, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(232, 74)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(71, 27)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 74)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(185, 27)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(185, 74)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(47, 27)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'Ds_tags
        '
        Me.Ds_tags.DataSetName = "ds_tags"
        Me.Ds_tags.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        '
        'ta_tags
        '
        Me.ta_tags.ClearBeforeFill = True
        '
        'frm_tags_edit
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_tags_edit"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_tag_desc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tag_lib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tag_num.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_desc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_tag_desc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_tag_lib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lc_lib As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_num As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_desc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents vp_tags As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents cpncomm As TaltaTix.cpn_comm
    Friend WithEvents ed_tag_num As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ta_tags As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Friend WithEvents Ds_tags As PrireNo.ds_tags
    Friend WithEvents ep As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
End Class
