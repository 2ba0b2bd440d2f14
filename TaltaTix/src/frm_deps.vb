Imports PrireNo
Imports CRDal

Public Class frm_deps
    ''' <summary>
    ''' Chosen by the caller before the form loads. Creat inserts a new department and Modif edits
    ''' the one whose id is in CurrId.
    ''' </summary>
    Private _EditMode As frm_main.EdMode
    ''' <summary>
    ''' Read only at load to pick the initially focused tree node, which FillRow then uses as the
    ''' parent.
    ''' </summary>
    Private _ParentId As Integer
    Public Property EditMode() As frm_main.EdMode
        Get
            Return _EditMode
        End Get
        Set(ByVal value As frm_main.EdMode)
            _EditMode = value
        End Set
    End Property

    Public Property ParentId() As Integer
        Get
            Return _ParentId
        End Get
        Set(ByVal value As Integer)
            _ParentId = value
        End Set
    End Property
    ''' <summary>
    ''' In Modif it must name an existing department. After a Creat save it holds the value from
    ''' getLast.
    ''' </summary>
    Private _CurrId As Integer
    Public Property CurrId() As Integer
        Get
            Return _CurrId
        End Get
        Set(ByVal value As Integer)
            _CurrId = value
        End Set
    End Property

    Private _Row As PrireNo.ds_emps.depsRow

    Private Sub frm_deps_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the tree is expanded and the node is searched, so the tree
        ' shows the current rows.
        Me.ta_deps.Fill(Me.ds.deps)
        Me.tr_deps.ExpandAll()
        If Me.ds.deps.Count > 0 Then
            Me.tr_deps.SetFocusedNode(Me.tr_deps.FindNodeByFieldValue("d_id", Me._ParentId))
        End If


        If _EditMode = frm_main.EdMode.Modif Then
            ' Single throws unless exactly one row has this id.
            Dim r As PrireNo.ds_emps.depsRow = Me.ds.deps.Single(Function(dep As PrireNo.ds_emps.depsRow) dep.d_id = Me._CurrId)
            Me.ed_code.EditValue = r.d_code
            Me.ed_lib.EditValue = r.d_lib
            r = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Requires _Row to be set first; the focused tree node becomes the parent, and with no focused
    ''' node the parent id is 0. A department edited keeps its parent when the focused node is itself
    ''' or one of its sub-departments.
    ''' </summary>
    Private Sub FillRow()
        With Me._Row
            .d_code = Me.ed_code.EditValue
            .d_lib = Me.ed_lib.EditValue

            Dim prt As Integer = 0
            If Not (Me.tr_deps.FocusedNode Is Nothing) Then
                prt = Me.tr_deps.FocusedNode("d_id")
            End If
            Dim nd = Me.tr_deps.FocusedNode
            ' Climbs from the focused node toward the root, stopping at the department being
            ' edited. Reaching it means the choice would make the department a descendant of
            ' itself.
            Do Until nd Is Nothing OrElse CInt(nd("d_id")) = Me._CurrId
                nd = nd.ParentNode
            Loop
            ' Example: editing department 5 whose child is 8, with 8 focused: the walk goes 8 then
            ' 5, matches, and d_pid stays unchanged.
            If nd IsNot Nothing Then prt = .d_pid
            .d_pid = prt
        End With
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        Me.vp.Validate()
        ' When any control fails validation, nothing is saved and the dialog stays open.
        If Me.vp.GetInvalidControls.Count = 0 Then
            Select Case Me._EditMode
                Case frm_main.EdMode.Creat
                    Me._Row = Me.ds.deps.NewdepsRow()

                    Me.FillRow()
                    Me.ds.deps.AdddepsRow(Me._Row)

                    Me.ta_deps.Update(Me.ds.deps)
                    ' The table is refilled after Update so that it holds the saved row as stored.
                    Me.ta_deps.Fill(Me.ds.deps)
                    Me._CurrId = Me.ta_deps.getLast()

                Case frm_main.EdMode.Modif
                    Me._Row = Me.ds.deps.Single(Function(dep As PrireNo.ds_emps.depsRow) dep.d_id = Me._CurrId)

                    Me.FillRow()
                    Me.ta_deps.Update(Me.ds.deps)

            End Select
            ' Setting DialogResult closes a modally shown form and reports the result to the
            ' caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
