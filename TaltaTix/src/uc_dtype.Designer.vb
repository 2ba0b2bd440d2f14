<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_dtype
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.gc_dtype = New DevExpress.XtraGrid.GridControl
        Me.bs_dtype = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_dtype = New PrireNo.ds_dtype2
        Me.gv_dtype = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coldt_libelle = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldt_desc = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldt_color = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Uc_draw_Dtype1 = New TaltaTix.uc_draw_Dtype
        Me.gc_dt2it = New DevExpress.XtraGrid.GridControl
        Me.bs_dt2itinerary1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.gv_dt2it = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.coli_lib = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coli_start = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btn_del_it = New DevExpress.XtraEditors.SimpleButton
        Me.btn_add_it = New DevExpress.XtraEditors.SimpleButton
        Me.ta_dtype = New CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter
        Me.ta_itinerary = New CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
        Me.ta_dt2itinerary = New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter
        Me.ta_dt2itinerary1 = New CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
        Me.SplitContainerControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gc_dtype)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.Uc_draw_Dtype1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gc_dt2it)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl1)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(887, 498)
        Me.SplitContainerControl1.SplitterPosition = 200
        '
        'gc_dtype
        '
        Me.gc_dtype.DataSource = Me.bs_dtype
        Me.gc_dtype.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gc_dtype.MainView = Me.gv_dtype
        Me.gc_dtype.Name = "gc_dtype"
        Me.gc_dtype.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_dtype})
        '
        'bs_dtype
        '
        Me.bs_dtype.DataMember = "dayType"
        Me.bs_dtype.DataSource = Me.Ds_dtype
        '
        'Ds_dtype
        '
        Me.Ds_dtype.DataSetName = "ds_dtype2"
        '
        'gv_dtype
        '
        Me.gv_dtype.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coldt_color, Me.coldt_libelle, Me.coldt_desc})
        Me.gv_dtype.GridControl = Me.gc_dtype
        Me.gv_dtype.Name = "gv_dtype"
        Me.gv_dtype.OptionsBehavior.Editable = False
        Me.gv_dtype.OptionsView.ShowGroupPanel = False
        '
        'coldt_libelle
        '
        Me.coldt_libelle.Caption = "Libellé"
        Me.coldt_libelle.FieldName = "dt_libelle"
        Me.coldt_libelle.Name = "coldt_libelle"
        Me.coldt_libelle.Visible = True
        Me.coldt_libelle.VisibleIndex = 1
        '
        'coldt_desc
        '
        Me.coldt_desc.Caption = "Description"
        Me.coldt_desc.FieldName = "dt_desc"
        Me.coldt_desc.Name = "coldt_desc"
        Me.coldt_desc.Visible = True
        Me.coldt_desc.VisibleIndex = 2
        '
        'coldt_color
        '
        Me.coldt_color.FieldName = "dt_color"
        Me.coldt_color.Name = "coldt_color"
        Me.coldt_color.Visible = True
        Me.coldt_color.VisibleIndex = 0
        '
        'Uc_draw_Dtype1
        '
        Me.Uc_draw_Dtype1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Uc_draw_Dtype1.Name = "Uc_draw_Dtype1"
        '
        'gc_dt2it
        '
        Me.gc_dt2it.DataSource = Me.bs_dt2itinerary1
        Me.gc_dt2it.Dock = System.Windows.Forms.DockStyle.Left
        Me.gc_dt2it.MainView = Me.gv_dt2it
        Me.gc_dt2it.Name = "gc_dt2it"
        Me.gc_dt2it.Size = New System.Drawing.Size(250, 260)
        Me.gc_dt2it.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_dt2it})
        '
        'bs_dt2itinerary1
        '
        Me.bs_dt2itinerary1.DataMember = "dt2itinerary1"
        Me.bs_dt2itinerary1.DataSource = Me.Ds_dtype
        '
        'gv_dt2it
        '
        Me.gv_dt2it.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.coli_start, Me.coli_lib})
        Me.gv_dt2it.GridControl = Me.gc_dt2it
        Me.gv_dt2it.Name = "gv_dt2it"
        Me.gv_dt2it.OptionsBehavior.Editable = False
        Me.gv_dt2it.OptionsView.ShowGroupPanel = False
        '
        'coli_lib
        '
        Me.coli_lib.Caption = "Itinéraire"
        Me.coli_lib.FieldName = "i_lib"
        Me.coli_lib.Name = "coli_lib"
        Me.coli_lib.Visible = True
        Me.coli_lib.VisibleIndex = 1
        '
        'coli_start
        '
        Me.coli_start.Caption = "Départ"
        Me.coli_start.FieldName = "i_start"
        Me.coli_start.Name = "coli_start"
        Me.coli_start.Visible = True
        Me.coli_start.VisibleIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_del_it)
        Me.PanelControl1.Controls.Add(Me.btn_add_it)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(887, 30)
        '
        'btn_add_it
        '
        Me.btn_add_it.Location = New System.Drawing.Point(3, 3)
        Me.btn_add_it.Name = "btn_add_it"
        Me.btn_add_it.Size = New System.Drawing.Size(140, 23)
        Me.btn_add_it.Text = "Affecter un itinéraire"
        '
        'btn_del_it
        '
        Me.btn_del_it.Location = New System.Drawing.Point(149, 3)
        Me.btn_del_it.Name = "btn_del_it"
        Me.btn_del_it.Size = New System.Drawing.Size(140, 23)
        Me.btn_del_it.Text = "Retirer l'itinéraire"
        '
        'ta_dtype
        '
        Me.ta_dtype.ClearBeforeFill = True
        '
        'ta_itinerary
        '
        Me.ta_itinerary.ClearBeforeFill = True
        '
        'ta_dt2itinerary1
        '
        Me.ta_dt2itinerary1.ClearBeforeFill = True
        '
        'uc_dtype
        '
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "uc_dtype"
        Me.Size = New System.Drawing.Size(887, 498)
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gc_dtype As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_dtype As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coldt_libelle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Uc_draw_Dtype1 As TaltaTix.uc_draw_Dtype
    Friend WithEvents gc_dt2it As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_dt2it As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents coli_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coli_start As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_add_it As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_del_it As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Ds_dtype As PrireNo.ds_dtype2
    Friend WithEvents bs_dtype As System.Windows.Forms.BindingSource
    Friend WithEvents bs_dt2itinerary1 As System.Windows.Forms.BindingSource
    Friend WithEvents ta_dtype As CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter
    Friend WithEvents ta_itinerary As CRDal.ds_dtype2TableAdapters.itineraryTableAdapter
    Friend WithEvents ta_dt2itinerary As CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter
    Friend WithEvents ta_dt2itinerary1 As CRDal.ds_dtype2TableAdapters.dt2itinerary1TableAdapter
End Class
