' Links ribbon buttons to click handlers and shows or hides each one by the rights in
' ds.syrevan_ui. InitItem registers a button, and SetUserRight then applies that user's rights to
' it. SetUserRight turns the button name into a form name, gives full rights to managers taken
' from My.Settings.IsBoss, and inserts or updates a matching syrevan_access row. ReSetUserRights
' applies the rights again to every registered button. The GetUserRight overloads read
' syrevan_access by name. The nested SpUserRightsClass holds named rights with a three-state flag.
Imports TaltaTix.ds_su
Imports DevExpress.XtraBars
Imports System.Windows.Forms

Public Class UserRightsClass

    Public Property ds As ds_su
    Public Property SpUserRight As SpUserRightsClass

    ''' <summary>
    ''' Each registered button maps to the handler that is attached whenever the button can be
    ''' viewed.
    ''' </summary>
    Private _DicBtnForm As New Dictionary(Of BarButtonItem, ItemClickEventHandler)

    Public Sub New(ds As ds_su)
        ' _ds is the backing field of the ds property, so ds and _ds refer to the same dataset.
        _ds = ds
        SpUserRight = New SpUserRightsClass(Me)
    End Sub
    Public Function AddSpUserRight(fx As String) As SpUserRights
        Return SpUserRight.InitItem(fx)
    End Function
    Public Sub InitItem(bi As BarButtonItem,
                        Optional d As ItemClickEventHandler = Nothing
                        )
        If d Is Nothing Then d = AddressOf tbl_ItemClick
        ' Dictionary.Add throws when the same button is registered twice.
        _DicBtnForm.Add(bi, d)
        SetUserRight(_DicBtnForm.Last)
    End Sub
    Public Sub ReSetUserRights()
        For Each kv In _DicBtnForm
            ' Each handler is removed first, and SetUserRight adds it back only when viewing is
            ' allowed. A button that has lost its view right is therefore left with no handler.
            RemoveHandler kv.Key.ItemClick, kv.Value
            SetUserRight(kv)
        Next
    End Sub

    Public Sub SetUserRight(kv As KeyValuePair(Of BarButtonItem, ItemClickEventHandler))
        Dim can_view As Boolean = False
        Dim can_edit As Boolean = False
        Dim s As String = kv.Key.Name
        ' For example, "btn_Orders" becomes "frmOrders". A name shorter than four characters
        ' throws.
        s = "frm" & s.Substring(4)
        ' SingleOrDefault throws if several syrevan_ui rows share this si_lib.
        Dim ui = ds.syrevan_ui.SingleOrDefault(Function(r) r.si_lib = s)
        ' With no matching syrevan_ui row, can_view stays False and the button is hidden, even for a
        ' manager.
        If ui IsNot Nothing Then
            can_view = My.Settings.IsBoss OrElse ui.can_view
            can_edit = My.Settings.IsBoss OrElse ui.can_edit
            ' Looks for an existing access row for this form and updates it, or adds a new one.
            ' AcceptChanges leaves the rows marked unchanged.
            Dim ra = _ds.syrevan_access.FirstOrDefault(Function(r) r.si_lib = ui.si_lib)
            Dim isNewRow As Boolean = ra Is Nothing
            If isNewRow Then ra = _ds.syrevan_access.Newsft_accessRow
            ra.si_id = ui.si_id
            ra.si_lib = ui.si_lib
            ra.can_view = can_view
            ra.can_edit = can_edit
            If isNewRow Then _ds.syrevan_access.Addsft_accessRow(ra)
            _ds.syrevan_access.AcceptChanges()
        End If
        XVisible.xVisible(kv.Key, can_view)
        If can_view Then
            ' Removing the handler before adding it keeps repeated calls from stacking several
            ' copies on the button.
            RemoveHandler kv.Key.ItemClick, kv.Value
            AddHandler kv.Key.ItemClick, kv.Value
        End If
    End Sub

    Public Function GetUserRight(s As String, Optional DoGuess As Boolean = False) As syrevan_accessRow
        If DoGuess Then
            ' With DoGuess, the can_view and can_edit values come straight from the syrevan_ui row
            ' with no manager override. A new access row is added on every call, even when one
            ' already exists.
            Dim ui = ds.syrevan_ui.SingleOrDefault(Function(r) r.si_lib = s)
            If ui IsNot Nothing Then
                Dim ra = _ds.syrevan_access.Newsft_accessRow
                ra.si_id = ui.si_id
                ra.si_lib = ui.si_lib
                ra.can_view = ui.can_view
                ra.can_edit = ui.can_edit
                _ds.syrevan_access.Addsft_accessRow(ra)
                _ds.syrevan_access.AcceptChanges()

                Return ra
            End If
        Else
            ' Without DoGuess only rows already recorded in syrevan_access are found.
            Return ds.syrevan_access.SingleOrDefault(Function(r) r.si_lib = s)
        End If
        ' Reached only when DoGuess is set and no syrevan_ui row matches.
        Return Nothing
    End Function
    Public Function GetUserRight(ob As Object) As syrevan_accessRow
        If TypeOf ob Is Form Then
            Return Me.GetUserRight(DirectCast(ob, Form))
        Else
            ' DirectCast throws when ob is neither a Form nor a UserControl.
            Return Me.GetUserRight(DirectCast(ob, UserControl))
        End If
    End Function
    Public Function GetUserRight(frm As Form) As syrevan_accessRow
        Return Me.GetUserRight(frm.FindForm().Name)
    End Function
    Public Function GetUserRight(uc As UserControl) As syrevan_accessRow
        ' Type.ToString gives the namespace-qualified type name, and that name is matched against
        ' si_lib.
        Return Me.GetUserRight(uc.GetType().ToString)
    End Function

    Private Sub tbl_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' For example, "btn_Orders" becomes "frm_Orders", and the instance is created from the
        ' type "BBAD.frm_Orders". The rights lookup below uses "frmOrders", with no underscore.
        Dim s As String = e.Item.Name.Substring(4)
        s = "frm_" & s

        ' o is late-bound, so ds, lcg_btns and ShowDialog are resolved at run time. When
        ' Type.GetType finds no such type, CreateInstance throws.
        Dim o = Activator.CreateInstance(Type.GetType("BBAD." & s))
        o.ds = _ds

        ' For non-managers the form's button group is visible only when the syrevan_ui row allows
        ' editing.
        If Not My.Settings.IsBoss Then
            ' Single throws if no syrevan_ui row matches.
            XVisible.xVisible(CType(o.lcg_btns, DevExpress.XtraLayout.LayoutControlGroup), _ds.syrevan_ui.Single(Function(q) q.si_lib = "frm" & e.Item.Name.Substring(4)).can_edit())
        End If

        o.ShowDialog()
        o.Dispose()
    End Sub

    Public Class SpUserRightsClass
        Inherits CollectionBase

        Private _ur As UserRightsClass

        Public Sub New(ur As UserRightsClass)
            _ur = ur
        End Sub

        Public ReadOnly Property Items As List(Of SpUserRights)
            Get
                Return Me.InnerList.Cast(Of SpUserRights)().ToList()
            End Get
        End Property
        
        Public Function InitItem(fx As String) As SpUserRights
            ' DoGuess is True, so a syrevan_ui row is copied into syrevan_access for this name.
            Dim k As SpUserRights = New SpUserRights With {.FxName = fx, .Row = _ur.GetUserRight(fx, True)}
            With k
                ' None marks that no syrevan_ui row exists. An existing row always gives True or
                ' False.
                If .Row Is Nothing Then
                    .CanEdit = SpUserRights.SpBoolean.None
                    .CanView = SpUserRights.SpBoolean.None
                Else
                    .CanEdit = If(.Row.can_edit, SpUserRights.SpBoolean.True, SpUserRights.SpBoolean.False)
                    .CanView = If(.Row.can_view, SpUserRights.SpBoolean.True, SpUserRights.SpBoolean.False)
                End If
            End With
            Me.InnerList.Add(k)
            Return k
        End Function

        Public Function Item(Index As Integer) As SpUserRights
            Return DirectCast(Me.InnerList(Index), SpUserRights)
        End Function

        Public Function Item(fx As String) As SpUserRights
            ' First throws when no item has this name. If several items share the name, the
            ' earliest one added is returned.
            Return Me.InnerList.Cast(Of SpUserRights)().Where(Function(q) q.FxName = fx).First
        End Function


    End Class
    Public Class SpUserRights
        Property Row As syrevan_accessRow
        Property FxName As String = ""
        Property CanEdit As SpBoolean = SpBoolean.None
        Property CanView As SpBoolean = SpBoolean.None

        Public ReadOnly Property CanNotEdit As Boolean
            Get
                ' An unknown state (None) counts as not editable. _CanEdit is the backing field of
                ' CanEdit.
                Return CanEdit = SpBoolean.None OrElse _CanEdit = SpBoolean.False
            End Get
        End Property

        ''' <summary>
        ''' None, with the value -1, marks rights that no syrevan_ui row defined.
        ''' </summary>
        Enum SpBoolean
            [False] = 0
            [True] = 1
            None = -1
        End Enum
    End Class
End Class
