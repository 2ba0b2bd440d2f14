' Flags a TimeEdit as a critical error, using a resource message, when it is empty or its time
' totals zero minutes.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Windows.Forms
Public Class LenghtValidationRule
    Inherits ValidationRule
    Sub New()
        MyBase.New()
        ErrorText = My.Resources.p_more
        ErrorType = ErrorType.Critical
    End Sub
    Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, ByVal value As Object) As Boolean
        If ed.Text.Length = 0 Then Return False
        ' The control must be a TimeEdit. Hours and minutes are summed, so 1:30 gives 90, while
        ' seconds are ignored.
        Return CType(ed, DevExpress.XtraEditors.TimeEdit).Time.Minute + CType(ed, DevExpress.XtraEditors.TimeEdit).Time.Hour * 60 > 0
    End Function
End Class
