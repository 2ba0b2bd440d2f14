<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_recs_info
    Inherits DevExpress.XtraEditors.XtraUserControl

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.gc_recs = New DevExpress.XtraGrid.GridControl
        Me.gv_recs = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colr_dte = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colt_num = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colt_lib = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colr_type = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Ds_recs = New PrireNo.ds_recs
        Me.ta_rlx = New CRDal.ds_recsTableAdapters.rlxTableAdapter
        Me.ta_tags = New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        Me.ta_emps = New CRDal.ds_empsTableAdapters.empsTableAdapter
        CType(Me.gc_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gc_recs
        '
        Me.gc_recs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gc_recs.MainView = Me.gv_recs
        Me.gc_recs.Name = "gc_recs"
        Me.gc_recs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv_recs})
        '
        'gv_recs
        '
        Me.gv_recs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colr_dte, Me.colt_num, Me.colt_lib, Me.colr_type})
        Me.gv_recs.GridControl = Me.gc_recs
        Me.gv_recs.Name = "gv_recs"
        Me.gv_recs.OptionsBehavior.Editable = False
        Me.gv_recs.OptionsView.ShowGroupPanel = False
        '
        'colr_dte
        '
        Me.colr_dte.Caption = "Date"
        Me.colr_dte.DisplayFormat.FormatString = "g"
        Me.colr_dte.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colr_dte.FieldName = "r_dte"
        Me.colr_dte.Name = "colr_dte"
        Me.colr_dte.Visible = True
        Me.colr_dte.VisibleIndex = 0
        '
        'colt_num
        '
        Me.colt_num.Caption = "Numéro"
        Me.colt_num.FieldName = "t_num"
        Me.colt_num.Name = "colt_num"
        Me.colt_num.Visible = True
        Me.colt_num.VisibleIndex = 1
        '
        'colt_lib
        '
        Me.colt_lib.Caption = "Point de contrôle"
        Me.colt_lib.FieldName = "t_lib"
        Me.colt_lib.Name = "colt_lib"
        Me.colt_lib.Visible = True
        Me.colt_lib.VisibleIndex = 2
        '
        'colr_type
        '
        Me.colr_type.Caption = "Type"
        Me.colr_type.FieldName = "r_type"
        Me.colr_type.Name = "colr_type"
        Me.colr_type.Visible = True
        Me.colr_type.VisibleIndex = 3
        '
        'Ds_recs
        '
        Me.Ds_recs.DataSetName = "ds_recs"
        Me.Ds_recs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'uc_recs_info
        '
        Me.Controls.Add(Me.gc_recs)
        Me.Name = "uc_recs_info"
        Me.Size = New System.Drawing.Size(947, 591)
        CType(Me.gc_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_recs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gc_recs As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_recs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colr_dte As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colr_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Ds_recs As PrireNo.ds_recs
    Friend WithEvents ta_rlx As CRDal.ds_recsTableAdapters.rlxTableAdapter
    Friend WithEvents ta_tags As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Friend WithEvents ta_emps As CRDal.ds_empsTableAdapters.empsTableAdapter
End Class
