Imports DevExpress.XtraEditors
Imports CrDal
Imports DevExpress.BonusSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports ExpSettings
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSplashScreen

Partial Public Class frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public WithEvents rgb As DevExpress.XtraBars.RibbonGalleryBarItem
    Public WithEvents rpg_report As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Public WithEvents rp As DevExpress.XtraBars.Ribbon.RibbonPage
    Private _uc_pourcent As New uc_pourcent

    Private Sub OnPaintStyleClickSave(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' Saves whatever skin is current when this runs, so the constructor can restore it on the
        ' next start.
        My.Settings.Item("SkinName") = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
        My.Settings.Save()
    End Sub
    Private Sub iPaintStyle_PopupSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbsi_skins.Popup
        ' The skin menu holds skin buttons directly and also sub-menus of skins. Both levels are
        ' collected so every skin item gets the save handler.
        Dim menuItems As List(Of BarButtonItem) = (From pl As BarItemLink In bbsi_skins.ItemLinks Where TypeOf pl.Item Is BarButtonItem Select CType(pl.Item, BarButtonItem)).ToList()
        Dim _barItems As List(Of BarSubItem) = (From pl As BarItemLink In bbsi_skins.ItemLinks Where TypeOf pl.Item Is BarSubItem Select CType(pl.Item, BarSubItem)).ToList()

        For Each bs As BarSubItem In _barItems
            For Each bl As BarItemLink In bs.ItemLinks
                ' Assumes every entry inside a sub-menu is a BarButtonItem. Any other item type
                ' there throws InvalidCastException.
                Dim bi As BarButtonItem = CType(bl.Item, BarButtonItem)
                ' Popup fires every time the skin menu opens. Removing the handler before adding
                ' it keeps exactly one subscription per item, so a click saves the setting once
                ' and not once per earlier opening.
                RemoveHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
                AddHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
            Next bl
        Next bs
        For Each bi As BarButtonItem In menuItems
            RemoveHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
            AddHandler bi.ItemClick, AddressOf OnPaintStyleClickSave
        Next bi

    End Sub
    ''' <summary>
    ''' The start splash, in the ini language; frm_main's constructor shows it before it builds the
    ''' window, and DoLoad closes it.
    ''' </summary>
    Private Sub ShowSplash()
        Dim _language As String = GetIniConfigValue("language", "Options", "en-GB")
        ' The match is exact and case-sensitive. Any other value, including the "en-GB" default
        ' for a missing key, gets the English splash.
        If _language = "fr-FR" Then
            ' Shown before InitializeComponent so the splash covers building the form.
            SplashScreenManager.ShowForm(GetType(SplashLoad))
        Else
            SplashScreenManager.ShowForm(GetType(SplashLoad_Eng))
        End If
    End Sub

    ''' <summary>
    ''' Sets up the grids, editors and menus that came from frmMain, once InitializeComponent has
    ''' built them. The skin is restored and the skin menu filled by frm_main's constructor
    ''' (LoadSkins), whose Popup handler casts every link of bbsi_skins to BarCheckItem.
    ''' </summary>
    Private Sub InitViews()
        xColorColumn(gv_pln.Columns("dt_color"))
        xHasEditButtons(gc_pln, False)
        ' The list uses '#' between entries and ';' between value and text, matching the two
        ' separator arguments. For example, "True;" plus the yes text is one entry.
        xSimple(Of Boolean)(ed_vibration, xFormat("True;{0}#False;{1}", My.Resources.yes, My.Resources.no), "#"c, ";"c, False)
        ' Hides the tab headers, so users cannot switch these pages with tabs.
        tcg.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        xHasEditButtons(gc_recs, False)
        xHasEditButtons(gc_calc, False)
        ' Groups(0) throws if the gallery has no groups.
        InitRptsGalery(rgb.Gallery.Groups(0), "")
        xXportMenu(bbtn_export_pln, gc_pln)
        xXportMenu(bbtn_export_mac, gc_recs)
        xXportMenu(bbtn_export_real, gc_report_real)

    End Sub

    Private Sub bbtn_tags_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_tags.ItemClick
        Dim frm As New frm_tags()
        ' Modal, so the main window waits until the dialog closes.
        frm.ShowDialog()
    End Sub

    Private Sub bbtn_path_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_path.ItemClick
        Dim frm As New frm_path()
        frm.ShowDialog()
    End Sub

    Private Sub bbtn_dtype_dplanning_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_dtype_dplanning.ItemClick
        Dim frm As New frm_dplanning()
        frm.ShowDialog()
    End Sub

#Region "Lecteur"
    ''' <summary>
    ''' The ribbon's download: as bbtn_dow_chks (MacOper.exe -downchks), then the downloaded records,
    ''' as the database holds them typed, in the readings view.
    ''' </summary>
    Private Sub btn_down_chks_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btn_down_chks.ItemClick
        BarButtonItem4_ItemClick(sender, e)
        ShowRecs()
        ReadReader()
    End Sub

    Private Sub ShowRecs()
        ta_emp_recs.Fill(ds_recs.emps1) ' the guards named in the readings' Employé column
        ta_rlx.Fill(ds_recs.rlx)
        For Each r In ds_recs.rlx.Where(Function(x) Not _uc_recs_info.Ds_recs.rlx.Any(Function(d) d.t_num = x.t_num AndAlso d.r_dte = x.r_dte)).ToList()
            r.Delete()
        Next
        ds_recs.rlx.AcceptChanges()
        tcg.SelectedTabPage = lcg_rondier
    End Sub

    ''' <summary>The "Ajouter" button of an unknown record: its number identified as a checkpoint or a guard's badge.</summary>
    Private Sub red_do_add_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles red_do_add.ButtonClick
        Dim r = CType(gv_recs.GetFocusedDataRow(), PrireNo.ds_recs.rlxRow)
        If r Is Nothing OrElse r.r_type <> "unknown" Then Exit Sub
        _uc_recs_info.GetTagUnknown(r.t_num)
        ShowRecs()
    End Sub

    ''' <summary>
    ''' The reader panel read through cpn_comm: the record count (the driver gives no model, version
    ''' or date); empty when no reader answers on the port.
    ''' </summary>
    Private Function ReadReader() As Boolean
        Dim info As New cpn_comm.ConnectInfo
        If cpn_comm.OpenCommPort(My.Settings.port) Then
            info = cpn_comm.IsConnected()
            cpn_comm.CloseCommPort()
        End If
        ed_r_mem_rec_count.EditValue = If(info.connected, CObj(info.tot_rec), Nothing)
        Return info.connected
    End Function

    Private Sub bbtn_test_reader_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_test_reader.ItemClick
        AlertControl.Show(Me, " Test du lecteur ", vbNewLine & If(ReadReader(), " Lecteur connecté ", " Veuillez connecter un controleur de ronde "))
    End Sub

    ''' <summary>The button of "Dernière synchro.": the reader's clock set to now (cpn_comm.SyncTime).</summary>
    Private Sub ed_r_hrd_last_time_sync_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_r_hrd_last_time_sync.ButtonClick
        If cpn_comm.SyncTime() Then
            ed_r_hrd_last_time_sync.EditValue = Date.Now
        Else
            AlertControl.Show(Me, " Syncronization de la machine ", vbNewLine & " Synchronisation échouée")
        End If
    End Sub

    ''' <summary>"Réinitialiser": once confirmed, the reader emptied (cpn_comm.GetLastNum) and its clock set.</summary>
    Private Sub bbtn_reset_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_reset.ItemClick
        If XtraMessageBox.Show("Réinitialiser le lecteur? Ses données seront supprimées.", "Lecteur", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) <> DialogResult.OK Then Exit Sub
        If cpn_comm.GetLastNum() <> 0 AndAlso cpn_comm.SyncTime() Then ed_r_hrd_last_time_sync.EditValue = Date.Now
        ReadReader()
    End Sub

    ''' <summary>"Eteindre le lecteur": the reader's port closed, the panel emptied.</summary>
    Private Sub bbtn_power_reader_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_power_reader.ItemClick
        cpn_comm.CloseCommPort()
        ed_r_mem_rec_count.EditValue = Nothing
        ed_r_hrd_last_time_sync.EditValue = Nothing
    End Sub
#End Region

#Region "Planning, calcul, rapports"
    ''' <summary>
    ''' The planned days of the employees checked in the tree, from the planning tab's query
    ''' (uc_pls.ShowPlanning), as plsF shows them: each with its guard (emps) and its day type (dts).
    ''' </summary>
    Private Sub bbtn_show_pln_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_show_pln.ItemClick
        _uc_pls.Ids = GetSelEmps()
        _uc_pls.ShowPlanning(If(bed_sdate_p.EditValue, bed_sdate.EditValue), bed_edate.EditValue)
        ds_pln.plsF.Clear()
        ta_emppln.Fill(ds_pln.emps)
        ta_dts.Fill(ds_pln.dts)
        For Each r In _uc_pls.ds.plx
            ds_pln.plsF.AddplsFRow(ds_pln.emps.FindBye_id(r.e_id), ds_pln.dts.FindBydt_id(r.dt_id), r.pl_date)
        Next
        bs_pln.DataMember = "plsF"
        bed_check_pln_CheckedChanged(sender, e)
    End Sub

    ''' <summary>"Avec le planning": the planned days with their day type (gv_pln), else the plain planning rows (GridView2).</summary>
    Private Sub bed_check_pln_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bed_check_pln.CheckedChanged
        gc_pln.MainView = If(bed_check_pln.Checked, CType(gv_pln, DevExpress.XtraGrid.Views.Base.BaseView), GridView2)
        tcg.SelectedTabPage = lcg_pln
    End Sub

    ''' <summary>
    ''' The results tab's calculation (frm_calc_prgs through uc_calc) over the calculation dates for
    ''' the employees checked in the tree: the planned visits in gc_calc, the readings in
    ''' gc_report_real and the share of each status in ch_pourcent.
    ''' </summary>
    Private Sub bed_calc_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bed_calc.ItemClick
        If bed_sdate_calc.EditValue IsNot Nothing Then bed_sdate.EditValue = bed_sdate_calc.EditValue
        If bed_edate_calc.EditValue IsNot Nothing Then bed_edate.EditValue = bed_edate_calc.EditValue
        _uc_calc.FillPlnDatatable(GetSelEmps)
        bbtn_refrech_ItemClick(sender, e)
        ds_calc.calc_res.Clear()
        ds_calc.calc_res.Merge(_uc_calc.ds_pls.pls_det, False, MissingSchemaAction.Ignore)
        ta_emppln.Fill(ds_calc.emps) ' the guards named in the results' Employé and Matricule columns
        ta_emp_recs.Fill(ds_recs.emps1)
        ta_tagrecs.Fill(ds_recs.tags1) ' the checkpoints named in the readings' Point de contrôle column
        ds_recs.rlx_calc.Clear()
        ds_recs.rlx_calc.Merge(_uc_calc.ds_recs.rlx_calc, False, MissingSchemaAction.Ignore)
        Dim s As New DevExpress.XtraCharts.Series With {.Name = "Pourcentage réalisé"}
        For Each g In ds_calc.calc_res.GroupBy(Function(r) r("p_statut").ToString())
            s.Points.Add(New DevExpress.XtraCharts.SeriesPoint(g.Key, Math.Round(100 * g.Count / ds_calc.calc_res.Count, 1)) With {.Tag = CodeText(g.Key)})
        Next
        ch_pourcent.Series.Clear()
        ch_pourcent.Series.Add(s)
        ch_pourcent.Invalidate()
        bed_check_only_CheckedChanged(sender, e)
    End Sub

    ''' <summary>"Pointages seulement": the readings of the calculation (gc_report_real), else the planned visits (gc_calc).</summary>
    Private Sub bed_check_only_CheckedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bed_check_only.CheckedChanged
        tcg.SelectedTabPage = If(bed_check_only.Checked, lcg_report_real, lcg_calc)
    End Sub

    ''' <summary>Each point of the percentage chart labelled with its status (uc_pourcent.DrawSeriesPoint).</summary>
    Private Sub ch_pourcent_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles ch_pourcent.CustomDrawSeriesPoint
        _uc_pourcent.DrawSeriesPoint(sender, e)
    End Sub

    ''' <summary>The report gallery filled again from the rpts folder.</summary>
    Private Sub bbtn_refresh_report_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_refresh_report.ItemClick
        rgb.Gallery.Groups(0).Items.Clear()
        InitRptsGalery(rgb.Gallery.Groups(0), "")
    End Sub

    ''' <summary>
    ''' The codes the program writes, as the grids show them: a record's type (uc_recs_info.SetTagType),
    ''' a visit's status (frm_calc_prgs.CalcRes) and a reading's ("ok": taken by a visit).
    ''' </summary>
    Private Shared Function CodeText(ByVal code As String) As String
        Select Case code
            Case "tag" : Return "Point de contrôle"
            Case "emp" : Return "Gardien"
            Case "unknown" : Return "Inconnu"
            Case "ok" : Return "Réalisé"
            Case "raté" : Return "Hors délai"
            Case "non" : Return "Non réalisé"
            Case "pas encore" : Return "Pas encore"
        End Select
        Return code
    End Function

    Private Sub gv_codes_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_recs.CustomColumnDisplayText, gv_calc.CustomColumnDisplayText, gv_report_real.CustomColumnDisplayText
        If {"r_type", "p_statut", "r_statut"}.Contains(e.Column.FieldName) Then e.DisplayText = CodeText(e.DisplayText)
    End Sub

    ''' <summary>A day type's start and end, minutes from midnight, shown as times of day.</summary>
    Private Sub gv_pln_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gv_pln.CustomColumnDisplayText
        If {"dt_start", "dt_end"}.Contains(e.Column.FieldName) AndAlso TypeOf e.Value Is Integer Then e.DisplayText = Date.MinValue.AddMinutes(CInt(e.Value)).ToString("HH:mm")
    End Sub
#End Region

End Class
