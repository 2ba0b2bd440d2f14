Imports CrDal, PrireNo, System.Management
Imports Crainiate.ERM4

Partial Public Class frm_main


  Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Called by Program once the login is passed, before the window is shown: loads what the
    ''' window shows at start, as the loader frm_mprgss does for it (reader ports, departments and
    ''' employees, the ribbon groups of the first tab, the licence title), then closes the start
    ''' splash opened by the constructor.
    ''' </summary>
    Public Sub DoLoad()
        red_ports.Items.Clear()
        Dim objUsbDetect As New UsbDetect
        bed_ports.EditValue = objUsbDetect.SerachUsbComm()
        If bed_ports.EditValue = "" Then
            For Each Port As String In System.IO.Ports.SerialPort.GetPortNames
                If Port <> "COM1" Then red_ports.Items.Add(Port)
            Next
            bed_ports.Visibility = DevExpress.XtraBars.BarItemVisibility.Always ' no USB reader found: the port is picked from the list
        End If
        ta_info.Fill(Ds_emps.info)
        ta_emps.Fill(Ds_emps.emps)
        tr_deps.ExpandAll()
        rpg_tags.Visible = False
        rpg_paths.Visible = False
        rpg_itinerary.Visible = False
        rpg_dtype.Visible = False
        rpg_macs.Visible = False
        rpg_events.Visible = False
        rpg_report_clc.Visible = True
        rpg_show_pln.Visible = False
        If x = -1 Then
            intialiser_Registred()
        Else
            intialiser_evaluation()
        End If
        DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
    End Sub

    ''' <summary>
    ''' The logged-in user's row: the one whose id the login stored in My.Settings.UserId.
    ''' </summary>
    Private Function IsLoggedInUser(ByVal u As ds_su.syrevan_userRow) As Boolean
        Return u.u_id = My.Settings.UserId
    End Function

    ''' <summary>
    ''' frmMain's form of the report gallery fill; the path it passes is empty, the program's own
    ''' rpts folder, which the one-argument form lists.
    ''' </summary>
    Private Sub InitRptsGalery(ByVal galleryGroup As DevExpress.XtraBars.Ribbon.GalleryItemGroup, ByVal rpts_path As String)
        InitRptsGalery(galleryGroup)
    End Sub

    ''' <summary>
    ''' frmMain's views (reader readings, planning, calculation) are the pages of tcg, whose tab
    ''' headers are hidden: the nav bar group chooses the page.
    ''' </summary>
    Private Sub nb_ActiveGroupChanged_tcg(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarGroupEventArgs) Handles nb.ActiveGroupChanged
        Select Case e.Group.Name
            Case "nb_randier"
                tcg.SelectedTabPage = lcg_rondier
            Case "nb_planning"
                tcg.SelectedTabPage = lcg_pln
            Case "nb_reports"
                tcg.SelectedTabPage = lcg_calc
        End Select
    End Sub

    ''' <summary>
    ''' The export menu of the page Rondes: the grid of the view shown in tcg (reader readings,
    ''' planning, calculation, report) to an Excel 97-2003, Excel 2007 or PDF file.
    ''' </summary>
    Private Sub bbtn_excel_pdf_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtn_excel_2003.ItemClick, bbtn_excel_2007.ItemClick, bbtn_pdf.ItemClick
        Dim gc As DevExpress.XtraGrid.GridControl = {gc_recs, gc_pln, gc_calc, gc_report_real}(tcg.SelectedTabPageIndex)
        Dim cmd = If(e.Item Is bbtn_pdf, DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf,
                     If(e.Item Is bbtn_excel_2003, DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls, DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx))
        Call New Xtenssions.IPrintableExportMenu(gc).Export2File(cmd)
    End Sub

End Class
