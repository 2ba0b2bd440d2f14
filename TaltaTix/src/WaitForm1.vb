''' <summary>
''' A DevExpress wait form whose progress panel mirrors the caption and description passed through
''' the base overrides. Its constructor applies a UI culture, named by the language option looked up
''' through GetIniConfigValue, before building its components.
''' </summary>
Public Class WaitForm1

    Inherits DevExpress.XtraWaitForm.WaitForm

    Public Sub New()
        Dim language As String = GetIniConfigValue("language", "Options", "en-GB")
        System.ComponentModel.DXDisplayNameAttribute.UseResourceManager = True
        ' The culture is set before InitializeComponent so that localized resources loaded during
        ' initialization follow it. A name CultureInfo does not recognise makes this line throw.
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(language)
        
        InitializeComponent()
        progressPanel1.AutoHeight = True
    End Sub

    Public Enum WaitFormCommand
        SomeCommandId
    End Enum

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description

    End Sub

    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
    End Sub
End Class
