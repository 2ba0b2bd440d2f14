Imports DevExpress
Imports DevExpress.XtraEditors

Public Class frm_userrights
    ''' <summary>
    ''' Sets up the user lookup, loads users and interfaces into ds, and keeps the rights grid
    ''' disabled until ed_usr has a user with a nonzero id.
    ''' </summary>
    Private Sub frm_userrights_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        XLookUpEdit.xSimple(ed_usr)
        ta_syrevan_user.Fill(ds.syrevan_user)
        ta_syrevan_intrf.Fill(ds.syrevan_intrf)
        gc_rights.Enabled = False
    End Sub

    ''' <summary>
    ''' Rebuilds the cv/ce columns of every interface row for the chosen user. Id 0 clears all
    ''' rights and disables the password button, grid and save. Delete is also disabled for the id
    ''' held in My.Settings.UserId.
    ''' </summary>
    Private Sub ed_usr_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles ed_usr.EditValueChanged
        If ed_usr.EditValue IsNot Nothing Then
            Dim uid As Integer = ed_usr.EditValue
            ' Of this object, only IsBoss is read below, for the boss checkbox.
            Dim um As New UserManagementClass(uid, Me.ds, ta_syrevan_ui, ta_syrevan_user, ta_syrevan_intrf, False)
            For Each r As ds_su.syrevan_intrfRow In ds.syrevan_intrf
                ' Example: si_lib "op_x" always gets cv 2. Any other row gets 0 for user 0 and
                ' can_view otherwise. The click handler never changes a cv of 2.
                r.cv = If(r.si_lib.StartsWith("op_"), 2, If(uid = 0, 0, r.can_view))
                r.ce = If(uid = 0, 0, r.can_edit)
            Next
            gv_rights.RefreshData()
            btn_psw.Enabled = Not uid = 0
            gc_rights.Enabled = btn_psw.Enabled
            With ed_usr
                XButtonEdit.xButtonFromTag(ed_usr, "save").Enabled = Not uid = 0
                XButtonEdit.xButtonFromTag(ed_usr, "del").Enabled = (My.Settings.UserId <> uid) AndAlso Not uid = 0
            End With
            ed_sa.Checked = (uid <> 0) AndAlso um.IsBoss
        End If
    End Sub

    Private Sub btn_psw_Click(sender As System.Object, e As System.EventArgs) Handles btn_psw.Click
        Dim frm As New frm_chgpsw(ed_usr.EditValue, False)
        frm.ShowDialog()
    End Sub

    Private Sub ed_usr_Properties_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_usr.Properties.ButtonClick
        Select Case e.Button.Tag
            Case "save"
                ' Deletes all stored rights of the user, then builds one new syrevan_ui row per
                ' interface and writes the whole table with a single Update.
                If ed_usr.EditValue IsNot Nothing AndAlso Not ed_usr.EditValue = 0 Then
                    'Reset Rights Table
                    Dim lSel As Integer = ed_usr.EditValue
                    ta_syrevan_ui.DeleteUser(lSel)
                    bs_syrevan_ui.EndEdit()
                    ds.syrevan_ui.AcceptChanges()
                    Dim luir As New ds_su.syrevan_uiDataTable
                    For Each r As ds_su.syrevan_intrfRow In ds.syrevan_intrf
                        Dim nr As ds_su.syrevan_uiRow = luir.Newsft_uiRow
                        nr.u_id = lSel : nr.si_id = r.si_id
                        ' A checked boss box forces cv and ce to 1 on every interface row in ds,
                        ' so every right is stored as granted.
                        If ed_sa.Checked Then
                            r.cv = 1 : r.ce = 1
                        End If
                        ' A granted right stores a value derived from both ids, and a denied one
                        ' stores 0. Example: user 2 and interface 4 give view 2*4*3-19 = 5 and
                        ' edit 2*4*5-17 = 23. Only cv = 1 counts, so a cv of 2 stores view 0.
                        Dim ucv As Integer = lSel * nr.si_id * 3 - 19
                        Dim uce As Integer = lSel * nr.si_id * 5 - 17
                        nr.sui_view = If(r.cv = 1, ucv, 0)
                        nr.sui_edit = If(r.ce = 1, uce, 0)
                        luir.Addsft_uiRow(nr)
                    Next
                    ta_syrevan_ui.Update(luir)
                    If ed_sa.Checked Then
                        ' The boss flag is derived the same way: user 2 gets (2+1)*25+3 = 78.
                        ' Clearing the box writes 0.
                        ta_syrevan_user.SetBoss((lSel + 1) * 25 + 3, lSel)
                    Else
                        ta_syrevan_user.SetBoss(0, lSel)
                    End If
                    ' Single throws unless exactly one user row has this id.
                    AppModule.DoReportLog(Me, AppEnums.EditOperationEnum.Edit, ds.syrevan_user.Single(Function(r) r.u_id = lSel).u_name)
                    ds.syrevan_ui.AcceptChanges()
                End If
            Case "del"
                If ed_usr.EditValue IsNot Nothing AndAlso Not ed_usr.EditValue = 0 Then
                    If DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to delete this User?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        Dim lSel As Integer = ed_usr.EditValue
                        ' The log entry is written from this row's u_name before the row is
                        ' removed locally and the user, its rights and its op logs are deleted in
                        ' the database.
                        Dim ur As ds_su.syrevan_userRow = ds.syrevan_user.Single(Function(r) r.u_id = lSel)
                        AppModule.DoReportLog(Me, AppEnums.EditOperationEnum.Del, ur.u_name)
                        ds.syrevan_user.Removesft_userRow(ur)
                        ta_syrevan_user.DoDelete(lSel)
                        ta_syrevan_ui.DeleteUser(lSel)
                        ta_syrevan_oplogs.DeleteUserId(lSel)
                        ' Setting the selection to 0 raises EditValueChanged, which disables the
                        ' rights controls.
                        ed_usr.EditValue = 0
                    End If
                End If
            Case "add"
                Dim frm As New frm_user_edit()
                frm.ds = Me.ds
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim ur As ds_su.syrevan_userRow = ds.syrevan_user.Newsft_userRow
                    ur.u_name = frm.ed_user.EditValue.ToString
                    ur.u_psw = frm.ed_psw.EditValue.ToString.Trim.ToLower
                    ' The new id is one past GetLast. A null result, as from an empty table, gives
                    ' id 1.
                    Dim lNew? As Integer = ta_syrevan_user.GetLast
                    Dim llNext? As Integer = (lNew.GetValueOrDefault(0) + 1)
                    ur.u_id = llNext
                    ur.u_boss = 0
                    ' The stored password is the trimmed, lowercased text prefixed with the string
                    ' form of the Double (u_id + 35)^7, then passed to xMD5Encrypt; id 1 uses
                    ' 36^7. The row is inserted, the hash is written again by UpdatePsw, and the
                    ' table is refilled from the database.
                    ur.u_psw = XString.xMD5Encrypt(Math.Pow(ur.u_id + 35, 7) & ur.u_psw)
                    ds.syrevan_user.Addsft_userRow(ur)
                    ta_syrevan_user.Update(ur)
                    ta_syrevan_user.UpdatePsw(ur.u_psw, ur.u_id)
                    ta_syrevan_user.Fill(Me.ds.syrevan_user)
                    ds.syrevan_user.AcceptChanges()
                    AppModule.DoReportLog(Me, AppEnums.EditOperationEnum.Add, frm.ed_user.EditValue.ToString)
                    ' Selecting the new id raises EditValueChanged, which loads its rights.
                    ed_usr.EditValue = llNext
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clicking cv toggles it between 0 and 1 and always resets ce to 0. Clicking ce toggles it
    ''' only when cv is nonzero, so op_ rows with cv 2 can still toggle ce.
    ''' </summary>
    Private Sub gv_rights_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gv_rights.RowCellClick
        If gc_rights.Enabled Then
            Dim ghi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = gv_rights.CalcHitInfo(e.Location)
            If ghi.InRowCell Then
                Select Case ghi.Column.FieldName
                    Case "cv"
                        Select Case CInt(gv_rights.GetRowCellValue(ghi.RowHandle, "cv"))
                            Case 0 : gv_rights.SetRowCellValue(ghi.RowHandle, "cv", 1)
                                gv_rights.SetRowCellValue(ghi.RowHandle, "ce", 0)
                            Case 1 : gv_rights.SetRowCellValue(ghi.RowHandle, "cv", 0)
                                gv_rights.SetRowCellValue(ghi.RowHandle, "ce", 0)
                            Case 2
                        End Select
                    Case "ce"
                        If gv_rights.GetRowCellValue(ghi.RowHandle, "cv") = 0 Then
                            gv_rights.SetRowCellValue(ghi.RowHandle, "ce", 0)
                        Else
                            If gv_rights.GetRowCellValue(ghi.RowHandle, "ce") = 0 Then
                                gv_rights.SetRowCellValue(ghi.RowHandle, "ce", 1)
                            Else
                                gv_rights.SetRowCellValue(ghi.RowHandle, "ce", 0)
                            End If
                        End If
                End Select
            End If
        End If
    End Sub
End Class
