''' <summary>
''' Formats an integer count of minutes as a duration in String.Format. GetFormat returns the object
''' itself, so each placeholder reaches Format along with its format string.
''' </summary>
Public Class Int2DurationFormatter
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
        ' Hours are not wrapped at 24, so 1500 gives "25:00" and 135 gives "2:15".
        If formatString = "H:mm" Then
            Return String.Format("{0}:{1:00}", Fix(i / 60), (i Mod 60))
        ElseIf formatString = "H%" Then
            ' Gives decimal hours with two places, so 90 gives "1.50". Any other format string
            ' falls through to the plain minute count.
            Return String.Format("{0:f2}", (i / 60))
        Else
            Return CStr(i)
        End If
    End Function

End Class
