' Declares, without any logic, the controls and components of a DevExpress ribbon form, which
' other parts of the partial class use under these names. These are ribbon groups and bar buttons,
' navigation-bar groups and containers, grids with their views and columns, layout items, editor
' settings, a binding source, a typed table adapter and three non-control fields. The WithEvents
' fields can be wired to handlers elsewhere in the class through Handles clauses.
Imports PrireNo
Imports CRDal
Imports System.Math
Imports LogicNP
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraReports.UI
Imports Xtenssions

Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' WithEvents lets any method of this partial class bind to these objects' events with a
    ''' Handles clause, and assigning a new object to the field moves those handlers to it. Friend
    ''' keeps each field reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtn_tags As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_path As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_dtype_dplanning As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_add_site As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_site As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpg_guard As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents nb_randier As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_container As DevExpress.XtraNavBar.NavBarGroupControlContainer
    Friend WithEvents nb_report_container As DevExpress.XtraNavBar.NavBarGroupControlContainer
    ''' <summary>
    ''' A GridControl only shows data through a view, so each control here is paired with a
    ''' GridView, and its columns are listed after it.
    ''' </summary>
    Friend WithEvents gc_pln As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_pln As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpl_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_libelle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_color As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cole_fname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cole_lname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cole_mat As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items hold editor settings that grid columns can share by reference, so one item
    ''' can serve several columns at once.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cole_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpl_date2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldt_id1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents bbtn_view_report As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu stays hidden until code shows it, and then lists the bar items linked into it.
    ''' </summary>
    Friend WithEvents pm_rpt As DevExpress.XtraBars.PopupMenu
    Friend WithEvents bbtn_refresh_report As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each BarCheckItem keeps its own Checked state, flips it on every click and raises
    ''' CheckedChanged.
    ''' </summary>
    Friend WithEvents bed_check_pln As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents bed_check_only As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents lcg_report_real As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents gc_report_real As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_report_real As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Controls bound through a BindingSource follow its current item, so moving its position
    ''' changes what all of them show.
    ''' </summary>
    Friend WithEvents bs_rlx_calc As System.Windows.Forms.BindingSource
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This typed table adapter comes from the ds_pln dataset in CRDal and moves rows between the
    ''' database and one table of that dataset.
    ''' </summary>
    Friend WithEvents ta_tag_calc As CRDal.ds_plnTableAdapters.tags1TableAdapter
    Friend WithEvents rpg_register As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtn_register As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bes_export As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rpg_export As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtn_excel_2003 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_excel_2007 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_pdf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_export_pln As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_export_mac As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Unlike the plain GridColumn fields, this column is a BandedGridColumn, which belongs in a
    ''' banded grid view and can be placed under a band header.
    ''' </summary>
    Friend WithEvents colpt_order As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bbtn_db_connect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_export_real As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_test_reader As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' This field is Public and not WithEvents, so code outside the form can read or replace it,
    ''' and no Handles clause can bind to its events.
    ''' </summary>
    Public xsec As XSecure

#Region "Declarations"
    ''' <summary>
    ''' Both date-interval editors are Private and not WithEvents, so only this class uses them, and
    ''' any event handlers must be attached with AddHandler.
    ''' </summary>
    Private _PlDateInterval, _RlDateInterval As XDateIntervalEditor
#End Region

End Class
