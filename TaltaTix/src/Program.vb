' Starts the desktop application: it applies DevExpress skins, visual styles and the UI culture
' from the ini file, then passes a login form and the LunchProgSplash callback to
' SecurityMangement. LunchProgSplash checks the database connection, shows the login dialog, and
' on OK opens the main form with the login form's dataset. DoRegisterApp saves registration data
' and restarts the process. RunUser rebuilds a Jet connection string and repeats the login for an
' existing main form.
Imports DevExpress.XtraEditors

Friend Class Program
  Private Sub New()
  End Sub
  Public Shared Sub Main()
    DevExpress.Skins.SkinManager.EnableFormSkins()
    Application.EnableVisualStyles()
    DevExpress.UserSkins.BonusSkins.Register()
    DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True
    ' Falls back to "en-GB"; a name that CultureInfo does not recognise makes the culture line
    ' below throw.
    Dim LngName As String = GetIniConfigValue("language", "Options", "en-GB")
    System.ComponentModel.DXDisplayNameAttribute.UseResourceManager = True
    System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(LngName)
    Application.SetCompatibleTextRenderingDefault(False)
    Dim frms As New frm_users

    ' The licence decides whether the login and the main window start (RunProgram2).
    Dim sec As New SecurityMangement(frms, AddressOf LunchProgSplash)
    sec.RunProgram2()

  End Sub
  Public Shared Function LunchProgSplash(ByVal frm_u As frm_users) As Boolean
    Dim cnStr As String = GetIniConfigValue("DBConnection", "Options", "")
    ' AndAlso means the login dialog only appears once the connection string tests as working.
    If (CRDal.AppClass.ConnIsOk(cnStr) AndAlso frm_u.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
      Dim mf As New frm_main
      Dim ID As Int32 = CType(frm_u.ed_u_id.EditValue, Int32)
      Dim u As New UserManagementClass(ID, frm_u.ds)
      mf.ds_users = frm_u.ds
      mf.DoLoad()
      System.Threading.Thread.Sleep(10)
      ' ShowDialog blocks here until the main form closes.
      mf.ShowDialog()
    End If
  End Function
  Public Shared Sub DoRegisterApp(ByVal sec As Securitel)
    Dim fr_reg As New frm_reg With {.val = 1}
    fr_reg.affiche_eval = True
    If fr_reg.ShowDialog() = DialogResult.OK Then
      XtraMessageBox.Show("l'application doit redémarrer")
      ' The settings are changed and saved before Application.Restart so that the new process
      ' reads them.
      My.Settings.lic_eval = -1
      fr_reg.sauvegarde_info()
      My.Settings.lic_serial = sec.getSN
      My.Settings.Save()
      Application.Restart()
    End If
  End Sub
  Public Sub RunApp(ByVal frm_prg As frm_mprgss)
    If frm_prg.ShowDialog = Windows.Forms.DialogResult.OK Then
      ' The main form's message loop starts only after the progress dialog returns OK.
      Application.Run(frm_prg.mf)
    End If
  End Sub
  Public Shared Function RunUser(ByVal frm As frm_main) As Boolean
    Dim CnBuilder As OleDb.OleDbConnectionStringBuilder
    Dim CnBuilder2 As OleDb.OleDbConnectionStringBuilder
    Dim cnStr As String = GetIniConfigValue("DBConnection", "Options", "")
    CnBuilder = New System.Data.OleDb.OleDbConnectionStringBuilder(cnStr)
    CnBuilder2 = New System.Data.OleDb.OleDbConnectionStringBuilder()
    My.Settings.conn_User = CnBuilder.ConnectionString
    ' Only the Jet provider is handled, and only Provider and DataSource are copied, so other keys
    ' in the ini string are dropped.
    If CnBuilder.Provider = "Microsoft.Jet.OLEDB.4.0" Then
      CnBuilder2.Provider = CnBuilder.Provider
      CnBuilder2.DataSource = CnBuilder.DataSource
      CRDal.AppClass.SetConnectionString(CnBuilder2.ConnectionString)
      Dim rp As String = ConfigIniFile.GetString("Options", "RptsPath", "")
      If rp.StartsWith("%APP%") Then
        rp = rp.Replace("%APP%", Application.StartupPath)
      End If
      My.Settings.Save()
      If CRDal.AppClass.ConnIsOk(CnBuilder2.ConnectionString) Then

        ' This second check takes no argument and tests whatever connection AppClass now holds.
        If CRDal.AppClass.ConnIsOk() Then
          Dim frm_user As New frm_users
          If frm_user.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim ID As Int32 = CType(frm_user.ed_u_id.EditValue, Int32)
            Dim u As New UserManagementClass(ID, frm_user.ds)
            frm.ds_users = frm_user.ds
            Return True
          End If
        End If

      End If
    Else
      ' Other providers open the connection change instead, and the method returns False.
      CRDal.AppClass.ChangeConn()
    End If
    Return False
  End Function
End Class
