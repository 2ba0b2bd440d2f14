''' <summary>
''' Formats an integer count of minutes as a zero-padded time of day. GetFormat returns the object
''' itself, so String.Format routes every placeholder here, and the format string is ignored.
''' </summary>
Public Class Int2TimeFormatter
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
        ' CInt throws if arg cannot be converted to an integer.
        Dim i As Integer = CInt(arg)
        ' Hours wrap at 24 to show a time of day, so 1500 minutes gives "01:00".
        Return String.Format("{0:00}:{1:00}", Fix(i / 60) Mod 24, (i Mod 60))
    End Function

End Class
