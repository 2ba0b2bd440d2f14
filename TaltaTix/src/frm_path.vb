''' <summary>
''' The paths (rounds) and their checkpoints in a window of their own (the ribbon's bbtn_path): the
''' paths panel uc_paths, filled as the main window's paths tab fills it.
''' </summary>
Public Class frm_path
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents Uc_paths1 As New uc_paths With {.Name = "Uc_paths1", .Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Chemins"
        ClientSize = New Size(900, 600)
        Controls.Add(Uc_paths1)
    End Sub

    Private Sub frm_path_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Uc_paths1.ta_paths.Fill(Uc_paths1.Ds_paths.paths)
        Uc_paths1.ta_tags.Fill(Uc_paths1.Ds_paths.tags)
    End Sub
End Class
