' A dialog that builds an OLE DB connection string, either for a Jet .mdb file or for a SQL Server
' reached through SQLOLEDB, and exposes it through ConnectionString once OK succeeds.
' SetConnection fills the editors from an existing string, the connection type combo shows the
' matching layout group, and GetConnectionString builds the string from the active group. Two
' validation providers are used: vp holds field rules such as the mdb file browser's, and vp_test
' holds live checks that actually open a connection. The server and credentials must be filled in
' before the database list can be loaded, because GetSqlsDbs connects with them.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports Xtenssions

Public Class frm_connect
    Private _ExportFileBrowser As XFileBrowse

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

    End Sub
    ''' <summary>
    ''' Applies the skin to lf and saves its name in My.Settings, so the choice persists after the
    ''' form closes.
    ''' </summary>
    Public Sub setSkin(ByVal skinName As String)
        lf.LookAndFeel.SkinName = skinName
        lf.LookAndFeel.SetSkinStyle(skinName)
        My.Settings.SkinName = skinName
        My.Settings.Save()


    End Sub
    Public Property ConnectionString As String

    Private Sub frm_connect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Attaches an .mdb file picker to ed_mdb_file, and its rule is registered on vp so OK and
        ' Test check it.
        _ExportFileBrowser = xFile.xFilePath(ed_mdb_file, "Mdb File|*.mdb", 0, True)
        _ExportFileBrowser.SetValidationRule(vp)

        ' The server rule passes only if a connection with the server and credentials opens, with
        ' no message shown.
        vp_test.xSetValidationRule(ed_sqls_server,
                          Function(ed As Control, v As Object) TestSqlsHost()) _
                   .ErrorText = "Server Not Found"
        ' This rule opens the full string; False keeps the msaccess branch from querying vp_test
        ' from inside one of vp_test's own rules.
        vp_test.xSetValidationRule(ed_conn_type,
                          Function(ed As Control, v As Object) XValidation.xTestOleDbConnection(GetConnectionString(False), False, False)) _
                      .ErrorText = "Invalid Connection Infos"

    End Sub

    ''' <summary>
    ''' Only the Jet and SQLOLEDB providers fill editors; any other provider leaves them untouched,
    ''' and the builder's normalised string is returned either way. Example: "Provider=SQLOLEDB;Data
    ''' Source=srv;Integrated Security=SSPI;Initial Catalog=db1" selects sqls, sets srv, checks
    ''' Windows login, loads the list and selects db1.
    ''' </summary>
    Public Function SetConnection(cs As String) As String
        Dim ocs = New OleDbConnectionStringBuilder With {.ConnectionString = cs}
        Select Case ocs.Provider
            Case "Microsoft.Jet.OLEDB.4.0"
                ed_conn_type.EditValue = "msaccess"
                ed_mdb_file.EditValue = ocs.DataSource
            Case "SQLOLEDB"
                ed_conn_type.EditValue = "sqls"
                ed_sqls_server.EditValue = ocs.DataSource
                ed_sqlswin.Checked = (ocs("Integrated Security") = "SSPI")
                If Not ed_sqlswin.Checked Then
                    ed_sqls_admin.EditValue = ocs("User ID")
                    ed_sqls_psw.EditValue = ocs("Password")
                End If
                ' Calls the refresh handler with a synthetic event whose button is the one tagged
                ' "refresh", so the list is loaded once the server passes vp_test.
                ed_sqls_dbs_ButtonClick(Nothing, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(XButtonEdit.xButtonFromTag(ed_sqls_dbs, "refresh")))
                ' The database list is queried again here, and the catalog is selected only if
                ' that query succeeds.
                If GetSqlsDbs(False) Then ed_sqls_dbs.EditValue = ocs("Initial Catalog")
        End Select

        Return ocs.ConnectionString
    End Function

    ''' <summary>
    ''' Leaves out Initial Catalog, so only server reachability and the login are tested.
    ''' </summary>
    Private Function TestSqlsHost() As Boolean
        Dim retMsg As String = String.Empty

        Dim cs As New OleDbConnectionStringBuilder With {
           .Provider = "SQLOLEDB",
           .DataSource = ed_sqls_server.EditValue.ToString(),
           .PersistSecurityInfo = True}
        If ed_sqlswin.Checked Then
            cs("Integrated Security") = "SSPI"

        Else
            cs("User ID") = ed_sqls_admin.EditValue
            cs("Password") = ed_sqls_psw.EditValue
        End If
        Return XValidation.xTestOleDbConnection(cs.ConnectionString, False, False)
    End Function
    Private Sub ed_conn_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ed_conn_type.SelectedIndexChanged
        XVisible.xVisible(lcg_msaccess, (ed_conn_type.EditValue = "msaccess"))
        XVisible.xVisible(lcg_sqls, (ed_conn_type.EditValue = "sqls"))

        ' Ok and Test stay disabled until a connection type is chosen.
        btn_ok.Enabled = (ed_conn_type.EditValue IsNot Nothing)
        btn_test.Enabled = (ed_conn_type.EditValue IsNot Nothing)

    End Sub
    Private Sub ed_sqlswin_CheckedChanged(sender As Object, e As EventArgs) Handles ed_sqlswin.CheckedChanged
        XVisible.xVisible(lcg_sqlpsw, Not ed_sqlswin.Checked)
    End Sub
    ''' <summary>
    ''' Returns an empty string when no type is selected, or for msaccess when validation is
    ''' requested and vp_test fails. The sqls branch ignores WithValidation.
    ''' </summary>
    Private Function GetConnectionString(Optional WithValidation As Boolean = True) As String
        Dim CS As String = String.Empty
        Select Case ed_conn_type.EditValue
            Case "msaccess"
                If WithValidation Then
                    If vp_test.xIsValid Then
                        Dim _cs As New OleDbConnectionStringBuilder With {
                       .Provider = "Microsoft.Jet.OLEDB.4.0",
                       .DataSource = ed_mdb_file.Text,
                       .PersistSecurityInfo = True}
                        CS = _cs.ConnectionString
                    End If
                Else
                    Dim _cs As New OleDbConnectionStringBuilder With {
                       .Provider = "Microsoft.Jet.OLEDB.4.0",
                       .DataSource = ed_mdb_file.Text,
                       .PersistSecurityInfo = True}
                    CS = _cs.ConnectionString
                End If
            Case "sqls"
                Dim _cs As New OleDbConnectionStringBuilder With {
                   .Provider = "SQLOLEDB",
                   .DataSource = ed_sqls_server.Text,
                   .PersistSecurityInfo = True}
                _cs("Initial Catalog") = ed_sqls_dbs.EditValue.ToString()
                If ed_sqlswin.Checked Then
                    _cs("Integrated Security") = "SSPI"
                Else
                    _cs("User ID") = ed_sqls_admin.EditValue
                    _cs("Password") = ed_sqls_psw.EditValue
                End If
                CS = _cs.ConnectionString
        End Select


        Return CS
    End Function
    Private Sub btn_test_Click(sender As Object, e As EventArgs) Handles btn_test.Click
        If vp.xIsValid Then
            Select Case ed_conn_type.EditValue
                Case "msaccess", "sqls"
                    ' The two True arguments differ from the silent checks elsewhere, where both
                    ' are False.
                    XValidation.xTestOleDbConnection(GetConnectionString(True), True, True)

            End Select
        End If
    End Sub
    Private Sub ed_sqls_dbs_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ed_sqls_dbs.ButtonClick
        ' Other buttons are ignored, and the list is loaded only after the server passes its live
        ' rule.
        If (e.Button.Tag = "refresh") AndAlso vp_test.Validate(ed_sqls_server) Then
            GetSqlsDbs(True)
        End If
    End Sub
    ''' <summary>
    ''' Returns True when sp_databases ran and the list was rebuilt. On any exception it returns
    ''' False, showing the message only when WithErrorMessage is set.
    ''' </summary>
    Private Function GetSqlsDbs(Optional WithErrorMessage As Boolean = False) As Boolean
        Dim ret As Boolean = False
        Dim cs = New OleDbConnectionStringBuilder With {
         .Provider = "SQLOLEDB",
         .DataSource = ed_sqls_server.EditValue.ToString(),
         .PersistSecurityInfo = True}
        If ed_sqlswin.Checked Then
            cs("Integrated Security") = "SSPI"
        Else
            cs("User ID") = ed_sqls_admin.EditValue
            cs("Password") = ed_sqls_psw.EditValue
        End If

        Dim conn = New OleDbConnection(cs.ConnectionString)
        Dim dt As New DataTable
        Try
            conn.Open()
            Dim sqlCommand = New OleDbCommand("sp_databases", conn) With {.CommandType = CommandType.StoredProcedure}
            Dim spDbs As String = ""

            Dim reader As OleDbDataReader = sqlCommand.ExecuteReader()
            Dim dbname As String
            Do While reader.Read()
                dbname = reader.GetString(0)
                ' Names containing "$" are skipped. Each kept name adds "#name;name", so master
                ' and db1 give "#master;master#db1;db1".
                If Not dbname.Contains("$") Then spDbs &= XString.xFormat("#{0};{0}", dbname)
            Loop
            reader = Nothing
            ' Drops the leading "#" before the text is handed to xSimple with '#' and ';' as
            ' separators.
            If spDbs.Length > 0 Then spDbs = spDbs.Substring(1)
            ed_sqls_dbs.xSimple(Of String)(spDbs, "#"c, ";"c, True)
            ret = True

        Catch ex As Exception
            If WithErrorMessage Then XtraMessageBox.Show(ex.Message)
        Finally
            ' The connection is closed and disposed whether the query succeeded or failed.
            conn.Close()
            conn.Dispose()

        End Try

        Return ret
    End Function
    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click

        ' The string is stored only after the field rules and the live connection test both pass.
        ' Setting DialogResult then closes a modally shown form with OK.
        If vp.xIsValid AndAlso vp_test.Validate(ed_conn_type) Then
            _ConnectionString = GetConnectionString(True)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
