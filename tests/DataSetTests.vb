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
End Class
