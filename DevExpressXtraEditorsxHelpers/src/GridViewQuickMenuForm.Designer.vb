<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridViewQuickMenuForm
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GridViewQuickMenuForm))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.ed_lyname = New DevExpress.XtraEditors.ButtonEdit()
        Me.gc = New DevExpress.XtraGrid.GridControl()
        Me.bs_lyt = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds = New DevExpress.XtraEditors.xHelpers.ds_grids()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.gv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collyt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colis_default = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btn_pdf = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_pview = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_xls = New DevExpress.XtraEditors.SimpleButton()
        Me.btn_xlsx = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci_lyname = New DevExpress.XtraLayout.LayoutControlItem()
        Me.vp = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.ed_lyname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_lyt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_lyname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.ed_lyname)
        Me.LayoutControl1.Controls.Add(Me.gc)
        Me.LayoutControl1.Controls.Add(Me.btn_pdf)
        Me.LayoutControl1.Controls.Add(Me.btn_pview)
        Me.LayoutControl1.Controls.Add(Me.btn_xls)
        Me.LayoutControl1.Controls.Add(Me.btn_xlsx)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(321, 243)
        Me.LayoutControl1.TabIndex = 3
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'ed_lyname
        '
        Me.ed_lyname.Location = New System.Drawing.Point(78, 216)
        Me.ed_lyname.Name = "ed_lyname"
        Me.ed_lyname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ed_lyname.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", "cancel", Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("ed_lyname.Properties.Buttons1"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", "ok", Nothing, True)})
        Me.ed_lyname.Size = New System.Drawing.Size(238, 22)
        Me.ed_lyname.StyleController = Me.LayoutControl1
        Me.ed_lyname.TabIndex = 10
        '
        'gc
        '
        Me.gc.DataSource = Me.bs_lyt
        Me.gc.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.First.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.ImageList = Me.ImageCollection1
        Me.gc.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.gc.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.gc.EmbeddedNavigator.CustomButtons.AddRange(New DevExpress.XtraEditors.NavigatorCustomButton() {New DevExpress.XtraEditors.NavigatorCustomButton(-1, 0, True, True, "Enregistrer la vue", "save"), New DevExpress.XtraEditors.NavigatorCustomButton(-1, 1, True, True, "Enregistrer sous", "saveas"), New DevExpress.XtraEditors.NavigatorCustomButton(-1, 2, True, True, "Supprimer", "del")})
        Me.gc.EmbeddedNavigator.TextStringFormat = "{0} / {1}"
        Me.gc.Location = New System.Drawing.Point(5, 91)
        Me.gc.MainView = Me.gv
        Me.gc.Name = "gc"
        Me.gc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gc.Size = New System.Drawing.Size(311, 121)
        Me.gc.TabIndex = 9
        Me.gc.UseEmbeddedNavigator = True
        Me.gc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv})
        '
        'bs_lyt
        '
        Me.bs_lyt.DataMember = "dt_lyt"
        Me.bs_lyt.DataSource = Me.ds
        '
        'ds
        '
        Me.ds.DataSetName = "ds_grids"
        Me.ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "table_preferences.png")
        Me.ImageCollection1.Images.SetKeyName(1, "table_add.png")
        Me.ImageCollection1.Images.SetKeyName(2, "table_delete.png")
        '
        'gv
        '
        Me.gv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colk, Me.collyt, Me.colis_default, Me.GridColumn1, Me.GridColumn2})
        Me.gv.GridControl = Me.gc
        Me.gv.Name = "gv"
        Me.gv.OptionsBehavior.Editable = False
        Me.gv.OptionsView.ShowColumnHeaders = False
        Me.gv.OptionsView.ShowGroupPanel = False
        Me.gv.OptionsView.ShowIndicator = False
        '
        'colk
        '
        Me.colk.FieldName = "k"
        Me.colk.Name = "colk"
        Me.colk.Width = 20
        '
        'collyt
        '
        Me.collyt.FieldName = "lyt"
        Me.collyt.Name = "collyt"
        Me.collyt.Visible = True
        Me.collyt.VisibleIndex = 0
        Me.collyt.Width = 293
        '
        'colis_default
        '
        Me.colis_default.FieldName = "is_default"
        Me.colis_default.Name = "colis_default"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "ly_fn"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = " "
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn2.FieldName = "is_default"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.FixedWidth = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 30
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style1
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'btn_pdf
        '
        Me.btn_pdf.Appearance.Options.UseTextOptions = True
        Me.btn_pdf.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btn_pdf.Image = My.Resources.Resources.pdf
        Me.btn_pdf.Location = New System.Drawing.Point(67, 32)
        Me.btn_pdf.Name = "btn_pdf"
        Me.btn_pdf.Size = New System.Drawing.Size(26, 22)
        Me.btn_pdf.StyleController = Me.LayoutControl1
        Me.btn_pdf.TabIndex = 5
        Me.btn_pdf.ToolTip = "Adobe Pdf"
        '
        'btn_pview
        '
        Me.btn_pview.Appearance.Options.UseTextOptions = True
        Me.btn_pview.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btn_pview.Image = My.Resources.Resources.eye2
        Me.btn_pview.Location = New System.Drawing.Point(97, 32)
        Me.btn_pview.Name = "btn_pview"
        Me.btn_pview.Size = New System.Drawing.Size(26, 22)
        Me.btn_pview.StyleController = Me.LayoutControl1
        Me.btn_pview.TabIndex = 4
        Me.btn_pview.ToolTip = "Aperçu"
        '
        'btn_xls
        '
        Me.btn_xls.Appearance.Options.UseTextOptions = True
        Me.btn_xls.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btn_xls.Image = My.Resources.Resources.xls
        Me.btn_xls.Location = New System.Drawing.Point(7, 32)
        Me.btn_xls.Name = "btn_xls"
        Me.btn_xls.Size = New System.Drawing.Size(26, 22)
        Me.btn_xls.StyleController = Me.LayoutControl1
        Me.btn_xls.TabIndex = 2
        Me.btn_xls.ToolTip = "Excel 2003"
        '
        'btn_xlsx
        '
        Me.btn_xlsx.Appearance.Options.UseTextOptions = True
        Me.btn_xlsx.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btn_xlsx.Image = My.Resources.Resources.xlsx
        Me.btn_xlsx.Location = New System.Drawing.Point(37, 32)
        Me.btn_xlsx.Name = "btn_xlsx"
        Me.btn_xlsx.Size = New System.Drawing.Size(26, 22)
        Me.btn_xlsx.StyleController = Me.LayoutControl1
        Me.btn_xlsx.TabIndex = 0
        Me.btn_xlsx.ToolTip = "Excel 2007"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup3, Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(321, 243)
        Me.LayoutControlGroup1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CaptionImage = My.Resources.Resources.export1
        Me.LayoutControlGroup3.CaptionImageLocation = DevExpress.Utils.GroupElementLocation.BeforeText
        Me.LayoutControlGroup3.CustomizationFormText = "Export"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem5, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.EmptySpaceItem3})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(321, 61)
        Me.LayoutControlGroup3.Text = "Export"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btn_xls
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btn_pdf
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(60, 0)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btn_xlsx
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(30, 0)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btn_pview
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(30, 26)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(120, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(191, 26)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CaptionImage = My.Resources.Resources.table
        Me.LayoutControlGroup2.CustomizationFormText = "Vues"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.lci_lyname})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 61)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(321, 182)
        Me.LayoutControlGroup2.Text = "Vues"
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.gc
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(315, 125)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'lci_lyname
        '
        Me.lci_lyname.Control = Me.ed_lyname
        Me.lci_lyname.CustomizationFormText = "Nouvelle vue :"
        Me.lci_lyname.Location = New System.Drawing.Point(0, 125)
        Me.lci_lyname.Name = "lci_lyname"
        Me.lci_lyname.Size = New System.Drawing.Size(315, 26)
        Me.lci_lyname.Text = "Nouvelle vue :"
        Me.lci_lyname.TextSize = New System.Drawing.Size(69, 13)
        Me.lci_lyname.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'GridViewQuickMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "GridViewQuickMenuForm"
        Me.Size = New System.Drawing.Size(321, 243)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ed_lyname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_lyt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_lyname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_xlsx As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_xls As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_pview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_pdf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gc As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ds As DevExpress.XtraEditors.xHelpers.ds_grids
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents bs_lyt As System.Windows.Forms.BindingSource
    Friend WithEvents colk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents collyt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colis_default As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents ed_lyname As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lci_lyname As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents vp As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
