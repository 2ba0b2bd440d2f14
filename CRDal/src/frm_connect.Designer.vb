<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_connect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_connect))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_test = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.ed_mdb_file = New DevExpress.XtraEditors.ButtonEdit()
        Me.ed_msa_psw = New DevExpress.XtraEditors.TextEdit()
        Me.ed_msa_admin = New DevExpress.XtraEditors.TextEdit()
        Me.ed_sqls_dbs = New DevExpress.XtraEditors.LookUpEdit()
        Me.ed_sqlswin = New DevExpress.XtraEditors.CheckEdit()
        Me.ed_sqls_psw = New DevExpress.XtraEditors.TextEdit()
        Me.ed_sqls_admin = New DevExpress.XtraEditors.TextEdit()
        Me.ed_sqlq_port = New DevExpress.XtraEditors.SpinEdit()
        Me.ed_sqls_server = New DevExpress.XtraEditors.TextEdit()
        Me.ed_conn_type = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lcg_sqls = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcg_sqlpsw = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lcg_msaccess = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.vp_test = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.lf = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_mdb_file.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_msa_psw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_msa_admin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqls_dbs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqlswin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqls_psw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqls_admin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqlq_port.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_sqls_server.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_conn_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_sqls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_sqlpsw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcg_msaccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_test, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl1.Controls.Add(Me.btn_test)
        Me.LayoutControl1.Controls.Add(Me.btn_ok)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.ed_mdb_file)
        Me.LayoutControl1.Controls.Add(Me.ed_msa_psw)
        Me.LayoutControl1.Controls.Add(Me.ed_msa_admin)
        Me.LayoutControl1.Controls.Add(Me.ed_sqls_dbs)
        Me.LayoutControl1.Controls.Add(Me.ed_sqlswin)
        Me.LayoutControl1.Controls.Add(Me.ed_sqls_psw)
        Me.LayoutControl1.Controls.Add(Me.ed_sqls_admin)
        Me.LayoutControl1.Controls.Add(Me.ed_sqlq_port)
        Me.LayoutControl1.Controls.Add(Me.ed_sqls_server)
        Me.LayoutControl1.Controls.Add(Me.ed_conn_type)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'btn_test
        '
        resources.ApplyResources(Me.btn_test, "btn_test")
        Me.btn_test.Image = My.Resources.Resources.info_16
        Me.btn_test.Name = "btn_test"
        Me.btn_test.StyleController = Me.LayoutControl1
        '
        'btn_ok
        '
        resources.ApplyResources(Me.btn_ok, "btn_ok")
        Me.btn_ok.Image = My.Resources.Resources.Check_16x16
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.StyleController = Me.LayoutControl1
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Image = My.Resources.Resources.stop_16
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.StyleController = Me.LayoutControl1
        '
        'ed_mdb_file
        '
        resources.ApplyResources(Me.ed_mdb_file, "ed_mdb_file")
        Me.ed_mdb_file.Name = "ed_mdb_file"
        Me.ed_mdb_file.Properties.AccessibleDescription = resources.GetString("ed_mdb_file.Properties.AccessibleDescription")
        Me.ed_mdb_file.Properties.AccessibleName = resources.GetString("ed_mdb_file.Properties.AccessibleName")
        Me.ed_mdb_file.Properties.AutoHeight = CType(resources.GetObject("ed_mdb_file.Properties.AutoHeight"), Boolean)
        Me.ed_mdb_file.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_mdb_file.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_mdb_file.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_mdb_file.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_mdb_file.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_mdb_file.Properties.Mask.EditMask = resources.GetString("ed_mdb_file.Properties.Mask.EditMask")
        Me.ed_mdb_file.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_mdb_file.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_mdb_file.Properties.Mask.MaskType = CType(resources.GetObject("ed_mdb_file.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_mdb_file.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_mdb_file.Properties.Mask.PlaceHolder"), Char)
        Me.ed_mdb_file.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_mdb_file.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_mdb_file.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_mdb_file.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_mdb_file.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_mdb_file.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_mdb_file.Properties.NullValuePrompt = resources.GetString("ed_mdb_file.Properties.NullValuePrompt")
        Me.ed_mdb_file.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_mdb_file.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_mdb_file.StyleController = Me.LayoutControl1
        '
        'ed_msa_psw
        '
        resources.ApplyResources(Me.ed_msa_psw, "ed_msa_psw")
        Me.ed_msa_psw.Name = "ed_msa_psw"
        Me.ed_msa_psw.Properties.AccessibleDescription = resources.GetString("ed_msa_psw.Properties.AccessibleDescription")
        Me.ed_msa_psw.Properties.AccessibleName = resources.GetString("ed_msa_psw.Properties.AccessibleName")
        Me.ed_msa_psw.Properties.AutoHeight = CType(resources.GetObject("ed_msa_psw.Properties.AutoHeight"), Boolean)
        Me.ed_msa_psw.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_msa_psw.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_msa_psw.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_msa_psw.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_msa_psw.Properties.Mask.EditMask = resources.GetString("ed_msa_psw.Properties.Mask.EditMask")
        Me.ed_msa_psw.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_msa_psw.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_msa_psw.Properties.Mask.MaskType = CType(resources.GetObject("ed_msa_psw.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_msa_psw.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_msa_psw.Properties.Mask.PlaceHolder"), Char)
        Me.ed_msa_psw.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_msa_psw.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_msa_psw.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_msa_psw.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_msa_psw.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_msa_psw.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_msa_psw.Properties.NullValuePrompt = resources.GetString("ed_msa_psw.Properties.NullValuePrompt")
        Me.ed_msa_psw.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_msa_psw.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_msa_psw.StyleController = Me.LayoutControl1
        '
        'ed_msa_admin
        '
        resources.ApplyResources(Me.ed_msa_admin, "ed_msa_admin")
        Me.ed_msa_admin.Name = "ed_msa_admin"
        Me.ed_msa_admin.Properties.AccessibleDescription = resources.GetString("ed_msa_admin.Properties.AccessibleDescription")
        Me.ed_msa_admin.Properties.AccessibleName = resources.GetString("ed_msa_admin.Properties.AccessibleName")
        Me.ed_msa_admin.Properties.AutoHeight = CType(resources.GetObject("ed_msa_admin.Properties.AutoHeight"), Boolean)
        Me.ed_msa_admin.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_msa_admin.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_msa_admin.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_msa_admin.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_msa_admin.Properties.Mask.EditMask = resources.GetString("ed_msa_admin.Properties.Mask.EditMask")
        Me.ed_msa_admin.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_msa_admin.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_msa_admin.Properties.Mask.MaskType = CType(resources.GetObject("ed_msa_admin.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_msa_admin.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_msa_admin.Properties.Mask.PlaceHolder"), Char)
        Me.ed_msa_admin.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_msa_admin.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_msa_admin.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_msa_admin.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_msa_admin.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_msa_admin.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_msa_admin.Properties.NullValuePrompt = resources.GetString("ed_msa_admin.Properties.NullValuePrompt")
        Me.ed_msa_admin.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_msa_admin.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_msa_admin.StyleController = Me.LayoutControl1
        '
        'ed_sqls_dbs
        '
        resources.ApplyResources(Me.ed_sqls_dbs, "ed_sqls_dbs")
        Me.ed_sqls_dbs.Name = "ed_sqls_dbs"
        Me.ed_sqls_dbs.Properties.AccessibleDescription = resources.GetString("ed_sqls_dbs.Properties.AccessibleDescription")
        Me.ed_sqls_dbs.Properties.AccessibleName = resources.GetString("ed_sqls_dbs.Properties.AccessibleName")
        Me.ed_sqls_dbs.Properties.AutoHeight = CType(resources.GetObject("ed_sqls_dbs.Properties.AutoHeight"), Boolean)
        Me.ed_sqls_dbs.Properties.NullValuePrompt = resources.GetString("ed_sqls_dbs.Properties.NullValuePrompt")
        Me.ed_sqls_dbs.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sqls_dbs.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sqls_dbs.StyleController = Me.LayoutControl1
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp.SetValidationRule(Me.ed_sqls_dbs, ConditionValidationRule1)
        '
        'ed_sqlswin
        '
        resources.ApplyResources(Me.ed_sqlswin, "ed_sqlswin")
        Me.ed_sqlswin.Name = "ed_sqlswin"
        Me.ed_sqlswin.Properties.AccessibleDescription = resources.GetString("ed_sqlswin.Properties.AccessibleDescription")
        Me.ed_sqlswin.Properties.AccessibleName = resources.GetString("ed_sqlswin.Properties.AccessibleName")
        Me.ed_sqlswin.Properties.AutoHeight = CType(resources.GetObject("ed_sqlswin.Properties.AutoHeight"), Boolean)
        Me.ed_sqlswin.Properties.Caption = resources.GetString("ed_sqlswin.Properties.Caption")
        Me.ed_sqlswin.Properties.DisplayValueChecked = resources.GetString("ed_sqlswin.Properties.DisplayValueChecked")
        Me.ed_sqlswin.Properties.DisplayValueGrayed = resources.GetString("ed_sqlswin.Properties.DisplayValueGrayed")
        Me.ed_sqlswin.Properties.DisplayValueUnchecked = resources.GetString("ed_sqlswin.Properties.DisplayValueUnchecked")
        Me.ed_sqlswin.StyleController = Me.LayoutControl1
        '
        'ed_sqls_psw
        '
        resources.ApplyResources(Me.ed_sqls_psw, "ed_sqls_psw")
        Me.ed_sqls_psw.Name = "ed_sqls_psw"
        Me.ed_sqls_psw.Properties.AccessibleDescription = resources.GetString("ed_sqls_psw.Properties.AccessibleDescription")
        Me.ed_sqls_psw.Properties.AccessibleName = resources.GetString("ed_sqls_psw.Properties.AccessibleName")
        Me.ed_sqls_psw.Properties.AutoHeight = CType(resources.GetObject("ed_sqls_psw.Properties.AutoHeight"), Boolean)
        Me.ed_sqls_psw.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_sqls_psw.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_sqls_psw.Properties.Mask.EditMask = resources.GetString("ed_sqls_psw.Properties.Mask.EditMask")
        Me.ed_sqls_psw.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_sqls_psw.Properties.Mask.MaskType = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_sqls_psw.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.PlaceHolder"), Char)
        Me.ed_sqls_psw.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_sqls_psw.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_sqls_psw.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sqls_psw.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_sqls_psw.Properties.NullValuePrompt = resources.GetString("ed_sqls_psw.Properties.NullValuePrompt")
        Me.ed_sqls_psw.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sqls_psw.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sqls_psw.StyleController = Me.LayoutControl1
        '
        'ed_sqls_admin
        '
        resources.ApplyResources(Me.ed_sqls_admin, "ed_sqls_admin")
        Me.ed_sqls_admin.Name = "ed_sqls_admin"
        Me.ed_sqls_admin.Properties.AccessibleDescription = resources.GetString("ed_sqls_admin.Properties.AccessibleDescription")
        Me.ed_sqls_admin.Properties.AccessibleName = resources.GetString("ed_sqls_admin.Properties.AccessibleName")
        Me.ed_sqls_admin.Properties.AutoHeight = CType(resources.GetObject("ed_sqls_admin.Properties.AutoHeight"), Boolean)
        Me.ed_sqls_admin.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_sqls_admin.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_sqls_admin.Properties.Mask.EditMask = resources.GetString("ed_sqls_admin.Properties.Mask.EditMask")
        Me.ed_sqls_admin.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_sqls_admin.Properties.Mask.MaskType = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_sqls_admin.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.PlaceHolder"), Char)
        Me.ed_sqls_admin.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_sqls_admin.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_sqls_admin.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sqls_admin.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_sqls_admin.Properties.NullValuePrompt = resources.GetString("ed_sqls_admin.Properties.NullValuePrompt")
        Me.ed_sqls_admin.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sqls_admin.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sqls_admin.StyleController = Me.LayoutControl1
        '
        'ed_sqlq_port
        '
        resources.ApplyResources(Me.ed_sqlq_port, "ed_sqlq_port")
        Me.ed_sqlq_port.Name = "ed_sqlq_port"
        Me.ed_sqlq_port.Properties.AccessibleDescription = resources.GetString("ed_sqlq_port.Properties.AccessibleDescription")
        Me.ed_sqlq_port.Properties.AccessibleName = resources.GetString("ed_sqlq_port.Properties.AccessibleName")
        Me.ed_sqlq_port.Properties.AutoHeight = CType(resources.GetObject("ed_sqlq_port.Properties.AutoHeight"), Boolean)
        Me.ed_sqlq_port.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_sqlq_port.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_sqlq_port.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_sqlq_port.Properties.Mask.EditMask = resources.GetString("ed_sqlq_port.Properties.Mask.EditMask")
        Me.ed_sqlq_port.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_sqlq_port.Properties.Mask.MaskType = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_sqlq_port.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.PlaceHolder"), Char)
        Me.ed_sqlq_port.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_sqlq_port.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_sqlq_port.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sqlq_port.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_sqlq_port.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ed_sqlq_port.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ed_sqlq_port.Properties.NullValuePrompt = resources.GetString("ed_sqlq_port.Properties.NullValuePrompt")
        Me.ed_sqlq_port.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sqlq_port.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sqlq_port.StyleController = Me.LayoutControl1
        '
        'ed_sqls_server
        '
        resources.ApplyResources(Me.ed_sqls_server, "ed_sqls_server")
        Me.ed_sqls_server.Name = "ed_sqls_server"
        Me.ed_sqls_server.Properties.AccessibleDescription = resources.GetString("ed_sqls_server.Properties.AccessibleDescription")
        Me.ed_sqls_server.Properties.AccessibleName = resources.GetString("ed_sqls_server.Properties.AccessibleName")
        Me.ed_sqls_server.Properties.AutoHeight = CType(resources.GetObject("ed_sqls_server.Properties.AutoHeight"), Boolean)
        Me.ed_sqls_server.Properties.Mask.AutoComplete = CType(resources.GetObject("ed_sqls_server.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.ed_sqls_server.Properties.Mask.BeepOnError = CType(resources.GetObject("ed_sqls_server.Properties.Mask.BeepOnError"), Boolean)
        Me.ed_sqls_server.Properties.Mask.EditMask = resources.GetString("ed_sqls_server.Properties.Mask.EditMask")
        Me.ed_sqls_server.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("ed_sqls_server.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.ed_sqls_server.Properties.Mask.MaskType = CType(resources.GetObject("ed_sqls_server.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.ed_sqls_server.Properties.Mask.PlaceHolder = CType(resources.GetObject("ed_sqls_server.Properties.Mask.PlaceHolder"), Char)
        Me.ed_sqls_server.Properties.Mask.SaveLiteral = CType(resources.GetObject("ed_sqls_server.Properties.Mask.SaveLiteral"), Boolean)
        Me.ed_sqls_server.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("ed_sqls_server.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.ed_sqls_server.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("ed_sqls_server.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.ed_sqls_server.Properties.NullValuePrompt = resources.GetString("ed_sqls_server.Properties.NullValuePrompt")
        Me.ed_sqls_server.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_sqls_server.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_sqls_server.StyleController = Me.LayoutControl1
        '
        'ed_conn_type
        '
        resources.ApplyResources(Me.ed_conn_type, "ed_conn_type")
        Me.ed_conn_type.Name = "ed_conn_type"
        Me.ed_conn_type.Properties.AccessibleDescription = resources.GetString("ed_conn_type.Properties.AccessibleDescription")
        Me.ed_conn_type.Properties.AccessibleName = resources.GetString("ed_conn_type.Properties.AccessibleName")
        Me.ed_conn_type.Properties.AutoHeight = CType(resources.GetObject("ed_conn_type.Properties.AutoHeight"), Boolean)
        Me.ed_conn_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ed_conn_type.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ed_conn_type.Properties.GlyphAlignment = CType(resources.GetObject("ed_conn_type.Properties.GlyphAlignment"), DevExpress.Utils.HorzAlignment)
        Me.ed_conn_type.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ed_conn_type.Properties.Items"), resources.GetString("ed_conn_type.Properties.Items1"), CType(resources.GetObject("ed_conn_type.Properties.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ed_conn_type.Properties.Items3"), resources.GetString("ed_conn_type.Properties.Items4"), CType(resources.GetObject("ed_conn_type.Properties.Items5"), Integer))})
        Me.ed_conn_type.Properties.NullValuePrompt = resources.GetString("ed_conn_type.Properties.NullValuePrompt")
        Me.ed_conn_type.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ed_conn_type.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.ed_conn_type.Properties.SmallImages = Me.ImageCollection1
        Me.ed_conn_type.StyleController = Me.LayoutControl1
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "db_16.png")
        Me.ImageCollection1.Images.SetKeyName(1, "doc_access_16.png")
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.lcg_sqls, Me.lcg_msaccess, Me.EmptySpaceItem2, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(374, 322)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ed_conn_type
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(374, 24)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(86, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem1, "EmptySpaceItem1")
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 265)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(374, 31)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lcg_sqls
        '
        Me.lcg_sqls.AppearanceGroup.Font = CType(resources.GetObject("lcg_sqls.AppearanceGroup.Font"), System.Drawing.Font)
        Me.lcg_sqls.AppearanceGroup.GradientMode = CType(resources.GetObject("lcg_sqls.AppearanceGroup.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lcg_sqls.AppearanceGroup.Image = CType(resources.GetObject("lcg_sqls.AppearanceGroup.Image"), System.Drawing.Image)
        Me.lcg_sqls.AppearanceGroup.Options.UseFont = True
        resources.ApplyResources(Me.lcg_sqls, "lcg_sqls")
        Me.lcg_sqls.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem7, Me.LayoutControlItem6, Me.lcg_sqlpsw})
        Me.lcg_sqls.Location = New System.Drawing.Point(0, 24)
        Me.lcg_sqls.Name = "lcg_sqls"
        Me.lcg_sqls.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcg_sqls.Size = New System.Drawing.Size(374, 144)
        Me.lcg_sqls.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ed_sqlq_port
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.Location = New System.Drawing.Point(275, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(93, 24)
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(27, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        Me.LayoutControlItem3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem2.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem2.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_sqls_server
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(275, 24)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem7.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem7.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem7.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.ed_sqls_dbs
        resources.ApplyResources(Me.LayoutControlItem7, "LayoutControlItem7")
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 95)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.ed_sqlswin
        resources.ApplyResources(Me.LayoutControlItem6, "LayoutControlItem6")
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(368, 23)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lcg_sqlpsw
        '
        resources.ApplyResources(Me.lcg_sqlpsw, "lcg_sqlpsw")
        Me.lcg_sqlpsw.GroupBordersVisible = False
        Me.lcg_sqlpsw.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem5})
        Me.lcg_sqlpsw.Location = New System.Drawing.Point(0, 47)
        Me.lcg_sqlpsw.Name = "lcg_sqlpsw"
        Me.lcg_sqlpsw.Size = New System.Drawing.Size(368, 48)
        Me.lcg_sqlpsw.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem4.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem4.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.ed_sqls_admin
        resources.ApplyResources(Me.LayoutControlItem4, "LayoutControlItem4")
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem5.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem5.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem5.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.ed_sqls_psw
        resources.ApplyResources(Me.LayoutControlItem5, "LayoutControlItem5")
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(86, 13)
        '
        'lcg_msaccess
        '
        Me.lcg_msaccess.AppearanceGroup.Font = CType(resources.GetObject("lcg_msaccess.AppearanceGroup.Font"), System.Drawing.Font)
        Me.lcg_msaccess.AppearanceGroup.GradientMode = CType(resources.GetObject("lcg_msaccess.AppearanceGroup.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.lcg_msaccess.AppearanceGroup.Image = CType(resources.GetObject("lcg_msaccess.AppearanceGroup.Image"), System.Drawing.Image)
        Me.lcg_msaccess.AppearanceGroup.Options.UseFont = True
        resources.ApplyResources(Me.lcg_msaccess, "lcg_msaccess")
        Me.lcg_msaccess.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10})
        Me.lcg_msaccess.Location = New System.Drawing.Point(0, 168)
        Me.lcg_msaccess.Name = "lcg_msaccess"
        Me.lcg_msaccess.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.lcg_msaccess.Size = New System.Drawing.Size(374, 97)
        Me.lcg_msaccess.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem8.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem8.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem8.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem8.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem8.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem8.Control = Me.ed_msa_admin
        resources.ApplyResources(Me.LayoutControlItem8, "LayoutControlItem8")
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem9.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem9.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem9.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem9.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem9.Control = Me.ed_msa_psw
        resources.ApplyResources(Me.LayoutControlItem9, "LayoutControlItem9")
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(86, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.AppearanceItemCaption.GradientMode = CType(resources.GetObject("LayoutControlItem10.AppearanceItemCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControlItem10.AppearanceItemCaption.Image = CType(resources.GetObject("LayoutControlItem10.AppearanceItemCaption.Image"), System.Drawing.Image)
        Me.LayoutControlItem10.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem10.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem10.Control = Me.ed_mdb_file
        resources.ApplyResources(Me.LayoutControlItem10, "LayoutControlItem10")
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(368, 24)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(86, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        resources.ApplyResources(Me.EmptySpaceItem2, "EmptySpaceItem2")
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(65, 296)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(191, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btn_cancel
        resources.ApplyResources(Me.LayoutControlItem11, "LayoutControlItem11")
        Me.LayoutControlItem11.Location = New System.Drawing.Point(303, 296)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(71, 26)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btn_ok
        resources.ApplyResources(Me.LayoutControlItem12, "LayoutControlItem12")
        Me.LayoutControlItem12.Location = New System.Drawing.Point(256, 296)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(47, 26)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btn_test
        resources.ApplyResources(Me.LayoutControlItem13, "LayoutControlItem13")
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 296)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(65, 26)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'vp
        '
        Me.vp.ValidateHiddenControls = False
        '
        'vp_test
        '
        Me.vp_test.ValidateHiddenControls = False
        '
        'lf
        '
        Me.lf.LookAndFeel.SkinName = "Black"
        '
        'frm_connect
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_connect"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_mdb_file.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_msa_psw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_msa_admin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqls_dbs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqlswin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqls_psw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqls_admin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqlq_port.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_sqls_server.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_conn_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_sqls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_sqlpsw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcg_msaccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_test, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_sqls_server As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_conn_type As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_mdb_file As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ed_msa_psw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_msa_admin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_sqls_dbs As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ed_sqlswin As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ed_sqls_psw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_sqls_admin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ed_sqlq_port As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lcg_sqls As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcg_msaccess As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents btn_test As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents vp_test As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents lcg_sqlpsw As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lf As DevExpress.LookAndFeel.DefaultLookAndFeel
End Class
