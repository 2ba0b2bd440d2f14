' Declares this form's private state fields, with flags starting False, several ids at zero and
' the option name empty.
Imports DevExpress.XtraGrid.Views.Grid
Imports PrireNo
Imports CRDal

Partial Public Class frm_affect_tags
    Private _isModif As Boolean = False

    Private _position As Integer
    Private _t_id As Integer = 0
    Private _old_t_id As Integer = 0
    Private _p_id As Integer
    Private _isFirstTag As Boolean = False
    Private _nameOption As String = ""

    ''' <summary>
    ''' InitializeComponent runs first so the form's controls exist before any later code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
