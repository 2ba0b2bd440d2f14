' Gates application start-up on licence checks and reads licence details from a local file. The
' constructor stores the main form and a launch callback. RunProgram2 builds an XSecure check,
' hands it to the form, shows the registration item when a trial is validated online, and then
' calls the callback; RunProgram_ calls it with no check. GetSec loads License.lic into a ds_soft
' dataset and reports one status code paired with the licence row, falling back to
' GetLimitedLicenseInt for the remaining-days count.
Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports LogicNP.CryptoLicensing

Public Class SecurityMangement

    Public Property MainForm As XtraForm

    Public Property Lic_Run As Integer

    Public Property lic_eval As Integer
    Public Property lic_serial As String
    Public Property lic_actv_date As Date
    Public Property lic_syrevan_type As String
    Public Property lic_syrevan_version As String
    Public Property lic_syrevan_name As String
    Public Property lic_company As String
    Public Property lic_last_run As String

    Private Property FuncLaunchProg As Func(Of XtraForm, Boolean)

    Public Sub New(frm_main As XtraForm, LaunchProg As Func(Of XtraForm, Boolean))
        MainForm = frm_main
        FuncLaunchProg = LaunchProg
    End Sub

    Public Sub RunProgram2()
        Dim rdmlic As New XSecure(My.Application.Info.Version, "3.0.0.0", "")

        If rdmlic.canRun Then
            ' MainForm must be a frm_users here, or each DirectCast throws InvalidCastException.
            DirectCast(MainForm, frm_users).xsec = rdmlic
            If rdmlic.IsTrial Then
                If rdmlic.GetOnlineLicence() Then
                    If rdmlic.IsValidFromLine Then
                        XVisible.xVisible(DirectCast(MainForm, frm_users).lci_registred, True)
                        DirectCast(MainForm, frm_users).Size = New Size(DirectCast(MainForm, frm_users).Width, 170)
                    End If
                End If
            End If
            ' The launch runs only when canRun passes, and the callback's Boolean result is
            ' discarded.
            FuncLaunchProg.Invoke(MainForm)
        End If
    End Sub

    Public Sub RunProgram_()
        FuncLaunchProg.Invoke(MainForm)
    End Sub

    Public Function GetLimitedLicenseInt(ByVal lic As CryptoLicense) As Integer
        lic = New CryptoLicense("YOUR-LICENSE-CODE", "YOUR-VALIDATION-KEY")
        ' Comparing an enum to Nothing tests for its default (zero) value; any other status shows
        ' the expiry message and returns -1.
        If lic.Status = Nothing Then
            Return lic.RemainingUsageDays

        Else
            XtraMessageBox.Show("licence  expirée", "WelvelioTime", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return -1
        End If


    End Function

    Public Shared Function GetAssGUID() As String
        Dim assembly As Assembly = Assembly.GetExecutingAssembly()
        Dim attributes() As Object = assembly.GetCustomAttributes(GetType(System.Runtime.InteropServices.GuidAttribute), False)
        ' Returns an empty string when the assembly carries no GuidAttribute.
        If attributes.Length = 0 Then
            Return ""
        End If
        Return (CType(attributes(0), System.Runtime.InteropServices.GuidAttribute)).Value
    End Function


    ''' <summary>
    ''' The returned dictionary always holds exactly one entry. It is -100 with the row when the
    ''' file's licence has the default status, or the GetLimitedLicenseInt result otherwise. It is
    ''' -1 with Nothing if anything throws, including an empty LicInfos table that leaves dr as
    ''' Nothing.
    ''' </summary>
    Public Function GetSec() As Dictionary(Of Integer, ds_soft.LicInfosRow)
        Dim MyResult As New Dictionary(Of Integer, ds_soft.LicInfosRow)
        Try
            Dim Lic = New CryptoLicense
            If My.Computer.FileSystem.FileExists("License.lic") Then
                Dim dsRes As New ds_soft
                dsRes.ReadXml("License.lic")
                Dim dr = dsRes.LicInfos.FirstOrDefault
                Lic = New CryptoLicense(dr.Serial.ToString.Trim, dr.ActivCode.ToString.Trim)
                If Lic.Status = Nothing Then
                    MyResult.Add(-100, dr)
                    Return MyResult
                Else
                    MyResult.Add(GetLimitedLicenseInt(Lic), dr)
                    Return MyResult
                End If
            Else
                MyResult.Add(GetLimitedLicenseInt(Lic), Nothing)
                Return MyResult
            End If
        Catch ex As Exception

        End Try
        MyResult.Add(-1, Nothing)
        Return MyResult
    End Function
End Class
