''' <summary>
''' Splash screen whose image is switched by command. ProcessCommand first passes the command to the
''' base class, then casts it to the nested SplashScreenCommand enum and sets SplashImage to the
''' matching resource. Command1 maps to A_0 and so on up to Command12 and A_11, so the resource
''' suffix is always one less than the command number; for example, Command5 selects A_4. The Return
''' after each match skips the remaining comparisons. A value outside the twelve members matches no
''' branch and leaves the current image unchanged. Callers set the image sequence by the commands
''' they send.
''' </summary>
Public Class SplashLoad
    Public Sub New()
        InitializeComponent()

    End Sub
    Public Enum SplashScreenCommand
        Command1
        Command2
        Command3
        Command4
        Command5
        Command6
        Command7
        Command8
        Command9
        Command10
        Command11
        Command12
    End Enum
    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
        Dim _SplashScreenCommand As SplashScreenCommand = CType(cmd, SplashScreenCommand)
        If _SplashScreenCommand = SplashScreenCommand.Command1 Then
            SplashImage = My.Resources.A_0
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command2 Then
            SplashImage = My.Resources.A_1
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command3 Then
            SplashImage = My.Resources.A_2
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command4 Then
            SplashImage = My.Resources.A_3
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command5 Then
            SplashImage = My.Resources.A_4
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command6 Then
            SplashImage = My.Resources.A_5
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command7 Then
            SplashImage = My.Resources.A_6
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command8 Then
            SplashImage = My.Resources.A_7
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command9 Then
            SplashImage = My.Resources.A_8
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command10 Then
            SplashImage = My.Resources.A_9
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command11 Then
            SplashImage = My.Resources.A_10
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command12 Then
            SplashImage = My.Resources.A_11
        End If
    End Sub

End Class
