' Runs a calculation on a background thread while this form shows its progress. The worker loads
' records for the selected ids and period into rlx_calc, compares them with the planned detail
' rows in ds_pls to give each row a status, and then builds event information from the sequence of
' records. The worker starts once the window handle exists, and every control update goes through
' Invoke or BeginInvoke with the prebuilt delegates. The data sets live on the uc_calc passed to
' the constructor, which the calculation both reads and rewrites. The form refuses to close until
' the worker invokes ThreadHasFinish, the last step of DoCalcRound, which comes after the grid
' filter is set.
Imports PrireNo
Imports PrireNo.ds_Pln
Imports CRDal.ds_PlnTableAdapters
Imports PrireNo.ds_Recs
Imports System.Threading
Imports CRDal.ds_RecsTableAdapters
Imports PrireNo.ds_evnts
Imports CRDal.ds_evntsTableAdapters
Public Class frm_calc_prgs

#Region "Defines"
    ''' <summary>
    ''' Delegate signatures matching the UI helper methods below, so the worker thread can pass them
    ''' to Invoke or BeginInvoke and have them run on the UI thread.
    ''' </summary>
    Private Delegate Sub ChangeTextDelegateHandler(ByVal lci As DevExpress.XtraLayout.LayoutControlItem, ByVal txt As String)
    Private Delegate Sub SetProgressBarDelegateHandler(ByVal pgb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
    Private Delegate Sub IncreaseProgressBarDelegateHandler(ByVal pgb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
    Private Delegate Sub ThreadHasFinishDelegateHandler()
    Private Delegate Sub ThreadSetFilterDelegateeHandler()

    ''' <summary>
    ''' Delegate instances built once per form and reused for every marshalled call from the worker.
    ''' </summary>
    Private _ChangeTextDelegate As ChangeTextDelegateHandler = New ChangeTextDelegateHandler(AddressOf ChangeText)
    Private _SetProgressBarDelegate As SetProgressBarDelegateHandler = New SetProgressBarDelegateHandler(AddressOf SetProgressBar)
    Private _IncreaseProgressBarDelegate As IncreaseProgressBarDelegateHandler = New IncreaseProgressBarDelegateHandler(AddressOf IncreaseProgressBar)
    Private _ThreadHasFinishedDelegate As ThreadHasFinishDelegateHandler = New ThreadHasFinishDelegateHandler(AddressOf ThreadHasFinish)
    Private _ThreadSetFilterDelegate As ThreadSetFilterDelegateeHandler = New ThreadSetFilterDelegateeHandler(AddressOf SetFiler)
    
    Private _CalcThread As Thread
    ''' <summary>
    ''' Gate for _FormClosing: it stays False until ThreadHasFinish, so any close attempt before
    ''' then is cancelled.
    ''' </summary>
    Private _CanClose As Boolean = False
    Private _uc_pls As uc_pls
    Public Property uc_calc As uc_calc
    ''' <summary>
    ''' Ids taken from uc_calc; entries that do not parse as Long are dropped whenever an SQL id
    ''' list is built from them.
    ''' </summary>
    Private _IdList As List(Of String)
    ''' <summary>
    ''' Period start and end are read from the main form's date editors at construction, so later
    ''' edits to those editors do not affect a run already created.
    ''' </summary>
    Private _D1 As Date
    Private _D2 As Date
    Private _TotalOperations As Integer = 0
    Private _IsLoadindData As Boolean = True
    ''' <summary>
    ''' Set by the stop button on the UI thread and read by the worker only inside the first loop of
    ''' CalcRes, so stopping has no effect while data is loaded or events are searched.
    ''' </summary>
    Private _StopCalled As Boolean = False
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Only captures inputs; the worker is not started here because Invoke needs the window handle,
    ''' which does not exist yet.
    ''' </summary>
    Public Sub New(ByVal ucCalc As uc_calc)
        InitializeComponent()
        Me._uc_calc = ucCalc
        Me._uc_pls = New uc_pls
        Me._IdList = Me._uc_calc.Ids
        Me._D1 = CType(Me._uc_calc.frm_main.bed_sdate.EditValue, Date)
        Me._D2 = CType(Me._uc_calc.frm_main.bed_edate.EditValue, Date)
        'Start calc thread after the form is created
    End Sub
    ''' <summary>
    ''' Runs once the handle exists, so the first Invoke from DoCalcRound can reach the UI thread.
    ''' </summary>
    Private Sub _HandleCreated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.HandleCreated
        Me._CalcThread = New Thread(AddressOf DoCalcRound)
        Me._CalcThread.Priority = ThreadPriority.Highest
        Me._CalcThread.Start()
    End Sub
#End Region

#Region "Delegate Methods"
    Private Sub ChangeText(ByVal lci As DevExpress.XtraLayout.LayoutControlItem, ByVal txt As String)
        lci.Text = txt
    End Sub
    ''' <summary>
    ''' Used both to set the range and to restart the bar from zero.
    ''' </summary>
    Private Sub SetProgressBar(ByVal pgb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
        pgb.Properties.Maximum = value
        pgb.Position = 0
    End Sub
    ''' <summary>
    ''' Increment adds to the current position, so calls made for successive rows accumulate.
    ''' </summary>
    Private Sub IncreaseProgressBar(ByVal pgb As DevExpress.XtraEditors.ProgressBarControl, ByVal value As Integer)
        pgb.Increment(value)
    End Sub
#End Region

#Region "ThreadHasFinishDelegateHandler"
    ''' <summary>
    ''' Called through Invoke as the worker's last step; setting _CanClose first lets _FormClosing
    ''' accept the Close that follows.
    ''' </summary>
    Private Sub ThreadHasFinish()
        Me._CanClose = True
        Me.Close()
    End Sub
#End Region

#Region "Form cosing"
    ''' <summary>
    ''' While _CanClose is False, every close request, from the user or from code, is cancelled.
    ''' </summary>
    Private Sub _FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Me._CanClose Then
            If Me._CalcThread IsNot Nothing AndAlso Me._CalcThread.IsAlive Then
                Me._CalcThread = Nothing
            End If
        Else
            e.Cancel = True
        End If
    End Sub
#End Region

#Region "Calc Routins"

    ''' <summary>
    ''' Loads into rlx_calc every rlx record whose e_id is in the id list and whose r_dte falls in
    ''' the period; CalcRes and SearchEvents both read the result.
    ''' </summary>
    Public Sub FillDataPls(ByVal sdate As Date, ByVal edate As Date)
        ' Example: ids "12", "x", "7" give "12,7". If nothing parses, the method exits before
        ' clearing, so rlx_calc keeps what it held before.
        Dim idstring As String = String.Join(",", Me._IdList.Where(Function(id) Long.TryParse(id, Nothing)).ToArray())
        If idstring = "" Then Exit Sub
        Dim _edate As Date
        ' An end date with no time part stands for the whole day: midnight of day D becomes
        ' midnight of D+1. An end date with a time part is used as it is.
        If (edate = edate.Date) Then
            _edate = edate.AddMinutes(1440)
        Else
            _edate = edate
        End If
        ' Ids are placed into the text, while dates go through positional OleDb parameters that
        ' bind by order to the two question marks, so d1 must be added before d2.
        Dim sql As String = String.Format("SELECT * from rlx  " & _
                                          "WHERE rlx.e_id  IN({0}) and rlx.r_dte BETWEEN ? AND ? ", idstring)
        Dim da As New OleDb.OleDbDataAdapter(sql, My.Settings.conn)

        With da.SelectCommand.Parameters
            ' The start is truncated to its date, so the period begins at midnight of the start
            ' day whatever its time.
            .Add("d1", OleDb.OleDbType.Date).Value = sdate.Date
            .Add("d2", OleDb.OleDbType.Date).Value = _edate
        End With
        ' Cleared before filling so records from an earlier run do not mix with this one.
        Me._uc_calc.ds_recs.rlx_calc.Clear()
        da.Fill(Me._uc_calc.ds_recs.rlx_calc)

    End Sub
    ''' <summary>
    ''' Sets p_statut on each pls_det row from the records loaded by FillDataPls, in two passes:
    ''' first each plan row is matched against records in its window, then unmatched rows whose slot
    ''' still holds an unclaimed record are marked.
    ''' </summary>
    Public Sub CalcRes()
        Me._uc_calc.ds_recs.rlx_res.Clear()
        If Me._uc_calc.ds_pls.pls_det.Count > 0 Then
            ' The maximum is the row count minus one: with 5 rows the bar's range is 0 to 4, while
            ' each row adds one step.
            Me._TotalOperations = Me._uc_calc.ds_pls.pls_det.Count - 1
            ' Invoke waits for the UI thread, so the range is set before any increment is queued.
            Me.Invoke(Me._SetProgressBarDelegate, New Object() {Me.pb_overall, Me._TotalOperations})
            For Each curr_pls In Me._uc_calc.ds_pls.pls_det
                ' BeginInvoke queues the increment without waiting, so the loop is not held up by
                ' the UI.
                Dim result As IAsyncResult = Me.BeginInvoke(Me._IncreaseProgressBarDelegate, New Object() {Me.pb_overall, 1})
                ' A row with a dt_id of 0 is not evaluated and gets "pas encore".
                If curr_pls.dt_id <> 0 Then
                    ' op0: a record with the same e_id and t_id between t_stime and t_etime
                    ' inclusive makes the row "ok" with the first match's r_dte, and that first
                    ' record is flagged r_statut "ok" so the second pass treats it as used.
                    If curr_pls.pt_option = "op0" Then
                        Dim e_id As Integer = curr_pls.e_id
                        Dim t_id As Integer = curr_pls.t_id
                        Dim s_time As Date = curr_pls.t_stime
                        Dim e_time As Date = curr_pls.t_etime
                        Dim new_res As ds_recs.rlx_resRow = Me._uc_calc.ds_recs.rlx_res.Newrlx_resRow
                        Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                  Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= s_time And q.r_dte <= e_time

                        ' res is a deferred query; Count and ElementAt each run it again over
                        ' rlx_calc.
                        If res.Count > 0 Then
                            curr_pls.p_statut = "ok"
                            curr_pls.r_dte = res.ElementAt(0).r_dte
                            If Me._uc_calc.ds_recs.rlx_calc.Where(Function(m As ds_recs.rlx_calcRow) _
                                                                    m.t_id = t_id And m.e_id = e_id And
                                                                    m.r_dte >= s_time And m.r_dte <= e_time).Count > 0 Then
                                Me._uc_calc.ds_recs.rlx_calc.Where(Function(m As ds_recs.rlx_calcRow) _
                                                                   m.t_id = t_id And m.e_id = e_id And
                                                                   m.r_dte >= s_time And m.r_dte <= e_time).First.r_statut = "ok"
                            End If

                        Else
                            curr_pls.p_statut = "non"
                        End If
                        ' Commits the row edits so that the pls_det rows are left in the Unchanged
                        ' state after each step.
                        Me._uc_calc.ds_pls.pls_det.AcceptChanges()
                    End If
                    ' op1 uses the half-open window from i_dstart up to, but not including,
                    ' i_dend, and flags no record, so its matches can still be reported by other
                    ' rows.
                    If curr_pls.pt_option = "op1" Then
                        Dim e_id As Integer = curr_pls.e_id
                        Dim t_id As Integer = curr_pls.t_id
                        Dim s_time As Date = curr_pls.t_stime
                        Dim e_time As Date = curr_pls.t_etime
                        Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                  Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= curr_pls.i_dstart And q.r_dte < curr_pls.i_dend
                        If res.Count > 0 Then
                            curr_pls.p_statut = "ok"
                            curr_pls.r_dte = res.ElementAt(0).r_dte
                        Else
                            curr_pls.p_statut = "non"
                        End If
                        Me._uc_calc.ds_pls.pls_det.AcceptChanges()
                    End If
                    ' op2 and op3 follow the same rules: a non-empty t_stime to t_etime window is
                    ' searched inclusively and its first match flagged; when the two times are
                    ' equal, the row falls back to the i_dstart to i_dend window without flagging.
                    If curr_pls.pt_option = "op2" Then
                        Dim e_id As Integer = curr_pls.e_id
                        Dim t_id As Integer = curr_pls.t_id
                        Dim s_time As Date = curr_pls.t_stime
                        Dim e_time As Date = curr_pls.t_etime
                        If Not (e_time = s_time) Then
                            Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= s_time And _
                                q.r_dte <= e_time
                            If res.Count > 0 Then
                                curr_pls.p_statut = "ok"
                                curr_pls.r_dte = res.ElementAt(0).r_dte
                                ' First cannot fail here, since res has just found at least one
                                ' row with the same conditions.
                                Me._uc_calc.ds_recs.rlx_calc.First(Function(m As ds_recs.rlx_calcRow) m.t_id = t_id And m.e_id = e_id And
                                                               m.r_dte >= s_time And m.r_dte <= e_time).r_statut = "ok"
                            Else
                                curr_pls.p_statut = "non"
                            End If
                        Else
                            Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= curr_pls.i_dstart And _
                                q.r_dte < curr_pls.i_dend
                            If res.Count > 0 Then
                                curr_pls.p_statut = "ok"
                                curr_pls.r_dte = res.ElementAt(0).r_dte
                            Else
                                curr_pls.p_statut = "non"
                            End If
                        End If

                        Me._uc_calc.ds_pls.pls_det.AcceptChanges()
                    End If
                    ' Handled exactly like op2.
                    If curr_pls.pt_option = "op3" Then
                        Dim e_id As Integer = curr_pls.e_id
                        Dim t_id As Integer = curr_pls.t_id
                        Dim s_time As Date = curr_pls.t_stime
                        Dim e_time As Date = curr_pls.t_etime
                        If Not (e_time = s_time) Then
                            Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= s_time And _
                                q.r_dte <= e_time
                            If res.Count > 0 Then
                                curr_pls.p_statut = "ok"
                                curr_pls.r_dte = res.ElementAt(0).r_dte
                                Me._uc_calc.ds_recs.rlx_calc.First(Function(m As ds_recs.rlx_calcRow) m.t_id = t_id And m.e_id = e_id And
                                                               m.r_dte >= s_time And m.r_dte <= e_time).r_statut = "ok"
                            Else
                                curr_pls.p_statut = "non"
                            End If
                        Else
                            Dim res = From q As ds_recs.rlx_calcRow In Me._uc_calc.ds_recs.rlx_calc _
                                Where q.e_id = e_id And q.t_id = t_id And q.r_dte >= curr_pls.i_dstart And _
                                q.r_dte < curr_pls.i_dend
                            If res.Count > 0 Then
                                curr_pls.p_statut = "ok"
                                curr_pls.r_dte = res.ElementAt(0).r_dte
                            Else
                                curr_pls.p_statut = "non"
                            End If
                        End If
                        Me._uc_calc.ds_pls.pls_det.AcceptChanges()
                    End If
                Else
                    curr_pls.p_statut = "pas encore"
                End If
                ' Checked after each row, so a stop leaves the later rows with the status they had
                ' before and still runs the second pass below.
                If Me._StopCalled Then Exit For
            Next
            'Then for all detail that has defined with option 0 , 2 and 3 we need to define the
            'forgotten ones
            For Each curr_pls In Me._uc_calc.ds_pls.pls_det
                ' Second pass: a row of op0, op2 or op3 not marked "ok" becomes "raté" if any
                ' record with its e_id and t_id lies between i_dstart and i_dend and was not
                ' flagged "ok" by the first pass.
                If curr_pls.dt_id <> 0 Then
                    If curr_pls.pt_option = "op0" Or _
                       curr_pls.pt_option = "op2" Or _
                       curr_pls.pt_option = "op3" Then
                        If curr_pls.p_statut <> "ok" Then
                            For Each curr_rlx In Me._uc_calc.ds_recs.rlx_calc
                                If curr_rlx.t_id = curr_pls.t_id And _
                                curr_rlx.e_id = curr_pls.e_id And _
                                curr_rlx.r_dte >= curr_pls.i_dstart And _
                                curr_rlx.r_dte < curr_pls.i_dend And _
                                curr_rlx.r_statut <> "ok" Then
                                    ' The loop does not stop at a hit, so r_dte ends up as the
                                    ' last such record in table order: records at 08:10 and 08:40
                                    ' leave 08:40.
                                    curr_pls.p_statut = "raté"
                                    curr_pls.r_dte = curr_rlx.r_dte
                                End If
                            Next
                        End If
                    End If
                End If
            Next
            ' This final commit covers the rows changed in the second pass.
            Me._uc_calc.ds_pls.pls_det.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds evts_info by walking rlx_calc in table order and matching each record's t_num
    ''' against the configured events; the walk covers all loaded employees together.
    ''' </summary>
    Public Sub SearchEvents()
        If Me._IdList.Count > 0 Then
            ' An anonymous type with mutable fields holding two tag numbers: tag1 is the last
            ' "tag" record before the current index, and tag2 is the next one after it.
            Dim ev_aff = New With {.tag1 = "", .tag2 = ""}
            ' evts and tags are loaded in full, while only employees in the id list are loaded
            ' into emps.
            Me._uc_calc.ta_evts.Fill(Me._uc_calc.Ds_evnts.evts)
            Dim idstring As String = String.Join(",", Me._IdList.Where(Function(id) Long.TryParse(id, Nothing)).ToArray())
            Dim sql As String = String.Format("SELECT * FROM emps WHERE e_id IN({0})", idstring)
            Dim da_emp As New OleDb.OleDbDataAdapter(sql, My.Settings.conn)
            Me._uc_calc.ta_tags.Fill(Me._uc_calc.Ds_evnts.tags)
            Me._uc_calc.Ds_evnts.emps.Clear()
            da_emp.Fill(Me._uc_calc.Ds_evnts.emps)
            Me._uc_calc.Ds_evnts.evts_info.Clear()

            ev_aff.tag1 = ""
            ev_aff.tag2 = ""
            If Me._uc_calc.ds_recs.rlx_calc.Count <> 0 Then
                If Me._uc_calc.ds_recs.rlx_calc.Item(0).r_type = "tag" Then
                    ev_aff.tag1 = Me._uc_calc.ds_recs.rlx_calc.Item(0).t_num
                End If
            End If
            For index = 0 To Me._uc_calc.ds_recs.rlx_calc.Count - 1
                ' An event matches when the first comma-separated part of ev_comb_num equals the
                ' record's t_num; only the first matching event in table order is used.
                Dim c_evt = From tt As PrireNo.ds_evnts.evtsRow In Me._uc_calc.Ds_evnts.evts _
                            Where tt.ev_comb_num.Split(",")(0) = Me._uc_calc.ds_recs.rlx_calc(index).t_num
                If c_evt.Count > 0 Then
                    Dim row = c_evt.ElementAt(0)
                    ' Type "u" is a single-record event and is recorded from this record alone.
                    If row.ev_type = "u" Then
                        Dim newevts_info As PrireNo.ds_evnts.evts_infoRow = Me._uc_calc.Ds_evnts.evts_info.Newevts_infoRow
                        With newevts_info
                            .e_id = Me._uc_calc.ds_recs.rlx_calc(index).e_id
                            .ev_dte = Me._uc_calc.ds_recs.rlx_calc(index).r_dte
                            .ev_name = c_evt.ElementAt(0).ev_name
                            .ev_desc = c_evt.ElementAt(0).ev_desc
                            Dim i As Integer = 0
                            ev_aff.tag2 = ""
                            ' Finds the nearest following "tag" record; if there is none, tag2
                            ' stays empty.
                            For i = index + 1 To Me._uc_calc.ds_recs.rlx_calc.Count - 1
                                If Me._uc_calc.ds_recs.rlx_calc(i).r_type = "tag" Then
                                    ev_aff.tag2 = Me._uc_calc.ds_recs.rlx_calc(i).t_num
                                    Exit For
                                End If
                            Next i
                            ' Val of an empty or non-numeric tag2 is 0, so no lookup is made then.
                            ' Single throws unless exactly one tags row has that t_num.
                            If index <> Me._uc_calc.ds_recs.rlx_calc.Count - 1 And Val(ev_aff.tag2) <> 0 Then
                                .t_2_id = Me._uc_calc.Ds_evnts.tags.Single(Function(tt As ds_evnts.tagsRow) tt.t_num = ev_aff.tag2).t_id
                            Else
                                .t_2_id = 0
                            End If
                            ' At index 0 there is no earlier record, so t_id is 0; otherwise tag1
                            ' is looked up and, as with Single above, must match exactly one tag.
                            If index <> 0 AndAlso ev_aff.tag1 <> "" Then
                                .t_id = Me._uc_calc.Ds_evnts.tags.Single(Function(tt As ds_evnts.tagsRow) tt.t_num = ev_aff.tag1).t_id
                            Else
                                .t_id = 0
                            End If
                            Me._uc_calc.Ds_evnts.evts_info.Addevts_infoRow(newevts_info)
                        End With

                    ElseIf row.ev_type = "c" AndAlso index < Me._uc_calc.ds_recs.rlx_calc.Count - 1 Then
                        ' Type "c" is a two-record event: the next record's t_num must equal the
                        ' second part of ev_comb_num, which must therefore contain a comma. The
                        ' guard against the last record keeps index + 1 in range.
                        Dim t1 As String = Me._uc_calc.ds_recs.rlx_calc(index + 1).t_num
                        Dim t2 As String = row.ev_comb_num.Split(",")(1)
                        If t1 = t2 Then
                            Dim newevts_info As PrireNo.ds_evnts.evts_infoRow = Me._uc_calc.Ds_evnts.evts_info.Newevts_infoRow
                            With newevts_info
                                .e_id = Me._uc_calc.ds_recs.rlx_calc(index).e_id
                                .ev_dte = Me._uc_calc.ds_recs.rlx_calc(index).r_dte
                                .ev_name = c_evt.ElementAt(0).ev_name
                                .ev_desc = c_evt.ElementAt(0).ev_desc
                                ev_aff.tag2 = ""
                                For i = index + 1 To Me._uc_calc.ds_recs.rlx_calc.Count - 1
                                    If Me._uc_calc.ds_recs.rlx_calc(i).r_type = "tag" Then
                                        ev_aff.tag2 = Me._uc_calc.ds_recs.rlx_calc(i).t_num
                                        Exit For
                                    End If
                                Next i
                                If index <> Me._uc_calc.ds_recs.rlx_calc.Count - 1 And Val(ev_aff.tag2) <> 0 Then
                                    .t_2_id = Me._uc_calc.Ds_evnts.tags.Single(Function(tt As ds_evnts.tagsRow) tt.t_num = ev_aff.tag2).t_id
                                Else
                                    .t_2_id = 0
                                End If
                                If index <> 0 AndAlso ev_aff.tag1 <> "" Then
                                    .t_id = Me._uc_calc.Ds_evnts.tags.Single(Function(tt As ds_evnts.tagsRow) tt.t_num = ev_aff.tag1).t_id
                                Else
                                    .ev_before = CStr(0)
                                End If
                                Me._uc_calc.Ds_evnts.evts_info.Addevts_infoRow(newevts_info)
                            End With
                        End If
                    End If
                End If
                ' Updated after the event checks, so tag1 refers to a record before the next
                ' index.
                If Me._uc_calc.ds_recs.rlx_calc(index).r_type = "tag" Then
                    ev_aff.tag1 = Me._uc_calc.ds_recs.rlx_calc(index).t_num
                End If
            Next index
            ' Commits all the evts_info additions together with the tables loaded above.
            Me._uc_calc.Ds_evnts.AcceptChanges()
        End If
    End Sub

#End Region

#Region "Thread routine"
    ''' <summary>
    ''' This method should not update any ui aspect. just setups a complex work 
    ''' that the gui thread could not handle. after every thing ready copy the 
    ''' final result in data set. where the gui will use it to update several gui 
    ''' aspects
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DoCalcRound()
        ' The order matters: AfficheDetails gets ds_pls and the period before CalcRes reads
        ' pls_det, FillDataPls fills rlx_calc before CalcRes and SearchEvents read it, and the
        ' filter and the close are invoked only once the data is final.
        Me._uc_pls.Ids = Me._IdList
        ' esi is the layout item whose caption shows the current stage; Invoke runs ChangeText on
        ' the UI thread and waits for it.
        Me.Invoke(Me._ChangeTextDelegate, New Object() {Me.esi, "Récuperation des données!"})
        Me._uc_pls.AfficheDetails(Me._uc_calc.ds_pls, _D1, _D2)
        FillDataPls(Me._D1, Me._D2)
        Me.Invoke(Me._ChangeTextDelegate, New Object() {Me.esi, "Calcul en cours!"})
        CalcRes()
        SearchEvents()
        ' Both calls wait on the UI thread; ThreadHasFinish closes the form, so it must come last.
        Me.Invoke(Me._ThreadSetFilterDelegate)
        Me.Invoke(Me._ThreadHasFinishedDelegate)
    End Sub
    ''' <summary>
    ''' Filters the t_time column to D1 through D2 inclusive only when the period spans different
    ''' days and D2 has a time part; otherwise an empty FilterInfo removes any filter. Example: D1
    ''' on one day at 08:00 and D2 the next day at 17:30 gives the filter, while D2 at 00:00:00
    ''' clears it.
    ''' </summary>
    Private Sub SetFiler()
        If (Me._D1.Date <> Me._D2.Date) AndAlso Me._D2.ToString("HH:mm:ss") <> "00:00:00" Then
            ' Dates are written as #...# literals in the grid's filter expression, using a fixed
            ' year-month-day format.
            Me._uc_calc.gv_calc.Columns("t_time").FilterInfo = _
             New DevExpress.XtraGrid.Columns.ColumnFilterInfo _
                 (String.Format("[t_time] >= #{0:yyyy-MM-dd HH:mm:ss}# " & _
                              "And [t_time] <= #{1:yyyy-MM-dd HH:mm:ss}#", Me._D1, Me._D2))
        Else
            Me._uc_calc.gv_calc.Columns("t_time").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Only raises the flag; the worker notices it after the current row in CalcRes.
    ''' </summary>
    Private Sub btn_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stop.Click
        Me._StopCalled = True
    End Sub
End Class
