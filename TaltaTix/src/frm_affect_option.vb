''' <summary>
''' Modal dialog that records which option the user picks and closes with OK or Cancel; the caller
''' reads IsOption afterwards, which mirrors rg.SelectedIndex and stays 0 if the selection never
''' changes.
''' </summary>
Public Class frm_affect_option

    ' 0 = choix d'un point
    ' 1 = Choix d'un tag de type employé
    Private _IsOption As Integer = 0
    Public ReadOnly Property IsOption() As Integer
        Get
            Return _IsOption
        End Get
    End Property

    Private Sub rg_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rg.SelectedIndexChanged
        _IsOption = rg.SelectedIndex
    End Sub

    Private Sub btn_valid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_valid.Click
        ' Setting DialogResult closes a form opened with ShowDialog and returns OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frm_affect_option_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
