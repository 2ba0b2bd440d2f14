' Splash screen whose progress is driven by commands: Init sets the text and the bar maximum, and
' each Increment advances the bar by one and shows new text.
Imports DevExpress.XtraSplashScreen

Public Class sp_recs
#Region "Class Enum"
#Region "SplashScreenCommand enumeration"
    Public Enum SplashScreenCommand
        Init
        Increment
    End Enum
#End Region
#End Region


    Public Sub New()
        InitializeComponent()
    End Sub
    Public Overrides Sub ProcessCommand(ByVal cmd As System.Enum, ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
        Select Case CType(cmd, SplashScreenCommand)
            Case SplashScreenCommand.Init
                ' An argument of "Loading/40" shows "Loading" and sets the maximum to 40; without
                ' a "/", only the text is set.
                lb_info.Text = arg.ToString().Split("/")(0)
                If (arg.ToString().Split("/").Count() > 1) Then
                    pbc.Properties.Maximum = arg.ToString().Split("/")(1)
                End If
                Exit Select
            Case SplashScreenCommand.Increment
                Me.pbc.Increment(1)
                Me.lb_info.Text = arg.ToString
                ' Recentres the label horizontally, since its width follows the new text.
                Me.lb_info.Location = New Point(Me.Size.Width / 2 - Me.lb_info.Size.Width / 2, Me.lb_info.Height)

                Exit Select

        End Select
    End Sub


End Class
