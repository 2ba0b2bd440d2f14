<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_affect_tags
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

    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents gc_tags As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colt_lib1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents bs_tags As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_paths As PrireNo.ds_paths
    Friend WithEvents ta_tags As CRDal.ds_pathsTableAdapters.tagsTableAdapter
    Friend WithEvents ta_path2tags As CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
    Friend WithEvents tc As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tp_time As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tp_ordre As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gc_p2t As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_p2t As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_affect_tags As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents gc_order As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_order As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btn_remove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_affect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gc_tags2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gv_tags1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colt_lib As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_num As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_desc1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bs_path2tags1 As System.Windows.Forms.BindingSource
    Friend WithEvents btn_valid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ch_first_last As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ch_first As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colpt_tol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colt_lib2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bs_order As System.Windows.Forms.BindingSource
    Friend WithEvents bs_time As System.Windows.Forms.BindingSource
    Friend WithEvents colt_lib3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpt_dtime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ed_path_length As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btn_edit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ch_no_order As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_length1 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_etime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_stime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ed_length2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lc_length2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_stime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_etime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lc_length1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_tol As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lc_tol As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ed_tol2 As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lc_tol2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Ds_tags As PrireNo.ds_tags
    Friend WithEvents bs_tagss As System.Windows.Forms.BindingSource
    Friend WithEvents ta_tagss As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
End Class
