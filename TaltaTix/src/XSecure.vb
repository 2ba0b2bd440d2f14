Imports System.IO
Imports LogicNP.CryptoLicensing

''' <summary>
''' The program's licence. A copy is registered only when the licence library accepts its serial
''' for this machine's activation code; any other copy is an evaluation copy, that runs
''' XLicGenInfo.DefaultTrialLen days from its first run (the date is kept as a ds_serial file,
''' LicDir\LicFN in the user's application data). The state goes to My.Settings.lic_eval: -1
''' registered, else the days left. No licence server can be reached: the online check refuses.
''' </summary>
Partial Public Class XSecure
    Private ReadOnly _registred As Boolean
    Private ReadOnly _days As Integer
    Private ReadOnly _version_ok As Boolean

    ''' <summary>An empty serial takes the one saved at registration, My.Settings.lic_serial.</summary>
    Public Sub New(ByVal ver As Version, ByVal max_ver As String, ByVal serial As String)
        If serial = "" Then serial = My.Settings.lic_serial
        _registred = New CryptoLicense(serial, PcId).Status = Nothing
        _days = Math.Max(0, Math.Min(XLicGenInfo.DefaultTrialLen, XLicGenInfo.DefaultTrialLen - (Date.Today - FirstRun()).Days))
        _version_ok = ver <= New Version(max_ver)
        My.Settings.lic_eval = If(_registred, -1, _days)
    End Sub

    ''' <summary>This machine: its activation code, which a serial is checked against.</summary>
    Public ReadOnly Property PcId As String = XString.xGetPcId("")

    Public ReadOnly Property canRun As Boolean
        Get
            Return _version_ok AndAlso (_registred OrElse _days > 0)
        End Get
    End Property

    Public ReadOnly Property IsTrial As Boolean
        Get
            Return Not _registred
        End Get
    End Property

    ''' <summary>Set by GetOnlineLicence: never, as no licence server answers.</summary>
    Public ReadOnly Property IsValidFromLine As Boolean

    ''' <summary>No licence server can be had: the online licence is always refused.</summary>
    Public Function GetOnlineLicence() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The serial that goes with an activation code. Serials are made by the maker's key generator,
    ''' which is no part of the program: none is made here, so no serial typed or loaded matches.
    ''' </summary>
    Public Function GetSerial(ByVal act_code As String) As String
        Return ""
    End Function

    ''' <summary>As GetSerial, for one module of the program.</summary>
    Public Function GetModuleSerial(ByVal mdl As Integer, ByVal act_code As String) As String
        Return GetSerial(act_code)
    End Function

    ''' <summary>An activation file's text (base64 AES, the key and IV drawn from key).</summary>
    Public Function AES_Decrypt(ByVal cypher As String, ByVal key As String) As String
        Dim k = Text.Encoding.UTF8.GetBytes(key), b = Convert.FromBase64String(cypher)
        Using aes = Security.Cryptography.Aes.Create()
            Return Text.Encoding.UTF8.GetString(aes.CreateDecryptor(Security.Cryptography.SHA256.Create.ComputeHash(k),
                Security.Cryptography.MD5.Create.ComputeHash(k)).TransformFinalBlock(b, 0, b.Length))
        End Using
    End Function

    ''' <summary>The date of the first run, written on that run.</summary>
    Private Function FirstRun() As Date
        Dim fn = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), XLicGenInfo.LicDir, XLicGenInfo.LicFN)
        Dim ds As New ds_serial
        If File.Exists(fn) Then ds.ReadXml(fn)
        If ds.dt_register.Count = 0 Then
            ds.dt_register.Adddt_registerRow("", Date.Today, My.Application.Info.ProductName, My.Application.Info.Version.ToString, 1, PcId, "")
            Directory.CreateDirectory(Path.GetDirectoryName(fn))
            ds.WriteXml(fn)
        End If
        Return ds.dt_register(0).r_activ_date
    End Function
End Class
