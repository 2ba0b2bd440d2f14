<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_edit_dtype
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_edit_dtype))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_dt_color = New DevExpress.XtraEditors.ColorEdit
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.ed_dtype_desc = New DevExpress.XtraEditors.TextEdit
        Me.ed_dtype_lib = New DevExpress.XtraEditors.TextEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.lc_lib = New DevExpress.XtraLayout.LayoutControlItem
        Me.lc_desc = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.vp_dtype = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.Cpn_comm1 = New TaltaTix.cpn_comm(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_dt_color.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dtype_desc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dtype_lib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_desc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_dtype, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl1.Controls.Add(Me.ed_dt_color)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Controls.Add(Me.ed_dtype_desc)
        Me.LayoutControl1.Controls.Add(Me.ed_dtype_lib)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'ed_dt_color
        '
        resources.ApplyResources(Me.ed_dt_color, "ed_dt_color")
        Me.ed_dt_color.Name = "ed_dt_color"
        Me.ed_dt_color.Properties.AccessibleDescription = resources.GetString("ed_dt_color.Properties.AccessibleDescription")
        Me.ed_dt_color.Properties.AccessibleName = resources.GetString("ed_dt_color.Properties.AccessibleName")
        Me.ed_dt_color.Properties.Appearance.BackColor = CType(resources.GetObject("ed_dt_color.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.ed_dt_color.Properties.Appearance.GradientMode = CType(resources.GetObject("ed_dt_color.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ed_dt_color.Properties.Appearance.Image = CType(resources.GetObject("ed_dt_color.Properties.Appearance.Image"), System.Drawing.Image)
        Me.ed_dt_color.Properties.Appearance.Options.UseBackColor = True
        Me.ed_dt_color.Properties.AutoHeight = CType(resources.GetObject("ed_dt_color.Properties.AutoHeight"), Boolean)
        Me.ed_dt_color.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_dt_color.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_dt_color.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.[Integer]
        Me.ed_dt_color.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dt_color.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dt_color.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dt_color.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dt_color.Properties.Mask.EditMask = resources.GetString("ed_dt_color.Properties.Mask.EditMask")
        Me.ed_dt_color.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dt_color.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dt_color.Properties.Mask.MaskType = CType(resources.GetObject("ed_dt_color.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dt_color.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dt_color.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dt_color.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dt_color.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dt_color.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dt_color.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dt_color.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dt_color.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dt_color.Properties.NullValuePrompt = resources.GetString("ed_dt_color.Properties.NullValuePrompt")
        Me.ed_dt_color.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dt_color.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dt_color.Properties.StoreColorAsInteger = True
        Me.ed_dt_color.StyleController = Me.LayoutControl1
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.Image = Global.TaltaTix.My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'btn_valid
        '
        resources.ApplyResources(Me.btn_valid, "btn_valid")
        Me.btn_valid.Image = Global.TaltaTix.My.Resources.Resources.Check_16x16
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl1
        '
        'ed_dtype_desc
        '
        resources.ApplyResources(Me.ed_dtype_desc, "ed_dtype_desc")
        Me.ed_dtype_desc.Name = "ed_dtype_desc"
        Me.ed_dtype_desc.Properties.AccessibleDescription = resources.GetString("ed_dtype_desc.Properties.AccessibleDescription")
        Me.ed_dtype_desc.Properties.AccessibleName = resources.GetString("ed_dtype_desc.Properties.AccessibleName")
        Me.ed_dtype_desc.Properties.AutoHeight = CType(resources.GetObject("ed_dtype_desc.Properties.AutoHeight"), Boolean)
        Me.ed_dtype_desc.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dtype_desc.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dtype_desc.Properties.Mask.EditMask = resources.GetString("ed_dtype_desc.Properties.Mask.EditMask")
        Me.ed_dtype_desc.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dtype_desc.Properties.Mask.MaskType = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dtype_desc.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dtype_desc.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dtype_desc.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dtype_desc.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dtype_desc.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dtype_desc.Properties.NullValuePrompt = resources.GetString("ed_dtype_desc.Properties.NullValuePrompt")
        Me.ed_dtype_desc.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dtype_desc.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dtype_desc.StyleController = Me.LayoutControl1
        '
        'ed_dtype_lib
        '
        resources.ApplyResources(Me.ed_dtype_lib, "ed_dtype_lib")
        Me.ed_dtype_lib.Name = "ed_dtype_lib"
        Me.ed_dtype_lib.Properties.AccessibleDescription = resources.GetString("ed_dtype_lib.Properties.AccessibleDescription")
        Me.ed_dtype_lib.Properties.AccessibleName = resources.GetString("ed_dtype_lib.Properties.AccessibleName")
        Me.ed_dtype_lib.Properties.AutoHeight = CType(resources.GetObject("ed_dtype_lib.Properties.AutoHeight"), Boolean)
        Me.ed_dtype_lib.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dtype_lib.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dtype_lib.Properties.Mask.EditMask = resources.GetString("ed_dtype_lib.Properties.Mask.EditMask")
        Me.ed_dtype_lib.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dtype_lib.Properties.Mask.MaskType = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dtype_lib.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dtype_lib.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dtype_lib.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dtype_lib.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dtype_lib.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dtype_lib.Properties.NullValuePrompt = resources.GetString("ed_dtype_lib.Properties.NullValuePrompt")
        Me.ed_dtype_lib.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dtype_lib.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dtype_lib.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp_dtype.SetValidationRule(Me.ed_dtype_lib, ConditionValidationRule1)
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lc_lib, Me.lc_desc, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(346, 75)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lc_lib
        '
        Me.lc_lib.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lc_lib.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lc_lib.AppearanceItemCaption.Image = CType(resources.GetObject("lc_lib.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lc_lib.AppearanceItemCaption.Options.UseFont = True
        Me.lc_lib.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_lib.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_lib.Control = Me.ed_dtype_lib
        resources.ApplyResources(Me.lc_lib, "lc_lib")
        Me.lc_lib.Location = New System.Drawing.Point(0, 0)
        Me.lc_lib.Name = "lc_lib"
        Me.lc_lib.Size = New System.Drawing.Size(228, 24)
        Me.lc_lib.TextSize = New System.Drawing.Size(60, 13)
        '
        'lc_desc
        '
        Me.lc_desc.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lc_desc.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lc_desc.AppearanceItemCaption.Image = CType(resources.GetObject("lc_desc.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lc_desc.AppearanceItemCaption.Options.UseFont = True
        Me.lc_desc.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_desc.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_desc.Control = Me.ed_dtype_desc
        resources.ApplyResources(Me.lc_desc, "lc_desc")
        Me.lc_desc.Location = New System.Drawing.Point(0, 24)
        Me.lc_desc.Name = "lc_desc"
        Me.lc_desc.Size = New System.Drawing.Size(346, 24)
        Me.lc_desc.TextSize = New System.Drawing.Size(60, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(275, 48)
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
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(228, 27)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(228, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(47, 27)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_dt_color
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(228, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(118, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(60, 13)
        '
        'frm_edit_dtype
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_edit_dtype"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_dt_color.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dtype_desc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dtype_lib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_desc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_dtype, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_dtype_desc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_dtype_lib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lc_lib As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_desc As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp_dtype As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents ed_dt_color As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Cpn_comm1 As TaltaTix.cpn_comm
End Class
