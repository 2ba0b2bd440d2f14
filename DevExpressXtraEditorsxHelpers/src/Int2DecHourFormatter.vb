''' <summary>
''' Formats a whole number of minutes as hours with a comma and two truncated hundredths of an hour;
''' the format string is ignored.
''' </summary>
Public Class Int2DecHourFormatter
    Implements IFormatProvider, ICustomFormatter

    Public Function GetFormat(ByVal type As Type) As Object Implements System.IFormatProvider.GetFormat
        Return Me
    End Function

    Public Function Format(ByVal formatString As String, _
                            ByVal arg As Object, _
                            ByVal formatProvider As IFormatProvider) As String Implements System.ICustomFormatter.Format
        If arg Is Nothing Then
            Return ""
        End If
        Dim i As Integer = CInt(arg)
        ' Example: 90 gives Fix(1.5)=1 and Fix(50)=50, so "1,50".
        Return String.Format("{0},{1:00}", Fix(i / 60), Fix(100 * (i Mod 60) / 60))
    End Function

End Class
