' Lets the user pick an itinerary and schedule its repeated departures for a day type, either as a
' fixed number of runs or as many runs as fit between a start and an end time. All times are
' handled as minutes from midnight. The confirm button checks the chosen first start against
' _iMinstart (set through MinPStart) and against existing starts for _dt_id, then closes the form
' with OK. saveData is a separate public call that writes the dt2itinerary rows for the selected
' i_id. Another button imports a path as a new single-path itinerary and reloads the list.
Imports PrireNo
Imports CRDal.ds_dtype2TableAdapters
Imports DevExpress.XtraEditors

Public Class frm_affect_it

    ''' <summary>
    ''' Holds the bs_itinerary position recorded when the selection is confirmed.
    ''' </summary>
    Private _position As Integer
    Public Property position() As Integer
        Get
            Return _position
        End Get
        Set(ByVal value As Integer)
            _position = value
        End Set
    End Property

    ''' <summary>
    ''' True while the "tp_date" tab is selected, meaning the start/end window mode; false for the
    ''' fixed-repetition tab.
    ''' </summary>
    Private _isOption2 As Boolean = False
    Public Property isOption2() As Boolean
        Get
            Return _isOption2
        End Get
        Set(ByVal value As Boolean)
            _isOption2 = value
        End Set
    End Property

    ''' <summary>
    ''' Id of the itinerary chosen in the confirm handler; saveData reads it to find paths and to
    ''' fill every inserted row.
    ''' </summary>
    Private _i_id As Integer = 0
    Public Property i_id() As Integer
        Get
            Return _i_id
        End Get
        Set(ByVal value As Integer)
            _i_id = value
        End Set
    End Property

    ''' <summary>
    ''' Used by the duplicate-start check in the confirm handler; saveData uses its own dt_id
    ''' parameter instead.
    ''' </summary>
    Private _dt_id As Integer
    Public Property dt_id() As Integer
        Get
            Return _dt_id
        End Get
        Set(ByVal value As Integer)
            _dt_id = value
        End Set
    End Property

    Private _isFirstItinerary As Boolean = False
    Public Property isFirstItinerary() As Boolean
        Get
            Return _isFirstItinerary
        End Get
        Set(ByVal value As Boolean)
            _isFirstItinerary = value
        End Set
    End Property

    ''' <summary>
    ''' Earliest start given to the validation rule and stored in both start editors' Tag; MinPStart
    ''' can set it to -1.
    ''' </summary>
    Private _iMinstart As Integer
    Public Property iMinstart() As Integer
        Get
            Return _iMinstart
        End Get
        Set(ByVal value As Integer)
            _iMinstart = value
        End Set
    End Property


    ''' <summary>
    ''' Writes rows only when the itinerary has at least one path link and its last linked path has
    ''' tags; otherwise it shows an error and inserts nothing.
    ''' </summary>
    Public Sub saveData(ByVal dt_id As Integer)
        Dim pathLength As Integer = 0
        Dim itLength As Integer
        Dim nbRp As Integer
        Dim breakIt As Integer
        If (ta_it2paths.Count_p_id(i_id) > 0) Then
            If (ta_path2tags.CountT_id(ta_it2paths.getPathId(ta_it2paths.getLastIT2Pid(i_id))) > 0) Then
                ' One run lasts from the start offset of the last linked path to that path's end,
                ' so itLength = last p_start + that path's length.
                pathLength = ta_path_tags.getPathLength( _
                                    ta_it2paths.getPathId(ta_it2paths.getLastIT2Pid(i_id)))
                itLength = ta_it2paths.getLastPstart(i_id) + pathLength
                nbRp = 0
                breakIt = 0
                Dim istrt As Integer = Nothing
                If Me._isOption2 = True Then
                    Dim ismin, emins As Integer
                    ismin = ed_start2.Time.Minute + ed_start2.Time.Hour * 60
                    emins = ed_end2.Time.Minute + ed_end2.Time.Hour * 60
                    ' An end earlier than the start is read as crossing midnight, e.g. start 22:00
                    ' (1320) and end 02:00 (120) become 1320 to 1560, a 240-minute window.
                    If (emins < ismin) Then
                        emins = emins + 60 * 24
                    End If
                    Dim total_min As Double = emins - ismin
                    ' The quotient is rounded down to a whole number. For example,
                    ' 240 / (45 + 10) = 4.36 gives 4, and 250 / 55 = 4.55 also gives 4.
                    nbRp = CInt(Math.Floor(total_min / (itLength + ed_brk2.Time.Minute + ed_brk2.Time.Hour * 60)))
                    breakIt = ed_brk2.Time.Minute + ed_brk2.Time.Hour * 60
                    istrt = ismin
                Else
                    nbRp = CInt(ed_nb_rep1.EditValue)
                    breakIt = ed_brk1.Time.Minute + ed_brk1.Time.Hour * 60
                    ' Fixed mode takes the run count straight from the editor, with its own break
                    ' and start editors.
                    istrt = ed_start1.Time.Minute + ed_start1.Time.Hour * 60
                End If

                ' insert itinreary 0 
                Dim DtR As ds_dtype2.dt2itineraryRow
                ' The first run starts at istrt and is saved at once through Update, so each row
                ' is persisted separately.
                DtR = Ds_dtype.dt2itinerary.NewRow
                DtR.dt_id = dt_id
                DtR.i_id = _i_id
                DtR.i_start = istrt
                Ds_dtype.dt2itinerary.Adddt2itineraryRow(DtR)
                ta_dt2itinerary.Update(DtR)

                ' insert n-1 itineraires 
                Dim i As Integer
                ' Adds nbRp-1 more runs, each starting after the previous one plus break plus run
                ' length, e.g. start 480, break 10, length 45 and nbRp 3 give 480, 535, 590; with
                ' nbRp 0 or 1 only the first row exists.
                For i = 1 To nbRp - 1
                    Dim NewDtR As ds_dtype2.dt2itineraryRow
                    NewDtR = Ds_dtype.dt2itinerary.NewRow
                    NewDtR.dt_id = dt_id
                    NewDtR.i_id = _i_id
                    NewDtR.i_start = istrt + breakIt + itLength
                    istrt = NewDtR.i_start
                    Ds_dtype.dt2itinerary.Adddt2itineraryRow(NewDtR)
                    ta_dt2itinerary.Update(NewDtR)
                Next
            Else

                ' The dialog only informs the user; its result triggers nothing.
                If XtraMessageBox.Show("Ce  chemin est vide  ", "Erreur d affectation ", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then

                End If
            End If
        Else
            If XtraMessageBox.Show("Cette itinéraire est vide  ", "Erreur d affectation ", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then

            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the minimum start to the end of a path, e.g. length 30 starting at 15 gives 45; a
    ''' pstart of -1 is passed through as -1.
    ''' </summary>
    Public Sub MinPStart(ByVal pathLength As Integer, ByVal pstart As Integer)
        If pstart = -1 Then
            _iMinstart = -1
        Else
            _iMinstart = pathLength + pstart
        End If
    End Sub

    Private Sub frm_affect_it_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the itinerary table that bs_itinerary and the confirm handler index into.
        ta_itinerary.Fill(Ds_dtype.itinerary)
    End Sub

    Private Sub bs_itinerary_PositionChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles bs_itinerary.PositionChanged

    End Sub
    ''' <summary>
    ''' Confirms the selection, or cancels when no itinerary is current. The validation rule is
    ''' attached only to the start editor of the active mode.
    ''' </summary>
    Private Sub SimpleButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        If bs_itinerary.Current IsNot Nothing Then

            position = bs_itinerary.Position
            i_id = Ds_dtype.itinerary(bs_itinerary.Position).i_id
            Me.ed_start1.Tag = _iMinstart
            Me.ed_start2.Tag = _iMinstart
            Dim iVRule As New ItineraryValidationRule(_iMinstart)
            Dim istrt As Date = Nothing
            If Me.isOption2 = False Then
                vp_dt_it.SetValidationRule(ed_start1, iVRule)
                istrt = ed_start1.Time
            Else
                vp_dt_it.SetValidationRule(ed_start2, iVRule)
                istrt = ed_start2.Time
            End If
            If vp_dt_it.Validate Then
                ' FinIstart counts rows for _dt_id already starting at this minute; any match is
                ' refused. Only the first start is checked, not the repeated ones.
                Dim cfi As Nullable(Of Boolean) = ta_dt2itinerary.FinIstart(Me._dt_id, istrt.Minute + istrt.Hour * 60) > 0
                If (cfi = True) Then
                    XtraMessageBox.Show("Impossible d avoir 2 itinéraires avec le même temps de départ")
                Else

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If

            End If
        Else

            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub XtraTabControl2_SelectedPageChanged_1(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl2.SelectedPageChanged
        ' Tab names other than these two leave the mode unchanged.
        Select Case e.Page.Name
            Case "tp_nbre_rep"
                isOption2 = False
            Case "tp_date"
                isOption2 = True
        End Select
    End Sub


    ''' <summary>
    ''' The itinerary row must be saved before getLast reads its id for the link row. The link gives
    ''' the path offset 0, and the refill shows the new itinerary in the list.
    ''' </summary>
    Private Sub btn_add_paths_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_add_paths.Click
        Dim dlg As New frm_import_paths
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' insert itinerary 
            Dim itRow As ds_dtype2.itineraryRow
            itRow = Ds_dtype.itinerary.NewitineraryRow
            itRow.i_lib = dlg.path_lib
            itRow.i_desc = dlg.path_desc
            Ds_dtype.itinerary.AdditineraryRow(itRow)
            ta_itinerary.Update(itRow)

            'insert path to itinerary 
            Dim paRow As ds_itinerary.it2pathsRow
            paRow = Ds_itinerary.it2paths.NewRow
            paRow.i_id = ta_itinerary.getLast
            paRow.p_id = dlg.p_id
            paRow.p_start = 0
            Ds_itinerary.it2paths.Addit2pathsRow(paRow)
            ta_it2paths.Update(paRow)
            ta_itinerary.Fill(Ds_dtype.itinerary)
        End If
    End Sub
End Class
