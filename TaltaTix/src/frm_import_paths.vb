''' <summary>
''' Modal picker over the paths table: the table is filled when the form loads, every move of
''' bs_paths copies the chosen row into three private fields, and OK closes the dialog only when a
''' row is current. Callers should check for an OK result before reading path_lib, path_desc and
''' p_id.
''' </summary>
Public Class frm_import_paths

    Private _path_lib As String
    Private _path_desc As String
    Private _p_id As Integer

    Public Property path_lib() As String
        Get
            Return _path_lib
        End Get
        Set(ByVal value As String)
            _path_lib = value
        End Set
    End Property
    Public Property path_desc() As String
        Get
            Return _path_desc
        End Get
        Set(ByVal value As String)
            _path_desc = value
        End Set
    End Property

    Public Property p_id() As Integer
        Get
            Return _p_id
        End Get
        Set(ByVal value As Integer)
            _p_id = value
        End Set
    End Property

    Private Sub frm_import_paths_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ta_paths.Fill(Me.Ds_dtype.paths)
    End Sub

    Private Sub bs_paths_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bs_paths.PositionChanged
        ' Position indexes the table directly, so it names the shown row only while bs_paths has
        ' no Sort or Filter (Mono also reports the empty list's position, -1).
        If Me.bs_paths.Position < 0 Then Return
        ' All three fields are read from the same row so they describe one path. When the position
        ' is -1 they keep their earlier values, Nothing or 0 at first.
        _path_lib = Me.Ds_dtype.paths.Item(Me.bs_paths.Position).p_lib
        _path_desc = Me.Ds_dtype.paths.Item(Me.bs_paths.Position).p_desc
        _p_id = Me.Ds_dtype.paths.Item(Me.bs_paths.Position).p_id
    End Sub

    Private Sub bn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_cancel.Click
        ' Setting DialogResult closes the modal form but leaves the fields as last selected.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' With no current row, for example an empty table, the click does nothing and the dialog
        ' stays open.
        If Me.bs_paths.Current IsNot Nothing Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub
End Class
