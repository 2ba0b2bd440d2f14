''' <summary>
''' Loads one user's settings rows and the full interface table through table adapters, keeps the
''' user's id, manager flag, user row and interface table as properties, and by default writes the
''' id and manager flag to application settings. Later code reads those saved settings, so the
''' settings write is what carries the manager flag onward.
''' </summary>
Public Class UserManagementClass

    Public Property UserId As Integer
    Public Property IsBoss As Boolean
    Public Property UserInfoRow As ds_su.syrevan_userRow
    Public Property UserAccessInfo As ds_su.syrevan_intrfDataTable

    ''' <summary>
    ''' Missing arguments are created fresh. Passing ds lets the caller keep the syrevan_ui rows filled
    ''' here.
    ''' </summary>
    Public Sub New(u_id As Integer,
                   Optional ds As ds_su = Nothing,
                   Optional ta_syrevan_ui As ds_suTableAdapters.syrevan_uiTableAdapter = Nothing,
                   Optional ta_syrevan_user As ds_suTableAdapters.syrevan_userTableAdapter = Nothing,
                   Optional ta_syrevan_intrf As ds_suTableAdapters.syrevan_intrfTableAdapter = Nothing,
                   Optional SaveToSetting As Boolean = True
                  )

        If ds Is Nothing Then ds = New ds_su
        If ta_syrevan_ui Is Nothing Then ta_syrevan_ui = New ds_suTableAdapters.syrevan_uiTableAdapter
        If ta_syrevan_user Is Nothing Then ta_syrevan_user = New ds_suTableAdapters.syrevan_userTableAdapter
        If ta_syrevan_intrf Is Nothing Then ta_syrevan_intrf = New ds_suTableAdapters.syrevan_intrfTableAdapter


        ' FillBy loads only this user's syrevan_ui rows, while Fill loads the whole syrevan_intrf
        ' table without any filter.
        ta_syrevan_ui.FillBy(ds.syrevan_ui, u_id)
        ta_syrevan_intrf.Fill(ds.syrevan_intrf)
        Me.UserInfoRow = ta_syrevan_user.GetDataById(u_id).FirstOrDefault
        Me.UserId = u_id
        ' When no user row matches u_id, IsBoss keeps its default of False.
        If Me.UserInfoRow IsNot Nothing Then
            Me.IsBoss = Me.UserInfoRow.is_boss
        End If
        Me.UserAccessInfo = ds.syrevan_intrf

        If SaveToSetting Then
            With My.Settings
                .UserId = u_id
                ' An id of -1 is always saved as a manager. Any other id saves the loaded flag,
                ' which is False when no user row was found.
                .IsBoss = If(u_id = -1, True, Me.IsBoss)
                .Save()
            End With
        End If

    End Sub

End Class
