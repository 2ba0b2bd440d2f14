<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_users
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_users))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.ed_u_id = New DevExpress.XtraEditors.LookUpEdit()
        Me.bs_syrevan_user = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds = New TaltaTix.ds_su()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ed_lang = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.imgs_lng = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btn_db = New DevExpress.XtraEditors.SimpleButton()
        Me.ed_psw = New DevExpress.XtraEditors.TextEdit()
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lci_usr = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lci_registred = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lci_psw = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lci_lang = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lf = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ta_syrevan_user = New TaltaTix.ds_suTableAdapters.syrevan_userTableAdapter()
        Me.ep = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.ed_u_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_syrevan_user, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_lang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgs_lng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_psw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_usr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_registred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_psw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_lang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ed_u_id
        '
        resources.ApplyResources(Me.ed_u_id, "ed_u_id")
        Me.ed_u_id.Name = "ed_u_id"
        Me.ed_u_id.Properties.AccessibleDescription = CType(resources.GetObject("ed_u_id.Properties.AccessibleDescription"), String)
        Me.ed_u_id.Properties.AccessibleName = CType(resources.GetObject("ed_u_id.Properties.AccessibleName"), String)
        Me.ed_u_id.Properties.AutoHeight = CType(resources.GetObject("ed_u_id.Properties.AutoHeight"), Boolean)
        Me.ed_u_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(CType(resources.GetObject("ed_u_id.Properties.Buttons"), Integer), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_u_id.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_u_id.Properties.Columns"), resources.GetString("ed_u_id.Properties.Columns1"), CType(resources.GetObject("ed_u_id.Properties.Columns2"), Integer), CType(resources.GetObject("ed_u_id.Properties.Columns3"), DevExpress.Utils.FormatType), resources.GetString("ed_u_id.Properties.Columns4"), CType(resources.GetObject("ed_u_id.Properties.Columns5"), Boolean), CType(resources.GetObject("ed_u_id.Properties.Columns6"), DevExpress.Utils.HorzAlignment))})
        Me.ed_u_id.Properties.DataSource = Me.bs_syrevan_user
        Me.ed_u_id.Properties.DisplayMember = "u_name"
        Me.ed_u_id.Properties.NullText = resources.GetString("ed_u_id.Properties.NullText")
        Me.ed_u_id.Properties.NullValuePrompt = resources.GetString("ed_u_id.Properties.NullValuePrompt")
        Me.ed_u_id.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_u_id.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_u_id.Properties.ShowFooter = False
        Me.ed_u_id.Properties.ShowHeader = False
        Me.ed_u_id.Properties.ValueMember = "u_id"
        Me.ed_u_id.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        ConditionValidationRule1.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical
        Me.vp.SetValidationRule(Me.ed_u_id, ConditionValidationRule1)
        '
        'bs_syrevan_user
        '
        Me.bs_syrevan_user.DataMember = "syrevan_user"
        Me.bs_syrevan_user.DataSource = Me.ds
        '
        'ds
        '
        Me.ds.DataSetName = "ds_su"
        Me.ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControl1
        '
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl1.Controls.Add(Me.ed_lang)
        Me.LayoutControl1.Controls.Add(Me.btn_db)
        Me.LayoutControl1.Controls.Add(Me.ed_psw)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_ok)
        Me.LayoutControl1.Controls.Add(Me.ed_u_id)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(500, 185, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'ed_lang
        '
        resources.ApplyResources(Me.ed_lang, "ed_lang")
        Me.ed_lang.Name = "ed_lang"
        Me.ed_lang.Properties.AccessibleDescription = CType(resources.GetObject("ed_lang.Properties.AccessibleDescription"), String)
        Me.ed_lang.Properties.AccessibleName = CType(resources.GetObject("ed_lang.Properties.AccessibleName"), String)
        Me.ed_lang.Properties.AutoHeight = CType(resources.GetObject("ed_lang.Properties.AutoHeight"), Boolean)
        Me.ed_lang.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(CType(resources.GetObject("ed_lang.Properties.Buttons"), Integer), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_lang.Properties.GlyphAlignment = CType(resources.GetObject("ed_lang.Properties.GlyphAlignment"), DevExpress.Utils.HorzAlignment)
        Me.ed_lang.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ed_lang.Properties.Items"), resources.GetString("ed_lang.Properties.Items1"), CType(resources.GetObject("ed_lang.Properties.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ed_lang.Properties.Items3"), resources.GetString("ed_lang.Properties.Items4"), CType(resources.GetObject("ed_lang.Properties.Items5"), Integer))})
        Me.ed_lang.Properties.NullValuePrompt = resources.GetString("ed_lang.Properties.NullValuePrompt")
        Me.ed_lang.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_lang.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_lang.Properties.SmallImages = Me.imgs_lng
        Me.ed_lang.StyleController = Me.LayoutControl1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_lang, ConditionValidationRule2)
        '
        'imgs_lng
        '
        Me.imgs_lng.ImageStream = CType(resources.GetObject("imgs_lng.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgs_lng.Images.SetKeyName(0, "lng_en.png")
        Me.imgs_lng.Images.SetKeyName(1, "lng_fr.png")
        '
        'btn_db
        '
        resources.ApplyResources(Me.btn_db, "btn_db")
        Me.btn_db.Image = Global.TaltaTix.My.Resources.Resources.db_16
        Me.btn_db.Name = "btn_db"
        Me.btn_db.StyleController = Me.LayoutControl1
        '
        'ed_psw
        '
        resources.ApplyResources(Me.ed_psw, "ed_psw")
        Me.ed_psw.Name = "ed_psw"
        Me.ed_psw.Properties.AccessibleDescription = CType(resources.GetObject("ed_psw.Properties.AccessibleDescription"), String)
        Me.ed_psw.Properties.AccessibleName = CType(resources.GetObject("ed_psw.Properties.AccessibleName"), String)
        Me.ed_psw.Properties.AutoHeight = CType(resources.GetObject("ed_psw.Properties.AutoHeight"), Boolean)
        Me.ed_psw.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_psw.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_psw.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_psw.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_psw.Properties.Mask.EditMask = CType(resources.GetObject("ed_psw.Properties.Mask.EditMask"), String)
        Me.ed_psw.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_psw.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_psw.Properties.Mask.MaskType = CType(resources.GetObject("ed_psw.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_psw.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_psw.Properties.Mask.PlaceHolder"), Char)
        Me.ed_psw.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_psw.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_psw.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_psw.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_psw.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_psw.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_psw.Properties.NullValuePrompt = resources.GetString("ed_psw.Properties.NullValuePrompt")
        Me.ed_psw.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_psw.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_psw.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ed_psw.StyleController = Me.LayoutControl1
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Image = Global.TaltaTix.My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'btn_ok
        '
        resources.ApplyResources(Me.btn_ok, "btn_ok")
        Me.btn_ok.Image = Global.TaltaTix.My.Resources.Resources.Check_16x16
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lci_usr, Me.LayoutControlItem3, Me.EmptySpaceItem2, Me.lci_registred, Me.lci_psw, Me.LayoutControlItem2, Me.LayoutControlItem5, Me.EmptySpaceItem4, Me.EmptySpaceItem3, Me.lci_lang})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(266, 138)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lci_usr
        '
        Me.lci_usr.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_usr.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_usr.AppearanceItemCaption.Image = CType(resources.GetObject("lci_usr.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_usr.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_usr.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_usr.Control = Me.ed_u_id
        resources.ApplyResources(Me.lci_usr, "lci_usr")
        Me.lci_usr.Location = New System.Drawing.Point(0, 0)
        Me.lci_usr.Name = "lci_usr"
        Me.lci_usr.Size = New System.Drawing.Size(262, 24)
        Me.lci_usr.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(191, 108)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(104, 108)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(40, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lci_registred
        '
        Me.lci_registred.AllowHotTrack = False
        Me.lci_registred.AppearanceItemCaption.Font = CType(resources.GetObject("lci_registred.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.lci_registred.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_registred.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_registred.AppearanceItemCaption.Image = CType(resources.GetObject("lci_registred.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_registred.AppearanceItemCaption.Options.UseFont = True
        resources.ApplyResources(Me.lci_registred, "lci_registred")
        Me.lci_registred.Image = Global.TaltaTix.My.Resources.Resources.check_32
        Me.lci_registred.Location = New System.Drawing.Point(39, 72)
        Me.lci_registred.Name = "lci_registred"
        Me.lci_registred.Size = New System.Drawing.Size(223, 26)
        Me.lci_registred.TextSize = New System.Drawing.Size(54, 0)
        Me.lci_registred.TextVisible = True
        Me.lci_registred.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lci_psw
        '
        Me.lci_psw.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_psw.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_psw.AppearanceItemCaption.Image = CType(resources.GetObject("lci_psw.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_psw.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_psw.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_psw.Control = Me.ed_psw
        resources.ApplyResources(Me.lci_psw, "lci_psw")
        Me.lci_psw.Location = New System.Drawing.Point(0, 24)
        Me.lci_psw.Name = "lci_psw"
        Me.lci_psw.Size = New System.Drawing.Size(262, 24)
        Me.lci_psw.TextSize = New System.Drawing.Size(54, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_ok
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(144, 108)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_db
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 108)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(104, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem4, "EmptySpaceItem4")
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 72)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(39, 26)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem3, "EmptySpaceItem3")
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 98)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(262, 10)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'lci_lang
        '
        Me.lci_lang.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_lang.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_lang.AppearanceItemCaption.Image = CType(resources.GetObject("lci_lang.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_lang.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_lang.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_lang.Control = Me.ed_lang
        resources.ApplyResources(Me.lci_lang, "lci_lang")
        Me.lci_lang.Location = New System.Drawing.Point(0, 48)
        Me.lci_lang.Name = "lci_lang"
        Me.lci_lang.Size = New System.Drawing.Size(262, 24)
        Me.lci_lang.TextSize = New System.Drawing.Size(54, 13)
        '
        'lf
        '
        Me.lf.LookAndFeel.SkinName = "Black"
        '
        'ta_syrevan_user
        '
        Me.ta_syrevan_user.ClearBeforeFill = True
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        '
        'frm_users
        '
        Me.AcceptButton = Me.btn_ok
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.Controls.Add(Me.LayoutControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_users"
        CType(Me.ed_u_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_syrevan_user, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_lang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgs_lng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_psw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_usr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_registred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_psw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_lang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ed_u_id As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lci_usr As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lci_registred As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ta_syrevan_user As TaltaTix.ds_suTableAdapters.syrevan_userTableAdapter
    Friend WithEvents ed_psw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lci_psw As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lf As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents bs_syrevan_user As System.Windows.Forms.BindingSource
    Friend WithEvents ds As TaltaTix.ds_su
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btn_db As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ed_lang As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents imgs_lng As DevExpress.Utils.ImageCollection
    Friend WithEvents lci_lang As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ep As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
End Class
