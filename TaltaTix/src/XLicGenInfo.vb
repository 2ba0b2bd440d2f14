''' <summary>
''' Holds fixed licensing constants (a directory name, a file name, a default trial length, a key
''' alphabet, a minimum sum and a mask), four private GUID fields and a settable maximum version
''' string.
''' </summary>
Public Class XLicGenInfo
    Public Const LicDir As String = "{CAA3B112-C23A-4C8A-9C3E-07F241001E63}"
    Public Const LicFN As String = "D7880744-F469-4637-8BFC-5BBCB16943D8" ' ne pas toucher

    Public Const DefaultTrialLen As Integer = 30

    Private Const KeyChars As String = "ABCDEFGHJKLMNPQRTUWXYZ0123456789"
    Private Const MinSum As Integer = 2000
    Private Const Mask As Integer = 1048575

    Private _g1 As Guid
    Private _g2 As Guid
    Private _g3 As Guid
    Private _g4 As Guid

    Public Property MaxVersion As String

End Class
