<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_col_options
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.ed_type = New DevExpress.XtraEditors.LookUpEdit
        Me.ed_field = New DevExpress.XtraEditors.TextEdit
        Me.ed_caption = New DevExpress.XtraEditors.ButtonEdit
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.btn_ok = New DevExpress.XtraEditors.SimpleButton
        Me.ed_format_string = New DevExpress.XtraEditors.TextEdit
        Me.ed_format_type = New DevExpress.XtraEditors.LookUpEdit
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem
        Me.lci_unbound = New DevExpress.XtraLayout.LayoutControlItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_field.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_caption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_format_string.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ed_format_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_unbound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ed_type)
        Me.LayoutControl1.Controls.Add(Me.ed_field)
        Me.LayoutControl1.Controls.Add(Me.ed_caption)
        Me.LayoutControl1.Controls.Add(Me.btn_cancel)
        Me.LayoutControl1.Controls.Add(Me.btn_ok)
        Me.LayoutControl1.Controls.Add(Me.ed_format_string)
        Me.LayoutControl1.Controls.Add(Me.ed_format_type)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(242, 225)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ed_type
        '
        Me.ed_type.Location = New System.Drawing.Point(52, 52)
        Me.ed_type.Name = "ed_type"
        Me.ed_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ed_type.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("v", "Name1")})
        Me.ed_type.Properties.DisplayMember = "v"
        Me.ed_type.Properties.DropDownRows = 4
        Me.ed_type.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.ed_type.Properties.NullText = ""
        Me.ed_type.Properties.ShowFooter = False
        Me.ed_type.Properties.ShowHeader = False
        Me.ed_type.Properties.ValueMember = "k"
        Me.ed_type.Size = New System.Drawing.Size(186, 20)
        Me.ed_type.StyleController = Me.LayoutControl1
        Me.ed_type.TabIndex = 11
        '
        'ed_field
        '
        Me.ed_field.Location = New System.Drawing.Point(52, 28)
        Me.ed_field.Name = "ed_field"
        Me.ed_field.Properties.ReadOnly = True
        Me.ed_field.Size = New System.Drawing.Size(186, 20)
        Me.ed_field.StyleController = Me.LayoutControl1
        Me.ed_field.TabIndex = 10
        '
        'ed_caption
        '
        Me.ed_caption.Location = New System.Drawing.Point(52, 4)
        Me.ed_caption.Name = "ed_caption"
        Me.ed_caption.Size = New System.Drawing.Size(186, 20)
        Me.ed_caption.StyleController = Me.LayoutControl1
        Me.ed_caption.TabIndex = 8
        '
        'btn_cancel
        '
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Image = Global.DevExpress.XtraEditors.xHelpers.My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Location = New System.Drawing.Point(166, 199)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(72, 22)
        Me.btn_cancel.StyleController = Me.LayoutControl1
        Me.btn_cancel.TabIndex = 7
        Me.btn_cancel.Text = "Annuler"
        '
        'btn_ok
        '
        Me.btn_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_ok.Image = Global.DevExpress.XtraEditors.xHelpers.My.Resources.Resources.Check_16x16
        Me.btn_ok.Location = New System.Drawing.Point(115, 199)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(47, 22)
        Me.btn_ok.StyleController = Me.LayoutControl1
        Me.btn_ok.TabIndex = 6
        Me.btn_ok.Text = "Ok"
        '
        'ed_format_string
        '
        Me.ed_format_string.Location = New System.Drawing.Point(52, 100)
        Me.ed_format_string.Name = "ed_format_string"
        Me.ed_format_string.Size = New System.Drawing.Size(186, 20)
        Me.ed_format_string.StyleController = Me.LayoutControl1
        Me.ed_format_string.TabIndex = 5
        '
        'ed_format_type
        '
        Me.ed_format_type.Location = New System.Drawing.Point(52, 76)
        Me.ed_format_type.Name = "ed_format_type"
        Me.ed_format_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ed_format_type.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("v", "Name1")})
        Me.ed_format_type.Properties.DisplayMember = "v"
        Me.ed_format_type.Properties.DropDownRows = 4
        Me.ed_format_type.Properties.HighlightedItemStyle = DevExpress.XtraEditors.HighlightStyle.Skinned
        Me.ed_format_type.Properties.NullText = ""
        Me.ed_format_type.Properties.ShowFooter = False
        Me.ed_format_type.Properties.ShowHeader = False
        Me.ed_format_type.Properties.ValueMember = "k"
        Me.ed_format_type.Size = New System.Drawing.Size(186, 20)
        Me.ed_format_type.StyleController = Me.LayoutControl1
        Me.ed_format_type.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.lci_unbound})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(242, 225)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.ed_format_string
        Me.LayoutControlItem2.CustomizationFormText = "Chaine :"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(238, 24)
        Me.LayoutControlItem2.Text = "Chaine :"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.ed_format_type
        Me.LayoutControlItem1.CustomizationFormText = "Type :"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(238, 24)
        Me.LayoutControlItem1.Text = "Format :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_cancel
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(162, 195)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(76, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 120)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(238, 75)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 195)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(111, 26)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btn_ok
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(111, 195)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(51, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem5.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem5.Control = Me.ed_caption
        Me.LayoutControlItem5.CustomizationFormText = "Titre :"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(238, 24)
        Me.LayoutControlItem5.Text = "Titre :"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(44, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.ed_field
        Me.LayoutControlItem6.CustomizationFormText = "Champ :"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(238, 24)
        Me.LayoutControlItem6.Text = "Champ :"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(44, 13)
        '
        'lci_unbound
        '
        Me.lci_unbound.Control = Me.ed_type
        Me.lci_unbound.CustomizationFormText = "Donnée :"
        Me.lci_unbound.Location = New System.Drawing.Point(0, 48)
        Me.lci_unbound.Name = "lci_unbound"
        Me.lci_unbound.Size = New System.Drawing.Size(238, 24)
        Me.lci_unbound.Text = "Donnée :"
        Me.lci_unbound.TextSize = New System.Drawing.Size(44, 13)
        Me.lci_unbound.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.[Never]
        '
        'frm_col_options
        '
        Me.AcceptButton = Me.btn_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.ClientSize = New System.Drawing.Size(242, 225)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximumSize = New System.Drawing.Size(250, 250)
        Me.MinimumSize = New System.Drawing.Size(248, 140)
        Me.Name = "frm_col_options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Options des colonnes"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_field.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_caption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_format_string.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ed_format_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_unbound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ed_format_type As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_ok As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ed_format_string As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_caption As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_field As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_type As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lci_unbound As DevExpress.XtraLayout.LayoutControlItem
End Class
