<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_aff
    Inherits DevExpress.XtraEditors.XtraForm

    'Écrasement de la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaltaTix.frm_aff))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.ed_tol = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_dtime = New DevExpress.XtraEditors.TimeEdit
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.ed_tol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.ed_dtime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ed_tol
        '
        resources.ApplyResources(Me.ed_tol, "ed_tol")
        Me.ed_tol.Name = "ed_tol"
        Me.ed_tol.Properties.AccessibleDescription = resources.GetString("ed_tol.Properties.AccessibleDescription")
        Me.ed_tol.Properties.AccessibleName = resources.GetString("ed_tol.Properties.AccessibleName")
        Me.ed_tol.Properties.AutoHeight = CType(resources.GetObject("ed_tol.Properties.AutoHeight"), Boolean)
        Me.ed_tol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_tol.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tol.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tol.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tol.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tol.Properties.Mask.EditMask = resources.GetString("ed_tol.Properties.Mask.EditMask")
        Me.ed_tol.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tol.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tol.Properties.Mask.MaskType = CType(resources.GetObject("ed_tol.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tol.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tol.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tol.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tol.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tol.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tol.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tol.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tol.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tol.Properties.NullValuePrompt = resources.GetString("ed_tol.Properties.NullValuePrompt")
        Me.ed_tol.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tol.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tol.StyleController = Me.LayoutControl4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_tol, ConditionValidationRule1)
        '
        'LayoutControl4
        '
        resources.ApplyResources(Me.LayoutControl4, "LayoutControl4")
        Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl4.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl4.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl4.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl4.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl4.Controls.Add(Me.ed_tol)
        Me.LayoutControl4.Controls.Add(Me.ed_dtime)
        Me.LayoutControl4.Controls.Add(Me.btn_valid)
        Me.LayoutControl4.Controls.Add(Me.btn_cancel)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup9
        '
        'ed_dtime
        '
        resources.ApplyResources(Me.ed_dtime, "ed_dtime")
        Me.ed_dtime.Name = "ed_dtime"
        Me.ed_dtime.Properties.AccessibleDescription = resources.GetString("ed_dtime.Properties.AccessibleDescription")
        Me.ed_dtime.Properties.AccessibleName = resources.GetString("ed_dtime.Properties.AccessibleName")
        Me.ed_dtime.Properties.AutoHeight = CType(resources.GetObject("ed_dtime.Properties.AutoHeight"), Boolean)
        Me.ed_dtime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ed_dtime.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dtime.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dtime.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dtime.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dtime.Properties.Mask.EditMask = resources.GetString("ed_dtime.Properties.Mask.EditMask")
        Me.ed_dtime.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dtime.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dtime.Properties.Mask.MaskType = CType(resources.GetObject("ed_dtime.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dtime.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dtime.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dtime.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dtime.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dtime.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dtime.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dtime.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dtime.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dtime.Properties.NullValuePrompt = resources.GetString("ed_dtime.Properties.NullValuePrompt")
        Me.ed_dtime.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dtime.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dtime.StyleController = Me.LayoutControl4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_dtime, ConditionValidationRule2)
        '
        'btn_valid
        '
        resources.ApplyResources(Me.btn_valid, "btn_valid")
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl4
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl4
        '
        'LayoutControlGroup9
        '
        resources.ApplyResources(Me.LayoutControlGroup9, "LayoutControlGroup9")
        Me.LayoutControlGroup9.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup9.GroupBordersVisible = False
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.LayoutControlItem5, Me.LayoutControlItem2, Me.EmptySpaceItem2})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(229, 89)
        Me.LayoutControlGroup9.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_tol
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(158, 59)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(71, 30)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 59)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(111, 30)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(111, 59)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(47, 30)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_dtime
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(229, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(54, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(229, 11)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'frm_aff
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl4)
        Me.Name = "frm_aff"
        CType(Me.ed_tol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.ed_dtime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ed_tol As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_dtime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
End Class
