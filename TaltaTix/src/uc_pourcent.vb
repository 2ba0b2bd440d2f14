''' <summary>
''' Prefixes each chart series point's label with that point's Tag while DevExpress custom-draws the
''' point.
''' </summary>
Public Class uc_pourcent

    Private Sub frm_showShart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub DrawSeriesPoint(ByVal sender As System.Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs)
        ' Four spaces separate Tag from the label; a Nothing Tag leaves only those spaces before
        ' it.
        e.LabelText = e.SeriesPoint.Tag & "    " & e.LabelText

    End Sub

End Class
