<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc_calc
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tc = New DevExpress.XtraTab.XtraTabControl()
        Me.tp_res = New DevExpress.XtraTab.XtraTabPage() With {.Text = "Résultats"}
        Me.tp_rpt = New DevExpress.XtraTab.XtraTabPage() With {.Text = "Rapport"}
        Me.gc_calc = New DevExpress.XtraGrid.GridControl()
        Me.gv_calc = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Uc_rep_view = New TaltaTix.uc_rep_view()
        Me.ds_pls = New PrireNo.ds_pln()
        Me.ds_recs = New PrireNo.ds_recs()
        Me.Ds_evnts = New PrireNo.ds_evnts()
        Me.ta_evts = New CRDal.ds_evntsTableAdapters.evtsTableAdapter()
        Me.ta_tags = New CRDal.ds_evntsTableAdapters.tagsTableAdapter()
        Me.gv_calc.GridControl = Me.gc_calc
        Me.gv_calc.OptionsView.ShowGroupPanel = False
        Dim cols = {"e_lname|Nom", "e_fname|Prénom", "pl_date|Date|dd/MM/yy ddd", "dt_libelle|Type de journée", "i_lib|Itinéraire", "t_lib|Point de contrôle",
                    "t_time|Passage prévu|HH:mm", "r_dte|Passage lu|HH:mm", "p_statut|Statut"}
        For i = 0 To cols.Length - 1
            Dim f = cols(i).Split("|"c)
            Dim c As New DevExpress.XtraGrid.Columns.GridColumn With {.FieldName = f(0), .Caption = f(1), .Visible = True, .VisibleIndex = i}
            c.OptionsColumn.AllowEdit = False
            If f.Length > 2 Then c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime : c.DisplayFormat.FormatString = f(2)
            Me.gv_calc.Columns.Add(c)
        Next
        Me.gc_calc.MainView = Me.gv_calc
        Me.gc_calc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gc_calc.DataSource = Me.ds_pls.pls_det
        Me.Uc_rep_view.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tp_res.Controls.Add(Me.gc_calc)
        Me.tp_rpt.Controls.Add(Me.Uc_rep_view)
        Me.tc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tp_res, Me.tp_rpt})
        Me.Controls.Add(Me.tc)
        Me.Name = "uc_calc"
        Me.Size = New System.Drawing.Size(700, 450)
    End Sub

    Friend WithEvents tc As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tp_res As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tp_rpt As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gc_calc As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_calc As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Uc_rep_view As TaltaTix.uc_rep_view
    Friend WithEvents ds_pls As PrireNo.ds_pln
    Friend WithEvents ds_recs As PrireNo.ds_recs
    Friend WithEvents Ds_evnts As PrireNo.ds_evnts
    Friend WithEvents ta_evts As CRDal.ds_evntsTableAdapters.evtsTableAdapter
    Friend WithEvents ta_tags As CRDal.ds_evntsTableAdapters.tagsTableAdapter
End Class
