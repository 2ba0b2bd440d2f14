' Edits one employee record in a dialog. The caller sets EditMode, ParentId (directly or through
' GuessParent), CurrId, Tag_unk_num and lst_t before showing the form, because the Load handler
' reads them. Load fills the employee and department tables, focuses the department tree on
' ParentId, and then either loads the CurrId row, proposes the next matricule, or fills in the tag
' number from the reader. The validate button copies the editors into a row through Form2Row,
' writes it with ta_emps and closes with OK; in both adding modes the new id is stored back in
' CurrId.
Imports PrireNo

Public Class frm_emps

    ''' <summary>
    ''' Tag texts that are already in use. When this is set, a trimmed tag found in it by xIn blocks
    ''' saving.
    ''' </summary>
    Public Property lst_t As List(Of String)

    Private _EditMode As frm_main.EdMode
    Public Property EditMode() As frm_main.EdMode
        Get
            Return _EditMode
        End Get
        Set(ByVal value As frm_main.EdMode)
            _EditMode = value
        End Set
    End Property
    Private _ParentId As Integer
    Public Property ParentId() As Integer
        Get
            Return _ParentId
        End Get
        Set(ByVal value As Integer)
            _ParentId = value
        End Set
    End Property
    Private _CurrId As Integer
    Public Property CurrId() As Integer
        Get
            Return _CurrId
        End Get
        Set(ByVal value As Integer)
            _CurrId = value
        End Set
    End Property

    ''' <summary>
    ''' A "d" prefix means the remaining digits are the department id itself, so "d12" gives
    ''' ParentId 12. An "e" prefix means an employee id, and its department is looked up with
    ''' ta_emps.GetDID. Any other prefix leaves ParentId unchanged, and a remainder that is not a
    ''' number makes Integer.Parse throw.
    ''' </summary>
    Public Sub GuessParent(ByVal id As String)
        If id.StartsWith("d") Then
            _ParentId = Integer.Parse(id.Replace("d", ""))
        ElseIf id.StartsWith("e") Then
            _ParentId = ta_emps.GetDID(Integer.Parse(id.Replace("e", "")))
        End If
    End Sub

    Private _Tag_unk_num As Integer
    Public Property Tag_unk_num() As Integer
        Get
            Return _Tag_unk_num
        End Get
        Set(ByVal value As Integer)
            _Tag_unk_num = value
        End Set
    End Property


    Private Sub frm_emps_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ta_emps.Fill(ds.emps)
        ta_deps.Fill(ds.deps)
        tr_deps.ExpandAll()

        If ds.deps.Count > 0 Then

            tr_deps.SetFocusedNode(tr_deps.FindNodeByFieldValue("d_id", _ParentId))

        End If

        If _EditMode = frm_main.EdMode.Modif Then
            ' Single throws unless exactly one loaded row has CurrId, so in Modif mode CurrId must
            ' name an existing employee.
            Dim r As ds_emps.empsRow = (From row In Me.ds.emps Where row.e_id = _CurrId).Single
            ed_e_mat.EditValue = r.e_mat
            ed_e_mat.Tag = r.e_mat
            ed_lname.EditValue = r.e_lname
            ed_fname.EditValue = r.e_fname
            ed_tag.EditValue = r.e_tag
            ' The photo column can be DBNull, and reading the typed property of a null column
            ' throws, so a null photo is shown as Nothing.
            ed_photo.EditValue = If(r.Item("e_photo").Equals(DBNull.Value), Nothing, r.e_photo)
            r = Nothing
        ElseIf ds.emps.Count > 0 Then
            ' The proposed matricule is the highest existing one plus one, so a maximum of 41
            ' gives 42. An empty table proposes nothing. This branch also runs in add_from_unk
            ' mode.
            Dim nextMat As Double = (Aggregate q In Me.ds.emps Into Max(q.e_mat)) + 1
            ed_e_mat.EditValue = nextMat
        End If

        ' id en provenance d'un  lecteur, non-enrôlé
        If _EditMode = frm_main.EdMode.add_from_unk Then
            ed_tag.EditValue = _Tag_unk_num
        End If

        ' The rule is registered after the editors are filled. vp_emps.Validate in the validate
        ' handler applies it.
        vp_emps.SetValidationRule(Me.ed_e_mat, New MatriculeValidationRule)
    End Sub

    Private Sub Form2Row(ByVal nr As ds_emps.empsRow)
        With nr
            .e_mat = Me.ed_e_mat.EditValue
            .e_lname = ed_lname.EditValue
            .e_fname = ed_fname.EditValue
            ' Every saved row is marked active, including rows being modified.
            .e_activ = 1
            .e_tag = ed_tag.EditValue
            .e_photo = ed_photo.EditValue
            Dim d As Integer = 0
            ' si pas de parent le champs est à null, donc zéro
            If Me.tr_deps.FocusedNode IsNot Nothing Then
                d = CType(tr_deps.FocusedNode("d_id"), Integer)
            End If

            .d_id = d
        End With
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click

        ep.ClearErrors()
        vp_emps.Validate()

        ' autre test qui ne vas pas avec DXerrorprovider

        Dim b_contains_id As Integer = 0
        If lst_t IsNot Nothing AndAlso ed_tag.Text.Trim.xIn(lst_t) Then b_contains_id = 1


        ' A duplicate tag stops the save even when the other checks pass. DialogResult stays
        ' unset, so the dialog remains open for correction.
        If b_contains_id = 1 Then
            ep.SetError(Me.ed_tag, My.Resources.number_used)
        ElseIf vp_emps.GetInvalidControls.Count = 0 Then
            Select Case _EditMode
                Case frm_main.EdMode.Add
                    Dim nr As ds_emps.empsRow = ds.emps.NewempsRow
                    Form2Row(nr)
                    Me.ds.emps.AddempsRow(nr)
                    ' The row is written first, and then its generated id is read back with
                    ' getLast. AcceptChanges keeps that id assignment from being left as a pending
                    ' change.
                    ta_emps.Update(nr)
                    nr.e_id = CType(ta_emps.getLast, Integer)
                    ds.emps.AcceptChanges()
                    _CurrId = nr.e_id
                Case frm_main.EdMode.Modif
                    Dim mr As ds_emps.empsRow = (From row In Me.ds.emps Where row.e_id = _CurrId).Single
                    Form2Row(mr)
                    ta_emps.Update(mr)
                    ds.emps.AcceptChanges()
                ' This mode saves nothing, yet the dialog still closes with OK.
                Case frm_main.EdMode.rem_from_tag
                Case frm_main.EdMode.add_from_unk
                    Dim nr As ds_emps.empsRow = ds.emps.NewempsRow
                    Form2Row(nr)
                    Me.ds.emps.AddempsRow(nr)
                    ta_emps.Update(nr)
                    nr.e_id = CType(ta_emps.getLast, Integer)
                    ds.emps.AcceptChanges()
                    _CurrId = nr.e_id
            End Select
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub btn_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim proc As New System.Diagnostics.Process
        proc.StartInfo = New System.Diagnostics.ProcessStartInfo(Application.StartupPath & "\MacOper.exe", "-last")
        With proc.StartInfo
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .RedirectStandardInput = True

        End With
        proc.Start()
        Dim res As String = proc.StandardOutput.ReadToEnd() ' il faut lire avant d'attendre .. 
        proc.WaitForExit()
        ed_tag.EditValue = res.Trim

    End Sub

    Private Sub ed_tag_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_tag.ButtonClick
        ' The wait form stays on screen while the last tag is read, and it is closed only after
        ' the editor has been filled.
        DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(WaitForm1))

        Dim last As String = ReaderWarper.GetLastTag(False, False, False, True, True, True)

        ed_tag.EditValue = last
        DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
    End Sub
End Class
