<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frm_dp_config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_dp_config))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.ed_brk1 = New DevExpress.XtraEditors.TimeEdit
        Me.ed_path = New DevExpress.XtraEditors.LookUpEdit
        Me.bs_paths = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_paths = New PrireNo.ds_paths
        Me.ed_nb_rep1 = New DevExpress.XtraEditors.SpinEdit
        Me.ed_start1 = New DevExpress.XtraEditors.TimeEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.lci_lenght = New DevExpress.XtraLayout.EmptySpaceItem
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ta_paths = New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        Me.ta_p2tags = New CRDal.ds_pathsTableAdapters.path2tags2TableAdapter
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_brk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_path.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_nb_rep1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_start1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_lenght, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Controls.Add(Me.ed_brk1)
        Me.LayoutControl1.Controls.Add(Me.ed_path)
        Me.LayoutControl1.Controls.Add(Me.ed_nb_rep1)
        Me.LayoutControl1.Controls.Add(Me.ed_start1)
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
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.StyleController = Me.LayoutControl1
        '
        'ed_brk1
        '
        resources.ApplyResources(Me.ed_brk1, "ed_brk1")
        Me.ed_brk1.Name = "ed_brk1"
        Me.ed_brk1.Properties.AccessibleDescription = resources.GetString("ed_brk1.Properties.AccessibleDescription")
        Me.ed_brk1.Properties.AccessibleName = resources.GetString("ed_brk1.Properties.AccessibleName")
        Me.ed_brk1.Properties.AutoHeight = CType(resources.GetObject("ed_brk1.Properties.AutoHeight"), Boolean)
        Me.ed_brk1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_brk1.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_brk1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_brk1.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_brk1.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_brk1.Properties.Mask.EditMask = resources.GetString("ed_brk1.Properties.Mask.EditMask")
        Me.ed_brk1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_brk1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_brk1.Properties.Mask.MaskType = CType(resources.GetObject("ed_brk1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_brk1.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_brk1.Properties.Mask.PlaceHolder"), Char)
        Me.ed_brk1.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_brk1.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_brk1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_brk1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_brk1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_brk1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_brk1.Properties.NullValuePrompt = resources.GetString("ed_brk1.Properties.NullValuePrompt")
        Me.ed_brk1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_brk1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_brk1.StyleController = Me.LayoutControl1
        '
        'ed_path
        '
        resources.ApplyResources(Me.ed_path, "ed_path")
        Me.ed_path.Name = "ed_path"
        Me.ed_path.Properties.AccessibleDescription = resources.GetString("ed_path.Properties.AccessibleDescription")
        Me.ed_path.Properties.AccessibleName = resources.GetString("ed_path.Properties.AccessibleName")
        Me.ed_path.Properties.AutoHeight = CType(resources.GetObject("ed_path.Properties.AutoHeight"), Boolean)
        Me.ed_path.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_path.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_path.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_path.Properties.Columns"), resources.GetString("ed_path.Properties.Columns1"), CType(resources.GetObject("ed_path.Properties.Columns2"), Integer), CType(resources.GetObject("ed_path.Properties.Columns3"), DevExpress.Utils.FormatType), resources.GetString("ed_path.Properties.Columns4"), CType(resources.GetObject("ed_path.Properties.Columns5"), Boolean), CType(resources.GetObject("ed_path.Properties.Columns6"), DevExpress.Utils.HorzAlignment)), New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_path.Properties.Columns7"), resources.GetString("ed_path.Properties.Columns8"), CType(resources.GetObject("ed_path.Properties.Columns9"), Integer), CType(resources.GetObject("ed_path.Properties.Columns10"), DevExpress.Utils.FormatType), resources.GetString("ed_path.Properties.Columns11"), CType(resources.GetObject("ed_path.Properties.Columns12"), Boolean), CType(resources.GetObject("ed_path.Properties.Columns13"), DevExpress.Utils.HorzAlignment)), New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_path.Properties.Columns14"), resources.GetString("ed_path.Properties.Columns15"), CType(resources.GetObject("ed_path.Properties.Columns16"), Integer), CType(resources.GetObject("ed_path.Properties.Columns17"), DevExpress.Utils.FormatType), resources.GetString("ed_path.Properties.Columns18"), CType(resources.GetObject("ed_path.Properties.Columns19"), Boolean), CType(resources.GetObject("ed_path.Properties.Columns20"), DevExpress.Utils.HorzAlignment))})
        Me.ed_path.Properties.DataSource = Me.bs_paths
        Me.ed_path.Properties.DisplayMember = "p_lib"
        Me.ed_path.Properties.NullText = resources.GetString("ed_path.Properties.NullText")
        Me.ed_path.Properties.NullValuePrompt = resources.GetString("ed_path.Properties.NullValuePrompt")
        Me.ed_path.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_path.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_path.Properties.ShowFooter = False
        Me.ed_path.Properties.ShowHeader = False
        Me.ed_path.Properties.ValueMember = "p_id"
        Me.ed_path.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_path, ConditionValidationRule1)
        '
        'bs_paths
        '
        Me.bs_paths.DataMember = "paths"
        Me.bs_paths.DataSource = Me.Ds_paths
        '
        'Ds_paths
        '
        Me.Ds_paths.DataSetName = "ds_paths"
        Me.Ds_paths.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ed_nb_rep1
        '
        resources.ApplyResources(Me.ed_nb_rep1, "ed_nb_rep1")
        Me.ed_nb_rep1.Name = "ed_nb_rep1"
        Me.ed_nb_rep1.Properties.AccessibleDescription = resources.GetString("ed_nb_rep1.Properties.AccessibleDescription")
        Me.ed_nb_rep1.Properties.AccessibleName = resources.GetString("ed_nb_rep1.Properties.AccessibleName")
        Me.ed_nb_rep1.Properties.AutoHeight = CType(resources.GetObject("ed_nb_rep1.Properties.AutoHeight"), Boolean)
        Me.ed_nb_rep1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_nb_rep1.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_nb_rep1.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_nb_rep1.Properties.Mask.EditMask = resources.GetString("ed_nb_rep1.Properties.Mask.EditMask")
        Me.ed_nb_rep1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_nb_rep1.Properties.Mask.MaskType = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_nb_rep1.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.PlaceHolder"), Char)
        Me.ed_nb_rep1.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_nb_rep1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_nb_rep1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_nb_rep1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_nb_rep1.Properties.NullValuePrompt = resources.GetString("ed_nb_rep1.Properties.NullValuePrompt")
        Me.ed_nb_rep1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_nb_rep1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_nb_rep1.StyleController = Me.LayoutControl1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule2.ErrorText = "This value is not valid"
        ConditionValidationRule2.Value1 = 0
        Me.vp.SetValidationRule(Me.ed_nb_rep1, ConditionValidationRule2)
        '
        'ed_start1
        '
        resources.ApplyResources(Me.ed_start1, "ed_start1")
        Me.ed_start1.Name = "ed_start1"
        Me.ed_start1.Properties.AccessibleDescription = resources.GetString("ed_start1.Properties.AccessibleDescription")
        Me.ed_start1.Properties.AccessibleName = resources.GetString("ed_start1.Properties.AccessibleName")
        Me.ed_start1.Properties.AutoHeight = CType(resources.GetObject("ed_start1.Properties.AutoHeight"), Boolean)
        Me.ed_start1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_start1.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_start1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_start1.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_start1.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_start1.Properties.Mask.EditMask = resources.GetString("ed_start1.Properties.Mask.EditMask")
        Me.ed_start1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_start1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_start1.Properties.Mask.MaskType = CType(resources.GetObject("ed_start1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_start1.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_start1.Properties.Mask.PlaceHolder"), Char)
        Me.ed_start1.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_start1.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_start1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_start1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_start1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_start1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_start1.Properties.NullValuePrompt = resources.GetString("ed_start1.Properties.NullValuePrompt")
        Me.ed_start1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_start1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_start1.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.lci_lenght})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(384, 150)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_path
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(288, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_start1
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(384, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem3.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.ed_nb_rep1
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(384, 24)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem4.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.ed_brk1
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(384, 24)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(136, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btn_valid
        resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
        Me.LayoutControlItem6.Location = New System.Drawing.Point(256, 124)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(51, 26)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 124)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(256, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(307, 124)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(77, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 96)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(384, 28)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lci_lenght
        '
        Me.lci_lenght.AllowHotTrack = False
        Me.lci_lenght.AppearanceItemCaption.Font = CType(resources.GetObject("lci_lenght.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.lci_lenght.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_lenght.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_lenght.AppearanceItemCaption.Image = CType(resources.GetObject("lci_lenght.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_lenght.AppearanceItemCaption.Options.UseFont = True
        Me.lci_lenght.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_lenght.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.lci_lenght, "lci_lenght")
        Me.lci_lenght.Location = New System.Drawing.Point(288, 0)
        Me.lci_lenght.Name = "lci_lenght"
        Me.lci_lenght.Size = New System.Drawing.Size(96, 24)
        Me.lci_lenght.TextSize = New System.Drawing.Size(136, 0)
        Me.lci_lenght.TextVisible = True
        '
        'ta_paths
        '
        Me.ta_paths.ClearBeforeFill = True
        '
        'ta_p2tags
        '
        Me.ta_p2tags.ClearBeforeFill = True
        '
        'frm_dp_config
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_dp_config"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_brk1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_path.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_nb_rep1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_start1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_lenght, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_path As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_brk1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_nb_rep1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ed_start1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Public WithEvents bs_paths As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Public WithEvents ta_paths As CRDal.ds_pathsTableAdapters.pathsTableAdapter
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents lci_lenght As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ta_p2tags As CRDal.ds_pathsTableAdapters.path2tags2TableAdapter

End Class
