Imports System.IO
Imports Xunit

Public Class DataSetTests
    ' AppModule.SaveXSettings writes AppConfig.xml with its schema before MacOper.exe starts;
    ' MacOper reads the connection and skin back from it.
    <Fact>
    Public Sub XSettings_go_to_AppConfig_xml_with_their_schema_and_come_back()
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "AppConfig_" & Guid.NewGuid().ToString("N") & ".xml")
        Try
            Dim xds As New ExpSettings.XSDataSet
            With xds.DtParams
                Dim dr = .NewDtParamsRow
                dr.DbConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db.mdb"
                dr.PrgSkin = "Black"
                .AddDtParamsRow(dr)
                .AcceptChanges()
            End With
            xds.WriteXml(path, XmlWriteMode.WriteSchema)

            Dim back As New ExpSettings.XSDataSet
            back.ReadXml(path)
            Assert.Equal(1, back.DtParams.Count)
            Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db.mdb", back.DtParams(0).DbConn)
            Assert.Equal("Black", back.DtParams(0).PrgSkin)
        Finally
            File.Delete(path)
        End Try
    End Sub

    ' Uc_draw_Dtype.AfficheDt2Itinerary fills dt with the day types, then d_it from a query that
    ' has no day-type name; the chart title reads d_it.dt_name.
    <Fact>
    Public Sub D_it_takes_its_day_type_name_from_dt()
        Dim ds As New PrireNo.ds_dtype2
        ds.dt.Rows.Add(4, "Semaine", "", 0)
        ds.d_it.Rows.Add(9, 4, 2, 480, "Ronde nuit", "")
        Assert.Equal("Semaine", ds.d_it(0).dt_name)
    End Sub

    ' MacOper's cpn_comm.SaveRlx copies the downloaded readings into a fresh rlx table and writes
    ' temp\rlx.xml with its schema; frm_main merges the file's first table into a new rlx table.
    <Fact>
    Public Sub Readings_go_through_rlx_xml_as_MacOper_writes_and_the_main_window_reads_them()
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "rlx_" & Guid.NewGuid().ToString("N") & ".xml")
        Try
            Dim ds_recs As New PrireNo.ds_recs
            Dim nRec As PrireNo.ds_recs.rlxRow = ds_recs.rlx.NewrlxRow
            nRec.r_dte = New Date(2024, 3, 5, 14, 30, 0)
            nRec.t_num = Convert.ToInt32("12AB34", 16)
            nRec.e_id = 0
            nRec.t_id = 0
            ds_recs.rlx.AddrlxRow(nRec)

            Dim ds = New DataSet()
            Dim dt = New PrireNo.ds_recs.rlxDataTable()
            dt.Merge(ds_recs.rlx)
            ds.Tables.Add(dt)
            ds.WriteXml(path, System.Data.XmlWriteMode.WriteSchema)

            Dim ds_rlx As New DataSet
            Dim rlxtb As New PrireNo.ds_recs.rlxDataTable
            ds_rlx.ReadXml(path, XmlReadMode.Auto)
            rlxtb.Merge(ds_rlx.Tables(0))
            Assert.Equal(1, rlxtb.Count)
            Assert.Equal("1223476", rlxtb(0).t_num)
            Assert.Equal(New Date(2024, 3, 5, 14, 30, 0), rlxtb(0).r_dte)
        Finally
            File.Delete(path)
        End Try
    End Sub

    ' A reading shows its guard as "matricule - first name last name" through the e2rkx relation.
    <Fact>
    Public Sub Reading_names_its_guard_from_emps1()
        Dim ds As New PrireNo.ds_recs
        ds.emps1.Rows.Add(3, 12, "Ben", "Ali")
        Dim r = ds.rlx.NewrlxRow
        r.e_id = 3
        r.t_id = 0
        r.t_num = "1223476"
        r.r_dte = New Date(2024, 3, 5)
        ds.rlx.AddrlxRow(r)
        Assert.Equal("12 - Ali Ben", r.e_fullname)
    End Sub

    ' frm_userrights stores a right as u_id*si_id*3-19 (view) and u_id*si_id*5-17 (edit), and the
    ' boss flag as (u_id+1)*25+3; ds_su decodes them for the user's rows and the interface list.
    <Fact>
    Public Sub User_rights_are_read_back_from_their_encoded_values()
        Dim ds As New TaltaTix.ds_su
        Dim boss = ds.syrevan_user.Addsft_userRow("chef", "", (2 + 1) * 25 + 3)
        boss.u_id = 2
        Dim plain = ds.syrevan_user.Addsft_userRow("agent", "", 0)
        Dim ui = ds.syrevan_ui.Addsft_uiRow(2, 5, 2 * 5 * 3 - 19, 0, "uc_tags", "")
        Dim intrf = ds.syrevan_intrf.Addsft_intrfRow("uc_tags", "", 0, 0)
        intrf.si_id = 5
        Assert.True(boss.is_boss)
        Assert.False(plain.is_boss)
        Assert.True(ui.can_view)
        Assert.False(ui.can_edit)
        Assert.Equal(1, intrf.can_view)
        Assert.Equal(0, intrf.can_edit)
    End Sub

    ' frm_calc_prgs.CalcRes reads each planned visit's guard, checkpoint and itinerary window from
    ' pls_det; ds_pln takes them from the rows the visit points at.
    <Fact>
    Public Sub Planned_visit_takes_guard_checkpoint_and_window_from_its_parents()
        Dim ds As New PrireNo.ds_pln
        ds.plx_emps.Rows.Add(7, 1, 12, "Ben", "Ali", 1, "99")
        ds.dt.Rows.Add(3, "Semaine", "", -65536)
        ds.tags.Rows.Add(5, "Porte nord", "1223476", "")
        ds.i_info.Rows.Add(40, 2, 0, New Date(2024, 3, 5, 8, 0, 0), New Date(2024, 3, 5, 10, 0, 0))
        Dim v = ds.pls_det.Newpls_detRow
        v.e_id = 7 : v.dt_id = 3 : v.t_id = 5 : v.ii_id = 40
        ds.pls_det.Addpls_detRow(v)
        Assert.Equal("Ali", v.e_fname)
        Assert.Equal("1223476", v.t_num)
        Assert.Equal("Porte nord", v.t_lib)
        Assert.Equal(-65536, v.dt_color)
        Assert.Equal(New Date(2024, 3, 5, 8, 0, 0), v.i_dstart)
        Assert.Equal(New Date(2024, 3, 5, 10, 0, 0), v.i_dend)
    End Sub
End Class
