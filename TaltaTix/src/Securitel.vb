''' <summary>
''' The main window's licence: made with frm_main, it brings My.Settings.lic_eval up to date from
''' the licence (XSecure) before the window reads it.
''' </summary>
Public Class Securitel
    Private _xsec As New XSecure(My.Application.Info.Version, "3.0.0.0", "")

    ''' <summary>
    ''' The serial saved at registration (My.Settings.lic_serial) when the licence library accepts
    ''' it for this machine, else empty; lic_eval is brought up to date again.
    ''' </summary>
    Public Function getSN() As String
        _xsec = New XSecure(My.Application.Info.Version, "3.0.0.0", "")
        Return If(_xsec.IsTrial, "", My.Settings.lic_serial)
    End Function
End Class
