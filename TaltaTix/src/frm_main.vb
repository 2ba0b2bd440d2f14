Imports Crainiate.ERM4
Imports PrireNo
Imports LogicNP
Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Controls"

    ''' <summary>
    ''' Components placed in this container are disposed together with it, so a non-visual component
    ''' that owns resources is released with the container only if it was added here.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The chosen port is held in this bar item's EditValue, and red_ports only supplies the editor
    ''' and its list of items. Refilling that list does not clear a value already shown, so the
    ''' shown port can be one that is no longer listed.
    ''' </summary>
    Friend WithEvents bed_ports As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' A repository item holds editor settings and the Items list but no value of its own. Every
    ''' editor built from it shares those settings, so changing its Items changes the list for each
    ''' of them at once.
    ''' </summary>
    Friend WithEvents red_ports As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' Because this field is declared WithEvents, any handler tied to it with a Handles clause is
    ''' detached from the old object and attached to the new one whenever the field is assigned, and
    ''' assigning Nothing stops those handlers.
    ''' </summary>
    Friend WithEvents bbtn_clear_chks As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, not only this
    ''' form, and a replacement made elsewhere also moves the Handles-clause handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RibbonPage appears only while it is in the ribbon's Pages collection, and it shows its
    ''' items only through the page groups it contains.
    ''' </summary>
    Friend WithEvents rpg_main As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' The checked state is not kept in this repository item. It lives in the EditValue of the bar
    ''' item that uses it, and stays Nothing until that item is given a value.
    ''' </summary>
    Friend WithEvents red_purgedata As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' A page group shows links to bar items rather than the items themselves. One BarItem can
    ''' therefore sit in several groups, and disabling or hiding the item affects every link to it.
    ''' </summary>
    Friend WithEvents rpg_emps As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpg_tags As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpg_paths As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpg_itinerary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpg_macs As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_dtype As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' ItemClick passes the clicked item in e.Item, so one handler can serve several of these
    ''' buttons by comparing e.Item with the fields.
    ''' </summary>
    Friend WithEvents bbtn_reg As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_inscrir As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btn_tags As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_paths As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_itinerary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_dtype As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_planning As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_rapport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_add_events As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_modif_events As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_del_events As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A tab page is only a container for child controls, and it is displayed only while it belongs
    ''' to an XtraTabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents tp_events As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents bbtn_event_config As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_events As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtn_mac As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_evts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_refrech_port As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' An application menu is shown only after a ribbon is set to open it from its application
    ''' button. Until then, its items cannot be reached by the user.
    ''' </summary>
    Friend WithEvents ApplicationMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents bbtn_database As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user picks a file. On Cancel, FileName does
    ''' not hold a chosen file, so read it only after checking that result.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Each Show call on this control opens a separate alert window with the caption and text
    ''' passed to it.
    ''' </summary>
    Friend WithEvents AlertControl As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents rpg_pln As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A BarEditItem holds its value in EditValue, which is typed Object and is Nothing until a
    ''' date is set. Check it before converting it to Date, for both this item and bed_edate.
    ''' </summary>
    Friend WithEvents bed_sdate As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' This repository item supplies the calendar drop-down and the date formatting only. The Date
    ''' itself, once set, is read from the owning bar item's EditValue.
    ''' </summary>
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    ''' <summary>
    ''' When this item and bed_sdate are read as a range, nothing in these declarations forces the
    ''' end to come after the start. Code that needs that order has to compare the two converted
    ''' dates itself.
    ''' </summary>
    Friend WithEvents bed_edate As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents rpg_report_clc As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A popup menu opens only when ShowPopup is called or when it is attached as a drop-down
    ''' control. Like a page group, it lists links, so its entries can also appear elsewhere.
    ''' </summary>
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btn_cld_today As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_cld_yesterday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_cld_thisweek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_cld_lastweek As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_cld_thismonth As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_cld_lastmonth As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btn_cald As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_refrech As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_view As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_show_pln As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btn_cald1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_calc_res As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_show As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Static items in the preview status bar get their text from the print ribbon controller as
    ''' the previewed document changes.
    ''' </summary>
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressBarEditItem1 As DevExpress.XtraPrinting.Preview.ProgressBarEditItem
    ''' <summary>
    ''' The PrintPreviewBarItem fields carry only a command, and this controller runs those commands
    ''' against the preview control it is linked to.
    ''' </summary>
    Friend WithEvents PrintRibbonController1 As DevExpress.XtraPrinting.Preview.PrintRibbonController
    ''' <summary>
    ''' Each of these items takes its action from its Command value, not from the number in its
    ''' name. The numbering skips from 24 to 26, so code must not build these names by counting in a
    ''' loop.
    ''' </summary>
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem29 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem30 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem31 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem32 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem33 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem34 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem35 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem36 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem37 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem38 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem39 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem40 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem41 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem42 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem43 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem44 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem45 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem46 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem47 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem48 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    ''' <summary>
    ''' The current zoom is this item's EditValue. The slider's range and steps come from its
    ''' repository item, so changing the limits means editing that repository item, not this field.
    ''' </summary>
    Friend WithEvents ZoomTrackBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    ''' <summary>
    ''' A print preview ribbon page holds PrintPreviewRibbonPageGroup groups, and each of those
    ''' groups holds links to the preview bar items.
    ''' </summary>
    Friend WithEvents rpg_rpt As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup7 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    ''' <summary>
    ''' A gallery item keeps its entries in Gallery.Groups, with each group holding gallery items. A
    ''' click on an entry is reported through GalleryItemClick.
    ''' </summary>
    Friend WithEvents rg_rpt As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents bbtn_rpt_view As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_actv_evt As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A layout control positions a child control only when that control is wrapped in a
    ''' LayoutControlItem inside a group under its root. Adding a control to Controls alone does not
    ''' place it.
    ''' </summary>
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents navBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    ''' <summary>
    ''' A nav bar group shows links to NavBarItem objects, so one item can be linked from several
    ''' groups. A group that hosts ordinary controls uses a group control container instead of
    ''' links.
    ''' </summary>
    Friend WithEvents nb As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents nb_emps As DevExpress.XtraNavBar.NavBarGroup
    ''' <summary>
    ''' A control container hosts ordinary controls inside a nav bar group whose style is set to
    ''' control container. The hosted controls go into this container's Controls collection, not
    ''' into the group.
    ''' </summary>
    Friend WithEvents NavBarGroupControlContainer1 As DevExpress.XtraNavBar.NavBarGroupControlContainer
    ''' <summary>
    ''' Each node's cell values are read per column, for example node.GetValue(collib), and a node
    ''' is reached through the tree's Nodes collection or its parent's Nodes.
    ''' </summary>
    Friend WithEvents tr_deps As DevExpress.XtraTreeList.TreeList
    ''' <summary>
    ''' A column shows data only while its VisibleIndex is zero or more. When the tree is bound to a
    ''' data source, its FieldName must match a field in that source, or its cells stay empty.
    ''' </summary>
    Friend WithEvents collib As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents nb_chekpoints As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_paths As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_itinerary As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_daytype As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_events As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_planning As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_reports As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nb_mac As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem12 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem14 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem15 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem16 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem18 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem19 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem20 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem21 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents bbtn_affect_fast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_affect_advanced As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtn_planning_del As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarItem22 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem23 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem24 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents bbtn_users_manger As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_users As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtn_psw_chg As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpg_deps As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A sub-item opens its own list of ItemLinks when clicked and carries no action of its own.
    ''' Its entries respond only through handlers on the linked items.
    ''' </summary>
    Friend WithEvents bbsi_skins As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.PopupMenu

#End Region

#Region "decls"

    ''' <summary>
    ''' These hold tree nodes, not keys. Once the owning TreeList's nodes are cleared and reloaded,
    ''' a kept reference points at a node that is no longer in the tree, so it has to be looked up
    ''' again. Both are Nothing until assigned.
    ''' </summary>
    Private _node_emp As DevExpress.XtraTreeList.Nodes.TreeListNode
    ''' <summary>
    ''' TreeListNode values are compared by reference. A node kept from before a reload never equals
    ''' any node after it, even one showing the same row, so match nodes by key values read with
    ''' GetValue instead.
    ''' </summary>
    Private _node_dep As DevExpress.XtraTreeList.Nodes.TreeListNode
#End Region

End Class
