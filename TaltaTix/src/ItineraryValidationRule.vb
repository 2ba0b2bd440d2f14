' Validation rule that parses a control's text as a time, converts it to minutes since midnight,
' and passes only when that exceeds the integer stored in the control's Tag; empty text fails.
Imports DevExpress.XtraEditors.DXErrorProvider

Public Class ItineraryValidationRule
    Inherits ValidationRule
    Public iti_length As Integer = 0
    Public Sub New(ByVal imin As Integer)
        iti_length = imin
        Me.ErrorText = "le temps de passage doit être superieur à " + CStr(iti_length)
        Me.ErrorType = ErrorType.Critical
    End Sub
    Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, ByVal value As Object) As Boolean
        If ed.Text.Length = 0 Then Return False
        ' For example, Tag "90" and text "02:15" give 135 minutes, which is greater than 90, so
        ' the rule passes.
        Return CInt(ed.Tag.ToString()) < CDate(ed.Text).Minute + CDate(ed.Text).Hour * 60
    End Function

End Class
