Imports DevExpress.XtraEditors.xHelpers
Imports Xunit

Public Class FormatterTests
    <Fact>
    Public Sub Int2Time_shows_minutes_as_a_time_of_day_wrapping_at_24_hours()
        Dim f As New Int2TimeFormatter()
        ' 485 minutes are 8 hours and 5 minutes, shown as 08:05.
        Assert.Equal("08:05", String.Format(f, "{0}", 485))
        ' 1500 minutes are 25 hours, which wrap past midnight to 01:00.
        Assert.Equal("01:00", String.Format(f, "{0}", 1500))
    End Sub
End Class
