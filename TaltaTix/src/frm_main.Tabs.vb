' Drives the main form's tab pages and ribbon. Switching tabs swaps a shared user control into the
' chosen page, reloads its data, and shows the matching ribbon group and navigation group. Ribbon
' buttons pass add, modify and delete on to whichever control is loaded. SetUserRights hides tabs
' and disables buttons from per-area rights unless the settings mark the user as boss. Date-range
' buttons fill the start and end editors, and the employee and department routines open edit
' dialogs, then reload Ds_emps.info and refocus the tree node whose id carries an "e" or "d"
' prefix.
Imports System
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraEditors.Controls
Imports PrireNo
Imports CRDal
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Runs each time a tab is chosen. Every branch follows the same order: empty the page, refresh
    ''' the control's data, add the control, dock it to fill, then switch the navigation bar to the
    ''' matching group.
    ''' </summary>
    Private Sub tc_tags_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged
        ' Selects rpg_main first so the group made visible below sits on the ribbon page the user
        ' is looking at.
        RibbonControl.SelectedPage = rpg_main
        ' Each group is visible only while its own tab is selected. Some group names differ from
        ' their tab names, for example rpg_macs goes with "tp_mac" and rpg_report_clc with
        ' "tp_rec_info".
        rpg_tags.Visible = e.Page.Name = "tp_tags"
        rpg_paths.Visible = e.Page.Name = "tp_paths"
        rpg_itinerary.Visible = e.Page.Name = "tp_itinerary"
        rpg_dtype.Visible = e.Page.Name = "tp_dtype"
        rpg_macs.Visible = e.Page.Name = "tp_mac"
        rpg_events.Visible = e.Page.Name = "tp_events"
        rpg_report_clc.Visible = e.Page.Name = "tp_rec_info"
        rpg_show_pln.Visible = e.Page.Name = "tp_pln"

        Select Case e.Page.Name
            Case Is = "tp_tags"
                ' Clearing first means the page holds only this control. The same _uc_tags
                ' instance is reused on every visit, so its data is refilled instead of being
                ' rebuilt.
                tp_tags.Controls.Clear()
                _uc_tags.ta_tags.Fill(_uc_tags.Ds_tags.tags)
                tp_tags.Controls.Add(_uc_tags)
                _uc_tags.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_chekpoints
            Case Is = "tp_paths"
                ' Both the paths table and the tags table are reloaded, so the paths control sees
                ' tags added on the tags tab since the last visit.
                _uc_paths.ta_paths.Fill(_uc_paths.Ds_paths.paths)
                _uc_paths.ta_tags.Fill(_uc_paths.Ds_paths.tags)
                tp_paths.Controls.Clear()
                tp_paths.Controls.Add(_uc_paths)
                _uc_paths.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_paths
            Case Is = "tp_itinerary"
                tp_itinerary.Controls.Clear()
                _uc_itinerary.intialiseItin()
                tp_itinerary.Controls.Add(_uc_itinerary)
                _uc_itinerary.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_itinerary
            Case Is = "tp_dtype"
                _uc_dtype.ta_itinerary.Fill(_uc_dtype.Ds_dtype.itinerary)
                ' Uses frm_affect_it's adapter to fill the form-level Ds_dtype.itinerary, not the
                ' control's own dataset, so both copies get the current itineraries.
                frm_affect_it.ta_itinerary.Fill(Ds_dtype.itinerary)
                _uc_dtype.ta_dtype.Fill(_uc_dtype.Ds_dtype.dayType)
                tp_dtype.Controls.Clear()
                tp_dtype.Controls.Add(_uc_dtype)
                _uc_dtype.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_daytype
            Case Is = "tp_pln"

                tp_pln.Controls.Clear()
                ' The planning control is given a reference back to this form before it is filled.
                _uc_pls.frm_main = Me

                ' GetSelEmps is evaluated separately for Ids and for the fill, so both read the
                ' employee selection as it stands when the tab opens.
                _uc_pls.Ids = GetSelEmps()
                _uc_pls.FillPlnDatatable(GetSelEmps)
                tp_pln.Controls.Add(_uc_pls)
                _uc_pls.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_planning
            Case Is = "tp_mac"
                tp_mac.Controls.Clear()
                ' Init runs on every visit, so the control reloads its state each time the tab is
                ' shown.
                _uc_recs_info.Init()
                tp_mac.Controls.Add(_uc_recs_info)
                _uc_recs_info.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_mac
            Case Is = "tp_rec_info"
                tp_rec_info.Controls.Clear()
                _uc_calc.frm_main = Me
                _uc_calc.FillPlnDatatable(GetSelEmps)
                _uc_calc.Ids = GetSelEmps()
                tp_rec_info.Controls.Add(_uc_calc)
                ' Points the ribbon's print commands at the report viewer inside the calculation
                ' control, so printing from the ribbon acts on the shown report.
                PrintRibbonController1.PrintControl = _uc_calc.Uc_rep_view.PrintControl1
                _uc_calc.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_reports
            Case Is = "tp_events"
                ' The events control is reattached with no data reload.
                tp_events.Controls.Clear()
                tp_events.Controls.Add(_uc_events)
                _uc_events.Dock = DockStyle.Fill
                nb.ActiveGroup = nb_events
        End Select
    End Sub

    ''' <summary>
    ''' Applies per-area rights when My.Settings.IsBoss is false. Each area is looked up by key
    ''' through AddSpUserRight, and its result decides which buttons are disabled and which tab is
    ''' hidden.
    ''' </summary>
    Sub SetUserRights()
        If Not My.Settings.IsBoss Then
            With _UserRights
                Dim Op_Emps = .AddSpUserRight("op_emps")
                ' Employees and departments use the simple CanNotEdit flag, which hides the whole
                ' ribbon group instead of disabling single buttons.
                If Op_Emps.CanNotEdit Then
                    rpg_emps.Visible = False
                    ' Detaches tr_emps_MouseClick from the department tree, so clicks on the tree
                    ' no longer reach that handler for a user without edit rights.
                    RemoveHandler tr_deps.MouseClick, AddressOf tr_emps_MouseClick
                End If
                Dim Op_Deps = .AddSpUserRight("op_deps")
                If Op_Deps.CanNotEdit Then
                    rpg_deps.Visible = False
                End If
                Dim uc_tags = .AddSpUserRight("uc_tags")
                ' CanEdit has three states. None disables the buttons and hides the tab, whatever
                ' CanView says. False only disables the buttons. Any other value leaves them
                ' enabled, and the tab is then hidden only when CanView is False.
                If uc_tags.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_modif_tag.Enabled = False
                    bbtn_add_tag.Enabled = False
                    bbtn_del_tag.Enabled = False
                    tp_tags.PageVisible = False

                Else
                    If uc_tags.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_modif_tag.Enabled = False
                        bbtn_add_tag.Enabled = False
                        bbtn_del_tag.Enabled = False
                    End If
                    If uc_tags.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_tags.PageVisible = False
                    End If
                End If
                ' Paths, itineraries, day types, planning, readers and events below repeat the tag
                ' rule, each with its own three or four buttons and tab.
                Dim uc_paths = .AddSpUserRight("uc_paths")
                If uc_paths.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_add_path.Enabled = False
                    bbtn_modif_path.Enabled = False
                    bbtn_del_paths.Enabled = False
                    tp_paths.PageVisible = False

                Else
                    If uc_paths.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_add_path.Enabled = False
                        bbtn_modif_path.Enabled = False
                        bbtn_del_paths.Enabled = False

                    End If
                    If uc_paths.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_paths.PageVisible = False
                    End If
                End If

                Dim uc_itinerary = .AddSpUserRight("uc_itinerary")
                If uc_itinerary.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_add_itinerary.Enabled = False
                    bbtn_modif_itinerary.Enabled = False
                    bbtn_del_itinerary.Enabled = False
                    tp_itinerary.PageVisible = False
                Else
                    If uc_itinerary.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_add_itinerary.Enabled = False
                        bbtn_modif_itinerary.Enabled = False
                        bbtn_del_itinerary.Enabled = False
                    End If
                    If uc_itinerary.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_itinerary.PageVisible = False
                    End If
                End If

                Dim uc_dtype = .AddSpUserRight("uc_dtype")
                If uc_dtype.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_add_dtype.Enabled = False
                    bbtn_modif_dtype.Enabled = False
                    bbtn_del_dtype.Enabled = False
                    tp_dtype.PageVisible = False
                Else
                    If uc_dtype.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_add_dtype.Enabled = False
                        bbtn_modif_dtype.Enabled = False
                        bbtn_del_dtype.Enabled = False

                    End If
                    If uc_dtype.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_dtype.PageVisible = False
                    End If
                End If
                Dim uc_pls = .AddSpUserRight("uc_pls")
                If uc_pls.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_affect_advanced.Enabled = False
                    bbtn_affect_fast.Enabled = False
                    bbtn_planning_del.Enabled = False
                    tp_pln.PageVisible = False
                Else
                    If uc_pls.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_affect_advanced.Enabled = False
                        bbtn_affect_fast.Enabled = False
                        bbtn_planning_del.Enabled = False
                    End If
                    If uc_pls.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_pln.PageVisible = False
                    End If
                End If
                ' Under "uc_mac", the downloading, time-sync and clearing buttons all go together
                ' with the tp_mac page.
                Dim uc_mac = .AddSpUserRight("uc_mac")
                If uc_mac.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_dow_chks.Enabled = False
                    bbtn_sync_time.Enabled = False
                    bbtn_clear_chks.Enabled = False
                    tp_mac.PageVisible = False
                Else
                    If uc_mac.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then
                        bbtn_dow_chks.Enabled = False
                        bbtn_sync_time.Enabled = False
                        bbtn_clear_chks.Enabled = False

                    End If
                    If uc_mac.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_mac.PageVisible = False
                    End If
                End If
                ' Events has four buttons, including event configuration, and all are switched off
                ' together.
                Dim uc_events = .AddSpUserRight("uc_events")
                If uc_events.CanEdit = UserRightsClass.SpUserRights.SpBoolean.None Then
                    bbtn_event_config.Enabled = False
                    bbtn_add_events.Enabled = False
                    bbtn_modif_events.Enabled = False
                    bbtn_del_events.Enabled = False
                    tp_events.PageVisible = False
                Else
                    If uc_events.CanEdit = UserRightsClass.SpUserRights.SpBoolean.False Then

                        bbtn_event_config.Enabled = False
                        bbtn_add_events.Enabled = False
                        bbtn_modif_events.Enabled = False
                        bbtn_del_events.Enabled = False

                    End If
                    If uc_events.CanView = UserRightsClass.SpUserRights.SpBoolean.False Then
                        tp_events.PageVisible = False
                    End If
                End If
            End With
        Else
            ' Only the boss branch makes the user manager button visible. Non-boss users never
            ' reach this call.
            XVisible.xVisible(bbtn_users_manger, True)

        End If
    End Sub

    ''' <summary>
    ''' One handler serves every quick date-range button. Each button's Tag holds a CaldEum value
    ''' that picks the range written to bed_sdate and bed_edate.
    ''' </summary>
    Private Sub btn_cld_today_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_cld_today.ItemClick, btn_cld_yesterday.ItemClick, btn_cld_thisweek.ItemClick, btn_cld_lastweek.ItemClick, btn_cld_thismonth.ItemClick, _
        btn_cld_lastmonth.ItemClick, btn_cald1.ItemClick

        ' A Tag matching none of the cases leaves both editors unchanged.
        Select Case CType(e.Item.Tag, CaldEum)
            Case Is = CaldEum.Today
                bed_sdate.EditValue = Date.Today
                bed_edate.EditValue = Date.Today
            Case Is = CaldEum.Yesterday
                bed_sdate.EditValue = Date.Today.AddDays(-1)
                bed_edate.EditValue = Date.Today.AddDays(-1)
            Case Is = CaldEum.ThisWeek
                ' Weeks start on Monday. DayOfWeek runs from Sunday = 0 to Saturday = 6. On a
                ' Wednesday (3) the offset is 1 - 3 - 0 = -2, which gives Monday. On a Sunday (0)
                ' it is 1 - 0 - 7 = -6, which gives the Monday before. The end date is then start
                ' + 6, a Sunday.
                bed_sdate.EditValue = Date.Today.AddDays(1 - Date.Today.DayOfWeek - IIf(Date.Today.DayOfWeek = DayOfWeek.Sunday, 7, 0))
                bed_edate.EditValue = CDate(bed_sdate.EditValue).AddDays(6)
            Case Is = CaldEum.LastWeek
                ' Same Monday as in the this-week case, moved back seven days. The end date is six
                ' days after it.
                bed_sdate.EditValue = Date.Today.AddDays(1 - Date.Today.DayOfWeek - IIf(Date.Today.DayOfWeek = DayOfWeek.Sunday, 7, 0)).AddDays(-7)
                bed_edate.EditValue = CDate(bed_sdate.EditValue).AddDays(6)
            Case Is = CaldEum.ThisMonth
                bed_sdate.EditValue = New Date(Date.Today.Year, Date.Today.Month, 1)
                ' The last day of the month is found as the first of next month minus one day. For
                ' a 30-day month this gives day 30, and it follows leap years without a table.
                bed_edate.EditValue = CDate(bed_sdate.EditValue).AddMonths(1).AddDays(-1)
            Case Is = CaldEum.LastMonth
                ' Year and month both come from Today.AddMonths(-1), so in January the start rolls
                ' back to December 1 of the year before.
                bed_sdate.EditValue = New Date(Date.Today.AddMonths(-1).Year, Date.Today.AddMonths(-1).Month, 1)
                bed_edate.EditValue = CDate(bed_sdate.EditValue).AddMonths(1).AddDays(-1)
        End Select
    End Sub
    Private Sub bbtn_add_tag_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_tag.ItemClick
        ' Each ribbon command checks that its user control exists before passing the action on to
        ' it.
        If Not _uc_tags Is Nothing Then _uc_tags.DoAdd()
    End Sub

    Private Sub bbtn_modif_tag_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_modif_tag.ItemClick
        If Not _uc_tags Is Nothing Then _uc_tags.DoModif()
    End Sub

    Private Sub bbtn_del_tag_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_tag.ItemClick
        If Not _uc_tags Is Nothing Then _uc_tags.DoDel()
    End Sub
    ''' <summary>
    ''' Builds the drop-down skin gallery from the in-ribbon gallery. Hover images are turned off
    ''' and each item takes its hover image as its normal image, so the drop-down shows those images
    ''' at rest.
    ''' </summary>
    Private Sub rgbiskins_GalleryInitDropDownGallery(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Ribbon.InplaceGalleryEventArgs) Handles rgbiskins.GalleryInitDropDownGallery
        e.PopupGallery.CreateFrom(rgbiskins.Gallery)

        'set popup gallery item's image to it's hovered image
        e.PopupGallery.AllowFilter = False
        e.PopupGallery.ShowItemText = True
        e.PopupGallery.ShowGroupCaption = True
        e.PopupGallery.AllowHoverImages = False
        For Each group As Ribbon.GalleryItemGroup In e.PopupGallery.Groups
            For Each item As Ribbon.GalleryItem In group.Items
                item.Image = item.HoverImage
            Next item
        Next group
        ' Two columns of 70 x 36 images set the size of the drop-down grid.
        e.PopupGallery.ColumnCount = 2
        e.PopupGallery.ImageSize = New Size(70, 36)

    End Sub



    ''' <summary>
    ''' Path, itinerary and day-type buttons use the same null-checked forwarding to their own
    ''' controls.
    ''' </summary>
    Private Sub bbtn_add_path_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_path.ItemClick
        If Not _uc_paths Is Nothing Then _uc_paths.DoAdd()
    End Sub

    Private Sub bbtn_modif_path_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_modif_path.ItemClick
        If Not _uc_paths Is Nothing Then _uc_paths.DoModif()
    End Sub

    Private Sub bbtn_del_paths_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_paths.ItemClick
        If Not _uc_paths Is Nothing Then _uc_paths.DoDel()
    End Sub
    Private Sub bbtn_add_itinerary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_itinerary.ItemClick
        If Not _uc_itinerary Is Nothing Then _uc_itinerary.DoAdd()
    End Sub

    Private Sub bbtn_modif_itinerary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_modif_itinerary.ItemClick
        If Not _uc_itinerary Is Nothing Then _uc_itinerary.DoModif()
    End Sub

    Private Sub bbtn_del_itinerary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_itinerary.ItemClick
        If Not _uc_itinerary Is Nothing Then _uc_itinerary.DoDel()
    End Sub

    Private Sub bbtn_add_dtype_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_dtype.ItemClick
        If Not _uc_dtype Is Nothing Then _uc_dtype.DoAdd()
    End Sub

    Private Sub bbtn_modif_dtype_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_modif_dtype.ItemClick
        If Not _uc_dtype Is Nothing Then _uc_dtype.DoModif()
    End Sub

    Private Sub bbtn_del_dtype_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_dtype.ItemClick
        If Not _uc_dtype Is Nothing Then _uc_dtype.DoDel()
    End Sub

    ''' <summary>
    ''' Opens the employee dialog in Add mode. GuessParent gets the focused tree node's id, or
    ''' ParentId is set to 0 when no node is focused.
    ''' </summary>
    Sub EmpAdd()

        Dim frm_emp As New frm_emps
        frm_emp.EditMode = EdMode.Add
        If Not tr_deps.FocusedNode Is Nothing Then
            frm_emp.GuessParent(tr_deps.FocusedNode("id").ToString)
        Else
            frm_emp.ParentId = 0

        End If
        ' Only on OK is the info table reloaded and the tree expanded, so FindNodeByFieldValue can
        ' reach the new "e"-prefixed node under any parent.
        If frm_emp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ta_info.Fill(Ds_emps.info)
            tr_deps.ExpandAll()
            tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("id", "e" & frm_emp.CurrId))
        End If
    End Sub

    ''' <summary>
    ''' Same flow as EmpAdd in add_from_unk mode, with the unknown tag number passed to the dialog.
    ''' Returns True on OK and False when the dialog closes any other way.
    ''' </summary>
    Function EmpAddFromUnk(ByVal t_num As Integer) As Boolean

        Dim frm_emp As New frm_emps
        frm_emp.EditMode = EdMode.add_from_unk
        If Not tr_deps.FocusedNode Is Nothing Then
            frm_emp.GuessParent(tr_deps.FocusedNode("id").ToString)
        Else
            frm_emp.ParentId = 0

        End If
        frm_emp.Tag_unk_num = t_num
        If frm_emp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ta_info.Fill(Ds_emps.info)
            tr_deps.ExpandAll()
            tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("id", "e" & frm_emp.CurrId))
            Return True ' a valid employee have been inserted (the not assigned should be disabled, until applying the operation)
        End If

        Return False
    End Function

    ''' <summary>
    ''' Deletes an employee only when the info table has rows and the user confirms.
    ''' </summary>
    Private Sub EmpDel(ByVal nd As DevExpress.XtraTreeList.Nodes.TreeListNode)
        If Ds_emps.info.Count > 0 Then
            If XtraMessageBox.Show("Voulez vous supprimer cet employé?", "Suppression", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
                With nd
                    ' The node above is saved before the row is removed, because the deleted node
                    ' can no longer be used to find it. It may be Nothing for the first visible
                    ' node.
                    Dim upper_node = .PrevVisibleNode
                    Dim id_emp = CInt(.Item("id").ToString.Replace("e", ""))
                    ' Single throws unless exactly one info row has this id. The row leaves the
                    ' dataset first, then ta_emps.DoDel removes it using the number without its
                    ' "e" prefix.
                    Ds_emps.info.RemoveinfoRow((From C In Ds_emps.info Where C.id = .Item("id")).Single)
                    ta_emps.DoDel(id_emp)
                    tr_deps.SetFocusedNode(upper_node)
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the dialog in Modify mode for the given node and does nothing when the info table is
    ''' empty.
    ''' </summary>
    Private Sub EmpModif(ByVal n As DevExpress.XtraTreeList.Nodes.TreeListNode)
        If Ds_emps.info.Count > 0 Then
            Dim frm_emp As New frm_emps
            frm_emp.EditMode = EdMode.Modif
            Dim id_emp As Integer
            With n
                id_emp = CInt(.Item("id").ToString.Replace("e", ""))
                frm_emp.CurrId = id_emp
                ' GuessParent gets the full "e"-prefixed id, while CurrId gets the bare number.
                frm_emp.GuessParent(CStr(.Item("id")))
            End With
            If frm_emp.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ta_info.Fill(Ds_emps.info)
                tr_deps.ExpandAll()
                ' id_emp is kept from before the dialog so the same employee can be refocused
                ' after the reload.
                tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("id", "e" & id_emp))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes a department after confirmation and then focuses the node that was visible above it.
    ''' </summary>
    Private Sub DepDel(ByVal nd As DevExpress.XtraTreeList.Nodes.TreeListNode)

        If XtraMessageBox.Show("Voulez vous supprimer ce département?", "Suppression", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            With nd
                Dim upper_node = .PrevVisibleNode
                Dim id_dep_str = .Item("id").ToString
                ' For example, "d7" becomes 7 for the adapter. The untouched string is still
                ' needed to match the id values in the dataset.
                Dim id_dep = CInt(id_dep_str.Replace("d", ""))



                ' The info row is matched on the prefixed string, and Single throws if no row or
                ' more than one row has it.
                Ds_emps.info.RemoveinfoRow((From C In Ds_emps.info Where C.id = id_dep_str).Single)
                ta_deps.DoDelete(id_dep)

                ' Accepts pending changes on the deps table.
                Ds_emps.deps.AcceptChanges()
                tr_deps.SetFocusedNode(upper_node)

            End With
        End If


    End Sub

    ''' <summary>
    ''' Opens the department dialog in Modify mode, passing both the parent and current ids with
    ''' their "d" prefix removed.
    ''' </summary>
    Private Sub DepModify(ByVal nd As DevExpress.XtraTreeList.Nodes.TreeListNode)

        Dim frm_dep As New frm_deps
        frm_dep.EditMode = EdMode.Modif
        Dim id_dep As Integer
        With nd
            ' CInt throws InvalidCastException when "pid" is not a number once "d" is removed, for
            ' example when it is empty.
            frm_dep.ParentId = CInt(.Item("pid").ToString.Replace("d", ""))
            id_dep = CInt(.Item("id").ToString.Replace("d", ""))
            frm_dep.CurrId = id_dep
        End With
        If frm_dep.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ta_info.Fill(Ds_emps.info)
            tr_deps.ExpandAll()
            ' The "d" prefix is added back to find the edited department in the reloaded tree.
            tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("id", "d" & id_dep))
        End If

    End Sub

End Class
