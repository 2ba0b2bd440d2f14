<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_path_def
	Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl1 remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents gv_paths As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colp_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colp_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents bbtn_add As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_edit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_delete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Public WithEvents ta_paths As CRDal.ds_pathsTableAdapters.pathsTableAdapter
    Public WithEvents bs_paths As System.Windows.Forms.BindingSource
    Friend WithEvents bbtn_path_config As DevExpress.XtraBars.BarButtonItem

    'REQUIRIED by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uc_path_def))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.gc_path = New DevExpress.XtraGrid.GridControl()
        Me.bs_paths = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_paths = New PrireNo.ds_paths()
        Me.gv_paths = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colp_lib = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colp_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.bbtn_add = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_edit = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_delete = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtn_path_config = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ta_paths = New CRDal.ds_pathsTableAdapters.pathsTableAdapter()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.gc_path, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_paths, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutGroupCaption.Image"), System.Drawing.Image)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.GradientMode = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LayoutControl1.Appearance.DisabledLayoutItem.Image = CType(resources.GetObject("LayoutControl1.Appearance.DisabledLayoutItem.Image"), System.Drawing.Image)
        Me.LayoutControl1.Controls.Add(Me.gc_path)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'gc_path
        '
        resources.ApplyResources(Me.gc_path, "gc_path")
        Me.gc_path.DataSource = Me.bs_paths
        '
        'gc_path.EmbeddedNavigator
        '
        Me.gc_path.EmbeddedNavigator.AccessibleDescription = resources.GetString("gc_path.EmbeddedNavigator.AccessibleDescription")
        Me.gc_path.EmbeddedNavigator.AccessibleName = resources.GetString("gc_path.EmbeddedNavigator.AccessibleName")
        Me.gc_path.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("gc_path.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.gc_path.EmbeddedNavigator.Anchor = CType(resources.GetObject("gc_path.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gc_path.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("gc_path.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.gc_path.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("gc_path.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.gc_path.EmbeddedNavigator.ImeMode = CType(resources.GetObject("gc_path.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gc_path.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("gc_path.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
        Me.gc_path.EmbeddedNavigator.TextLocation = CType(resources.GetObject("gc_path.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.gc_path.EmbeddedNavigator.ToolTip = resources.GetString("gc_path.EmbeddedNavigator.ToolTip")
        Me.gc_path.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("gc_path.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.gc_path.EmbeddedNavigator.ToolTipTitle = resources.GetString("gc_path.EmbeddedNavigator.ToolTipTitle")
        Me.gc_path.MainView = Me.gv_paths
        Me.gc_path.Name = "gc_path"
        Me.gc_path.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_paths, Me.GridView2})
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
        'gv_paths
        '
        resources.ApplyResources(Me.gv_paths, "gv_paths")
        Me.gv_paths.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colp_lib, Me.colp_desc})
        Me.gv_paths.GridControl = Me.gc_path
        Me.gv_paths.Name = "gv_paths"
        Me.gv_paths.OptionsBehavior.Editable = False
        Me.gv_paths.OptionsView.ColumnAutoWidth = False
        Me.gv_paths.OptionsView.ShowGroupPanel = False
        Me.gv_paths.OptionsView.ShowIndicator = False
        '
        'colp_lib
        '
        resources.ApplyResources(Me.colp_lib, "colp_lib")
        Me.colp_lib.FieldName = "p_lib"
        Me.colp_lib.Name = "colp_lib"
        Me.colp_lib.OptionsColumn.AllowFocus = False
        Me.colp_lib.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem()})
        '
        'colp_desc
        '
        resources.ApplyResources(Me.colp_desc, "colp_desc")
        Me.colp_desc.FieldName = "p_desc"
        Me.colp_desc.Name = "colp_desc"
        Me.colp_desc.OptionsColumn.AllowFocus = False
        '
        'GridView2
        '
        resources.ApplyResources(Me.GridView2, "GridView2")
        Me.GridView2.GridControl = Me.gc_path
        Me.GridView2.Name = "GridView2"
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(393, 229)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(393, 229)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.gc_path
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(387, 204)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbtn_add, Me.bbtn_edit, Me.bbtn_delete, Me.bbtn_path_config})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 4
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_add), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_edit), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_delete), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtn_path_config, True)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        resources.ApplyResources(Me.Bar2, "Bar2")
        '
        'bbtn_add
        '
        resources.ApplyResources(Me.bbtn_add, "bbtn_add")
        Me.bbtn_add.Glyph = My.Resources.Resources.plus_16
        Me.bbtn_add.Id = 0
        Me.bbtn_add.Name = "bbtn_add"
        Me.bbtn_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'bbtn_edit
        '
        resources.ApplyResources(Me.bbtn_edit, "bbtn_edit")
        Me.bbtn_edit.Glyph = My.Resources.Resources.pencil_16
        Me.bbtn_edit.Id = 1
        Me.bbtn_edit.Name = "bbtn_edit"
        Me.bbtn_edit.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'bbtn_delete
        '
        resources.ApplyResources(Me.bbtn_delete, "bbtn_delete")
        Me.bbtn_delete.Glyph = My.Resources.Resources.delete_16
        Me.bbtn_delete.Id = 2
        Me.bbtn_delete.Name = "bbtn_delete"
        Me.bbtn_delete.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'bbtn_path_config
        '
        resources.ApplyResources(Me.bbtn_path_config, "bbtn_path_config")
        Me.bbtn_path_config.Glyph = My.Resources.Resources.config_small
        Me.bbtn_path_config.Id = 3
        Me.bbtn_path_config.Name = "bbtn_path_config"
        Me.bbtn_path_config.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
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
        'ta_paths
        '
        Me.ta_paths.ClearBeforeFill = True
        '
        'uc_path_def
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "uc_path_def"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.gc_path, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_paths, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents gc_path As DevExpress.XtraGrid.GridControl
End Class
