<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_dt_add_fast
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_dt_add_fast))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ed_dend = New DevExpress.XtraEditors.DateEdit()
        Me.ed_dstart = New DevExpress.XtraEditors.DateEdit()
        Me.ed_dt_id = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.DtsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DbDataSet = New PrireNo.ds_pln()
        Me.GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.coldt_color = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldt_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DtsTableAdapter = New CRDal.ds_plnTableAdapters.dtsTableAdapter()
        Me.ta_pls = New CRDal.ds_plnTableAdapters.plsTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_dend.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dstart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dstart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_dt_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.ed_dend)
        Me.LayoutControl1.Controls.Add(Me.ed_dstart)
        Me.LayoutControl1.Controls.Add(Me.ed_dt_id)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_ok)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'ed_dend
        '
        resources.ApplyResources(Me.ed_dend, "ed_dend")
        Me.ed_dend.Name = "ed_dend"
        Me.ed_dend.Properties.AccessibleDescription = resources.GetString("ed_dend.Properties.AccessibleDescription")
        Me.ed_dend.Properties.AccessibleName = resources.GetString("ed_dend.Properties.AccessibleName")
        Me.ed_dend.Properties.AutoHeight = CType(resources.GetObject("ed_dend.Properties.AutoHeight"), Boolean)
        Me.ed_dend.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_dend.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_dend.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dend.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dend.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dend.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dend.Properties.Mask.EditMask = resources.GetString("ed_dend.Properties.Mask.EditMask")
        Me.ed_dend.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dend.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dend.Properties.Mask.MaskType = CType(resources.GetObject("ed_dend.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dend.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dend.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dend.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dend.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dend.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dend.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dend.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dend.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dend.Properties.NullValuePrompt = resources.GetString("ed_dend.Properties.NullValuePrompt")
        Me.ed_dend.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dend.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dend.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.ed_dend.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("ed_dend.Properties.VistaTimeProperties.AccessibleDescription")
        Me.ed_dend.Properties.VistaTimeProperties.AccessibleName = resources.GetString("ed_dend.Properties.VistaTimeProperties.AccessibleName")
        Me.ed_dend.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_dend.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("ed_dend.Properties.VistaTimeProperties.Mask.EditMask")
        Me.ed_dend.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dend.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("ed_dend.Properties.VistaTimeProperties.NullValuePrompt")
        Me.ed_dend.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dend.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dend.StyleController = Me.LayoutControl1
        '
        'ed_dstart
        '
        resources.ApplyResources(Me.ed_dstart, "ed_dstart")
        Me.ed_dstart.Name = "ed_dstart"
        Me.ed_dstart.Properties.AccessibleDescription = resources.GetString("ed_dstart.Properties.AccessibleDescription")
        Me.ed_dstart.Properties.AccessibleName = resources.GetString("ed_dstart.Properties.AccessibleName")
        Me.ed_dstart.Properties.AutoHeight = CType(resources.GetObject("ed_dstart.Properties.AutoHeight"), Boolean)
        Me.ed_dstart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_dstart.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_dstart.Properties.EditFormat.FormatString = "g"
        Me.ed_dstart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ed_dstart.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_dstart.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dstart.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_dstart.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_dstart.Properties.Mask.EditMask = resources.GetString("ed_dstart.Properties.Mask.EditMask")
        Me.ed_dstart.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dstart.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dstart.Properties.Mask.MaskType = CType(resources.GetObject("ed_dstart.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dstart.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_dstart.Properties.Mask.PlaceHolder"), Char)
        Me.ed_dstart.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_dstart.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_dstart.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dstart.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dstart.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dstart.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dstart.Properties.NullValuePrompt = resources.GetString("ed_dstart.Properties.NullValuePrompt")
        Me.ed_dstart.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dstart.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dstart.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.ed_dstart.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("ed_dstart.Properties.VistaTimeProperties.AccessibleDescription")
        Me.ed_dstart.Properties.VistaTimeProperties.AccessibleName = resources.GetString("ed_dstart.Properties.VistaTimeProperties.AccessibleName")
        Me.ed_dstart.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_dstart.Properties.VistaTimeProperties.DisplayFormat.FormatString = "d"
        Me.ed_dstart.Properties.VistaTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ed_dstart.Properties.VistaTimeProperties.EditFormat.FormatString = "d"
        Me.ed_dstart.Properties.VistaTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("ed_dstart.Properties.VistaTimeProperties.Mask.EditMask")
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_dstart.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("ed_dstart.Properties.VistaTimeProperties.NullValuePrompt")
        Me.ed_dstart.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dstart.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dstart.StyleController = Me.LayoutControl1
        '
        'ed_dt_id
        '
        resources.ApplyResources(Me.ed_dt_id, "ed_dt_id")
        Me.ed_dt_id.Name = "ed_dt_id"
        Me.ed_dt_id.Properties.AccessibleDescription = resources.GetString("ed_dt_id.Properties.AccessibleDescription")
        Me.ed_dt_id.Properties.AccessibleName = resources.GetString("ed_dt_id.Properties.AccessibleName")
        Me.ed_dt_id.Properties.AutoHeight = CType(resources.GetObject("ed_dt_id.Properties.AutoHeight"), Boolean)
        Me.ed_dt_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_dt_id.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_dt_id.Properties.DataSource = Me.DtsBindingSource
        Me.ed_dt_id.Properties.DisplayMember = "dt_lib"
        Me.ed_dt_id.Properties.NullText = resources.GetString("ed_dt_id.Properties.NullText")
        Me.ed_dt_id.Properties.NullValuePrompt = resources.GetString("ed_dt_id.Properties.NullValuePrompt")
        Me.ed_dt_id.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_dt_id.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_dt_id.Properties.ValueMember = "dt_id"
        Me.ed_dt_id.Properties.View = Me.GridLookUpEdit1View
        Me.ed_dt_id.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_dt_id, ConditionValidationRule1)
        '
        'DtsBindingSource
        '
        Me.DtsBindingSource.DataMember = "dts"
        Me.DtsBindingSource.DataSource = Me.DbDataSet
        '
        'DbDataSet
        '
        Me.DbDataSet.DataSetName = "ds_pln"
        Me.DbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridLookUpEdit1View
        '
        resources.ApplyResources(Me.GridLookUpEdit1View, "GridLookUpEdit1View")
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldt_color, Me.coldt_lib})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsBehavior.Editable = False
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowColumnHeaders = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'coldt_color
        '
        resources.ApplyResources(Me.coldt_color, "coldt_color")
        Me.coldt_color.FieldName = "dt_color"
        Me.coldt_color.MaxWidth = 25
        Me.coldt_color.Name = "coldt_color"
        Me.coldt_color.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
        '
        'coldt_lib
        '
        resources.ApplyResources(Me.coldt_lib, "coldt_lib")
        Me.coldt_lib.FieldName = "dt_lib"
        Me.coldt_lib.Name = "coldt_lib"
        Me.coldt_lib.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'btn_ok
        '
        resources.ApplyResources(Me.btn_ok, "btn_ok")
        Me.btn_ok.Image = My.Resources.Resources.Check_16x16
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem8, Me.LayoutControlItem5, Me.EmptySpaceItem3, Me.LayoutControlItem4, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(291, 91)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 59)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(165, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(214, 59)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_ok
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(165, 59)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(49, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.ed_dstart
        resources.ApplyResources(Me.LayoutControlItem8, "LayoutControlItem8")
        Me.LayoutControlItem8.Location = New System.Drawing.Point(31, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(36, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ed_dend
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(166, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(119, 24)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(21, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem3, "EmptySpaceItem3")
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(285, 11)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ed_dt_id
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(285, 24)
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.UseParentOptions
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(68, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(31, 24)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'DtsTableAdapter
        '
        Me.DtsTableAdapter.ClearBeforeFill = True
        '
        'ta_pls
        '
        Me.ta_pls.ClearBeforeFill = True
        '
        'frm_dt_add_fast
        '
        Me.AcceptButton = Me.btn_ok
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_dt_add_fast"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_dend.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dstart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dstart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_dt_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btn_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_dt_id As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents coldt_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DbDataSet As PrireNo.ds_pln
    Friend WithEvents DtsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtsTableAdapter As CRDal.ds_plnTableAdapters.dtsTableAdapter
    Friend WithEvents ta_pls As CRDal.ds_plnTableAdapters.plsTableAdapter
    Friend WithEvents ed_dend As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ed_dstart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
