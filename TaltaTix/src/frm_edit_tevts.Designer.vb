<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_edit_tevts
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_edit_tevts))
        Me.ed_tag_lib = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_download = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton()
        Me.ed_tag_num = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lc_lib = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lc_num = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.vp_tags = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.Ds_evnts = New PrireNo.ds_evnts()
        Me.ta_t_evts = New CRDal.ds_evntsTableAdapters.t_evtsTableAdapter()
        Me.cpncomm = New TaltaTix.cpn_comm(Me.components)
        CType(Me.ed_tag_lib.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_tag_num.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lc_num, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_tags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ed_tag_lib
        '
        Me.ed_tag_lib.EditValue = ""
        Me.ed_tag_lib.Location = New System.Drawing.Point(49, 2)
        Me.ed_tag_lib.Name = "ed_tag_lib"
        Me.ed_tag_lib.Size = New System.Drawing.Size(316, 20)
        Me.ed_tag_lib.StyleController = Me.LayoutControl1
        Me.ed_tag_lib.TabIndex = 4
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.vp_tags.SetValidationRule(Me.ed_tag_lib, ConditionValidationRule1)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btn_download)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_valid)
        Me.LayoutControl1.Controls.Add(Me.ed_tag_num)
        Me.LayoutControl1.Controls.Add(Me.ed_tag_lib)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(367, 89)
        Me.LayoutControl1.TabIndex = 1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btn_download
        '
        Me.btn_download.Image = Global.TaltaTix.My.Resources.Resources.import11
        Me.btn_download.Location = New System.Drawing.Point(250, 26)
        Me.btn_download.Name = "btn_download"
        Me.btn_download.Size = New System.Drawing.Size(115, 22)
        Me.btn_download.StyleController = Me.LayoutControl1
        Me.btn_download.TabIndex = 9
        Me.btn_download.Text = "Lire de la machine"
        '
        'btn_cancel
        '
        Me.btn_cancel.Image = Global.TaltaTix.My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Location = New System.Drawing.Point(290, 65)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(75, 22)
        Me.btn_cancel.StyleController = Me.LayoutControl1
        Me.btn_cancel.TabIndex = 8
        Me.btn_cancel.Text = "Annuler"
        '
        'btn_valid
        '
        Me.btn_valid.Image = Global.TaltaTix.My.Resources.Resources.Check_16x16
        Me.btn_valid.Location = New System.Drawing.Point(238, 65)
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.Size = New System.Drawing.Size(48, 22)
        Me.btn_valid.StyleController = Me.LayoutControl1
        Me.btn_valid.TabIndex = 7
        Me.btn_valid.Text = "Ok"
        '
        'ed_tag_num
        '
        Me.ed_tag_num.EditValue = ""
        Me.ed_tag_num.Location = New System.Drawing.Point(49, 26)
        Me.ed_tag_num.Name = "ed_tag_num"
        Me.ed_tag_num.Properties.Mask.EditMask = "d"
        Me.ed_tag_num.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ed_tag_num.Size = New System.Drawing.Size(197, 20)
        Me.ed_tag_num.StyleController = Me.LayoutControl1
        Me.ed_tag_num.TabIndex = 5
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.vp_tags.SetValidationRule(Me.ed_tag_num, ConditionValidationRule2)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lc_lib, Me.lc_num, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.LayoutControlItem1, Me.EmptySpaceItem2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(367, 89)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lc_lib
        '
        Me.lc_lib.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lc_lib.AppearanceItemCaption.Options.UseFont = True
        Me.lc_lib.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_lib.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_lib.Control = Me.ed_tag_lib
        Me.lc_lib.CustomizationFormText = "Libellé :"
        Me.lc_lib.Location = New System.Drawing.Point(0, 0)
        Me.lc_lib.Name = "lc_lib"
        Me.lc_lib.Size = New System.Drawing.Size(367, 24)
        Me.lc_lib.Text = "Libellé :"
        Me.lc_lib.TextSize = New System.Drawing.Size(44, 13)
        '
        'lc_num
        '
        Me.lc_num.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lc_num.AppearanceItemCaption.Options.UseFont = True
        Me.lc_num.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lc_num.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lc_num.Control = Me.ed_tag_num
        Me.lc_num.CustomizationFormText = "Numéro :"
        Me.lc_num.Location = New System.Drawing.Point(0, 24)
        Me.lc_num.Name = "lc_num"
        Me.lc_num.Size = New System.Drawing.Size(248, 26)
        Me.lc_num.Text = "Numéro :"
        Me.lc_num.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_cancel
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(288, 63)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(79, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 63)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(236, 26)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_valid
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(236, 63)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(52, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btn_download
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(248, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 50)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(367, 13)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'Ds_evnts
        '
        Me.Ds_evnts.DataSetName = "ds_evnts"
        Me.Ds_evnts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_t_evts
        '
        Me.ta_t_evts.ClearBeforeFill = True
        '
        'frm_edit_tevts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 89)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frm_edit_tevts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edition de tags d'évènements"
        CType(Me.ed_tag_lib.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_tag_num.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_lib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lc_num, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lc_lib As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_tag_lib As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btn_download As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_tag_num As DevExpress.XtraEditors.TextEdit
    Friend WithEvents vp_tags As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lc_num As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cpncomm As cpn_comm
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents Ds_evnts As PrireNo.ds_evnts
    Friend WithEvents ta_t_evts As CRDal.ds_evntsTableAdapters.t_evtsTableAdapter
End Class
