' Runs the main ribbon form's commands. These cover a tree of departments and employees (tr_deps),
' ribbon and nav-bar buttons that switch tab pages or forward to the hosted _uc_* controls, and
' launches of MacOper.exe or TaltaTixe.exe for machine operations. A tree node's kind is read from
' its "img" column (0 department, 1 employee) and from its "id" prefix ("d" or "e"). Right-click
' and focus changes use that kind to build menus and enable buttons, and checking a node cascades
' check states and pushes the checked employee ids into _uc_pls and _uc_calc. The context-menu
' handlers read _node_emp and _node_dep, which the right-click handler must set before the menu is
' shown, and the ribbon machine commands stop early when My.Settings.port is empty.
Imports DevExpress.Data
Imports TaltaTix.AppModule
Imports DevExpress.XtraEditors

Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Menu


Imports System.IO.Ports
Imports System.IO


Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm




    ''' <summary>
    ''' A menu is built only for right-clicks that land on a cell; clicks on headers, empty space or
    ''' with other buttons do nothing. The clicked node is stored in _node_emp or _node_dep because
    ''' the DXMenuItem handlers receive no node and read those fields later.
    ''' </summary>
    Private Sub tr_emps_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles tr_deps.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hit As TreeListHitInfo = tr_deps.CalcHitInfo(New Point(e.X, e.Y))
            If hit.HitInfoType = DevExpress.XtraTreeList.HitInfoType.Cell Then
                Dim menu As New TreeListMenu(tr_deps)

                If hit.Node("img") = 1 Then ' type = 1  >> emp

                    ' Overwritten on every right-click on an employee, so the menu always acts on
                    ' the row just clicked, even when focus is on another row.
                    _node_emp = hit.Node

                    Dim DelItem As New DevExpress.Utils.Menu.DXMenuItem("Supprimer", New EventHandler(AddressOf OnEmpDelClick))
                    DelItem.Image = bbtn_del_emps.Glyph

                    menu.Items.Add(DelItem)

                    Dim ModItem As New DevExpress.Utils.Menu.DXMenuItem("Editer", New EventHandler(AddressOf OnEmpModifClick))
                    ModItem.Image = bbtn_edit_emps.Glyph


                    menu.Items.Add(ModItem)

                ElseIf hit.Node("img") = 0 Then ' type = 0  >> dep


                    _node_dep = hit.Node

                    Dim DepDelItem As New DevExpress.Utils.Menu.DXMenuItem("Supprimer", New EventHandler(AddressOf OnDepDelClick))
                    DepDelItem.Image = bbtn_deps_del.Glyph
                    ' A department that still has child nodes gets a disabled delete item, the
                    ' same rule tr_emps_FocusedNodeChanged applies to the ribbon delete button.
                    DepDelItem.Enabled = Not hit.Node.HasChildren
                    menu.Items.Add(DepDelItem)

                    Dim DepItem As New DevExpress.Utils.Menu.DXMenuItem("Editer", New EventHandler(AddressOf OnDepModifClick))
                    DepItem.Image = bbtn_deps_modif.Glyph
                    menu.Items.Add(DepItem)
                End If


                ' If "img" is neither 0 nor 1 the menu is still shown, but empty; the position is
                ' the click point as reported for tr_deps.
                menu.Show(New Point(e.X, e.Y))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts on the focused node; tr_emps_FocusedNodeChanged enables this button only when the
    ''' focused id starts with "e".
    ''' </summary>
    Private Sub bbtn_edit_emps_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_edit_emps.ItemClick
        EmpModif(tr_deps.FocusedNode)
    End Sub


    ''' <summary>
    ''' This and the next three handlers act on the node saved by tr_emps_MouseClick, not on the
    ''' focused node.
    ''' </summary>
    Private Sub OnEmpDelClick(ByVal sender As Object, ByVal e As EventArgs)
        EmpDel(_node_emp)
    End Sub

    Private Sub OnEmpModifClick(ByVal sender As Object, ByVal e As EventArgs)
        EmpModif(_node_emp)
    End Sub

    Private Sub OnDepDelClick(ByVal sender As Object, ByVal e As EventArgs)
        DepDel(_node_dep)
    End Sub

    Private Sub OnDepModifClick(ByVal sender As Object, ByVal e As EventArgs)
        DepModify(_node_dep)
    End Sub

    Private Sub bbtn_add_emps_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_emps.ItemClick
        EmpAdd()
    End Sub


    ''' <summary>
    ''' Like the edit button, this is enabled only while an "e" node has focus.
    ''' </summary>
    Private Sub bbtn_del_emps_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_emps.ItemClick
        EmpDel(tr_deps.FocusedNode)
    End Sub

    ''' <summary>
    ''' Button state follows the focused id. For example, "d4" without children enables both
    ''' department buttons and disables employee edit and delete; "d4" with children enables only
    ''' department modify; "e9" enables employee edit and delete and disables both department
    ''' buttons. Adding an employee is allowed whatever kind of node has focus.
    ''' </summary>
    Private Sub tr_emps_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles tr_deps.FocusedNodeChanged

        If tr_deps.FocusedNode IsNot Nothing Then
            Dim fnode As DevExpress.XtraTreeList.Nodes.TreeListNode = tr_deps.FocusedNode


            bbtn_deps_del.Enabled = Not fnode.HasChildren And fnode("id").ToString().StartsWith("d")


            bbtn_deps_modif.Enabled = fnode("id").ToString().StartsWith("d")
            bbtn_add_emps.Enabled = True
            bbtn_edit_emps.Enabled = fnode("id").ToString().StartsWith("e")
            bbtn_del_emps.Enabled = fnode("id").ToString().StartsWith("e")

            ' With no focused node, the department buttons and the employee buttons are turned off.
            fnode = Nothing

        Else

            bbtn_deps_del.Enabled = False
            bbtn_deps_modif.Enabled = False
            bbtn_add_emps.Enabled = False
            bbtn_edit_emps.Enabled = False
            bbtn_del_emps.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' Shared by bbtn_deps_add and bbtn_add_site. frm_deps opens in add mode with a parent taken
    ''' from the focus: the focused department itself, else the focused node's parent, else 0 for
    ''' the top level.
    ''' </summary>
    Private Sub bbtn_deps_add_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_deps_add.ItemClick, bbtn_add_site.ItemClick
        Dim frm As New frm_deps
        frm.EditMode = EdMode.Add
        If tr_deps.FocusedNode IsNot Nothing Then

            If CInt(tr_deps.FocusedNode("img")) = 0 Then
                'the focused node is a department 
                frm.ParentId = tr_deps.FocusedNode("id").ToString().Replace("d", "")
            Else
                ' For an employee node the new department goes under that node's parent; a node at
                ' the root has no parent, so ParentId is 0.
                If tr_deps.FocusedNode.ParentNode IsNot Nothing Then
                    'focused node is not department 
                    frm.ParentId = tr_deps.FocusedNode.ParentNode("id").ToString().Replace("d", "")
                Else
                    frm.ParentId = 0
                End If

            End If
        Else
            frm.ParentId = 0

        End If

        ' On OK the info table is refilled so the tree contains the new row. The tree is then
        ' expanded, and the node whose id is "d" plus frm.CurrId gets focus; CurrId 7 focuses
        ' "d7".
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ta_info.Fill(Ds_emps.info)
            tr_deps.ExpandAll()
            tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("id", "d" & frm.CurrId))


        End If
    End Sub

    Private Sub bbtn_deps_modif_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_deps_modif.ItemClick

        DepModify(tr_deps.FocusedNode)

    End Sub

    Private Sub bbtn_deps_del_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_deps_del.ItemClick
        DepDel(tr_deps.FocusedNode)
    End Sub

#Region "Cheeck Node"
    ''' <summary>
    ''' Depth first, every descendant takes the same state; a leaf has no child nodes, so the loop
    ''' body never runs.
    ''' </summary>
    Private Sub SetCheckedChildNodes(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal check As CheckState)
        For i As Integer = 0 To node.Nodes.Count - 1
            node.Nodes(i).CheckState = check
            SetCheckedChildNodes(node.Nodes(i), check)
        Next
    End Sub
    ''' <summary>
    ''' Walks up one level per call. A parent becomes Indeterminate if any child's state differs
    ''' from check, otherwise it takes check. Checking the last unchecked of three siblings makes
    ''' all three Checked, so the parent turns Checked; if one stayed Unchecked the parent turns
    ''' Indeterminate. The same check value is passed upward, so an Indeterminate parent also makes
    ''' its own parent Indeterminate.
    ''' </summary>
    Private Sub SetCheckedParentNodes(ByVal node As DevExpress.XtraTreeList.Nodes.TreeListNode, ByVal check As CheckState)

        If Not node.ParentNode Is Nothing Then

            Dim b As Boolean = False
            Dim i As Integer = 0
            ' The node itself is among these siblings and already holds check, so only the other
            ' siblings can set b.
            While i < node.ParentNode.Nodes.Count
                Dim state As CheckState = node.ParentNode.Nodes(i).CheckState
                ' The first differing sibling decides; the rest are not examined.
                If Not check.Equals(state) Then
                    b = Not b
                    Exit While
                End If
                i += 1
            End While
            If b Then
                node.ParentNode.CheckState = CheckState.Indeterminate
            Else
                node.ParentNode.CheckState = check
            End If
            SetCheckedParentNodes(node.ParentNode, check)

        End If
    End Sub

    ''' <summary>
    ''' Children are updated before ancestors, then both controls receive a fresh id list. Only the
    ''' data of the tab currently shown is refilled. Each GetSelEmps call walks the whole tree
    ''' again.
    ''' </summary>
    Private Sub tr_deps_AfterCheckNode(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.NodeEventArgs) Handles tr_deps.AfterCheckNode
        SetCheckedChildNodes(e.Node, e.Node.CheckState)
        SetCheckedParentNodes(e.Node, e.Node.CheckState)

        _uc_pls.Ids = GetSelEmps()
        _uc_calc.Ids = GetSelEmps()

        ' Tabs are matched by their Name strings, which must equal the tab pages' designer names
        ' for the refill to happen.
        If tc.SelectedTabPage.Name = "tp_pln" Then

            _uc_pls.FillPlnDatatable(GetSelEmps)

        End If

        If tc.SelectedTabPage.Name = "tp_rec_info" Then


            _uc_calc.FillPlnDatatable(GetSelEmps) 'fill data with checked employee

        End If

    End Sub

    ''' <summary>
    ''' Only Checked and Unchecked are produced. A previous Checked becomes Unchecked, and Unchecked
    ''' or Indeterminate become Checked, so a click never sets Indeterminate directly; only
    ''' SetCheckedParentNodes does.
    ''' </summary>
    Private Sub tr_deps_BeforeCheckNode(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CheckNodeEventArgs)
        If e.PrevState = CheckState.Checked Then
            e.State = CheckState.Unchecked
        Else
            e.State = CheckState.Checked
        End If
    End Sub


#End Region


    ''' <summary>
    ''' A GetSelectedDeps operation is run over every node of tr_deps through NodesIterator, and the
    ''' EidList it gathered is returned; each call builds a new list.
    ''' </summary>
    Function GetSelEmps() As List(Of String)
        Dim sel As New GetSelectedDeps
        tr_deps.NodesIterator.DoOperation(sel) 'fah iyar 3ath lista men 3anaseru
        Return sel.EidList

    End Function

    ''' <summary>
    ''' The planning tab is selected first, then loaded from the checked employees. This is the same
    ''' refresh tr_deps_AfterCheckNode performs while that tab is shown.
    ''' </summary>
    Private Sub bbtnn_affect_pln_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnn_affect_pln.ItemClick

        tc.SelectedTabPage = tp_pln


        _uc_pls.Ids = GetSelEmps()
        _uc_pls.FillPlnDatatable(GetSelEmps)


    End Sub


    ''' <summary>
    ''' Needs a non-empty port setting and MacOper.exe in the application folder. Settings are
    ''' written, MacOper.exe runs with "-downchks", and the result file temp\rlx.xml under the
    ''' startup folder is loaded into _uc_recs_info.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_dow_chks.ItemClick
        Dim str_ports As String = My.Settings.port
        If str_ports = "" Then
            Exit Sub
        End If

        Dim path As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "MacOper.exe")


        If My.Computer.FileSystem.FileExists(path) Then

            ' Written before the launch because MacOper.exe takes its port from the saved
            ' settings.
            SaveXSettings()

            Dim pr As New Process()
            pr.StartInfo.Arguments = "-downchks"
            pr.StartInfo.FileName = path

            pr.Start()
            ' Blocking here ensures rlx.xml is read only after the process has finished; the form
            ' does not respond until then.
            pr.WaitForExit()

            Dim path2 As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp\rlx.xml")

            ' Cleared before the file check, so old records are dropped even when the process
            ' produced no file.
            _uc_recs_info.Ds_recs.rlx.Clear()


            If My.Computer.FileSystem.FileExists(path2) Then

                Dim ds_rlx As New DataSet
                Dim rlxtb As New PrireNo.ds_recs.rlxDataTable
                ' Only the first table read from the XML is merged into the typed rlxDataTable. A
                ' file yielding no tables leaves rlxtb empty, and the empty table is still passed
                ' to the calls below.
                ds_rlx.ReadXml(path2, XmlReadMode.Auto)
                If ds_rlx.Tables.Count > 0 Then
                    rlxtb.Merge((ds_rlx.Tables(0)))
                End If

                ' Init, SetTagType, UpdateRlx and FillRecs receive the same rlxtb, in this
                ' sequence, before the columns are fitted to the new rows.
                _uc_recs_info.Init()
                _uc_recs_info.SetTagType(rlxtb)
                _uc_recs_info.UpdateRlx(rlxtb)
                _uc_recs_info.FillRecs(rlxtb)
                _uc_recs_info.gv_recs.BestFitColumns()

            Else
                ' With no result file the records grid is unbound, so it shows nothing.
                _uc_recs_info.gc_recs.DataSource = Nothing
            End If

        End If

    End Sub

    ''' <summary>
    ''' Forwards to the port configuration of _uc_mac's CpnComm when that control exists.
    ''' </summary>
    Private Sub bbtn_setting_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If _uc_mac IsNot Nothing Then
            _uc_mac.CpnComm.configPort()
        End If

    End Sub

    ''' <summary>
    ''' Each change is saved at once, both to My.Settings and through SaveXSettings.
    ''' </summary>
    Private Sub bed_ports_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bed_ports.EditValueChanged
        My.Settings.port = bed_ports.EditValue
        My.Settings.Save()
        SaveXSettings() ' MacOper.exe reads the port from AppConfig.xml, for -sync and -last too
    End Sub

    ''' <summary>
    ''' Runs MacOper.exe "-sync" with redirected streams, which requires UseShellExecute False.
    ''' Output is read to the end before WaitForExit, so the child cannot stall on a full output
    ''' pipe while this side waits. Non-empty output is shown in an alert.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_sync_time.ItemClick


        Dim str_ports As String = My.Settings.port
        If str_ports = "" Then
            Exit Sub
        End If

        Dim pr As New Process()
        pr.StartInfo = New ProcessStartInfo(Application.StartupPath & "\MacOper.exe", "-sync")

        With pr.StartInfo
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .RedirectStandardInput = True
        End With
        pr.Start()

        Dim cmdoutput As String = pr.StandardOutput.ReadToEnd

        If cmdoutput <> "" Then
            AlertControl.Show(Me, " Syncronization de la machine ", vbNewLine & cmdoutput)
        End If
        pr.WaitForExit()


    End Sub

    ''' <summary>
    ''' Both bbtn_clear_chks and bbtn_delete_recs start MacOper.exe "-delchks"; unlike the download,
    ''' this neither waits for the process nor reads any output.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_clear_chks.ItemClick, bbtn_delete_recs.ItemClick
        Dim str_ports As String = My.Settings.port
        If str_ports = "" Then
            Exit Sub
        End If

        Dim path As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "MacOper.exe")


        If My.Computer.FileSystem.FileExists(path) Then
            SaveXSettings()


            Dim pr As New Process()
            pr.StartInfo.Arguments = "-delchks"
            pr.StartInfo.FileName = path

            pr.Start()

        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        tc.SelectedTabPage = tp_rec_info
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If _uc_recs_info IsNot Nothing Then
            _uc_recs_info.GetTagUnknown()
        End If
    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)


    End Sub

    Private Sub BarButtonItem7_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        If _uc_recs_info IsNot Nothing Then
            _uc_recs_info.FillRecs(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' This and the next four buttons switch tabs only when the matching control exists, unlike
    ''' btn_tags and the bbtn_* tab buttons further down, which switch unconditionally.
    ''' </summary>
    Private Sub BarButtonItem8_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        If _uc_tags IsNot Nothing Then
            tc.SelectedTabPage = tp_tags
        End If
    End Sub

    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick
        If _uc_paths IsNot Nothing Then
            tc.SelectedTabPage = tp_paths
        End If
    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        If _uc_itinerary IsNot Nothing Then
            tc.SelectedTabPage = tp_itinerary
        End If
    End Sub

    Private Sub BarButtonItem10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        If _uc_dtype IsNot Nothing Then
            tc.SelectedTabPage = tp_dtype
        End If
    End Sub

    Private Sub BarButtonItem11_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        If _uc_mac IsNot Nothing Then
            tc.SelectedTabPage = tp_mac
        End If
    End Sub

    ''' <summary>
    ''' The title combines the company from settings with My.Settings.lic_eval shown as the
    ''' remaining days.
    ''' </summary>
    Sub intialiser_evaluation()
        Text = My.Settings.lic_company & " : Controle de ronde 2010  :  Version d'évaluation :   il vous reste  ... " & My.Settings.lic_eval & " jours "
    End Sub

    ''' <summary>
    ''' For a registered copy the title drops the evaluation count, and rpg_inscrir is hidden.
    ''' </summary>
    Sub intialiser_Registred()
        Text = My.Settings.lic_company & " : Controle de ronde 2010  :  Version Originale  "
        rpg_inscrir.Visible = False
    End Sub

    ''' <summary>
    ''' Convert.ToDateTime parses with the current culture. Nothing gives DateTime.MinValue, and
    ''' text that cannot be parsed raises FormatException.
    ''' </summary>
    Public Function stringToDate(ByVal strDate As String) As Date
        Return Convert.ToDateTime(strDate)
    End Function

    ''' <summary>
    ''' Both registration buttons pass sec to Program.DoRegisterApp.
    ''' </summary>
    Private Sub BarButtonItem13_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_reg.ItemClick, bbtn_register.ItemClick
        Program.DoRegisterApp(sec)
    End Sub

    Private Sub btn_tags_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_tags.ItemClick
        tc.SelectedTabPage = tp_tags
    End Sub

    Private Sub bbtn_paths_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_paths.ItemClick
        tc.SelectedTabPage = tp_paths
    End Sub

    Private Sub bbtn_itinerary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_itinerary.ItemClick
        tc.SelectedTabPage = tp_itinerary
    End Sub

    Private Sub bbtn_dtype_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_dtype.ItemClick
        tc.SelectedTabPage = tp_dtype
    End Sub

    Private Sub bbtn_planning_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_planning.ItemClick
        tc.SelectedTabPage = tp_pln
    End Sub

    Private Sub bbtn_rapport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_rapport.ItemClick
        tc.SelectedTabPage = tp_rec_info
    End Sub

    ''' <summary>
    ''' The ribbon event buttons and NavBarItem18 to NavBarItem21 forward to the same _uc_events
    ''' methods.
    ''' </summary>
    Private Sub bbtn_add_events_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_add_events.ItemClick
        If _uc_events IsNot Nothing Then
            _uc_events.add_evts()
        End If

    End Sub

    Private Sub BarButtonItem13_ItemClick_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_event_config.ItemClick
        If _uc_events IsNot Nothing Then
            _uc_events.config_evts()
        End If
    End Sub

    Private Sub bbtn_delete__events_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_del_events.ItemClick
        If _uc_events IsNot Nothing Then
            _uc_events.DoDel()
        End If
    End Sub

    Private Sub bbtn_modif_events_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_modif_events.ItemClick
        If _uc_events IsNot Nothing Then
            _uc_events.DoModif()
        End If
    End Sub

    Private Sub bbtn_evts_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_evts.ItemClick
        tc.SelectedTabPage = tp_events
    End Sub

    Private Sub bbtn_mac_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_mac.ItemClick
        tc.SelectedTabPage = tp_mac
    End Sub

    Private Sub bbtn_view_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_view_report.ItemClick
        If _uc_calc IsNot Nothing Then
            _uc_calc.ViewReport()
        End If
    End Sub

    ''' <summary>
    ''' USB detection is tried first, and its result goes into bed_ports; when that value changes,
    ''' bed_ports_EditValueChanged saves it. When nothing is found, the drop-down list is rebuilt
    ''' from the system's serial ports, skipping COM1: ports COM1, COM3 and COM5 give a list of COM3
    ''' and COM5.
    ''' </summary>
    Private Sub bbtn_refrech_port_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_refrech_port.ItemClick
        Dim ud As New UsbDetect
        bed_ports.EditValue = ud.SerachUsbComm()

        If bed_ports.EditValue = "" Then


            red_ports.Items.Clear()
            Dim arr As String() = SerialPort.GetPortNames()
            For Each sp As String In arr
                If sp <> "COM1" Then
                    red_ports.Items.Add(sp)

                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Shared by bbtn_database and bbtn_db_connect. The dialog starts from the current connection.
    ''' On OK the new string is stored through CRDal.AppClass and in My.Settings.conn_User, and the
    ''' application restarts once the message box is closed.
    ''' </summary>
    Private Sub bbtn_database_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_database.ItemClick, bbtn_db_connect.ItemClick
        Dim dlg As New CRDal.frm_connect
        dlg.SetConnection(CRDal.AppClass.GetConn)

        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then


            CRDal.AppClass.SetConnectionString(dlg.ConnectionString)

            DevExpress.XtraEditors.XtraMessageBox.Show("L'application doit redemarrer", "Redemarrage", MessageBoxButtons.OK, MessageBoxIcon.Information)
            My.Settings.conn_User = dlg.ConnectionString
            Application.Restart()


        End If
    End Sub

    ''' <summary>
    ''' _uc_calc gets a reference to this form before Calc_res runs, and its grid columns are fitted
    ''' to the new results afterwards.
    ''' </summary>
    Private Sub bbtn_refrech_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_calc_res.ItemClick
        If _uc_calc IsNot Nothing Then

            _uc_calc.frm_main = Me
            _uc_calc.Calc_res()

            _uc_calc.gv_calc.BestFitColumns()


        End If
    End Sub


    ''' <summary>
    ''' The values of the start and end date editors are passed as they are, with no check here.
    ''' </summary>
    Private Sub btn_show_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_show.ItemClick
        If _uc_pls IsNot Nothing Then
            _uc_pls.ShowPlanning(bed_sdate.EditValue, bed_edate.EditValue)

        End If
    End Sub

    ''' <summary>
    ''' Toggles the button's Tag between "view" and "edit" and sets the glyph and caption to match
    ''' the new value. Any Tag other than "view", including none, switches to view mode.
    ''' </summary>
    Private Sub bbtn_rpt_view_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_rpt_view.ItemClick
        Dim rptbbtn As BarButtonItem = bbtn_rpt_view

        If rptbbtn.Tag = "view" Then
            rptbbtn.Tag = "edit"
            rptbbtn.LargeGlyph = My.Resources.rpt_edit
            rptbbtn.Caption = "Mode édition"
        Else
            rptbbtn.Tag = "view"
            rptbbtn.LargeGlyph = My.Resources.rpt_view
            rptbbtn.Caption = "Mode apérçu"
        End If

    End Sub

    ''' <summary>
    ''' Shows the events tab and saves is_actv, so the activation is kept in settings.
    ''' </summary>
    Private Sub btn_actv_evt_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_actv_evt.ItemClick
        tp_events.PageVisible = True
        My.Settings.is_actv = True
        My.Settings.Save()
    End Sub

    Private Sub tp_events_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles tp_events.Paint

    End Sub


    ''' <summary>
    ''' Each nav-bar group selects its tab. For planning and reports the nav bar then switches back
    ''' to nb_emps, because both tabs are filled from the employees checked in tr_deps.
    ''' </summary>
    Private Sub NavBarControl2_ActiveGroupChanged(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarGroupEventArgs) Handles nb.ActiveGroupChanged
        Select Case e.Group.Name
            Case "nb_chekpoints"
                tc.SelectedTabPage = tp_tags
            Case "nb_paths"
                tc.SelectedTabPage = tp_paths
            Case "nb_itinerary"
                tc.SelectedTabPage = tp_itinerary
            Case "nb_daytype"
                tc.SelectedTabPage = tp_dtype
            Case "nb_planning"
                tc.SelectedTabPage = tp_pln
                ' Setting ActiveGroup raises this handler again with nb_emps, which matches no
                ' Case, so the selected tab stays as set.
                nb.ActiveGroup = nb_emps
            Case "nb_events"
                tc.SelectedTabPage = tp_events
            Case "nb_reports"
                tc.SelectedTabPage = tp_rec_info
                nb.ActiveGroup = nb_emps
            Case "nb_mac"
                tc.SelectedTabPage = tp_mac

        End Select
    End Sub

    ''' <summary>
    ''' NavBarItem6 to NavBarItem8 give add, modify and delete on _uc_tags. NavBarItem9 to 11 do the
    ''' same for _uc_paths, 12 to 14 for _uc_itinerary, 15 to 17 for _uc_dtype, and 18 to 21 for
    ''' _uc_events.
    ''' </summary>
    Private Sub NavBarItem6_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        If _uc_tags IsNot Nothing Then
            _uc_tags.DoAdd()
        End If
    End Sub

    Private Sub NavBarItem7_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        If _uc_tags IsNot Nothing Then
            _uc_tags.DoModif()
        End If
    End Sub

    Private Sub NavBarItem8_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem8.LinkClicked
        If _uc_tags IsNot Nothing Then
            _uc_tags.DoDel()
        End If
    End Sub

    Private Sub NavBarItem9_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        If _uc_paths IsNot Nothing Then
            _uc_paths.DoAdd()
        End If
    End Sub

    Private Sub NavBarItem10_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem10.LinkClicked
        If _uc_paths IsNot Nothing Then
            _uc_paths.DoModif()
        End If
    End Sub

    Private Sub NavBarItem11_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem11.LinkClicked
        If _uc_paths IsNot Nothing Then
            _uc_paths.DoDel()
        End If
    End Sub

    Private Sub NavBarItem12_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem12.LinkClicked
        If _uc_itinerary IsNot Nothing Then
            _uc_itinerary.DoAdd()
        End If
    End Sub

    Private Sub NavBarItem13_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem13.LinkClicked
        If _uc_itinerary IsNot Nothing Then
            _uc_itinerary.DoModif()
        End If
    End Sub

    Private Sub NavBarItem14_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem14.LinkClicked
        If _uc_itinerary IsNot Nothing Then
            _uc_itinerary.DoDel()
        End If
    End Sub



    Private Sub NavBarItem17_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem17.LinkClicked
        If _uc_dtype IsNot Nothing Then
            _uc_dtype.DoDel()
        End If
    End Sub

    Private Sub NavBarItem15_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem15.LinkClicked
        If _uc_dtype IsNot Nothing Then
            _uc_dtype.DoAdd()
        End If
    End Sub
    Private Sub NavBarItem16_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem16.LinkClicked
        If _uc_dtype IsNot Nothing Then
            _uc_dtype.DoModif()
        End If
    End Sub

    Private Sub NavBarItem18_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem18.LinkClicked
        If _uc_events IsNot Nothing Then
            _uc_events.add_evts()
        End If
    End Sub

    Private Sub NavBarItem19_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem19.LinkClicked
        If _uc_events IsNot Nothing Then
            _uc_events.DoModif()
        End If
    End Sub

    Private Sub NavBarItem20_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem20.LinkClicked
        If _uc_events IsNot Nothing Then
            _uc_events.DoDel()
        End If
    End Sub

    Private Sub NavBarItem21_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem21.LinkClicked
        If _uc_events IsNot Nothing Then
            _uc_events.config_evts()
        End If
    End Sub

    ''' <summary>
    ''' The planning buttons forward to _uc_pls, and each does nothing while that control is unset.
    ''' </summary>
    Private Sub bbtn_affect_fast_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_affect_fast.ItemClick
        If _uc_pls IsNot Nothing Then

            _uc_pls.DoAffectFast()

        End If
    End Sub

    Private Sub bbtn_affect_advanced_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_affect_advanced.ItemClick
        If _uc_pls IsNot Nothing Then

            _uc_pls.DoAffectAdvanced()

        End If
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_planning_del.ItemClick
        If _uc_pls IsNot Nothing Then

            _uc_pls.DoDelSelection()

        End If
    End Sub

    ''' <summary>
    ''' The settings are written, then MacOper.exe "-downchks" is started by file name alone, not
    ''' under Application.StartupPath. It does not check the port, wait, or load temp\rlx.xml as
    ''' bbtn_dow_chks does.
    ''' </summary>
    Private Sub NavBarItem22_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem22.LinkClicked


        SaveXSettings()

        Dim pr As New Process()
        pr.StartInfo.Arguments = "-downchks"
        pr.StartInfo.FileName = "MacOper.exe"
        pr.Start()
    End Sub

    Private Sub NavBarItem23_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem23.LinkClicked
        Dim pr As New Process()
        ' This runs TaltaTixe.exe with "sync", without a leading dash, and reports its output the
        ' same way as bbtn_sync_time.
        pr.StartInfo = New ProcessStartInfo(Application.StartupPath & "\TaltaTixe.exe", "sync")

        With pr.StartInfo
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .RedirectStandardInput = True
        End With
        pr.Start()

        Dim cmdoutput As String = pr.StandardOutput.ReadToEnd

        If cmdoutput <> "" Then
            AlertControl.Show(Me, " Syncronization de la machine ", vbNewLine & cmdoutput)
        End If
        pr.WaitForExit()
    End Sub

    ''' <summary>
    ''' TaltaTixe.exe runs with "del", using the same output handling as the sync item, and any
    ''' output is shown under a formatting title. There is no port check before the launch.
    ''' </summary>
    Private Sub NavBarItem24_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem24.LinkClicked
        Dim pr As New Process()
        pr.StartInfo = New ProcessStartInfo(Application.StartupPath & "\TaltaTixe.exe", "del")

        With pr.StartInfo
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .RedirectStandardInput = True
        End With
        pr.Start()

        Dim cmdoutput As String = pr.StandardOutput.ReadToEnd


        If cmdoutput <> "" Then
            AlertControl.Show(Me, " Formattage de la machine ", vbNewLine & cmdoutput)
        End If

        pr.WaitForExit()
    End Sub

    ''' <summary>
    ''' The user-rights dialog is modal, so the main form waits until it closes.
    ''' </summary>
    Private Sub bbtn_users_mangement_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_users_manger.ItemClick

        Dim frm As New frm_userrights

        frm.ShowDialog()
    End Sub
End Class
