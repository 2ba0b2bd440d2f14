''' <summary>
''' Passes only when a control's Tag, read as whole minutes, is less than its text read as a time
''' and converted to minutes; empty text fails.
''' </summary>
Public Class PathValidationRule
    Inherits DevExpress.XtraEditors.DXErrorProvider.ValidationRule

    Public Sub New()
        MyBase.New()
        ErrorText = "le temps du passage doit être superieur au longueur du chemin "
        ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical
    End Sub
    Public Overrides Function Validate(ByVal ed As System.Windows.Forms.Control, ByVal value As Object) As Boolean
        If ed.Text.Length = 0 Then
            Return False
        End If
        ' Example: Tag "30" and text "01:15" give 30 < 15 + 60 = 75, so the rule passes; equal
        ' values fail.
        Return CInt(ed.Tag.ToString()) < CDate(ed.Text).Minute + (CDate(ed.Text).Hour * 60)

    End Function
End Class
