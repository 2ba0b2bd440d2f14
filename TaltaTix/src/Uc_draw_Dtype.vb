''' <summary>
''' Draws a day type's schedule on a chart control. Each itinerary assigned to the day type, each
''' route of that itinerary and each checkpoint of that route become points along a time axis. There
''' are two loading paths: one through typed table adapters (AfficheDtypeItinerary then
''' DrawItinerary) and one through raw OleDb queries (AfficheDt2Itinerary then drawIT). Each path
''' fills the day type's itinerary rows first and then draws from them. Both drawing methods reuse
''' the same route and checkpoint tables as scratch buffers, clearing and refilling them per
''' itinerary and per route. Series 0 holds checkpoints at height 5, series 1 holds route start/end
''' labels at 3 and series 2 holds itinerary labels at 1.
''' </summary>
Public Class uc_draw_Dtype

    Private Sub frm_draw_Dtype_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
      

    End Sub
#Region "version Acceess , la version qu'on va utilise au future. avec ADO.Net "

    ''' <summary>
    ''' Builds dt2itinerary1 for day type dt_id from the full itinerary list, then redraws. The
    ''' itinerary and dayType tables are filled first because the loop below and DrawItinerary both
    ''' read them.
    ''' </summary>
    Public Sub AfficheDtypeItinerary(dt_id As Integer)
        Me.ta_itinerary.Fill(Me.Ds_dtype.itinerary)
        Me.ta_dtype.Fill(Me.Ds_dtype.dayType)

        ' Cleared so that rows from a previously shown day type do not remain before the fill.
        Me.Ds_dtype.dt2itinerary1.Clear()
        Me.ta_dt2itinerary1.FillByDid(Me.Ds_dtype.dt2itinerary1, dt_id)
        Dim dt_it_row As PrireNo.ds_dtype2.dt2itinerary1Row
        Dim it_row As PrireNo.ds_dtype2.itineraryRow
        Dim row_it_rows As EnumerableRowCollection(Of PrireNo.ds_dtype2.dt2itineraryRow)
        Dim row_it As PrireNo.ds_dtype2.dt2itineraryRow

        ' One candidate row is built per itinerary. It is added only when dt2itinerary holds a row
        ' with the same i_id, matched on i_id alone, and the first such row supplies i_start.
        ' Candidates with no match are discarded without being added.
        For Each it_row In Me.Ds_dtype.itinerary
            dt_it_row = Me.Ds_dtype.dt2itinerary1.Newdt2itinerary1Row
            dt_it_row.dt_id = dt_id
            dt_it_row.i_id = it_row.i_id
            dt_it_row.i_lib = it_row.i_lib
            row_it_rows = From r In Me.Ds_dtype.dt2itinerary Where r.i_id = it_row.i_id
            If row_it_rows.Count > 0 Then
                row_it = row_it_rows.ElementAt(0)
                dt_it_row.i_start = row_it.i_start
                Ds_dtype.dt2itinerary1.Adddt2itinerary1Row(dt_it_row)
                row_it = Nothing
            End If

            dt_it_row = Nothing

        Next
        DrawItinerary()

    End Sub


    ''' <summary>
    ''' Plots every dt2itinerary1 row onto the three series. When dayType is empty nothing happens
    ''' at all, and the chart keeps its previous points.
    ''' </summary>
    Private Sub DrawItinerary()
        Dim p1 As DevExpress.XtraCharts.SeriesPoint
        Dim p2 As DevExpress.XtraCharts.SeriesPoint
        Dim p3 As DevExpress.XtraCharts.SeriesPoint
        Dim p4 As DevExpress.XtraCharts.SeriesPoint
        Dim p5 As DevExpress.XtraCharts.SeriesPoint

        Dim lbl As DevExpress.XtraCharts.CustomAxisLabel
        Dim dtime As Int32
        Dim dtime1 As Int32
        If Me.Ds_dtype.dayType.Count > 0 Then
            ' Old points are removed so the series show only the day type being drawn.
            Me.ch_control.Series(0).Points.Clear()
            Me.ch_control.Series(1).Points.Clear()
            Me.ch_control.Series(2).Points.Clear()

            For i = 0 To Me.Ds_dtype.dt2itinerary1.Count - 1
                ' it2paths1 is a shared buffer; clearing it before each fill stops one itinerary's
                ' routes from piling onto the next itinerary's.
                Ds_itinerary.it2paths1.Clear()

                ta_it2path1.FillByIid(Ds_itinerary.it2paths1, Me.Ds_dtype.dt2itinerary1(i).i_id)
                For j = 0 To Me.Ds_itinerary.it2paths1.Count - 1
                    Me.Ds_paths.path2tags1.Clear()
                    ta_path2tags1.FillByPid(Me.Ds_paths.path2tags1, Me.Ds_itinerary.it2paths1(j).p_id)
                    For k = 0 To Me.Ds_paths.path2tags1.Count - 1

                        ' The absolute time is itinerary start plus route offset plus checkpoint
                        ' offset. For example, 360 + 30 + 12 = 402, which the axis shows as 06:42.
                        dtime = Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(k).pt_dtime
                        lbl = New DevExpress.XtraCharts.CustomAxisLabel()
                        p1 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(k).pt_dtime, 5)
                        p1.Tag = Me.Ds_paths.path2tags1(k).t_lib
                        Me.ch_control.Series(0).Points.Add(p1)
                    Next
                    ' A route with no checkpoint rows adds no break point.
                    If Me.Ds_paths.path2tags1.Count > 0 Then
                        p2 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(Me.Ds_paths.path2tags1.Count - 1).pt_dtime)
                        Me.ch_control.Series(0).Points.Add(p2)
                    End If

                    ' Route labels go into series 1 in a fixed order: start (value 3), end (value
                    ' 3), then an argument-only point at the end with no value. The value-less
                    ' point keeps this route's segment apart from the next route's.
                    p3 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start, 3)
                    p3.Tag = " début du  " + Me.Ds_itinerary.it2paths1(j).p_lib
                    dtime1 = Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start
                    ' The route end is route start plus getPathLength for the route. For example,
                    ' a start of 390 with a length of 45 ends at 435, shown as 07:15.
                    p4 = New DevExpress.XtraCharts.SeriesPoint(dtime1 + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(j).p_id))

                    p5 = New DevExpress.XtraCharts.SeriesPoint(dtime1 + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(j).p_id), 3)
                    p5.Tag = " Fin  du  " + Me.Ds_itinerary.it2paths1(j).p_lib
                    Me.ch_control.Series(1).Points.Add(p3)
                    Me.ch_control.Series(1).Points.Add(p5)
                    Me.ch_control.Series(1).Points.Add(p4)

                Next
                If Me.Ds_itinerary.it2paths1.Count > 0 Then
                    p1 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path_tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id))
                    p2 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start, 1)
                    p2.Tag = " début du  " + Me.Ds_dtype.dt2itinerary1(i).i_lib

                    ' The itinerary ends where its last route ends. it2paths1 must still hold this
                    ' itinerary's routes; with none, no itinerary label is drawn.
                    p3 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id))
                    p4 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.dt2itinerary1(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id), 1)
                    p4.Tag = " Fin  du  " + Me.Ds_dtype.dt2itinerary1(i).i_lib
                    ' The points are added as start, end, then the value-less end point, so each
                    ' itinerary forms its own segment at height 1 in series 2.
                    Me.ch_control.Series(2).Points.Add(p2)
                    Me.ch_control.Series(2).Points.Add(p4)
                    Me.ch_control.Series(2).Points.Add(p3)
                End If
            Next
            ' The names are set after the loop, so they are applied even when no points were
            ' added.
            ch_control.Series(2).Name = "Etiquette des Itinéraires "
            ch_control.Series(1).Name = " Etiquettes des routes "

        End If


    End Sub

    Private Sub ch_control_CustomDrawSeriesPoint(sender As System.Object, e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles ch_control.CustomDrawSeriesPoint

        ' Every label shows its point's Tag: a checkpoint name, or a "début"/"Fin" text for a
        ' route or an itinerary.
        e.LabelText = e.SeriesPoint.Tag
    End Sub

#End Region
    ''' <summary>
    ''' Shows axis values, which are minute counts, as hh:mm text.
    ''' </summary>
    Private Sub ch_control_CustomDrawAxisLabel(sender As System.Object, e As DevExpress.XtraCharts.CustomDrawAxisLabelEventArgs) Handles ch_control.CustomDrawAxisLabel
        ' Items whose value renders as empty text keep their default label.
        If e.[Item].AxisValue.ToString = "" Then
            Exit Sub
        End If

        ' Whole hours come from Fix of the division and the remainder gives the minutes, both
        ' padded to two digits. For example, 135 gives 2 and 15, shown as 02:15.
        e.[Item].Text = String.Format("{0:00}:{1:00}", Fix(e.[Item].AxisValue / 60), e.[Item].AxisValue Mod 60)
    End Sub
#Region "version oleDb ,  est utile si on applique pas la methode 1 "
    ''' <summary>
    ''' Loads the day type's itinerary rows through direct OleDb queries and then draws them with
    ''' drawIT.
    ''' </summary>
    Public Sub AfficheDt2Itinerary(dt_id As Integer)
        Dim adp As OleDb.OleDbDataAdapter
        Dim strsql As String
        adp = New OleDb.OleDbDataAdapter(String.Format("SELECT * FROM daytype "), My.Settings.conn)
        ' Every day type row is loaded into dt on each call.
        adp.Fill(Me.Ds_dtype.dt)
        ' The join attaches the itinerary's label and description to each assignment row, so d_it
        ' carries i_lib for the labels.
        strsql = "SELECT dt2itinerary.dt2it_id, dt2itinerary.dt_id, dt2itinerary.i_id, dt2itinerary.i_start, itinerary.i_lib, itinerary.i_desc " & _
                " FROM dt2itinerary INNER JOIN itinerary ON dt2itinerary.i_id = itinerary.i_id " & _
                " Where dt2itinerary.dt_id = ?"
        adp = New OleDb.OleDbDataAdapter(strsql, My.Settings.conn)
        With adp.SelectCommand.Parameters
            ' OleDb binds ? placeholders by position, so this single parameter fills the one
            ' placeholder in the WHERE clause; its name is not matched.
            .Add("p1", OleDb.OleDbType.Integer).Value = dt_id

        End With
        ' Cleared so that only rows of dt_id remain when drawIT runs.
        Ds_dtype.d_it.Clear()
        adp.Fill(Ds_dtype.d_it)
        drawIT()
    End Sub

    ''' <summary>
    ''' Does the same drawing as DrawItinerary but reads d_it, and it clears the chart
    ''' unconditionally with no dayType check.
    ''' </summary>
    Public Sub drawIT()
        Dim p1 As DevExpress.XtraCharts.SeriesPoint
        Dim p2 As DevExpress.XtraCharts.SeriesPoint
        Dim p3 As DevExpress.XtraCharts.SeriesPoint
        Dim p4 As DevExpress.XtraCharts.SeriesPoint
        Dim p5 As DevExpress.XtraCharts.SeriesPoint

        Dim lbl As DevExpress.XtraCharts.CustomAxisLabel
        Dim dtime As Int32
        Dim dtime1 As Int32
        Me.ch_control.Series(0).Points.Clear()
        Me.ch_control.Series(1).Points.Clear()
        Me.ch_control.Series(2).Points.Clear()
        For i = 0 To Me.Ds_dtype.d_it.Count - 1
            ' The same shared buffer is refilled per itinerary, and path2tags1 is refilled per
            ' route.
            Ds_itinerary.it2paths1.Clear()

            ta_it2path1.FillByIid(Ds_itinerary.it2paths1, Me.Ds_dtype.d_it(i).i_id)
            For j = 0 To Me.Ds_itinerary.it2paths1.Count - 1
                Me.Ds_paths.path2tags1.Clear()
                ta_path2tags1.FillByPid(Me.Ds_paths.path2tags1, Me.Ds_itinerary.it2paths1(j).p_id)
                For k = 0 To Me.Ds_paths.path2tags1.Count - 1

                    ' Uses the same time sum as DrawItinerary: itinerary start plus route offset
                    ' plus checkpoint offset.
                    dtime = Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(k).pt_dtime
                    lbl = New DevExpress.XtraCharts.CustomAxisLabel()
                    p1 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(k).pt_dtime, 5)
                    p1.Tag = Me.Ds_paths.path2tags1(k).t_lib
                    Me.ch_control.Series(0).Points.Add(p1)
                Next
                If Me.Ds_paths.path2tags1.Count > 0 Then
                    p2 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start + Me.Ds_paths.path2tags1(Me.Ds_paths.path2tags1.Count - 1).pt_dtime)
                    Me.ch_control.Series(0).Points.Add(p2)
                End If

                ' Uses the same start, end, value-less end order as DrawItinerary, so each route
                ' stays a separate segment in series 1.
                p3 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start, 3)
                p3.Tag = " début du  " + Me.Ds_itinerary.it2paths1(j).p_lib
                dtime1 = Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(j).p_start
                p4 = New DevExpress.XtraCharts.SeriesPoint(dtime1 + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(j).p_id))

                p5 = New DevExpress.XtraCharts.SeriesPoint(dtime1 + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(j).p_id), 3)
                p5.Tag = " Fin  du  " + Me.Ds_itinerary.it2paths1(j).p_lib
                Me.ch_control.Series(1).Points.Add(p3)
                Me.ch_control.Series(1).Points.Add(p5)
                Me.ch_control.Series(1).Points.Add(p4)

            Next
            ' Set inside the loop, so series 0 ends up named after the last row's dt_name. With no
            ' rows it keeps its earlier name.
            Me.ch_control.Series(0).Name = Me.Ds_dtype.d_it(i).dt_name
            ' The itinerary ends at the last route's start plus that route's length. For example,
            ' 360 + 90 + 45 = 495, labelled 08:15.
            If Me.Ds_itinerary.it2paths1.Count > 0 Then
                p1 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path_tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id))
                p2 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start, 1)
                p2.Tag = " début du  " + Me.Ds_dtype.d_it(i).i_lib

                p3 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id))
                p4 = New DevExpress.XtraCharts.SeriesPoint(Me.Ds_dtype.d_it(i).i_start + Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_start + Me.ta_path2tags.getPathLength(Me.Ds_itinerary.it2paths1(Me.Ds_itinerary.it2paths1.Count - 1).p_id), 1)
                p4.Tag = " Fin  du  " + Me.Ds_dtype.d_it(i).i_lib
                Me.ch_control.Series(2).Points.Add(p2)
                Me.ch_control.Series(2).Points.Add(p4)
                Me.ch_control.Series(2).Points.Add(p3)
            End If
        Next
        ch_control.Series(2).Name = "Etiquette des Itinéraires "
        ch_control.Series(1).Name = " Etiquettes des routes "

    End Sub

#End Region



End Class
