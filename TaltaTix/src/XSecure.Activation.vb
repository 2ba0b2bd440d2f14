Imports System.IO

''' <summary>XSecure's part for frm_license: this machine's activation request.</summary>
Partial Public Class XSecure
    Public Sub GetActivCode(ByVal f As frm_license)
        f.ed_act_code.EditValue = PcId
    End Sub

    ''' <summary>The activation request (ds_soft, as License.lic) from the form, in the temp folder.</summary>
    Public Function GetActivFile(ByVal f As frm_license) As String
        Dim ds As New ds_soft, fn = Path.Combine(Path.GetTempPath, PcId & ".lic")
        ds.LicInfos.AddLicInfosRow(Guid.NewGuid.ToString, f.ed_company.Text, f.ed_soft_name.Text & " " & f.ed_soft_type.Text, f.ed_version.Text, "", PcId,
                                   f.ed_email.Text, f.ed_tel.Text, f.ed_contact.Text, f.ed_act_code.Text, f.ed_sn.Text, "", 0, Date.Today.ToString("yyyy-MM-dd"), "")
        ds.WriteXml(fn)
        Return fn
    End Function

    ''' <summary>Saves the activation request where the user chooses, to send it to the maker.</summary>
    Public Sub ExportActivFile(ByVal f As frm_license)
        Using sfd As New SaveFileDialog With {.FileName = PcId & ".lic", .Filter = "*.lic|*.lic"}
            If sfd.ShowDialog(f) = DialogResult.OK Then File.Copy(GetActivFile(f), sfd.FileName, True)
        End Using
    End Sub
End Class
