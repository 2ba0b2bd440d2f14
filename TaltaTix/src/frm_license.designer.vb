<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_license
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_license))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_contact = New DevExpress.XtraEditors.MemoEdit
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.btn_save_lic = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.ed_sn = New DevExpress.XtraEditors.ButtonEdit
        Me.ed_act_code = New DevExpress.XtraEditors.ButtonEdit
        Me.ed_trial = New DevExpress.XtraEditors.ComboBoxEdit
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton
        Me.ed_version = New DevExpress.XtraEditors.TextEdit
        Me.ed_email = New DevExpress.XtraEditors.TextEdit
        Me.ed_tel = New DevExpress.XtraEditors.TextEdit
        Me.ed_company = New DevExpress.XtraEditors.TextEdit
        Me.ed_soft_name = New DevExpress.XtraEditors.TextEdit
        Me.ed_soft_type = New DevExpress.XtraEditors.LookUpEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci_msg = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lcg_sn = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci_sn = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci_load_lic = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci_save_lic = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.PopupMenu2 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.bbtn_ofline = New DevExpress.XtraBars.BarButtonItem
        Me.bbtn_impo_online = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.bbtn_online = New DevExpress.XtraBars.BarButtonItem
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.vp_lic = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ofd = New System.Windows.Forms.OpenFileDialog
        Me.ep = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_contact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_act_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_trial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_version.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_tel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_company.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_soft_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_soft_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_msg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_sn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_sn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_load_lic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_save_lic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_lic, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.ed_contact)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.btn_save_lic)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.ed_sn)
        Me.LayoutControl1.Controls.Add(Me.ed_act_code)
        Me.LayoutControl1.Controls.Add(Me.ed_trial)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_ok)
        Me.LayoutControl1.Controls.Add(Me.ed_version)
        Me.LayoutControl1.Controls.Add(Me.ed_email)
        Me.LayoutControl1.Controls.Add(Me.ed_tel)
        Me.LayoutControl1.Controls.Add(Me.ed_company)
        Me.LayoutControl1.Controls.Add(Me.ed_soft_name)
        Me.LayoutControl1.Controls.Add(Me.ed_soft_type)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'ed_contact
        '
        resources.ApplyResources(Me.ed_contact, "ed_contact")
        Me.ed_contact.Name = "ed_contact"
        Me.ed_contact.Properties.AccessibleDescription = resources.GetString("ed_contact.Properties.AccessibleDescription")
        Me.ed_contact.Properties.AccessibleName = resources.GetString("ed_contact.Properties.AccessibleName")
        Me.ed_contact.Properties.NullValuePrompt = resources.GetString("ed_contact.Properties.NullValuePrompt")
        Me.ed_contact.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_contact.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_contact.StyleController = Me.LayoutControl1
        '
        'SimpleButton2
        '
        resources.ApplyResources(Me.SimpleButton2, "SimpleButton2")
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.StyleController = Me.LayoutControl1
        '
        'btn_save_lic
        '
        resources.ApplyResources(Me.btn_save_lic, "btn_save_lic")
        Me.btn_save_lic.Name = "btn_save_lic"
        Me.btn_save_lic.StyleController = Me.LayoutControl1
        '
        'SimpleButton1
        '
        resources.ApplyResources(Me.SimpleButton1, "SimpleButton1")
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        '
        'ed_sn
        '
        resources.ApplyResources(Me.ed_sn, "ed_sn")
        Me.ed_sn.Name = "ed_sn"
        Me.ed_sn.Properties.AccessibleDescription = resources.GetString("ed_sn.Properties.AccessibleDescription")
        Me.ed_sn.Properties.AccessibleName = resources.GetString("ed_sn.Properties.AccessibleName")
        Me.ed_sn.Properties.AutoHeight = CType(resources.GetObject("ed_sn.Properties.AutoHeight"), Boolean)
        resources.ApplyResources(SerializableAppearanceObject1, "SerializableAppearanceObject1")
        Me.ed_sn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_sn.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("ed_sn.Properties.Buttons1"), CType(resources.GetObject("ed_sn.Properties.Buttons2"), Integer), CType(resources.GetObject("ed_sn.Properties.Buttons3"), Boolean), CType(resources.GetObject("ed_sn.Properties.Buttons4"), Boolean), CType(resources.GetObject("ed_sn.Properties.Buttons5"), Boolean), CType(resources.GetObject("ed_sn.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), My.Resources.Resources.key_in_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, resources.GetString("ed_sn.Properties.Buttons7"), resources.GetObject("ed_sn.Properties.Buttons8"), CType(resources.GetObject("ed_sn.Properties.Buttons9"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("ed_sn.Properties.Buttons10"), Boolean))})
        Me.ed_sn.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sn.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_sn.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sn.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_sn.Properties.Mask.EditMask = resources.GetString("ed_sn.Properties.Mask.EditMask")
        Me.ed_sn.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sn.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_sn.Properties.Mask.MaskType = CType(resources.GetObject("ed_sn.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_sn.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sn.Properties.Mask.PlaceHolder"), Char)
        Me.ed_sn.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sn.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_sn.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sn.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_sn.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sn.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_sn.Properties.NullValuePrompt = resources.GetString("ed_sn.Properties.NullValuePrompt")
        Me.ed_sn.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sn.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sn.StyleController = Me.LayoutControl1
        '
        'ed_act_code
        '
        resources.ApplyResources(Me.ed_act_code, "ed_act_code")
        Me.ed_act_code.Name = "ed_act_code"
        Me.ed_act_code.Properties.AccessibleDescription = resources.GetString("ed_act_code.Properties.AccessibleDescription")
        Me.ed_act_code.Properties.AccessibleName = resources.GetString("ed_act_code.Properties.AccessibleName")
        Me.ed_act_code.Properties.AutoHeight = CType(resources.GetObject("ed_act_code.Properties.AutoHeight"), Boolean)
        resources.ApplyResources(SerializableAppearanceObject2, "SerializableAppearanceObject2")
        resources.ApplyResources(SerializableAppearanceObject3, "SerializableAppearanceObject3")
        Me.ed_act_code.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_act_code.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("ed_act_code.Properties.Buttons1"), CType(resources.GetObject("ed_act_code.Properties.Buttons2"), Integer), CType(resources.GetObject("ed_act_code.Properties.Buttons3"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons4"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons5"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), My.Resources.Resources.refresh, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, resources.GetString("ed_act_code.Properties.Buttons7"), resources.GetString("ed_act_code.Properties.Buttons8"), CType(resources.GetObject("ed_act_code.Properties.Buttons9"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("ed_act_code.Properties.Buttons10"), Boolean)), New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_act_code.Properties.Buttons11"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("ed_act_code.Properties.Buttons12"), CType(resources.GetObject("ed_act_code.Properties.Buttons13"), Integer), CType(resources.GetObject("ed_act_code.Properties.Buttons14"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons15"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons16"), Boolean), CType(resources.GetObject("ed_act_code.Properties.Buttons17"), DevExpress.XtraEditors.ImageLocation), My.Resources.Resources.key_out_16, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, resources.GetString("ed_act_code.Properties.Buttons18"), resources.GetString("ed_act_code.Properties.Buttons19"), CType(resources.GetObject("ed_act_code.Properties.Buttons20"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("ed_act_code.Properties.Buttons21"), Boolean))})
        Me.ed_act_code.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_act_code.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_act_code.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_act_code.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_act_code.Properties.Mask.EditMask = resources.GetString("ed_act_code.Properties.Mask.EditMask")
        Me.ed_act_code.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_act_code.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_act_code.Properties.Mask.MaskType = CType(resources.GetObject("ed_act_code.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_act_code.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_act_code.Properties.Mask.PlaceHolder"), Char)
        Me.ed_act_code.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_act_code.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_act_code.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_act_code.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_act_code.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_act_code.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_act_code.Properties.NullValuePrompt = resources.GetString("ed_act_code.Properties.NullValuePrompt")
        Me.ed_act_code.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_act_code.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_act_code.StyleController = Me.LayoutControl1
        '
        'ed_trial
        '
        resources.ApplyResources(Me.ed_trial, "ed_trial")
        Me.ed_trial.Name = "ed_trial"
        Me.ed_trial.Properties.AccessibleDescription = resources.GetString("ed_trial.Properties.AccessibleDescription")
        Me.ed_trial.Properties.AccessibleName = resources.GetString("ed_trial.Properties.AccessibleName")
        Me.ed_trial.Properties.AutoHeight = CType(resources.GetObject("ed_trial.Properties.AutoHeight"), Boolean)
        Me.ed_trial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_trial.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_trial.Properties.Items.AddRange(New Object() {resources.GetString("ed_trial.Properties.Items"), resources.GetString("ed_trial.Properties.Items1")})
        Me.ed_trial.Properties.NullValuePrompt = resources.GetString("ed_trial.Properties.NullValuePrompt")
        Me.ed_trial.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_trial.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_trial.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ed_trial.StyleController = Me.LayoutControl1
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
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
        'ed_version
        '
        resources.ApplyResources(Me.ed_version, "ed_version")
        Me.ed_version.Name = "ed_version"
        Me.ed_version.Properties.AccessibleDescription = resources.GetString("ed_version.Properties.AccessibleDescription")
        Me.ed_version.Properties.AccessibleName = resources.GetString("ed_version.Properties.AccessibleName")
        Me.ed_version.Properties.AutoHeight = CType(resources.GetObject("ed_version.Properties.AutoHeight"), Boolean)
        Me.ed_version.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_version.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_version.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_version.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_version.Properties.Mask.EditMask = resources.GetString("ed_version.Properties.Mask.EditMask")
        Me.ed_version.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_version.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_version.Properties.Mask.MaskType = CType(resources.GetObject("ed_version.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_version.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_version.Properties.Mask.PlaceHolder"), Char)
        Me.ed_version.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_version.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_version.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_version.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_version.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_version.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_version.Properties.NullValuePrompt = resources.GetString("ed_version.Properties.NullValuePrompt")
        Me.ed_version.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_version.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_version.Properties.ReadOnly = True
        Me.ed_version.StyleController = Me.LayoutControl1
        '
        'ed_email
        '
        resources.ApplyResources(Me.ed_email, "ed_email")
        Me.ed_email.Name = "ed_email"
        Me.ed_email.Properties.AccessibleDescription = resources.GetString("ed_email.Properties.AccessibleDescription")
        Me.ed_email.Properties.AccessibleName = resources.GetString("ed_email.Properties.AccessibleName")
        Me.ed_email.Properties.AutoHeight = CType(resources.GetObject("ed_email.Properties.AutoHeight"), Boolean)
        Me.ed_email.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_email.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_email.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_email.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_email.Properties.Mask.EditMask = resources.GetString("ed_email.Properties.Mask.EditMask")
        Me.ed_email.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_email.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_email.Properties.Mask.MaskType = CType(resources.GetObject("ed_email.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_email.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_email.Properties.Mask.PlaceHolder"), Char)
        Me.ed_email.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_email.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_email.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_email.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_email.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_email.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_email.Properties.NullValuePrompt = resources.GetString("ed_email.Properties.NullValuePrompt")
        Me.ed_email.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_email.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_email.StyleController = Me.LayoutControl1
        '
        'ed_tel
        '
        resources.ApplyResources(Me.ed_tel, "ed_tel")
        Me.ed_tel.Name = "ed_tel"
        Me.ed_tel.Properties.AccessibleDescription = resources.GetString("ed_tel.Properties.AccessibleDescription")
        Me.ed_tel.Properties.AccessibleName = resources.GetString("ed_tel.Properties.AccessibleName")
        Me.ed_tel.Properties.AutoHeight = CType(resources.GetObject("ed_tel.Properties.AutoHeight"), Boolean)
        Me.ed_tel.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_tel.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_tel.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_tel.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_tel.Properties.Mask.EditMask = resources.GetString("ed_tel.Properties.Mask.EditMask")
        Me.ed_tel.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_tel.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_tel.Properties.Mask.MaskType = CType(resources.GetObject("ed_tel.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_tel.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_tel.Properties.Mask.PlaceHolder"), Char)
        Me.ed_tel.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_tel.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_tel.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_tel.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_tel.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_tel.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_tel.Properties.NullValuePrompt = resources.GetString("ed_tel.Properties.NullValuePrompt")
        Me.ed_tel.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_tel.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_tel.StyleController = Me.LayoutControl1
        '
        'ed_company
        '
        resources.ApplyResources(Me.ed_company, "ed_company")
        Me.ed_company.Name = "ed_company"
        Me.ed_company.Properties.AccessibleDescription = resources.GetString("ed_company.Properties.AccessibleDescription")
        Me.ed_company.Properties.AccessibleName = resources.GetString("ed_company.Properties.AccessibleName")
        Me.ed_company.Properties.AutoHeight = CType(resources.GetObject("ed_company.Properties.AutoHeight"), Boolean)
        Me.ed_company.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_company.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_company.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_company.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_company.Properties.Mask.EditMask = resources.GetString("ed_company.Properties.Mask.EditMask")
        Me.ed_company.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_company.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_company.Properties.Mask.MaskType = CType(resources.GetObject("ed_company.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_company.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_company.Properties.Mask.PlaceHolder"), Char)
        Me.ed_company.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_company.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_company.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_company.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_company.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_company.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_company.Properties.NullValuePrompt = resources.GetString("ed_company.Properties.NullValuePrompt")
        Me.ed_company.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_company.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_company.StyleController = Me.LayoutControl1
        '
        'ed_soft_name
        '
        resources.ApplyResources(Me.ed_soft_name, "ed_soft_name")
        Me.ed_soft_name.Name = "ed_soft_name"
        Me.ed_soft_name.Properties.AccessibleDescription = resources.GetString("ed_soft_name.Properties.AccessibleDescription")
        Me.ed_soft_name.Properties.AccessibleName = resources.GetString("ed_soft_name.Properties.AccessibleName")
        Me.ed_soft_name.Properties.AutoHeight = CType(resources.GetObject("ed_soft_name.Properties.AutoHeight"), Boolean)
        Me.ed_soft_name.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_soft_name.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_soft_name.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_soft_name.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_soft_name.Properties.Mask.EditMask = resources.GetString("ed_soft_name.Properties.Mask.EditMask")
        Me.ed_soft_name.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_soft_name.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_soft_name.Properties.Mask.MaskType = CType(resources.GetObject("ed_soft_name.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_soft_name.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_soft_name.Properties.Mask.PlaceHolder"), Char)
        Me.ed_soft_name.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_soft_name.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_soft_name.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_soft_name.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_soft_name.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_soft_name.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_soft_name.Properties.NullValuePrompt = resources.GetString("ed_soft_name.Properties.NullValuePrompt")
        Me.ed_soft_name.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_soft_name.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_soft_name.Properties.ReadOnly = True
        Me.ed_soft_name.StyleController = Me.LayoutControl1
        '
        'ed_soft_type
        '
        resources.ApplyResources(Me.ed_soft_type, "ed_soft_type")
        Me.ed_soft_type.Name = "ed_soft_type"
        Me.ed_soft_type.Properties.AccessibleDescription = resources.GetString("ed_soft_type.Properties.AccessibleDescription")
        Me.ed_soft_type.Properties.AccessibleName = resources.GetString("ed_soft_type.Properties.AccessibleName")
        Me.ed_soft_type.Properties.AutoHeight = CType(resources.GetObject("ed_soft_type.Properties.AutoHeight"), Boolean)
        Me.ed_soft_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_soft_type.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_soft_type.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_soft_type.Properties.Columns"), resources.GetString("ed_soft_type.Properties.Columns1")), New DevExpress.XtraEditors.Controls.LookUpColumnInfo(resources.GetString("ed_soft_type.Properties.Columns2"), resources.GetString("ed_soft_type.Properties.Columns3"), CType(resources.GetObject("ed_soft_type.Properties.Columns4"), Integer), CType(resources.GetObject("ed_soft_type.Properties.Columns5"), DevExpress.Utils.FormatType), resources.GetString("ed_soft_type.Properties.Columns6"), CType(resources.GetObject("ed_soft_type.Properties.Columns7"), Boolean), CType(resources.GetObject("ed_soft_type.Properties.Columns8"), DevExpress.Utils.HorzAlignment))})
        Me.ed_soft_type.Properties.DisplayMember = "d"
        Me.ed_soft_type.Properties.NullText = resources.GetString("ed_soft_type.Properties.NullText")
        Me.ed_soft_type.Properties.NullValuePrompt = resources.GetString("ed_soft_type.Properties.NullValuePrompt")
        Me.ed_soft_type.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_soft_type.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_soft_type.Properties.ShowHeader = False
        Me.ed_soft_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ed_soft_type.Properties.ValueMember = "v"
        Me.ed_soft_type.StyleController = Me.LayoutControl1
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.lci_msg, Me.EmptySpaceItem2, Me.LayoutControlItem8, Me.LayoutControlItem1, Me.LayoutControlItem6, Me.LayoutControlItem9, Me.lcg_sn, Me.lci_load_lic, Me.lci_save_lic, Me.LayoutControlItem13, Me.LayoutControlItem7, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(574, 340)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_company
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(570, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem3.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem3.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.ed_tel
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(570, 24)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem4.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.ed_email
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(570, 24)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem5.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem5.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem5.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.ed_soft_type
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(570, 24)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(81, 13)
        Me.LayoutControlItem5.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lci_msg
        '
        Me.lci_msg.AllowHotTrack = False
        Me.lci_msg.AppearanceItemCaption.Font = CType(resources.GetObject("lci_msg.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.lci_msg.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_msg.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_msg.AppearanceItemCaption.Image = CType(resources.GetObject("lci_msg.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_msg.AppearanceItemCaption.Options.UseFont = True
        Me.lci_msg.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_msg.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.lci_msg, "lci_msg")
        Me.lci_msg.Location = New System.Drawing.Point(0, 278)
        Me.lci_msg.Name = "lci_msg"
        Me.lci_msg.Size = New System.Drawing.Size(570, 32)
        Me.lci_msg.TextSize = New System.Drawing.Size(81, 0)
        Me.lci_msg.TextVisible = True
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(348, 310)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(104, 26)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem8, "LayoutControlItem8")
        Me.LayoutControlItem8.Location = New System.Drawing.Point(499, 310)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem1.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem1.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_soft_name
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(391, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(81, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.ed_version
        resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
        Me.LayoutControlItem6.Location = New System.Drawing.Point(391, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(179, 24)
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(42, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem9.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.ed_trial
        resources.ApplyResources(Me.LayoutControlItem9, "LayoutControlItem9")
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(570, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(81, 13)
        '
        'lcg_sn
        '
        resources.ApplyResources(Me.lcg_sn, "lcg_sn")
        Me.lcg_sn.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.lci_sn})
        Me.lcg_sn.Location = New System.Drawing.Point(0, 197)
        Me.lcg_sn.Name = "lcg_sn"
        Me.lcg_sn.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.lcg_sn.Size = New System.Drawing.Size(570, 81)
        Me.lcg_sn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ed_act_code
        resources.ApplyResources(Me.LayoutControlItem10, "LayoutControlItem10")
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(560, 26)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(81, 13)
        '
        'lci_sn
        '
        Me.lci_sn.AppearanceItemCaption.GradientMode = CType(resources.GetObject("lci_sn.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lci_sn.AppearanceItemCaption.Image = CType(resources.GetObject("lci_sn.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.lci_sn.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_sn.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_sn.Control = Me.ed_sn
        resources.ApplyResources(Me.lci_sn, "lci_sn")
        Me.lci_sn.Location = New System.Drawing.Point(0, 26)
        Me.lci_sn.Name = "lci_sn"
        Me.lci_sn.Size = New System.Drawing.Size(560, 26)
        Me.lci_sn.TextSize = New System.Drawing.Size(81, 13)
        '
        'lci_load_lic
        '
        Me.lci_load_lic.Control = Me.SimpleButton1
        resources.ApplyResources(Me.lci_load_lic, "lci_load_lic")
        Me.lci_load_lic.Location = New System.Drawing.Point(0, 310)
        Me.lci_load_lic.MinSize = New System.Drawing.Size(113, 26)
        Me.lci_load_lic.Name = "lci_load_lic"
        Me.lci_load_lic.Size = New System.Drawing.Size(154, 26)
        Me.lci_load_lic.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lci_load_lic.TextSize = New System.Drawing.Size(0, 0)
        Me.lci_load_lic.TextToControlDistance = 0
        Me.lci_load_lic.TextVisible = False
        Me.lci_load_lic.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lci_save_lic
        '
        Me.lci_save_lic.Control = Me.btn_save_lic
        resources.ApplyResources(Me.lci_save_lic, "lci_save_lic")
        Me.lci_save_lic.Location = New System.Drawing.Point(154, 310)
        Me.lci_save_lic.MinSize = New System.Drawing.Size(111, 26)
        Me.lci_save_lic.Name = "lci_save_lic"
        Me.lci_save_lic.Size = New System.Drawing.Size(111, 26)
        Me.lci_save_lic.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lci_save_lic.TextSize = New System.Drawing.Size(0, 0)
        Me.lci_save_lic.TextToControlDistance = 0
        Me.lci_save_lic.TextVisible = False
        Me.lci_save_lic.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.SimpleButton2
        resources.ApplyResources(Me.LayoutControlItem13, "LayoutControlItem13")
        Me.LayoutControlItem13.Location = New System.Drawing.Point(265, 310)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        Me.LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btn_ok
        resources.ApplyResources(Me.LayoutControlItem7, "LayoutControlItem7")
        Me.LayoutControlItem7.Location = New System.Drawing.Point(452, 310)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlGroup2
        '
        resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(570, 53)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ed_contact
        resources.ApplyResources(Me.LayoutControlItem12, "LayoutControlItem12")
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(564, 28)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'PopupMenu2
        '
        Me.PopupMenu2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_ofline), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_impo_online)})
        Me.PopupMenu2.Manager = Me.BarManager1
        Me.PopupMenu2.Name = "PopupMenu2"
        '
        'bbtn_ofline
        '
        resources.ApplyResources(Me.bbtn_ofline, "bbtn_ofline")
        Me.bbtn_ofline.Id = 2
        Me.bbtn_ofline.Name = "bbtn_ofline"
        '
        'bbtn_impo_online
        '
        resources.ApplyResources(Me.bbtn_impo_online, "bbtn_impo_online")
        Me.bbtn_impo_online.Id = 3
        Me.bbtn_impo_online.Name = "bbtn_impo_online"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.bbtn_online, Me.bbtn_ofline, Me.bbtn_impo_online, Me.BarButtonItem2})
        Me.BarManager1.MainMenu = Me.Bar1
        Me.BarManager1.MaxItemId = 5
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2)})
        Me.Bar1.OptionsBar.MultiLine = True
        Me.Bar1.OptionsBar.UseWholeRow = True
        resources.ApplyResources(Me.Bar1, "Bar1")
        '
        'BarButtonItem2
        '
        resources.ApplyResources(Me.BarButtonItem2, "BarButtonItem2")
        Me.BarButtonItem2.Glyph = My.Resources.Resources.network_16
        Me.BarButtonItem2.Id = 4
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'barDockControlTop
        '
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        Me.barDockControlTop.Appearance.GradientMode = CType(resources.GetObject("barDockControlTop.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlTop.Appearance.Image = CType(resources.GetObject("barDockControlTop.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlTop.CausesValidation = False
        '
        'barDockControlBottom
        '
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        Me.barDockControlBottom.Appearance.GradientMode = CType(resources.GetObject("barDockControlBottom.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlBottom.Appearance.Image = CType(resources.GetObject("barDockControlBottom.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlBottom.CausesValidation = False
        '
        'barDockControlLeft
        '
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        Me.barDockControlLeft.Appearance.GradientMode = CType(resources.GetObject("barDockControlLeft.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlLeft.Appearance.Image = CType(resources.GetObject("barDockControlLeft.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlLeft.CausesValidation = False
        '
        'barDockControlRight
        '
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        Me.barDockControlRight.Appearance.GradientMode = CType(resources.GetObject("barDockControlRight.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlRight.Appearance.Image = CType(resources.GetObject("barDockControlRight.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlRight.CausesValidation = False
        '
        'BarButtonItem1
        '
        resources.ApplyResources(Me.BarButtonItem1, "BarButtonItem1")
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'bbtn_online
        '
        resources.ApplyResources(Me.bbtn_online, "bbtn_online")
        Me.bbtn_online.Id = 1
        Me.bbtn_online.Name = "bbtn_online"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_online)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'vp
        '
        Me.vp.ValidateHiddenControls = False
        '
        'SaveFileDialog1
        '
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'ofd
        '
        resources.ApplyResources(Me.ofd, "ofd")
        '
        'ep
        '
        Me.ep.ContainerControl = Me
        '
        'frm_license
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frm_license"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_contact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_act_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_trial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_version.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_tel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_company.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_soft_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_soft_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_msg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_sn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_sn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_load_lic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_save_lic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_lic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ep, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_email As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_tel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_company As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_soft_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_version As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lci_msg As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_trial As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_act_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_sn As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lcg_sn As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lci_sn As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_save_lic As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lci_load_lic As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_save_lic As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp_lic As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents ed_contact As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_soft_type As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ep As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_online As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents bbtn_ofline As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_impo_online As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
End Class
