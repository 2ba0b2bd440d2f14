Imports System.IO
Imports DevExpress.XtraReports.UI

''' <summary>
''' The main window's results tab: the planned visits of the employees checked in the tree, marked
''' by the calculation (frm_calc_prgs: "ok" done, "raté" read outside its window, "non" missed),
''' and the reports of rpts\ on them.
''' </summary>
Public Class uc_calc

    Public Property frm_main As frm_main
    Public Property Ids As New List(Of String)
    Private _rpt_fn As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>A new choice of employees clears the results of the former one.</summary>
    Public Sub FillPlnDatatable(ByVal ids As List(Of String))
        Me.Ids = ids
        ds_pls.pls_det.Clear()
        ds_recs.rlx_calc.Clear()
        Ds_evnts.evts_info.Clear()
    End Sub

    ''' <summary>Runs the calculation over the main window's dates; its dialog closes when it ends.</summary>
    Public Sub Calc_res()
        Using frm As New frm_calc_prgs(Me)
            frm.ShowDialog()
        End Using
        tc.SelectedTabPage = tp_res
    End Sub

    ''' <summary>
    ''' Loads a report (without a file: the last one) and its sub-reports (rpts\sub\report_name.repx)
    ''' on the results; shows it in the report view, or opens its designer in edit mode.
    ''' </summary>
    Public Sub ViewReport(Optional ByVal rpt_fn As String = Nothing)
        If rpt_fn IsNot Nothing Then _rpt_fn = rpt_fn
        If _rpt_fn Is Nothing Then Exit Sub
        Dim rpt As New XtraReport With {.DataSource = ds_pls}
        Dim name As String = Path.GetFileNameWithoutExtension(_rpt_fn)
        Dim subdir As String = Path.Combine(Path.GetDirectoryName(_rpt_fn), "sub")
        rpt.LoadLayout(_rpt_fn)
        If Directory.Exists(subdir) Then
            For Each fn In Directory.GetFiles(subdir, name & "_*.repx")
                Dim sub_rpt As New XtraReport
                sub_rpt.LoadLayout(fn)
                CType(rpt.FindControl(Path.GetFileNameWithoutExtension(fn).Substring(name.Length + 1), True), XRSubreport).ReportSource = sub_rpt
            Next
        End If
        If frm_main IsNot Nothing AndAlso frm_main.bbtn_rpt_view.Tag = "edit" Then
            rpt.ShowRibbonDesigner()
        Else
            rpt.CreateDocument()
            Uc_rep_view.PrintControl1.PrintingSystem = rpt.PrintingSystem
            tc.SelectedTabPage = tp_rpt
        End If
    End Sub
End Class
