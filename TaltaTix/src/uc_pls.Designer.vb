<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_pls
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gc_pls = New DevExpress.XtraGrid.GridControl()
        Me.gv_pls = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ds = New PrireNo.ds_pln()
        Me.gv_pls.GridControl = Me.gc_pls
        Me.gv_pls.OptionsView.ShowGroupPanel = False
        Dim cols = {"plx_check|Sélection", "e_mat|Matricule", "e_lname|Nom", "e_fname|Prénom", "pl_date|Date", "dt_libelle|Type de journée"}
        For i = 0 To cols.Length - 1
            Dim c As New DevExpress.XtraGrid.Columns.GridColumn With {.FieldName = cols(i).Split("|"c)(0), .Caption = cols(i).Split("|"c)(1), .Visible = True, .VisibleIndex = i}
            c.OptionsColumn.AllowEdit = (i = 0)
            Me.gv_pls.Columns.Add(c)
        Next
        Me.gv_pls.Columns("pl_date").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.gv_pls.Columns("pl_date").DisplayFormat.FormatString = "dd/MM/yy ddd"
        Me.gc_pls.MainView = Me.gv_pls
        Me.gc_pls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gc_pls.DataSource = Me.ds.plx
        Me.Controls.Add(Me.gc_pls)
        Me.Name = "uc_pls"
        Me.Size = New System.Drawing.Size(700, 450)
    End Sub

    Friend WithEvents gc_pls As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_pls As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ds As PrireNo.ds_pln
End Class
