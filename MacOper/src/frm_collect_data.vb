' Runs a record transfer on a background thread while a modal dialog shows its progress. Creating
' the form's handle starts DoCollect, which pulls each record from the cpn_comm object, adds the
' records not marked ignored, then saves them. Every control update goes back to the UI thread
' through Invoke and the delegates below. The form refuses to close until _CanClose is set, either
' by the finish callback, which also sets DialogResult to OK, or by the error handler.
Imports DevExpress.XtraEditors

Public Class frm_collect_data
    Private _rec_num As Integer
    Private _Comm As New cpn_comm
    Private _tot_recs As Integer
    Private _mac_num() As Char
    Private _CanClose As Boolean = False
    Private _CalcThread As System.Threading.Thread

#Region " Boilerplate for invoke"
    Private Delegate Sub SetProgressBarDelegateHandler(ByVal pgb As ProgressBarControl, ByVal value As Integer)
    Private _SetProgressBarDelegate As New SetProgressBarDelegateHandler(AddressOf SetProgressBar)
    Private Delegate Sub IncreaseProgressBarDelegateHandler(ByVal pgb As ProgressBarControl, ByVal value As Integer)
    Private _IncreaseProgressBarDelegate As New IncreaseProgressBarDelegateHandler(AddressOf IncreaseProgressBar)
    Private Delegate Sub ThreadHasFinishDelegateHandler()
    Private _ThreadHasFinishedDelegate As New ThreadHasFinishDelegateHandler(AddressOf ThreadHasFinish)

#End Region



    Public Sub New(ByVal com As cpn_comm)

        InitializeComponent()
        _Comm = com
        Me.BringToFront()
    End Sub
    Public Sub New(ByVal rec_n As Integer)
        InitializeComponent()
        _rec_num = rec_n
        Me.BringToFront()
    End Sub

    Public Property Comm() As cpn_comm
        Get
            Return _Comm
        End Get
        Set(ByVal value As cpn_comm)
            _Comm = value
        End Set
    End Property
    ''' <summary>
    ''' Runs on the UI thread via Invoke. It also caches the record total that the worker's loop
    ''' uses as its upper bound, so it must run before that loop.
    ''' </summary>
    Private Sub SetProgressBar(ByVal pgb As ProgressBarControl, ByVal value As Integer)
        _mac_num = _Comm.ToString.ToCharArray
        _tot_recs = _Comm.rec_n
        pgb.Properties.Maximum = value
        pgb.Position = 0
    End Sub




    Private Sub IncreaseProgressBar(ByVal pgb As ProgressBarControl, ByVal value As Integer)
        pgb.Increment(value)
    End Sub
    ''' <summary>
    ''' Setting DialogResult on a modal form closes it, which raises FormClosing with _CanClose
    ''' already True.
    ''' </summary>
    Private Sub ThreadHasFinish()
        _CanClose = True
        Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

    Private Sub frm_collect_data_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If _CanClose Then
            ' The worker may still be returning from its final Invoke, and aborting it raises the
            ' ThreadAbortException that DoCollect swallows.
            If _CalcThread IsNot Nothing AndAlso _CalcThread.IsAlive Then
                _CalcThread.Abort()
                _CalcThread = Nothing
            End If
        Else
            e.Cancel = True
            Exit Sub
        End If

    End Sub
    Public Sub DoCollect()
        Dim idx As Integer
        Dim valu As cpn_comm.RecData
        Try


            _CanClose = False
            Threading.Thread.Sleep(10)
            If Not _Comm Is Nothing Then
                Me.Invoke(_SetProgressBarDelegate, New Object() {Me.prc, _Comm.rec_n})
                ' Invoke is synchronous, so _tot_recs is already set when this loop begins, and
                ' record indexes start at 1.
                For idx = 1 To _tot_recs
                    valu = _Comm.GetRecData(idx)
                    ' Ignored records do not advance the bar, so with rec_n of 5 and two ignored
                    ' records the bar stops at 3 of 5.
                    If Not valu.rIgnore Then
                        _Comm.AddRecords(valu.rString)
                        Me.Invoke(_IncreaseProgressBarDelegate, New Object() {Me.prc, 1})
                        Threading.Thread.Sleep(10)
                    End If
                Next
                _Comm.SaveRlx()
                Me.Invoke(_ThreadHasFinishedDelegate)
            End If
        Catch ex As Threading.ThreadAbortException
            ' FormClosing ends the worker once it has finished: no error.
        Catch ex As Exception
            ' The message box is shown from the worker thread, and setting _CanClose afterwards
            ' lets the user close the form with DialogResult left unset.
            MessageBox.Show(ex.Message)
            _CanClose = True
        End Try
    End Sub
    Public Sub DoCollect2()
        Dim idx As Integer
        Dim valu As cpn_comm.RecData
        Try


            _CanClose = False
            Threading.Thread.Sleep(10)
            If Not _Comm Is Nothing Then
                ' DoCollect2 differs from DoCollect only in sizing the bar from the constructor's
                ' rec_n and in having no separate abort handler. Its loop bound still comes from
                ' _Comm.rec_n.
                Me.Invoke(_SetProgressBarDelegate, New Object() {Me.prc, _rec_num})
                For idx = 1 To _tot_recs
                    valu = _Comm.GetRecData(idx)
                    If Not valu.rIgnore Then
                        _Comm.AddRecords(valu.rString)
                        Me.Invoke(_IncreaseProgressBarDelegate, New Object() {Me.prc, 1})
                        Threading.Thread.Sleep(10)
                    End If
                Next
                _Comm.SaveRlx()
                Me.Invoke(_ThreadHasFinishedDelegate)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            _CanClose = True
        End Try
    End Sub

    Private Sub _HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        ' The worker starts only after the handle exists, so its Invoke calls have a window to
        ' marshal to. Comm must therefore be assigned before the form is shown.
        _CalcThread = New Threading.Thread(AddressOf DoCollect)
        _CalcThread.Priority = Threading.ThreadPriority.AboveNormal
        _CalcThread.Start()
    End Sub
End Class
