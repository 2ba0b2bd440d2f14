' Formats a Date as HH:mm with its minutes rounded to a step read from the format string;
' GetFormat returns this instance so Format receives that string.
Imports System.Xml.Serialization
Public Class RoundFormatter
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
        Dim d, d_round As Date
        Dim h, i As Integer
        d_round = CType(arg, Date)
        d = CType(arg, Date)
        Dim r As Integer
        ' Positive steps round up, negative steps round down.
        r = CType(formatString, Integer)
        If r = 0 Then
            Return d.ToString("HH:mm")
        End If
        i = d.Minute
        Dim k As Integer = 0
        Math.DivRem(i, Math.Abs(r), k)
        ' Example: minute 37, step 15: remainder 7 gives 30, then 45; with step -15 it stays 30.
        If Not k = 0 Then
            i -= k
            If r > 0 Then
                i += r
            End If
        End If
        h = d.Hour
        ' Rounding up can reach 60, which is carried into the hour.
        If i = 60 Then
            i = 0
            h += 1
        End If
        Return String.Format("{0:00}:{1:00}", h, i)
    End Function
End Class
