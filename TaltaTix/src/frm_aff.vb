''' <summary>
''' Dialog that gathers a time and a tolerance from two time editors and writes them, with the held
''' p_id and t_id, into a dd1Row through Form2Rows. The OK button closes the dialog only when
''' validator vp reports no invalid controls, while Cancel always closes it. first_tag must be set
''' before the form loads to lock the time editor at zero.
''' </summary>
Public Class frm_aff
    Private _isFirstTag As Boolean = False

    Public Property isFirstTag() As Boolean
        Get
            Return _isFirstTag
        End Get
        Set(ByVal Value As Boolean)
            _isFirstTag = Value
        End Set
    End Property

    Public Sub Form2Rows(ByVal nr As PrireNo.ds_paths.dd1Row)
        nr.p_id = p_id
        nr.t_id = _t_id
        nr.pt_order = -1
        ' Editor time becomes total minutes and seconds are dropped, so 2:15 gives 135.
        nr.pt_dtime = ed_dtime.Time.Minute + ed_dtime.Time.Hour * 60
        nr.pt_tol = ed_tol.Time.Minute + ed_tol.Time.Hour * 60
    End Sub

    Private _t_id As Integer = 0
    Public Property t_id() As Integer
        Get
            Return _t_id
        End Get
        Set(ByVal Value As Integer)
            _t_id = Value
        End Set
    End Property
    Private _p_id As Integer = 0
    Public Property p_id() As Integer
        Get
            Return _p_id
        End Get
        Set(ByVal Value As Integer)
            _p_id = Value
        End Set
    End Property

    Private _first_tag As Boolean = False
    Public Property first_tag() As Boolean
        Get
            Return _first_tag
        End Get
        Set(ByVal Value As Boolean)
            _first_tag = Value
        End Set
    End Property

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        vp.Validate()
        ' Any failing control leaves DialogResult unset, keeping the dialog open.
        If vp.GetInvalidControls.Count = 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub


    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frm_aff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ed_dtime.Properties.ReadOnly = first_tag
        If first_tag Then
            ' Fixed at zero so Form2Rows stores 0 minutes.
            ed_dtime.EditValue = "0:00"
        End If
    End Sub
End Class
