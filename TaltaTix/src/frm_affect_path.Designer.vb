<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_affect_path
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_affect_path))
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.btn_cancel = New DevExpress.XtraEditors.SimpleButton
        Me.ed_pstart = New DevExpress.XtraEditors.TimeEdit
        Me.btn_valid = New DevExpress.XtraEditors.SimpleButton
        Me.gc_paths = New DevExpress.XtraGrid.GridControl
        Me.bs_paths = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_paths = New PrireNo.ds_paths
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colp_lib = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colp_desc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.Ds_itinerary = New PrireNo.ds_itinerary
        Me.vp_it_paths = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.ta_it2paths = New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
        Me.ta_paths = New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.ed_pstart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp_it_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btn_cancel)
        Me.LayoutControl2.Controls.Add(Me.ed_pstart)
        Me.LayoutControl2.Controls.Add(Me.btn_valid)
        Me.LayoutControl2.Controls.Add(Me.gc_paths)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(371, 303)
        Me.LayoutControl2.TabIndex = 1
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btn_cancel
        '
        Me.btn_cancel.Image = My.Resources.Resources.Cancel_16x16
        Me.btn_cancel.Location = New System.Drawing.Point(300, 279)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(69, 22)
        Me.btn_cancel.StyleController = Me.LayoutControl2
        Me.btn_cancel.TabIndex = 10
        Me.btn_cancel.Text = "Annuler"
        '
        'ed_pstart
        '
        Me.ed_pstart.EditValue = New Date(2009, 11, 4, 0, 0, 0, 0)
        Me.ed_pstart.Location = New System.Drawing.Point(97, 252)
        Me.ed_pstart.Name = "ed_pstart"
        Me.ed_pstart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ed_pstart.Properties.Mask.EditMask = "t"
        Me.ed_pstart.Size = New System.Drawing.Size(269, 20)
        Me.ed_pstart.StyleController = Me.LayoutControl2
        Me.ed_pstart.TabIndex = 11
        '
        'btn_valid
        '
        Me.btn_valid.Image = My.Resources.Resources.Check_16x16
        Me.btn_valid.Location = New System.Drawing.Point(252, 279)
        Me.btn_valid.Name = "btn_valid"
        Me.btn_valid.Size = New System.Drawing.Size(44, 22)
        Me.btn_valid.StyleController = Me.LayoutControl2
        Me.btn_valid.TabIndex = 9
        Me.btn_valid.Text = "Ok"
        '
        'gc_paths
        '
        Me.gc_paths.DataSource = Me.bs_paths
        Me.gc_paths.Location = New System.Drawing.Point(5, 25)
        Me.gc_paths.MainView = Me.GridView4
        Me.gc_paths.Name = "gc_paths"
        Me.gc_paths.Size = New System.Drawing.Size(361, 197)
        Me.gc_paths.TabIndex = 4
        Me.gc_paths.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.GridView5})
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
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colp_lib, Me.colp_desc})
        Me.GridView4.GridControl = Me.gc_paths
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colp_lib
        '
        Me.colp_lib.Caption = "Libellé"
        Me.colp_lib.FieldName = "p_lib"
        Me.colp_lib.Name = "colp_lib"
        Me.colp_lib.Visible = True
        Me.colp_lib.VisibleIndex = 0
        '
        'colp_desc
        '
        Me.colp_desc.Caption = "Description"
        Me.colp_desc.FieldName = "p_desc"
        Me.colp_desc.Name = "colp_desc"
        Me.colp_desc.Visible = True
        Me.colp_desc.VisibleIndex = 1
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gc_paths
        Me.GridView5.Name = "GridView5"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup7, Me.LayoutControlGroup1, Me.LayoutControlItem4, Me.LayoutControlItem2, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(371, 303)
        Me.LayoutControlGroup2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup7.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup7.CustomizationFormText = "Chemins :"
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(371, 227)
        Me.LayoutControlGroup7.Text = "Chemins :"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.gc_paths
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(365, 201)
        Me.LayoutControlItem3.Text = "Liste des chemins :"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlGroup1.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup1.CustomizationFormText = "Options"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 227)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(371, 50)
        Me.LayoutControlGroup1.Text = "Options :"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ed_pstart
        Me.LayoutControlItem1.CustomizationFormText = "Temps de départ :"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(365, 24)
        Me.LayoutControlItem1.Text = "Temps de départ :"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_cancel
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(298, 277)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(73, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_valid
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(250, 277)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(48, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 277)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(250, 26)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'Ds_itinerary
        '
        Me.Ds_itinerary.DataSetName = "ds_itinerary"
        Me.Ds_itinerary.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_it2paths
        '
        Me.ta_it2paths.ClearBeforeFill = True
        '
        'ta_paths
        '
        Me.ta_paths.ClearBeforeFill = True
        '
        'frm_affect_path
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 303)
        Me.Controls.Add(Me.LayoutControl2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_affect_path"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Affectation des chemins"
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.ed_pstart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_itinerary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp_it_paths, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents gc_paths As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_pstart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents bs_paths As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Friend WithEvents Ds_itinerary As PrireNo.ds_itinerary
    Friend WithEvents vp_it_paths As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents ta_it2paths As CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter
    Friend WithEvents ta_paths As CRDal.ds_pathsTableAdapters.pathsTableAdapter
    Friend WithEvents colp_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_desc As DevExpress.XtraGrid.Columns.GridColumn
End Class
