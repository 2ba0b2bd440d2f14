' Collects records on a worker thread while a progress bar tracks them. The thread starts once the
' window handle exists, reads each record index from the shared comm object, adds those not
' flagged ignored, then calls UpdateData. Every UI change goes through Invoke so it runs on the
' form's thread. The form refuses to close until the thread reports success (OK) or failure
' (Abort) by setting _CanClose.
Imports System.Threading

Public Class frm_collect_data
    Private _Comm As New cpn_comm
    Private _tot_recs As Integer
    Private _mac_num() As Char
    ''' <summary>
    ''' Set only by the completion paths; until then FormClosing cancels every close attempt.
    ''' </summary>
    Private _CanClose As Boolean = False

    Private _MainForm As frm_main

    Public Sub New(com As cpn_comm)
        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        _Comm = com
        BringToFront()
    End Sub

    Public Property Comm As cpn_comm
        Get
            Return _Comm
        End Get

        Set(value As cpn_comm)
            _Comm = value

        End Set
    End Property

    ''' <summary>
    ''' Besides setting the bar's range, this caches the record count in _tot_recs, which
    ''' DoCollect's loop reads, so it must run before that loop.
    ''' </summary>
    Private Sub SetProgressBar(pgb As DevExpress.XtraEditors.ProgressBarControl, value As Integer)

        _mac_num = _Comm.ToString.ToCharArray

        _tot_recs = _Comm.rec_n

        pgb.Properties.Maximum = value

        pgb.Position = 0
    End Sub

    Private Sub IncreaseProgressBar(pgb As DevExpress.XtraEditors.ProgressBarControl, value As Integer)
        pgb.Increment(value)
    End Sub

    Private Sub ThreadHasFinish()
        _CanClose = True

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Once closing is allowed, a still-running worker is aborted so it cannot go on touching the
    ''' form.
    ''' </summary>
    Private Sub frm_collect_data_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If _CanClose = True Then
            If _CalcThread IsNot Nothing AndAlso _CalcThread.IsAlive Then
                _CalcThread.Abort()
                _CalcThread = Nothing
            End If
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Typed delegates let the worker thread pass arguments through Invoke.
    ''' </summary>
    Private _SetProgressBarDelegate As New SetProgressBarDelegateHandler(AddressOf SetProgressBar)
    Private Delegate Sub SetProgressBarDelegateHandler(pgb As DevExpress.XtraEditors.ProgressBarControl, value As Integer)
    Private _IncreaseProgressBarDelegate As New IncreaseProgressBarDelegateHandler(AddressOf IncreaseProgressBar)
    Private Delegate Sub IncreaseProgressBarDelegateHandler(pgb As DevExpress.XtraEditors.ProgressBarControl, value As Integer)
    Private _ThreadHasFinishedDelegate As New ThreadHasFinishDelegateHandler(AddressOf ThreadHasFinish)
    Private Delegate Sub ThreadHasFinishDelegateHandler()

    Private _CalcThread As Thread

    Sub DoCollect()
        _CanClose = False

        Thread.Sleep(10)

        Dim rd As cpn_comm.RecData

        Try
            ' With rec_n = 5, Maximum becomes 5 and _tot_recs becomes 5, so five increments fill
            ' the bar.
            Me.Invoke(_SetProgressBarDelegate, prc, _Comm.rec_n)

            For i = 1 To _tot_recs
                rd = _Comm.GetRecData(i)

                If rd.rIgnore = False Then
                    _Comm.AddRecords(rd.rString)
                    ' Skipped records move the bar too, so it reaches Maximum at the end.
                    Me.Invoke(_IncreaseProgressBarDelegate, prc, 1)
                    Thread.Sleep(10)
                Else
                    Me.Invoke(_IncreaseProgressBarDelegate, prc, 1)
                End If

            Next
            _Comm.UpdateData()
        Catch ex As Exception When Not TypeOf ex Is ThreadAbortException
            Me.Invoke(New Windows.Forms.MethodInvoker(Sub()
                                                          _CanClose = True
                                                          Me.DialogResult = Windows.Forms.DialogResult.Abort
                                                      End Sub))
            Return
        End Try

        Me.Invoke(_ThreadHasFinishedDelegate)
    End Sub

    Private Sub _HandleCreated(sender As Object, e As System.EventArgs) Handles MyBase.HandleCreated
        ' The thread starts here because Invoke needs the handle to exist.
        _CalcThread = New Thread(AddressOf DoCollect)
        _CalcThread.Priority = ThreadPriority.AboveNormal
        _CalcThread.Start()
    End Sub


End Class
