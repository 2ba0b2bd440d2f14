' Shows a DevExpress splash screen with two progress bars and two centred text labels, all driven
' by commands passed to ProcessCommand. A caller sets each bar's maximum, then sends increments
' and label text.
Imports System.Windows.Forms
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Utils

Public Class SplashScreenCalc
    Inherits SplashScreen

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    #Region "Overrides"

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
        Select Case CType(cmd, SplashScreenCommand)
            Case SplashScreenCommand.InitPgEmp
                ' The argument must turn into a numeric string; other text makes CInt throw.
                pb_emps.Properties.Maximum = CInt(arg.ToString())
                pb_emps.Position = 0

            Case SplashScreenCommand.IntiPgDate
                pb_dates.Properties.Maximum = CInt(arg.ToString())
                pb_dates.Position = 0

            Case SplashScreenCommand.SetEinfo
                lc_einfo.Text = arg.ToString()
            Case SplashScreenCommand.SetDate
                lc_dinfo.Text = arg.ToString()


            Case SplashScreenCommand.IncrementE
                pb_emps.Increment(1)
            Case SplashScreenCommand.IncrementD
                pb_dates.Increment(1)

        End Select


        ' Re-centres both labels on x = 217 after every command. For example, a 100-pixel-wide
        ' label gets a left edge of 217 - 50 = 167.
        lc_einfo.Location = New System.Drawing.Point(CInt((217 - lc_einfo.Size.Width / 2)), lc_einfo.Location.Y)
        lc_dinfo.Location = New System.Drawing.Point(CInt((217 - lc_dinfo.Size.Width / 2)), lc_dinfo.Location.Y)

    End Sub

    Public Enum SplashScreenCommand
        InitPgEmp
        IntiPgDate
        SetEinfo
        SetDate
        IncrementE
        IncrementD

    End Enum
    #End Region
End Class
