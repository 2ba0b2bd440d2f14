Imports PrireNo.ds_itinerary

Public Class frm_affect_path

#Region " PROPERTIES "

    ''' <summary>
    ''' utilise pour insertion du chemin
    ''' </summary>
    ''' <remarks></remarks>
    Private _position As Integer = 0
    ''' <summary>
    ''' Not read or written anywhere else in this form; callers set and read it through this
    ''' property.
    ''' </summary>
    Public Property position() As Integer
        Get
            Return _position
        End Get
        Set(ByVal value As Integer)
            _position = value
        End Set
    End Property


    ''' <summary>
    ''' id du chemin
    ''' </summary>
    ''' <remarks></remarks>
    Private _p_id As Integer = 0
    ''' <summary>
    ''' Kept in step with the selected grid row by bs_paths_PositionChanged, and written into the
    ''' new it2paths row by saveData.
    ''' </summary>
    Public Property p_id() As Integer
        Get
            Return _p_id
        End Get
        Set(ByVal value As Integer)
            _p_id = value
        End Set
    End Property

    ''' <summary>
    ''' id de l'itinéraire
    ''' </summary>
    ''' <remarks></remarks>
    Private _i_id As Integer
    ''' <summary>
    ''' Used by btn_valid_Click to look for start-time clashes; saveData takes its itinerary id as a
    ''' parameter instead.
    ''' </summary>
    Public Property i_id() As Integer
        Get
            Return _i_id
        End Get
        Set(ByVal value As Integer)
            _i_id = value
        End Set
    End Property

    Private _isFirstPath As Boolean = False
    ''' <summary>
    ''' Must be set before the form loads, because the Load handler copies it once into the
    ''' read-only state of ed_pstart.
    ''' </summary>
    Public Property isFirstPath() As Boolean
        Get
            Return _isFirstPath
        End Get
        Set(ByVal value As Boolean)
            _isFirstPath = value
        End Set
    End Property

    ''' <summary>
    ''' Its backing field is declared in the VALIDATION region and is also set by MinPStart.
    ''' </summary>
    Public Property pMinstart() As Integer
        Get
            Return _pMinstart
        End Get
        Set(ByVal value As Integer)
            _pMinstart = value
        End Set
    End Property

#End Region

#Region " SAVE DATA "

    Public Sub saveData(ByVal i_id As Integer)
        Dim row As it2pathsRow
        row = Me.Ds_itinerary.it2paths.NewRow
        row.i_id = i_id
        row.p_id = Me._p_id
        ' Stores the start as minutes since midnight, e.g. 01:30 gives 30 + 1*60 = 90.
        row.p_start = Me.ed_pstart.Time.Minute + Me.ed_pstart.Time.Hour * 60
        Me.Ds_itinerary.it2paths.Addit2pathsRow(row)
        ' Writes only this row to the database; AcceptChanges then marks the whole dataset as
        ' unchanged.
        Me.ta_it2paths.Update(row)
        Me.Ds_itinerary.AcceptChanges()
    End Sub
#End Region

#Region " Loading "
    Private Sub frm_affect_path_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ta_paths.Fill(Me.Ds_paths.paths)
        Me.ed_pstart.Properties.ReadOnly = Me._isFirstPath
    End Sub
#End Region

#Region " VALIDATION "

    ''' <summary>
    ''' utilise pour la validation : 
    ''' doit etre < _pmintstart
    ''' </summary>
    ''' <remarks></remarks>
    Private _pMinstart As Integer
    Private _vr_min_length As New PathValidationRule()

    ''' <summary>
    ''' Call this before btn_valid_Click, which hands _pMinstart to the validation rule through the
    ''' editor's Tag. A pstart of -1 passes through as -1; otherwise, e.g. length 45 and start 60
    ''' give 105.
    ''' </summary>
    Public Sub MinPStart(ByVal pathLength As Integer, ByVal pstart As Integer)
        If pstart = -1 Then
            _pMinstart = -1
        Else
            _pMinstart = pathLength + pstart
        End If
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        'definition validation
        Me.ed_pstart.Tag = Me._pMinstart
        Me.vp_it_paths.SetValidationRule(ed_pstart, _vr_min_length)
        If Me.vp_it_paths.Validate Then
            Dim res As Nullable(Of Boolean)
            'test si l'id chemin peut s'inserer dans l'itinéraire
            res = Me.ta_it2paths.FindPstart(_i_id, ed_pstart.Time.Minute + ed_pstart.Time.Hour * 60) > 0
            If res = True Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Impossible d avoir 2 chemins avec le même temps de départ")
            Else
                ' Only closes the dialog with OK; no row is stored here.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
#End Region

#Region " SELECTED ROW "
    Private Sub bs_paths_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_paths.PositionChanged
        ' The list position is used directly as an index into the paths table (Mono also reports
        ' the empty list's position, -1).
        If Me.bs_paths.Position >= 0 Then Me._p_id = Me.Ds_paths.paths(Me.bs_paths.Position).p_id
    End Sub
#End Region

End Class
