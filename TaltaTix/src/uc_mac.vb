''' <summary>
''' Loads machine records into Ds_mac through CpnComm when the control loads, and two buttons then
''' act on them. One button stores each record that is not yet in the database. The other matches
''' each record's tag against the employee and tag tables, builds a link row typed "emp", "tag" or
''' "unknown", and writes the new rows through ta_rlx. Both buttons depend on the load having filled
''' Ds_mac first.
''' </summary>
Public Class uc_mac

    Private Sub frm_mac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CpnComm.Datasource = Ds_mac
        CpnComm.TableAdapter = ta_records
        CpnComm.FillDataSource()
    End Sub

    Private Sub SaveData()
        For i = 0 To Ds_mac.Records.Count - 1
            ' A record goes to Update only when FindRow gives 0 for its date and tag, so pressing
            ' the button twice adds no duplicates.
            If ta_records.FindRow(Ds_mac.Records(i).r_dte, Ds_mac.Records(i).r_tag) = 0 Then
                ta_records.Update(Ds_mac.Records(i))
            End If
        Next
    End Sub


    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        SaveData()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Clearing rlx first means the later Update sends only rows built in this pass.
        ds_recs.rlx.Clear()
        ta_emps.Fill(ds_emps.emps)
        ta_tags.Fill(ds_tags.tags)

        Dim eid As Integer = 0
        Dim tid As Integer = 0
        Dim rtype As String = "unknown"

        For Each rec As PrireNo.ds_mac.RecordsRow In Ds_mac.Records
            Dim rlx_rec As PrireNo.ds_recs.rlxRow = ds_recs.rlx.NewrlxRow
            ' The employee match is checked before the tag match, so a tag number found in both
            ' tables is typed "emp".
            If ta_emps.FindEmps(rec.r_tag) > 0 Then
                eid = CInt(ta_emps.GetEid(rec.r_tag))
                tid = 0
                rtype = "emp"
            Else
                If ta_tags.FindTag(rec.r_tag) Then
                    tid = CInt(ta_tags.GetTid(rec.r_tag))
                    rtype = "tag"
                Else
                    tid = 0
                    rtype = "unknown"
                End If
            End If

            rlx_rec.e_id = eid
            rlx_rec.t_id = tid
            rlx_rec.r_dte = rec.r_dte
            rlx_rec.t_num = rec.r_tag
            rlx_rec.r_type = rtype
            ' As SaveData does for records, a reading already stored for this date and tag is not
            ' linked again.
            If ta_rlx.FindRow(rec.r_dte, rec.r_tag) = 0 Then
                ds_recs.rlx.AddrlxRow(rlx_rec)
            End If
        Next

        ' All new link rows are written in one Update call after the loop.
        ta_rlx.Update(ds_recs.rlx)

        Dim my_recs As New uc_recs_info
    End Sub
End Class
