Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Xtenssions
Imports Xunit

''' <summary>The rules Xtenssions' helpers apply for the program: the login's password hash, the period
''' of a pair of date editors, the validation of its dialogs.</summary>
Public Class XtenssionsTests

    <Fact>
    Public Sub Login_hash_of_the_seeded_admin()
        ' As frm_users and frm_chgpsw hash a password: MD5 of (u_id + 35)^7 and the password.
        Assert.Equal("c6730133d5bd13d805371af32f0b00e9", XString.xMD5Encrypt(Math.Pow(1 + 35, 7) & "admin"))
    End Sub

    <Fact>
    Public Sub A_text_saved_to_a_file_is_loaded_back()
        Dim f = Path.GetTempFileName()
        ' Both file helpers return Nothing on success. The loaded text comes back through the
        ' ByRef argument.
        Assert.Null("Ronde de nuit".xSaveToFile(f))
        Dim s As String = Nothing
        Assert.Null(XString.xLoadFromFile(s, f))
        Assert.Equal("Ronde de nuit", s)
        ' Removes the temporary file the test created.
        File.Delete(f)
    End Sub

    <Fact>
    Public Sub Period_picks_give_whole_weeks_from_the_first_day_and_whole_months()
        Using frm As New Form()
            Dim ed1 As New DateEdit(), ed2 As New DateEdit()
            frm.Controls.AddRange({ed1, ed2})
            frm.Show()
            Dim di = ed1.xDateInterval(ed2)
            ' Monday is given as the first day of the week.
            di.IniDropDownButton(New BarButtonItem(), DayOfWeek.Monday)
            Dim today = Date.Today

            ' This week runs from Monday through the following Sunday and contains today.
            di.SetInterval(XDateIntervalEditor.CaldEum.ThisWeek)
            Dim week = di.DateInterval
            Assert.Equal(DayOfWeek.Monday, week.Start.DayOfWeek)
            Assert.Equal(week.Start.AddDays(6), week.End)
            Assert.True(week.Contains(today))
            ' Last week starts exactly seven days before this week's Monday.
            di.SetInterval(XDateIntervalEditor.CaldEum.LastWeek)
            Assert.Equal(week.Start.AddDays(-7), di.DateInterval.Start)

            ' Last month runs from the first of the previous month to the day before this month's
            ' first.
            di.SetInterval(XDateIntervalEditor.CaldEum.LastMonth)
            Dim first = New Date(today.Year, today.Month, 1)
            Assert.Equal(first.AddMonths(-1), di.DateInterval.Start)
            Assert.Equal(first.AddDays(-1), di.DateInterval.End)
            ' A month starting on the 15th runs to the 14th of the next.
            di.CustomMonth = 15
            di.SetInterval(XDateIntervalEditor.CaldEum.ThisCustomMonth)
            Assert.Equal(first.AddDays(14), di.DateInterval.Start)
            Assert.Equal(first.AddMonths(1).AddDays(13), di.DateInterval.End)

            ' Resetting on a new editor pair, before its period was read, widens the editors' dates.
            Dim fresh = ed1.xDateInterval(ed2)
            ' fresh shares ed1 and ed2, which still hold di's custom month. The start becomes the
            ' earlier of first + 14 and first + 4, and the end stays first + 1 month + 13, the
            ' later of the two.
            fresh.ResetDateInterval(first.AddDays(4), first.AddDays(9))
            Assert.Equal(first.AddDays(4), fresh.DateInterval.Start)
            Assert.Equal(first.AddMonths(1).AddDays(13), fresh.DateInterval.End)

            ' Resetting only widens: 5-10 and 7-12 give 5-12.
            di.DateInterval = New DevExpress.XtraScheduler.TimeInterval(first.AddDays(4), first.AddDays(9))
            ' Widening keeps the earlier start, first + 4, and takes the later end, first + 11.
            di.ResetDateInterval(first.AddDays(6), first.AddDays(11))
            Assert.Equal(first.AddDays(4), di.DateInterval.Start)
            Assert.Equal(first.AddDays(11), di.DateInterval.End)
        End Using
    End Sub

    <Fact>
    Public Sub Dialogs_refuse_an_end_before_the_start_and_a_missing_database_file()
        Using frm As New Form()
            Dim ed1 As New DateEdit(), ed2 As New DateEdit(), ed_mdb As New ButtonEdit()
            frm.Controls.AddRange({ed1, ed2, ed_mdb})
            frm.Show()
            Dim di = ed1.xDateInterval(ed2)
            ed1.DateTime = New Date(2024, 3, 10)
            ed2.DateTime = New Date(2024, 3, 9)
            ' An end one day before the start is invalid.
            Assert.False(di.IsValid)
            ed2.DateTime = ed1.DateTime
            ' An end equal to the start is valid.
            Assert.True(di.IsValid)
            ed1.EditValue = Nothing
            ' An empty start makes the pair invalid.
            Assert.False(di.IsValid)

            ' frm_connect's database file: xFilePath's browser and its rule, an existing file.
            ed_mdb.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton())
            Dim vp As New DXValidationProvider()
            ' The True argument and the filter are passed as frm_connect's database file uses
            ' them. The rule is registered with the provider that checks it below.
            xFile.xFilePath(ed_mdb, "Mdb File|*.mdb", 0, True).SetValidationRule(vp)
            ed_mdb.EditValue = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "none.mdb")
            Using dlg As New Form()
                ' xIfValidOk sets OK only when validation passes. A missing file leaves the
                ' dialog's result at None.
                vp.xIfValidOk(dlg)
                Assert.Equal(DialogResult.None, dlg.DialogResult)
                ' The database shipped next to the test assembly exists, so this time the rule
                ' passes.
                ed_mdb.EditValue = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb")
                vp.xIfValidOk(dlg)
                Assert.Equal(DialogResult.OK, dlg.DialogResult)
            End Using
        End Using
    End Sub
End Class
