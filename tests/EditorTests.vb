Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Xunit

Public Class EditorTests
    ''' <summary>Types text into an editor's text box, as the keyboard does.</summary>
    Friend Shared Sub Type(ed As Control, text As String)
        Box(ed).Text = text
    End Sub

    ''' <summary>The text box of an editor.</summary>
    Friend Shared Function Box(ed As Control) As TextBox
        Return ed.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control)).OfType(Of TextBox).Single()
    End Function

    ''' <summary>The text an editor shows.</summary>
    Friend Shared Function Shown(ed As Control) As String
        Return ed.Controls.Cast(Of Control).Single(Function(c) c.Dock = DockStyle.Fill).Text
    End Function

    ''' <summary>Posts a window message (mouse, keys) to a control, as the screen's input comes.</summary>
    Friend Shared Sub Send(c As Control, msg As Integer, w As Integer, Optional at As Point = Nothing)
        Dim post = GetType(Form).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethods(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters().Length = 4)
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(post.GetParameters()(1).ParameterType, msg), New IntPtr(w), New IntPtr(at.Y << 16 Or at.X)})
    End Sub

    ''' <summary>A click of the left button at a point of a control.</summary>
    Friend Shared Sub ClickAt(c As Control, at As Point)
        Send(c, &H201, 1, at) : Send(c, &H202, 0, at) ' WM_LBUTTONDOWN, WM_LBUTTONUP
    End Sub

    ''' <summary>Runs the steps one a tick in Mono's message loop, which handles what each sends before the next.</summary>
    Friend Shared Sub Steps(ParamArray actions() As Action)
        Dim t As New Timer With {.Interval = 300}, i = 0, ctx As New ApplicationContext()
        AddHandler t.Tick, Sub()
                               If i = actions.Length Then t.Stop() : ctx.ExitThread() Else i += 1 : actions(i - 1)()
                           End Sub
        t.Start()
        Application.Run(ctx)
    End Sub

    <Fact>
    Public Sub Today_picked_in_the_calendar_of_an_empty_date_editor_is_taken()
        Using frm As New Form()
            Dim ed As New DateEdit()
            frm.Controls.Add(ed)
            frm.Show()
            Dim box = ed.Controls.OfType(Of DateTimePicker)().Single()
            ' The user opens the calendar with its arrow and clicks the day it highlights, today.
            Steps(Sub() ClickAt(box, New Point(box.Width - 6, box.Height \ 2)),
                  Sub()
                      Dim cal = CType(GetType(DateTimePicker).GetField("month_calendar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box), MonthCalendar)
                      ClickAt(cal, (From x In Enumerable.Range(0, cal.Width) From y In Enumerable.Range(0, cal.Height) Let h = cal.HitTest(x, y)
                                    Where h.HitArea = MonthCalendar.HitArea.Date AndAlso h.Time.Date = Date.Today Select New Point(x, y)).First())
                  End Sub)
            Assert.Equal(Date.Today, ed.EditValue)
        End Using
    End Sub

    <Fact>
    Public Sub A_checkpoints_pass_time_and_tolerance_are_typed()
        Using f As New TaltaTix.frm_aff With {.p_id = 1, .t_id = 2}
            f.Show()
            ' Both start empty, and the dialog refuses a blank one.
            Type(f.ed_dtime, "01:15") : Type(f.ed_tol, "00:10")
            f.btn_valid.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Dim row = New PrireNo.ds_paths().dd1.Newdd1Row()
            f.Form2Rows(row)
            Assert.Equal({75, 10}, {row.pt_dtime, row.pt_tol})
        End Using
    End Sub

    ''' <summary>The day types' itinerary dialog, shown on the shipped database, which it only reads.</summary>
    Private Shared Function ItineraryDialog() As TaltaTix.frm_affect_it
        Global.My.MySettings.Default.Conn_User = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.mdb")
        Dim f As New TaltaTix.frm_affect_it()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub A_run_time_is_typed_digit_by_digit_from_the_caret()
        Using f = ItineraryDialog()
            ' 0830 typed from the start of the field, which shows 00:00.
            Dim b = Box(f.ed_start1)
            b.Select(0, 0)
            Steps(Sub() Array.ForEach("0830".ToCharArray(), Sub(c) Send(b, &H102, AscW(c)))) ' WM_CHAR
            Assert.Equal(New TimeSpan(8, 30, 0), f.ed_start1.Time.TimeOfDay)
        End Using
    End Sub

    <Fact>
    Public Sub A_repetition_count_is_typed()
        Using f = ItineraryDialog()
            ' The caret after the count shown (1): the user rubs it out and types 3.
            Dim b = Box(f.ed_nb_rep1)
            b.Select(b.TextLength, 0)
            Steps(Sub() Send(b, &H102, 8), Sub() Send(b, &H102, AscW("3"c)))
            Assert.Equal(3, CInt(f.ed_nb_rep1.EditValue))
        End Using
    End Sub

    <Fact>
    Public Sub Path_rule_refuses_a_passage_time_not_longer_than_the_path()
        Using frm As New Form()
            ' The path takes 90 minutes: the passage time must exceed it.
            Dim ed As New TimeEdit() With {.Tag = "90"}
            frm.Controls.Add(ed)
            frm.Show()
            Dim vp As New DXValidationProvider()
            vp.SetValidationRule(ed, New TaltaTix.PathValidationRule())

            ed.EditValue = Nothing
            Assert.False(vp.Validate())
            Assert.Contains(ed, vp.GetInvalidControls())

            ed.Time = New DateTime(2000, 1, 1, 1, 30, 0)
            Assert.False(vp.Validate(ed))

            ed.Time = New DateTime(2000, 1, 1, 1, 31, 0)
            Assert.True(vp.Validate())
            Assert.Empty(vp.GetInvalidControls())
        End Using
    End Sub

    <Fact>
    Public Sub Tag_type_lookup_shows_the_name_and_keeps_the_key()
        Using frm As New Form()
            Dim ed As New LookUpEdit()
            frm.Controls.Add(ed)
            frm.Show()
            ' As frm_tag_identfy fills its type choice.
            XLookUpEdit.xSimple(Of Integer)(ed, "1;Point de contôle#2;Tag Gardien", "#"c, ";"c, False)

            ed.EditValue = 2
            Assert.Equal("Tag Gardien", ed.Text)

            ' The user picks the first line of the list.
            ed.Controls.OfType(Of ComboBox)().Single().SelectedIndex = 0
            Assert.Equal(1, ed.EditValue)
            Assert.Equal("Point de contôle", ed.Text)
        End Using
    End Sub
End Class
