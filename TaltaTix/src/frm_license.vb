Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports System.Text.RegularExpressions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
''' <summary>
''' A dialog that registers the program: it collects customer details and either starts a trial or
''' accepts an activation code and its matching serial. The constructor fills the editors and sets
''' rules on two validation providers: vp checks company, phone and email, and vp_lic checks the
''' serial against XSecure.GetSerial of the activation code. A serial can come from a local
''' encrypted file or from the licence server's Validated folder over FTP. If the server has no file
''' for this machine, the activation file from XSecure is uploaded to its Licences folder under the
''' PcId. The caller reads the outcome from DialogResult.
''' </summary>
Public Class frm_license

    Private _LVKey As String = "<LICENSE_VERIFICATION_KEY>"
    Private _smtp_server As String = "smtp.gmail.com"
    Private _imap_server As String = "imap.gmail.com"
    Private _mail_user As String = "<MAIL_USER>"
    Private _mail_psw As String = "<MAIL_PASSWORD>"
    ''' <summary>
    ''' Set in the constructor from the product name and major version, as shown at the Format calls
    ''' below.
    ''' </summary>
    Private _mail_request_path As String
    Private _mail_valid_path As String
    Private _soft_tm As String = "elrofen"
    ' The licence server, from config.ini; by default this machine, where none answers.
    Private _lic_server As String = GetIniConfigValue("LicServer", "Options", "ftp://localhost/www/BelreMex 1.5/")

    Public Enum UseTypeEnum
        FirstTime = 1
        EnterSerial = 2
    End Enum

    ''' <summary>
    ''' Set only through the constructor, which assigns the backing field directly.
    ''' </summary>
    Public Property UseType As UseTypeEnum
    Public Property XSecure As XSecure
    Public Property instal_id As String

    Public Sub New(ByVal ut As UseTypeEnum, ByVal xs As XSecure)

        InitializeComponent()
        ' Rows pair a numeric value with a caption, and the table is bound as the data source of
        ' the software type lookup.
        Dim lDt As New DataTable
        lDt.Columns.Add(New DataColumn("v", GetType(Integer)))
        lDt.Columns.Add(New DataColumn("d", GetType(String)))
        lDt.Rows.Add(1, "Platinium")
        lDt.Rows.Add(2, "Express")

        ed_soft_type.Properties.DataSource = lDt
        ed_version.Text = My.Application.Info.Version.ToString
        ed_soft_name.Text = My.Application.Info.ProductName
        _UseType = ut
        _XSecure = xs
        Select Case ut
            ' FirstTime preselects index 0, which the rest of the form treats as the trial choice.
            Case UseTypeEnum.FirstTime
                ed_trial.SelectedIndex = 0
            Case UseTypeEnum.EnterSerial
                ' EnterSerial hides the activation code editor's first button, so only its
                ' remaining buttons reach ed_act_code_ButtonClick.
                ed_act_code.Properties.Buttons(0).Visible = False


        End Select

        ' Company must have at least 3 characters after trimming. For example, "  ab " trims to
        ' "ab", which has length 2 and fails. The "3" fills the placeholder in the error text.
        vp.SetValidationRule(ed_company, New CustomValidationRule(XString.xFormat(My.Resources.must, "3"), _
        Function(ed As BaseEdit, v As Object) (v IsNot Nothing AndAlso v.ToString.Trim.Length >= 3)))

        ' Phone works the same way with a minimum of 8 trimmed characters, so "12 34 56" (length
        ' 8) passes.
        vp.SetValidationRule(ed_tel, New CustomValidationRule(XString.xFormat(My.Resources.must, "8"), _
             Function(ed As BaseEdit, v As Object) (v IsNot Nothing AndAlso v.ToString.Trim.Length >= 8)))


        ' A null value fails before the regex runs. Otherwise the trimmed text must match the
        ' pattern in full, because it is anchored with ^ and $.
        vp.SetValidationRule(ed_email, New CustomValidationRule(My.Resources.mail_invalid, _
            Function(ed As BaseEdit, v As Object)
                If v Is Nothing Then Return False
                Dim lRx As New Regex("^[_a-z0-9-]+(.[a-z0-9-]+)@[a-z0-9-]+(.[a-z0-9-]+)*(.[a-z]{2,4})$")
                Return lRx.IsMatch(v.ToString.Trim)
            End Function))


        ' The serial needs at least 24 trimmed characters and must equal the serial derived from
        ' the activation code currently shown. Changing the code therefore makes a previously
        ' valid serial fail.
        vp_lic.SetValidationRule(ed_sn, New CustomValidationRule(My.Resources.sn_invalid, _
          Function(ed As BaseEdit, v As Object) (v IsNot Nothing AndAlso v.ToString.Trim.Length >= 24 AndAlso XSecure.GetSerial(ed_act_code.Text) = v.ToString.Trim)))

        With My.Application.Info.Version
            ' With Major 2, "{0}/{1}/{3} {2}" gives "elrofen/<product>/request 2", and the whole
            ' path is then lower-cased. Index 3 is the literal word and index 2 is the version.
            _mail_request_path = String.Format("{0}/{1}/{3} {2}", _soft_tm, My.Application.Info.ProductName, .Major, "request").ToLower
            _mail_valid_path = String.Format("{0}/{1}/{3} {2}", _soft_tm, My.Application.Info.ProductName, .Major, "valid").ToLower
        End With

    End Sub


    ''' <summary>
    ''' Adapts a lambda to the validation provider's rule type. The error text is fixed at
    ''' construction, and any failure is reported as Critical.
    ''' </summary>
    Private Class CustomValidationRule
        Inherits ValidationRule
        Private _ValFunc As Func(Of BaseEdit, Object, Boolean)

        Sub New(ByVal er_txt As String, ByVal f As Func(Of BaseEdit, Object, Boolean))
            _ValFunc = f
            Me.ErrorText = er_txt
        End Sub
        Public Overrides Function Validate(ed As Control, v As Object) As Boolean
            If Not _ValFunc(ed, v) Then
                MyBase.ErrorType = ErrorType.Critical
                Return False
            End If
            Return True

        End Function


    End Class


    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click

        ' Validate shows errors on the vp editors. The OK result is set only when no control stays
        ' invalid.
        If vp.Validate Then

            If vp.GetInvalidControls.Count = 0 Then
                ' In trial mode the serial is cleared, so the caller sees an empty serial for a
                ' trial.
                If ed_trial.SelectedIndex = 0 Then
                    ed_sn.Text = ""
                End If
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        End If

    End Sub

    Private Sub btn_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub


    Private Sub ed_act_code_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_act_code.ButtonClick
        ' The editor button's Tag chooses the action. Refreshing the code requires valid customer
        ' details first, while export does not.
        Dim lTp = e.Button.Tag.ToString
        If lTp = "export" Then
            _XSecure.ExportActivFile(Me)

        ElseIf lTp = "refresh" Then
            If vp.Validate() Then
                _XSecure.GetActivCode(Me)
            End If

        End If

    End Sub

    Private Sub ed_trial_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ed_trial.SelectedIndexChanged
        ' Index 1 is serial mode. It shows the serial group, regenerates the activation code and
        ' enables OK only if the current serial already matches that code. Trial mode hides the
        ' group and always enables OK.
        If ed_trial.SelectedIndex = 1 Then
            lcg_sn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            _XSecure.GetActivCode(Me)
            btn_ok.Enabled = vp_lic.Validate
        Else
            btn_ok.Enabled = True
            lcg_sn.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Loads an encrypted licence file. Once decrypted, it is XML whose root holds act_code,
    ''' install_key and serial elements. The values are taken only when GetSerial(act_code) equals
    ''' serial. Setting ed_sn fires ed_sn_EditValueChanged, which re-validates and updates OK and
    ''' the icon.
    ''' </summary>
    Private Sub ed_sn_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_sn.ButtonClick
        ep.ClearErrors()
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim file As String = ofd.FileName
            Dim xs_key As New Guid("00000000-0000-0000-0000-000000000001")
            Dim SACla_key As New Guid("00000000-0000-0000-0000-000000000002")
            Dim SACLa_iv As New Guid("00000000-0000-0000-0000-000000000003")
            Dim SACLaSer_iv As New Guid("00000000-0000-0000-0000-000000000004")
            ' The whole file is read as text and passed as the cipher string.
            Dim cypher As String = My.Computer.FileSystem.ReadAllText(file)
            Dim dec_txt As String = XSecure.AES_Decrypt(cypher, SACLa_iv.ToString).Trim
            Dim doc As XDocument = XDocument.Parse(dec_txt)
            If doc IsNot Nothing Then
                Dim act As String = doc.Elements.<act_code>.Value
                Dim inst_key As String = doc.Elements.<install_key>.Value
                Dim serial As String = doc.Elements.<serial>.Value
                If XSecure.GetSerial(act) = serial Then


                    Me.ed_act_code.EditValue = act
                    Me.ed_sn.EditValue = serial


                Else
                    ed_sn.Text = ""

                End If

            Else
                ed_sn.Text = ""
            End If
        End If
    End Sub

    Private Sub btn_save_lic_Click(sender As System.Object, e As System.EventArgs) Handles btn_save_lic.Click
        _XSecure.ExportActivFile(Me)
    End Sub

    ''' <summary>
    ''' Shows the module serials for modules 1 and 6, each with an empty second argument.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        XtraMessageBox.Show(_XSecure.GetModuleSerial(1, ""))
        XtraMessageBox.Show(_XSecure.GetModuleSerial(6, ""))
    End Sub

    Private Sub ed_trial_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles ed_trial.EditValueChanging
        ' Cancelling the change keeps the user in the current mode until the customer details on
        ' vp are valid.
        If Not vp.Validate Then e.Cancel = True
    End Sub




    Private Sub ed_sn_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles ed_sn.EditValueChanged

        ' The serial is validated twice: once to enable OK, once to choose the check or cancel
        ' icon shown beside it.
        btn_ok.Enabled = vp_lic.Validate()
        If vp_lic.Validate Then
            lci_sn.Image = My.Resources.Check_16x16

        Else
            lci_sn.Image = My.Resources.Cancel_16x16
        End If
    End Sub

    ''' <summary>
    ''' Looks for "&lt;PcId&gt;.lic" in the server's Validated folder. If found, it downloads the
    ''' file, decrypts it and fills the code and serial when they match. It returns True whenever
    ''' the file was found and processed, even if the serial did not match. It returns False when
    ''' the file is absent or any exception occurs, and exceptions are shown in a message box.
    ''' </summary>
    Public Function GetOnlineLicence() As Boolean

        Dim ftp_req = CType(Net.WebRequest.Create(_lic_server & "Validated/"), System.Net.FtpWebRequest)
        ftp_req.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")
        ftp_req.Method = System.Net.WebRequestMethods.Ftp.ListDirectory
        Dim SACLa_iv As New Guid("00000000-0000-0000-0000-000000000002")
        Dim SACla_key As New Guid("00000000-0000-0000-0000-000000000003")
        Dim SACLaSer_iv As New Guid("00000000-0000-0000-0000-000000000004")
        Try
            Dim io_r As New System.IO.StreamReader(ftp_req.GetResponse().GetResponseStream)
            ' The listing is split on carriage returns only. For example, "a.lic\r\nX1.lic\r\n"
            ' yields "a.lic", "\nX1.lic" and "\n", and the Trim in the query removes the leftover
            ' line feeds before comparing.
            Dim lst As String() = io_r.ReadToEnd.Split(Chr(13))
            Dim i As Integer = 0
            Dim find As String = ""
            ' With PcId "X1", the name looked for is "X1.lic". Only the first match is kept.
            Dim asf = From s In lst Where s.Trim = XString.xFormat("{0}.lic", _XSecure.PcId)
            If asf.Count > 0 Then
                find = asf.First.Trim
            End If
            asf = Nothing
            If find <> "" Then
                SplashScreenManager.ShowForm(GetType(WaitForm1))

                ' Reuses the listing request's credentials for the download.
                Dim ftp_req_file = CType(Net.WebRequest.Create(String.Format(_lic_server & "Validated/{0}", find)), System.Net.FtpWebRequest)

                ftp_req_file.Credentials = ftp_req.Credentials
                ftp_req_file.KeepAlive = True
                ftp_req_file.Method = Net.WebRequestMethods.Ftp.DownloadFile
                Dim filer As New System.IO.StreamReader(ftp_req_file.GetResponse().GetResponseStream)
                Dim cypher As String = filer.ReadToEnd
                Dim dec_txt As String = XSecure.AES_Decrypt(cypher, SACla_key.ToString).Trim
                Dim doc As XDocument = XDocument.Parse(dec_txt)
                If doc IsNot Nothing Then
                    Dim act As String = doc.Elements.<act_code>.Value
                    Dim Inst_key As String = doc.Elements.<install_key>.Value
                    Dim serial As String = doc.Elements.<serial>.Value
                    ' The same matching check as the local file import. On success a green bold
                    ' message confirms the licence.
                    If XSecure.GetSerial(act) = serial Then


                        Me.ed_act_code.EditValue = act
                        Me.ed_sn.EditValue = serial
                        lci_msg.Text = My.Resources.licence_valid
                        lci_msg.AppearanceItemCaption.Font = New Font("Calibri", 10, FontStyle.Bold)
                        lci_msg.AppearanceItemCaption.ForeColor = Color.Green

                    Else
                        ed_sn.Text = ""
                        lci_msg.Text = " "

                    End If

                Else
                    ed_sn.Text = ""

                End If
                filer.Close()
                SplashScreenManager.CloseForm()
            Else
                io_r.Close()
                Return False
            End If

            ' The listing reader is closed on both paths before returning.
            io_r.Close()

            Return True

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Return False

        End Try

    End Function

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Uploading happens only when no validated licence is found online. A True result ends the
        ' handler with nothing more to do.
        Dim onlie As Boolean = GetOnlineLicence()

        If onlie = False Then
            ' Uses vp's xIsValid, so an upload needs valid customer details. Otherwise the message
            ' label is blanked.
            If vp.xIsValid Then
                Try
                    SplashScreenManager.ShowForm(GetType(WaitForm1))

                    ' The upload goes to Licences/<PcId>.lic, so a later GetOnlineLicence finds
                    ' the answer under the same name in Validated.
                    Dim ftp_req_file = CType(Net.WebRequest.Create(XString.xFormat(_lic_server & "Licences/{0}.lic", _XSecure.PcId)), System.Net.FtpWebRequest)

                    ftp_req_file.Credentials = New System.Net.NetworkCredential("<FTP_USER>", "<FTP_PASSWORD>")
                    ftp_req_file.Method = System.Net.WebRequestMethods.Ftp.UploadFile
                    ' GetActivFile returns a path, and that file's bytes are written as the upload
                    ' body.
                    Dim contentFile As Byte() = System.IO.File.ReadAllBytes(_XSecure.GetActivFile(Me))
                    Dim reqStream As System.IO.Stream = ftp_req_file.GetRequestStream
                    reqStream.Write(contentFile, 0, contentFile.Length)
                    reqStream.Close()

                    reqStream.Dispose()
                    ' Success is shown in blue. Any exception during the upload shows the failure
                    ' message in red and closes the wait form.
                    lci_msg.AppearanceItemCaption.ForeColor = Color.Blue
                    lci_msg.AppearanceItemCaption.Font = New Font("Calibri", 10, FontStyle.Bold)
                    lci_msg.Text = My.Resources.licence_sent
                    SplashScreenManager.CloseForm()

                Catch ex As Exception
                    lci_msg.AppearanceItemCaption.ForeColor = Color.Red
                    lci_msg.AppearanceItemCaption.Font = New Font("Calibri", 10, FontStyle.Bold)
                    lci_msg.Text = My.Resources.licence_echec
                    SplashScreenManager.CloseForm()
                End Try

            Else
                lci_msg.Text = " "

            End If

        End If


    End Sub
End Class
