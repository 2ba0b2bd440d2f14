''' <summary>
''' English-resource counterpart of the splash screen, switching its picture by command.
''' ProcessCommand hands the command to the base class first, then casts it to this class's own
''' nested SplashScreenCommand enum and assigns SplashImage from the B_ resources. Command1 gives
''' B_0 and so on up to Command12 and B_11, so the suffix is the command number minus one; for
''' example, Command10 selects B_9. Each matched branch returns at once, so later checks are
''' skipped. A value that is none of the twelve members matches nothing and leaves whatever image
''' was shown before.
''' </summary>
Public Class SplashLoad_Eng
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
            SplashImage = My.Resources.B_0
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command2 Then
            SplashImage = My.Resources.B_1
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command3 Then
            SplashImage = My.Resources.B_2
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command4 Then
            SplashImage = My.Resources.B_3
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command5 Then
            SplashImage = My.Resources.B_4
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command6 Then
            SplashImage = My.Resources.B_5
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command7 Then
            SplashImage = My.Resources.B_6
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command8 Then
            SplashImage = My.Resources.B_7
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command9 Then
            SplashImage = My.Resources.B_8
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command10 Then
            SplashImage = My.Resources.B_9
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command11 Then
            SplashImage = My.Resources.B_10
            Return
        End If
        If _SplashScreenCommand = SplashScreenCommand.Command12 Then
            SplashImage = My.Resources.B_11
        End If
    End Sub
End Class
