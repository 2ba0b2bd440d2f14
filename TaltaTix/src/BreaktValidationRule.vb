' Rejects a TimeEdit that is empty or whose time totals zero minutes, and reports it as a critical
' error.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Public Class BreaktValidationRule
    Inherits ValidationRule

    Public Sub New()
        Me.ErrorText = My.Resources.bmore
        Me.ErrorType = ErrorType.Critical
    End Sub


    Public Overrides Function Validate(ByVal ed As Control, ByVal value As Object) As Boolean
        If (ed.Text.Length = 0) Then
            Return False
        Else
            ' Hours are converted to minutes and seconds are dropped, so 0:00:30 gives 0 and
            ' fails, while 1:05 gives 65 and passes.
            Return DirectCast(ed, TimeEdit).Time.Minute + DirectCast(ed, TimeEdit).Time.Hour * 60 > 0
        End If
    End Function
End Class
