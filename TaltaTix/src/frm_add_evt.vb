' Builds an event record either from one entry picked in a list or from a combination of up to two
' entries picked with numbered buttons, then writes it into a row through Form2Row. Switching tabs
' sets FromClavier and refills the shared t_evts table, and the keyboard tab rebuilds one button
' per row. Button clicks append each entry's name and number to two parallel lists, and Del
' removes the last pick from both. Callers may set FromClavier before the form loads, and should
' call Form2Row after the dialog returns OK.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports CRDal
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Public Class frm_add_evt
    ''' <summary>
    ''' Parallel to selectTags: each index holds the number of the button whose name sits at that
    ''' index in selectTags, so both lists must always change together.
    ''' </summary>
    Public property selectTags_num As List(Of String) = New List(Of String)
    Public Property selectTags As List(Of String) = New List(Of String)

    Private Dim _canConcat As Boolean = False
    Public Property FromClavier As Boolean = False

    Private Sub frm_add_evt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ta_t_evts.FillUnique(Ds_evnts.t_evts)
        ' Setting FromClavier before the form loads opens it on the keyboard tab.
        If _FromClavier Then
            tc.SelectedTabPage = tp_clavier
        End If
    End Sub

    Public Sub Form2Row(nr As PrireNo.ds_evnts.evtsRow)
        nr.ev_name = ed_evt_lib.EditValue
        nr.ev_desc = ed_evt_desc.EditValue
        ' Keyboard mode joins the picks in click order, so picking A then B stores "A,B" with type
        ' "c". List mode copies the row at the binding source's current position with type "u". If
        ' the table is empty, the three fields are left unchanged.
        If _FromClavier Then
            nr.ev_comb = String.Join(",", _selectTags.ToArray)
            nr.ev_comb_num = String.Join(",", _selectTags_num.ToArray)
            nr.ev_type = "c"
        Else
            If (Ds_evnts.t_evts.Count > 0) Then
                nr.ev_comb = Ds_evnts.t_evts(bs_t_evts.Position).t_evts_lib
                nr.ev_comb_num = Ds_evnts.t_evts(bs_t_evts.Position).t_evts_num
                nr.ev_type = "u"
            End If
            
        End If
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btn_valid_Click(sender As Object, e As EventArgs) Handles btn_valid.Click
        ' The dialog returns OK only when validation reports no invalid controls; otherwise it
        ' stays open.
        vp.Validate()
        If (vp.GetInvalidControls.Count = 0) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    ''' <summary>
    ''' pour initialiser les buttons des tags disponibles mode clavier
    ''' </summary>
    Public Sub InilialiseButtonEvents()
        ta_t_evts.FillClavier(Ds_evnts.t_evts)
        tlp_tags.Controls.Clear()
        tlp_tags.AutoSize = True
        ' With 4 rows this gives 2 columns, with 5 rows 3 columns, and with 7 rows 2 columns,
        ' because 7 mod 3 is 1.
        If ((Ds_evnts.t_evts.Count Mod 2 = 0) Or (Ds_evnts.t_evts.Count Mod 3 = 1)) Then
            tlp_tags.ColumnCount = 2
        Else
            tlp_tags.ColumnCount = 3
        End If
        ' The buttons are recreated, so any partly built combination is discarded.
        _selectTags.Clear()
        _selectTags_num.Clear()

        Dim x As Integer = 1
        For Each dr As PrireNo.ds_evnts.t_evtsRow In Ds_evnts.t_evts
            Dim btn As DevExpress.XtraEditors.SimpleButton = New DevExpress.XtraEditors.SimpleButton()
            btn.Name = dr.t_evts_lib
            ' The caption is the 1-based position. The row's label goes in Name and its number in
            ' Tag, which SubTest reads back.
            btn.Text = "" & x
            btn.Tag = dr.t_evts_num
            AddHandler btn.Click, AddressOf SubTest
            tlp_tags.Controls.Add(btn)
            x += 1
        Next
        'tbbutton action 
        Dim btn_del As DevExpress.XtraEditors.SimpleButton = New DevExpress.XtraEditors.SimpleButton()
        btn_del.Name = "btn_del"
        btn_del.Text = "Del"
        AddHandler btn_del.Click, AddressOf Clear
        ' The Del button is added only when at least one tag button exists.
        If (tlp_tags.Controls.Count > 0) Then
            tlp_tags.Controls.Add(btn_del)
        End If

    End Sub
    Public Sub SubTest(sender As Object, e As EventArgs)
        ' At most two picks are kept. Further clicks leave both lists unchanged but still refresh
        ' ed_comb.
        If (_selectTags.Count >= 0 And _selectTags.Count < 2) Then
            _selectTags.Add(CType(sender, DevExpress.XtraEditors.SimpleButton).Name)
            _selectTags_num.Add(CType(sender, DevExpress.XtraEditors.SimpleButton).Tag)
        End If
        ed_comb.EditValue = String.Join(",", _selectTags.ToArray)

    End Sub
    Public Sub Clear(sender As Object, e As EventArgs)
        If CType(sender, DevExpress.XtraEditors.SimpleButton).Name = "btn_del" Then
            If (_selectTags.Count > 0) Then
                ' The last pick is removed from both lists together so their indexes stay aligned.
                _selectTags.RemoveAt(_selectTags.Count - 1)
                _selectTags_num.RemoveAt(_selectTags_num.Count - 1)
            End If
        End If

        ed_comb.EditValue = String.Join(",", _selectTags.ToArray)
    End Sub


    Private Sub tc_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged
        Select Case tc.SelectedTabPage.Name
            Case "tp_clavier"
                ' This flag decides which branch Form2Row takes.
                _FromClavier = True
                ta_t_evts.FillClavier(Ds_evnts.t_evts)
                InilialiseButtonEvents()
            Case "tp_unique"
                _FromClavier = False
                ta_t_evts.FillUnique(Ds_evnts.t_evts)
        End Select
    End Sub

    Private Sub btn_config_Click(sender As Object, e As EventArgs) Handles btn_config.Click
        Dim frm_cfg As New frm_evts_config
        ' After the configuration dialog returns OK, the table is reloaded for the current tab so
        ' that edited entries appear.
        If frm_cfg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If (tc.SelectedTabPage Is tp_clavier) Then
                ta_t_evts.FillClavier(Ds_evnts.t_evts)
                InilialiseButtonEvents()
            Else
                ta_t_evts.FillUnique(Ds_evnts.t_evts)
            End If
        End If
    End Sub
End Class
