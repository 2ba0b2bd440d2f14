Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.XSSF.UserModel
Imports PrireNo
Imports TaltaTix
Imports Xunit

''' <summary>A day type's timetable drawn from the database, and a grid of the program exported to
''' Excel and PDF through its export menu, on a copy of the shipped database.</summary>
<Collection("The program's settings")>
Public Class ChartsExportTests
    Implements IDisposable

    Private ReadOnly _db As String = Path.GetTempFileName()

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_db)
    End Sub

    <Fact>
    Public Sub A_day_type_is_drawn_with_its_checkpoints_paths_and_itineraries_at_their_times()
        ' Path "Ronde": Porte at 0, Quai 20 minutes later; itinerary "Nuit": the path 30 minutes after
        ' its start; day type "Semaine": the itinerary from 08:00.
        Dim dt As New ds_tags, dp As New ds_paths, di As New ds_itinerary, dd As New ds_dtype2
        Dim ta_tags As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        ta_tags.Update(dt.tags.AddtagsRow("Porte", "11", ""))
        ta_tags.Update(dt.tags.AddtagsRow("Quai", "22", ""))
        Dim ta_paths As New CRDal.ds_pathsTableAdapters.pathsTableAdapter
        ta_paths.Update(dp.paths.AddpathsRow("Ronde", ""))
        Dim pid As Integer = ta_paths.getLast()
        Dim ta_p2t As New CRDal.ds_pathsTableAdapters.path2tagsTableAdapter
        ta_p2t.Update(dp.path2tags.Addpath2tagsRow(pid, ta_tags.getLast() - 1, 0, 5, 1, "op0"))
        ta_p2t.Update(dp.path2tags.Addpath2tagsRow(pid, ta_tags.getLast(), 20, 5, 2, "op0"))
        Dim ta_it As New CRDal.ds_itineraryTableAdapters.itineraryTableAdapter
        ta_it.Update(di.itinerary.AdditineraryRow("Nuit", ""))
        Dim iid As Integer = ta_it.getLast()
        Call New CRDal.ds_itineraryTableAdapters.it2pathsTableAdapter().Update(di.it2paths.Addit2pathsRow(iid, pid, 30))
        Dim ta_dtype As New CRDal.ds_dtype2TableAdapters.dayTypeTableAdapter
        ta_dtype.Update(dd.dayType.AdddayTypeRow("Semaine", "", 0))
        Dim did As Integer = ta_dtype.getLast()
        Call New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter().Update(dd.dt2itinerary.Adddt2itineraryRow(did, iid, 480))
        ' An itinerary with no route yet, from 12:00, draws nothing.
        ta_it.Update(di.itinerary.AdditineraryRow("Vide", ""))
        Call New CRDal.ds_dtype2TableAdapters.dt2itineraryTableAdapter().Update(dd.dt2itinerary.Adddt2itineraryRow(did, ta_it.getLast(), 720))

        Using f As New Form With {.Size = New Size(1000, 600)}
            Dim u As New uc_draw_Dtype With {.Dock = DockStyle.Fill}
            f.Controls.Add(u)
            ' The labels of the time axis as the program writes them, each beside the minutes it stands for.
            Dim labels As New List(Of String)
            AddHandler u.ch_control.CustomDrawAxisLabel, Sub(s, e) labels.Add(Date.Today.AddMinutes(CDbl(e.Item.AxisValue)).ToString("HH:mm") & "=" & e.Item.Text)
            f.Show()
            Settle()
            ' Drawn on the chart already on screen, as when uc_dtype's day type changes.
            labels.Clear()
            u.AfficheDtypeItinerary(did)
            Settle()

            ' Each line as drawn: its name, then its points at their time with the label written beside them.
            Dim pane = u.ch_control.GraphPane
            Dim texts = pane.GraphObjList.OfType(Of ZedGraph.TextObj)().ToList()
            Dim drawn = pane.CurveList.Select(Function(c) c.Label.Text & ":" & String.Join(",", Enumerable.Range(0, c.Points.Count).Select(
                Function(i)
                    Dim p = c.Points(i)
                    If p.IsMissing Then Return Date.Today.AddMinutes(p.X).ToString("HH:mm") & " -"
                    Return Date.Today.AddMinutes(p.X).ToString("HH:mm") & " " & p.Y & texts.Single(Function(t) t.Location.X = p.X AndAlso t.Location.Y = p.Y).Text
                End Function))).ToArray()
            Assert.Equal({"Series 1:08:30 5Porte,08:50 5Quai,08:50 -",
                          " Etiquettes des routes :08:30 3 début du  Ronde,08:50 3 Fin  du  Ronde,08:50 -",
                          "Etiquette des Itinéraires :08:00 1 début du  Nuit,08:50 1 Fin  du  Nuit,08:50 -"}, drawn)
            Assert.NotEmpty(labels)
            Assert.All(labels, Sub(l) Assert.Equal(l.Split("="c)(0), l.Split("="c)(1)))
        End Using
    End Sub

    <Fact>
    Public Sub A_grid_exported_through_its_export_menu_writes_xls_xlsx_and_pdf_with_its_rows()
        Dim dt As New ds_tags, ta As New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        ta.Update(dt.tags.AddtagsRow("Porte", "1193046", "Entrée"))
        ta.Update(dt.tags.AddtagsRow("Quai", "42", ""))
        Dim file = Path.GetTempFileName(), ask = DevExpress.XtraPrinting.PrintingSystem.AskFileName
        DevExpress.XtraPrinting.PrintingSystem.AskFileName = Function(ext) file & "." & ext
        Using f As New Form
            Dim u As New uc_tags With {.Dock = DockStyle.Fill}
            f.Controls.Add(u)
            f.Show()
            ' As the main window gives its grids an export menu.
            Dim b As New DevExpress.XtraBars.BarButtonItem
            Dim menu = XIPrintableExportMenu.xXportMenu(b, u.GridControl1).BarButtonItem.DropDownControl
            Try
                For Each l As DevExpress.XtraBars.BarItemLink In menu.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink).Take(3)
                    Click(l.Item)
                Next
                For Each wb As IWorkbook In {New HSSFWorkbook(IO.File.OpenRead(file & ".xls")), New XSSFWorkbook(file & ".xlsx")}
                    Dim sheet = wb.GetSheetAt(0)
                    Assert.Equal({"Libellé|Numéro|Description", "Porte|1193046|Entrée", "Quai|42|"},
                                 Enumerable.Range(0, sheet.LastRowNum + 1).Select(Function(i) String.Join("|", sheet.GetRow(i).Cells.Select(Function(c) c.ToString()))))
                Next
                Assert.Equal(1, PdfSharp.Pdf.IO.PdfReader.Open(file & ".pdf", PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import).PageCount)
                ' The button itself repeats the last format picked.
                IO.File.Delete(file & ".pdf")
                Click(b)
                Assert.True(IO.File.Exists(file & ".pdf"))
            Finally
                DevExpress.XtraPrinting.PrintingSystem.AskFileName = ask
                For Each ext In {"", ".xls", ".xlsx", ".pdf"} : IO.File.Delete(file & ext) : Next
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub The_report_exported_to_pdf_ends_each_compressed_stream_whole()
        Dim file = Path.GetTempFileName(), ask = DevExpress.XtraPrinting.PrintingSystem.AskFileName
        DevExpress.XtraPrinting.PrintingSystem.AskFileName = Function(ext) file
        Try
            ' The report shown on the Rapport page, exported as its Export To › PDF File does.
            Using uc As New uc_calc
                uc.ViewReport(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "rpts", "Résultats des rondes.repx"))
                uc.Uc_rep_view.PrintControl1.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf)
            End Using
            ' Each FlateDecode stream, as long as its /Length says, is a whole zlib stream: SharpZipLib's inflater
            ' reads its last block and the Adler-32 after it, and throws where either is missing or wrong.
            Dim doc = PdfSharp.Pdf.IO.PdfReader.Open(file, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Assert.Equal(1, doc.PageCount)
            For Each d In doc.Internals.GetAllObjects().OfType(Of PdfSharp.Pdf.PdfDictionary)().Where(Function(o) o.Stream IsNot Nothing AndAlso o.Elements.GetName("/Filter") = "/FlateDecode")
                Using z As New ICSharpCode.SharpZipLib.Zip.Compression.Streams.InflaterInputStream(New MemoryStream(d.Stream.Value))
                    z.CopyTo(Stream.Null)
                End Using
            Next
        Finally
            DevExpress.XtraPrinting.PrintingSystem.AskFileName = ask
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>Lets the windows shown paint what is pending.</summary>
    Private Shared Sub Settle()
        For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
    End Sub

    ''' <summary>A ribbon or menu item clicked.</summary>
    Private Shared Sub Click(ByVal item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub
End Class
