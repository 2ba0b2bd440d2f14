''' <summary>
''' The day planning in a window of its own (the ribbon's bbtn_dtype_dplanning): the itineraries (uc_itinerary)
''' above the day types they make up (uc_dtype), filled as the main window's tabs fill them.
''' </summary>
Public Class frm_dplanning
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents sc As New DevExpress.XtraEditors.SplitContainerControl With {.Name = "sc", .Dock = DockStyle.Fill, .Horizontal = False}
    Friend WithEvents Uc_itinerary1 As New uc_itinerary With {.Name = "Uc_itinerary1", .Dock = DockStyle.Fill}
    Friend WithEvents Uc_dtype1 As New uc_dtype With {.Name = "Uc_dtype1", .Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Planification des jours types"
        ClientSize = New Size(1100, 740)
        sc.Panel1.Controls.Add(Uc_itinerary1)
        sc.Panel2.Controls.Add(Uc_dtype1)
        Controls.Add(sc)
    End Sub

    Private Sub frm_dplanning_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        sc.SplitterPosition = 300
        Uc_itinerary1.intialiseItin()
        Uc_dtype1.ta_itinerary.Fill(Uc_dtype1.Ds_dtype.itinerary)
        Uc_dtype1.ta_dtype.Fill(Uc_dtype1.Ds_dtype.dayType)
    End Sub
End Class
