' Validates a number typed into a frm_emps editor: zero is rejected, and otherwise the form's
' table adapter decides, with rules that depend on whether the form is adding or editing.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors

Public Class MatriculeValidationRule
    Inherits ValidationRule

    Public Overrides Function Validate(ByVal ed As Control, ByVal value As Object) As Boolean
        If value = 0 Then
            ErrorText = My.Resources.Resources.v_notvalid
            ErrorType = ErrorType.Critical
            Return False
        End If

        ' This text is set before the lookups so that any False returned below reports it.
        ErrorText = My.Resources.Resources.number_used
        ErrorType = ErrorType.Critical
        Dim d As frm_main.EdMode = CType(ed.FindForm, frm_emps).EditMode
        Dim ta As CRDal.ds_empsTableAdapters.empsTableAdapter = CType(ed.FindForm, frm_emps).ta_emps

        If d = frm_main.EdMode.Add Then
            Return ta.IsUnique(CInt(value)) = 0

        ElseIf ta.IsUnique(CInt(value)) = 0 Then
            Return True

        Else
            ' When editing, a number that IsUnique does not clear still passes if EditEmat for it
            ' equals the control's Tag.
            Return ta.EditEmat(CInt(value)) = ed.Tag

        End If

    End Function

End Class
