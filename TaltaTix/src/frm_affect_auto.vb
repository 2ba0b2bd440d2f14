' Walks the records of a CPN_COMM on a background thread and adds a tag row for each record number
' not yet in its tag table, showing progress as it goes. The worker starts once the window handle
' exists and reaches the UI only through Invoke with the delegates below. The form refuses to
' close until the worker reports completion, which sets the dialog result to OK.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting


Public Class frm_affect_auto

    Private _Comm As New CPN_COMM
    Private _tot_recs As Integer
    Private _mac_num() As Char
    Private _CanClose As Boolean = False

    Private _MainForm As frm_main
    Private _CalcThread As System.Threading.Thread

#Region "Delegate for Thread"
    Private _SetProgressBarDelegate As New SetProgressBarDelegateHandler(AddressOf SetProgressBar)
    Private _IncreaseProgressBarDelegate As New IncreaseProgressBarDelegateHandler(AddressOf IncreaseProgressBar)
    Private _ThreadHasFinishedDelegate As New ThreadHasFinishDelegateHandler(AddressOf ThreadHasFinish)
#End Region

    Sub New(ByVal com As CPN_COMM)
        InitializeComponent()
        _Comm = com
        Me.BringToFront()
    End Sub

    Public Property Comm() As CPN_COMM
        Get
            Return _Comm
        End Get
        Set(ByVal value As CPN_COMM)
            _Comm = value
        End Set
    End Property
    Private Delegate Sub SetProgressBarDelegateHandler(ByVal pgb As ProgressBarControl, ByVal value As Integer)
    Private Sub SetProgressBar(ByVal pgb As ProgressBarControl, ByVal value As Integer)
        _mac_num = _Comm.ToString.ToCharArray
        ' Invoke blocks until this runs, so the loop bound in DoAffect is already taken from rec_n
        ' when the loop starts.
        _tot_recs = _Comm.rec_n
        pgb.Properties.Maximum = value
        pgb.Position = 0
    End Sub

    Private Delegate Sub IncreaseProgressBarDelegateHandler(ByVal pgb As ProgressBarControl, ByVal value As Integer)
    Private Sub IncreaseProgressBar(ByVal pgb As ProgressBarControl, ByVal value As Integer)
        pgb.Increment(value)
    End Sub

    Private Delegate Sub ThreadHasFinishDelegateHandler()
    Private Sub ThreadHasFinish()
        _CanClose = True
        ' Setting DialogResult on a modal form closes it, and the flag set just before lets
        ' FormClosing accept that close.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frm_collect_data_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (_CanClose) Then
            If _CalcThread IsNot Nothing AndAlso _CalcThread.IsAlive Then
                _CalcThread.Abort()
                _CalcThread = Nothing
            End If
        Else
            ' Any close before the worker finishes, including one by the user, is cancelled.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Reads every record's tag number and adds the numbers not yet among the checkpoints (named by
    ''' their number), then saves the checkpoints.
    ''' </summary>
    Private Sub DoAffect()
        Me.Invoke(_SetProgressBarDelegate, New Object() {Me.prc, _Comm.rec_n})
        ' Records are numbered from 1; ignored ones are skipped and do not advance the bar, so
        ' with 10 records and 2 ignored it stops at 8 of 10.
        For idx As Integer = 1 To _tot_recs
            Dim valu As cpn_comm.RecData = _Comm.GetRecData(idx)
            If Not valu.rIgnore Then
                Dim num As String = _Comm.Str2Num(valu.rString).ToString()
                ' Rows are added at once, so two records giving 42 add only one row; the number
                ' fills both of the first two columns.
                If Not _Comm.ds_tags.tags.Any(Function(r) r.t_num = num) Then _Comm.ds_tags.tags.AddtagsRow(num, num, "")
                Me.Invoke(_IncreaseProgressBarDelegate, New Object() {Me.prc, 1})
            End If
        Next
        _Comm.UpdateTags()
        Me.Invoke(_ThreadHasFinishedDelegate)
    End Sub

    ''' <summary>
    ''' Invoke needs the window handle, so the worker starts once it exists.
    ''' </summary>
    Private Sub _HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        _CalcThread = New Thread(AddressOf DoAffect)
        _CalcThread.Start()
    End Sub

    Private Sub frm_affect_auto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
