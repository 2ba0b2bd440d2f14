Imports System.IO
Imports TaltaTix
Imports Xunit

''' <summary>From the login to the main window, users, rights and passwords, through the program's
''' own forms, on a copy of the shipped database (its one user: admin, password admin).</summary>
<Collection("The program's settings")>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes one instance per test, so a changed password or an added user stays in this
    ''' test's own copy.
    ''' </summary>
    Private ReadOnly _db As String = Path.GetTempFileName()

    Public Sub New()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb"), _db, True)
        ' Every form reads the connection from the program's settings, so this points them at the
        ' copy.
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _db
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(GetType(frm_main).Assembly.Location), "rpts")) ' as beside the program
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every form leaves no dialog for the next test's timer to answer.
        For Each f In Application.OpenForms.Cast(Of Form).ToList() : f.Close() : f.Dispose() : Next
        TaltaTix.My.MyProject.Forms.frm_affect_it = Nothing ' the day-type tab fills this default instance, whose adapter keeps its database
        File.Delete(_db)
    End Sub

    ''' <summary>The login dialog filled in and its OK pressed.</summary>
    Private Shared Function LogIn(ByVal name As String, ByVal psw As String) As frm_users
        Dim f As New frm_users
        f.Show()
        ' The user is chosen by the id of the row with that name in the form's own user table.
        f.ed_u_id.EditValue = f.ds.syrevan_user.Single(Function(u) u.u_name = name).u_id
        f.ed_psw.EditValue = psw
        ' With a right password the result becomes OK; with a wrong one it does not, and the
        ' password editor is flagged.
        f.btn_ok.PerformClick()
        Return f
    End Function

    ''' <summary>What Program.LunchProgSplash does once the login says OK.</summary>
    Private Shared Function MainWindow(ByVal login As frm_users) As frm_main
        ' Only a login that says OK opens the main window.
        Assert.Equal(DialogResult.OK, login.DialogResult)
        Dim mf As New frm_main
        ' This is built for the logged-in user before the window loads, in the same order as
        ' Program.
        Dim u As New UserManagementClass(CType(login.ed_u_id.EditValue, Int32), login.ds)
        ' The main window takes the login's user dataset before DoLoad loads the window for that
        ' user.
        mf.ds_users = login.ds
        mf.DoLoad()
        mf.Show()
        Return mf
    End Function

    <Fact>
    Public Sub The_administrator_logs_in_and_the_main_window_bears_his_name()
        Dim mf = MainWindow(LogIn("admin", "admin"))
        Assert.EndsWith("- [admin]", mf.Text)
        ' Logging in as admin marks the session as the administrator's in the program's settings.
        Assert.True(Global.My.MySettings.Default.IsBoss)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, mf.bbtn_users_manger.Visibility)
    End Sub

    <Fact>
    Public Sub A_wrong_password_is_refused()
        Dim f = LogIn("admin", "nimda")
        Assert.NotEqual(DialogResult.OK, f.DialogResult)
        ' The validation provider lists the password editor among its invalid controls.
        Assert.Contains(f.ed_psw, f.vp.GetInvalidControls())
    End Sub

    <Fact>
    Public Sub A_new_user_with_limited_rights_sees_them_applied()
        ' An administrator session is opened and closed before the rights window is used.
        MainWindow(LogIn("admin", "admin")).Close()
        Dim ur As New frm_userrights
        ur.Show()
        Dim add = Sub(f As Form)
                      With DirectCast(f, frm_user_edit)
                          .ed_user.EditValue = "garde"
                          .ed_psw.EditValue = "ronde"
                          .ed_psw_confirm.EditValue = "ronde"
                          .btn_ok.PerformClick()
                      End With
                  End Sub
        ' The users editor's button tagged "add" opens frm_user_edit as a modal dialog, which add
        ' fills with the new name and a confirmed password.
        Answering(Sub() ur.ed_usr.PerformClick(XButtonEdit.xButtonFromTag(ur.ed_usr, "add")), add)
        For Each r As ds_su.syrevan_intrfRow In ur.ds.syrevan_intrf ' the checkpoints seen, not edited; nothing else
            r.cv = If(r.si_lib = "uc_tags", 1, 0) : r.ce = 0
        Next
        ' The button tagged "save" stores the new user together with the rights set above.
        ur.ed_usr.PerformClick(XButtonEdit.xButtonFromTag(ur.ed_usr, "save"))

        Dim mf = MainWindow(LogIn("garde", "ronde"))
        Assert.EndsWith("- [garde]", mf.Text)
        Assert.False(Global.My.MySettings.Default.IsBoss)
        ' Viewing but not editing shows the tags page with its add button disabled. The paths page
        ' and the employees group get no rights, so they are hidden, and so is the users button.
        Assert.True(mf.tp_tags.PageVisible)
        Assert.False(mf.bbtn_add_tag.Enabled)
        Assert.False(mf.tp_paths.PageVisible)
        Assert.False(mf.rpg_emps.Visible)
        Assert.NotEqual(DevExpress.XtraBars.BarItemVisibility.Always, mf.bbtn_users_manger.Visibility)
    End Sub

    <Fact>
    Public Sub A_changed_password_is_the_one_that_works_next_time()
        MainWindow(LogIn("admin", "admin")).Close()
        ' The password is changed for the user id the last login left in the settings.
        Dim f As New frm_chgpsw(Global.My.MySettings.Default.UserId, True)
        f.Show()
        f.ed_oldpass.EditValue = "admin"
        f.ed_newpsw.EditValue = "Veille"
        f.ed_pswvrf.EditValue = "Veille"
        f.btn_ok.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        ' The old password no longer works. The test expects the new one to be accepted when typed
        ' in lower case.
        Assert.NotEqual(DialogResult.OK, LogIn("admin", "admin").DialogResult)
        Assert.Equal(DialogResult.OK, LogIn("admin", "veille").DialogResult)
    End Sub

    <Fact>
    Public Sub The_login_speaks_the_language_chosen()
        Dim ui = Threading.Thread.CurrentThread.CurrentUICulture, f As New frm_users
        f.Show()
        Try
            f.ed_lang.EditValue = "en-GB"
            ' Choosing a language changes the login caption at once.
            Assert.Equal("Log in", f.Text)
            f.ed_lang.EditValue = "fr-FR"
            Assert.Equal("Connexion", f.Text)
        Finally
            ' The language choice may change the thread's UI culture, so the runner's culture is
            ' put back for later tests.
            Threading.Thread.CurrentThread.CurrentUICulture = ui
        End Try
    End Sub

    <Fact>
    Public Sub A_skin_picked_in_the_skin_menu_is_applied_and_kept()
        Dim mf = MainWindow(LogIn("admin", "admin"))
        ' This takes the last skin in the menu that is not the active one, so the click has to
        ' change the skin.
        Dim skin = mf.bbsi_skins.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink).Select(Function(l) l.Item).Last(Function(i) i.Caption <> mf.fl.LookAndFeel.ActiveSkinName)
        Click(skin)
        Assert.Equal(skin.Caption, mf.fl.LookAndFeel.ActiveSkinName)
        ' Reload reads the saved settings back, so the asserted SkinName is the stored value, not
        ' just the value in memory.
        Global.My.MySettings.Default.Reload()
        Assert.Equal(skin.Caption, Global.My.MySettings.Default.SkinName)
    End Sub

    <Fact>
    Public Sub Registering_from_the_main_window_refuses_a_serial_the_licence_does_not_accept()
        Dim mf = MainWindow(LogIn("admin", "admin")), reg As frm_reg = Nothing
        ' Register opens frm_reg as a modal dialog, which gets a serial and then its OK pressed.
        Answering(Sub() Click(mf.bbtn_register), Sub(f)
                                                      reg = DirectCast(f, frm_reg)
                                                      reg.ed_serial.EditValue = "0000-1111-2222"
                                                      reg.btn_ok.PerformClick()
                                                  End Sub)
        ' A refused serial leaves a message and keeps the dialog open, and the timer's next tick
        ' cancels it.
        Assert.NotEqual("", reg.lbl_msg.Text)
        ' The licence test records a registered copy as lic_eval -1, so any other value means the
        ' copy stayed on evaluation.
        Assert.NotEqual(-1, Global.My.MySettings.Default.lic_eval)
    End Sub

    <Fact>
    Public Sub The_paths_and_day_planning_buttons_open_their_windows_on_the_data()
        ' A path is saved through its table adapter and a day type through SQL, so both windows
        ' open on data.
        Dim ta As New CRDal.ds_pathsTableAdapters.pathsTableAdapter, ds As New PrireNo.ds_paths
        ta.Update(ds.paths.AddpathsRow("Ronde nord", ""))
        Call "INSERT INTO daytype (dt_libelle, dt_desc, dt_color) VALUES ('Semaine', '', -1)".xExecuteSql()
        Dim mf = MainWindow(LogIn("admin", "admin")), paths As String = Nothing, itins As Integer = -1, dtype As Object = Nothing, chart As Integer = 0
        Answering(Sub() Click(mf.bbtn_path), Sub(f) paths = DirectCast(f, frm_path).Uc_paths1.Ds_paths.paths.Single().p_lib)
        Answering(Sub() Click(mf.bbtn_dtype_dplanning),
                  Sub(f)
                      ' There is one path, so the itinerary control's paths table holds one row.
                      itins = DirectCast(f, frm_dplanning).Uc_itinerary1.Ds_itinerary.paths.Count
                      Application.DoEvents() ' painted, the day-type grid shows the rows filled after it was bound
                      ' The focused day-type row is the one inserted above.
                      dtype = DirectCast(f, frm_dplanning).Uc_dtype1.gv_dtype.GetFocusedRowCellValue("dt_libelle")
                      chart = DirectCast(f, frm_dplanning).Uc_itinerary1.ch_control.Width
                  End Sub)
        Assert.Equal("Ronde nord", paths)
        Assert.Equal(1, itins)
        Assert.Equal("Semaine", dtype)
        Assert.True(chart >= 300, "the itineraries' chart beside its grids is " & chart & " px wide")
        ' Menu Principal's Jours types (Navigation) selects the tab and opens no dialog.
        Assert.Throws(Of Xunit.Sdk.TrueException)(Sub() Answering(Sub() Click(mf.bbtn_dtype), Sub(f) f.DialogResult = DialogResult.Cancel))
        Assert.Same(mf.tp_dtype, mf.tc.SelectedTabPage)
    End Sub

    <Fact>
    Public Sub The_export_menu_writes_the_grid_of_the_view_shown()
        Dim mf = MainWindow(LogIn("admin", "admin"))
        Dim file = Path.GetTempFileName(), ask = DevExpress.XtraPrinting.PrintingSystem.AskFileName
        ' Exports write to the temporary file without a save dialog, and Finally restores the
        ' runner's function.
        DevExpress.XtraPrinting.PrintingSystem.AskFileName = Function(ext) file
        Try
            ' With the planning page shown, each button exports that page's grid.
            mf.tcg.SelectedTabPage = mf.lcg_pln
            For Each b In {mf.bbtn_export_pln, mf.bbtn_excel_2003, mf.bbtn_pdf}
                ' The file is deleted before each click, so its presence shows that this very
                ' button wrote it.
                IO.File.Delete(file)
                Click(b)
                Assert.True(IO.File.Exists(file))
            Next
            ' The last button exports a PDF, which is checked by its header.
            Assert.StartsWith("%PDF", IO.File.ReadAllText(file))
        Finally
            DevExpress.XtraPrinting.PrintingSystem.AskFileName = ask
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub The_administrator_finds_both_user_buttons_on_the_configuration_page()
        Dim mf = MainWindow(LogIn("admin", "admin")) ' the rights code shows the users button once the ribbon is laid out
        ' Selecting the page and processing events lays out the ribbon before its groups are read.
        mf.RibbonControl.SelectedPage = mf.RibbonPage1
        Application.DoEvents()
        ' The group is read as a ToolStrip, leaving out hidden and overflow items, so both buttons
        ' must be visible in the group itself.
        Dim strip = mf.Controls.Find("rpg_users", True).Single().Controls.OfType(Of ToolStrip)().Single() ' the group as laid out
        Assert.Equal({"Gestion des utilisateurs", "Changer le mot de passe"},
                     From i As ToolStripItem In strip.Items Where i.Visible AndAlso i.Placement = ToolStripItemPlacement.Main Select i.Text)
    End Sub

    <Fact>
    Public Sub The_calculation_runs_over_dates_typed_into_its_collapsed_ribbon_group()
        Dim mf = MainWindow(LogIn("admin", "admin"))
        mf.RibbonControl.SelectedPage = mf.rp
        Application.DoEvents()
        ' The collapsed group shows as a single drop-down button, its first item, which hosts the
        ' date pickers.
        Dim calc = CType(mf.Controls.Find("rpg_calc", True).Single().Controls.OfType(Of ToolStrip)().Single().Items(0), ToolStripDropDownButton) ' the page is too narrow
        ' The user opens the group's menu, clicks into Début and Fin, types a date in each and presses Enter:
        ' mouse and keys go through the message loop as the screen's do.
        Dim send As Action(Of Control, Integer, Integer, Point) = AddressOf EditorTests.Send
        ' The first tick, 300 ms into the message loop started below, opens the menu and types;
        ' the second tick closes the menu and ends the loop.
        Dim typing As New Timer With {.Interval = 300}, ticks = 0, messages As New ApplicationContext()
        AddHandler typing.Tick, Sub()
                                    ticks += 1
                                    If ticks > 1 Then typing.Stop() : calc.HideDropDown() : messages.ExitThread() : Return
                                    calc.ShowDropDown()
                                    For Each day In {4, 5}
                                        ' The hosts come in order, each holding one
                                        ' DateTimePicker, so day 4 goes into the first and day 5
                                        ' into the second.
                                        Dim host = calc.DropDownItems.OfType(Of ToolStripControlHost)().ElementAt(day - 4), box = host.Control.Controls.OfType(Of DateTimePicker)().Single()
                                        send(calc.DropDown, &H200, 0, host.Bounds.Location + New Size(5, 5)) ' WM_MOUSEMOVE over the menu's item
                                        send(box, &H201, 1, New Point(5, 5)) : send(box, &H202, 0, New Point(5, 5)) ' WM_LBUTTONDOWN, WM_LBUTTONUP
                                        ' The date is typed in the culture's short date format, as
                                        ' a user would type it.
                                        For Each ch In New Date(2024, 3, day).ToString("d") : send(box, &H102, AscW(ch), Point.Empty) : Next ' WM_CHAR
                                        send(box, &H100, Keys.Enter, Point.Empty) ' WM_KEYDOWN
                                    Next
                                End Sub
        typing.Start()
        ' Runs a message loop so the sent messages are handled as real input until the second tick
        ' exits it.
        Application.Run(messages)
        Click(mf.bed_calc) ' Calculer
        ' When Calculer runs, the typed dates are held in the date editors.
        Assert.Equal({New Date(2024, 3, 4), New Date(2024, 3, 5)}, {mf.bed_sdate.EditValue, mf.bed_edate.EditValue})
    End Sub

    ''' <summary>A ribbon or menu item clicked.</summary>
    Private Shared Sub Click(ByVal item As DevExpress.XtraBars.BarItem)
        ' BarItem.PerformClick is not public, so reflection runs the item's click as the ribbon
        ' would.
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, Nothing)
    End Sub

    ''' <summary>Runs run; the modal dialog it opens gets answer, any other is cancelled.</summary>
    Private Shared Sub Answering(ByVal run As Action, ByVal answer As Action(Of Form))
        ' The timer ticks every 50 ms while run waits inside a modal dialog's loop.
        Dim done = False, err As Exception = Nothing, t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If f Is Nothing Then Return
                               ' Once one dialog has been answered, any modal dialog still seen is
                               ' cancelled, the answered one included if it stays open.
                               If done Then f.DialogResult = DialogResult.Cancel : Return
                               done = True
                               Try
                                   answer(f)
                               Catch ex As Exception
                                   ' An error thrown by answer cancels the dialog so that run can
                                   ' return; the error is rethrown after the timer stops.
                                   err = ex : f.DialogResult = DialogResult.Cancel
                               End Try
                           End Sub
        t.Start()
        Try
            run()
        Finally
            t.Stop()
        End Try
        If err IsNot Nothing Then Throw err
        ' Fails when run opened no modal dialog.
        Assert.True(done)
    End Sub
End Class
