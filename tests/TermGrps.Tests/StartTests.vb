Imports TermGrps

''' <summary>
''' Runs the program's entry point and answers its windows in order through Answering: first the
''' Question login dialog, then the main form, whose closing lets Main return. Each test checks both
''' the messages the dialogs show and the globals the forms leave behind for the reports. A zero
''' from Answering means every scripted step was used, so each expected window did appear.
''' </summary>
<Collection("ui")>
Public Class StartTests

    <Fact>
    Public Sub Login_Accepted_RunsTheMainForm_WhosePickersSetTheGlobalsForTheReport()
        Ui.Run(Sub()
                   Dim header As String = Nothing
                   Assert.Equal(0, Answering(Sub() TermGrpsModule.Main(),
                       Sub(q) Login(q, "BRAVO", "", "bravo1"),
                       Sub(m)
                           ' Org index 1 gives SOUTH with group index 0, HILLS, and venue index 1
                           ' gives RIDGE with lid 9000004, as the assertions below check.
                           Ctl(Of ComboBox)(m, "cboOrg").SelectedIndex = 1
                           Ctl(Of ComboBox)(m, "cboVen").SelectedIndex = 1
                           Ctl(Of DateTimePicker)(m, "dtpStart").Value = New Date(2026, 12, 3)
                           Ctl(Of DateTimePicker)(m, "dtpEnd").Value = New Date(2026, 12, 4)
                           Ctl(Of CheckBox)(m, "chkLocale").Checked = True
                           Ctl(Of Button)(m, "btnTransactions").PerformClick()
                           ' Text 1 of the first page is the report header, which joins community,
                           ' org, group and venue with colons and ends with the currency.
                           header = Texts(Shown(Application.OpenForms.OfType(Of TermGrpsPrint).Last(Function(p) p.Visible)).Pages(0))(1)
                           ' Closing the main form ends Main, so Answering can return.
                           m.Close()
                       End Sub))
                   Assert.Equal({"BRAVO", "EUR", "SOUTH", "HILLS", "RIDGE", "2026-12-03", "2026-12-04"}, {cmy, exc, org, grp, ven, sDt, eDt})
                   Assert.Equal({1, 0}, {odx, gdx})
                   Assert.Equal(9000004L, lid)
                   Assert.True(InLocale)
                   Assert.False(NoPreview)
                   Assert.Equal("BRAVO:SOUTH:HILLS:RIDGE EUR", header)
               End Sub)
    End Sub

    <Fact>
    Public Sub Login_Refused_SaysWhy_ThenAsksAgainWithCancel()
        Ui.Run(Sub()
                   Dim msg As String = Nothing
                   Dim cancelShown As Boolean
                   Dim orgs As String = Nothing
                   ' The first attempt has a wrong password; the expected order is the error
                   ' message, then the login dialog again with Cancel shown, then the main form.
                   Assert.Equal(0, Answering(Sub() TermGrpsModule.Main(),
                       Sub(q) Login(q, "ALPHA", "ann", "bravo1"),
                       Sub(q) msg = Dismiss(q),
                       Sub(q)
                           cancelShown = Ctl(Of Button)(q, "btnCancel").Visible
                           Login(q, "ALPHA", "ann", "annpw")
                       End Sub,
                       Sub(m)
                           orgs = String.Join(",", Ctl(Of ComboBox)(m, "cboOrg").Items.Cast(Of String))
                           m.Close()
                       End Sub))
                   Assert.EndsWith("LOGIN" & vbNewLine & vbNewLine & "wrong password", msg)
                   Assert.True(cancelShown)
                   ' The accepted community lists only the WEST org.
                   Assert.Equal("WEST", orgs)
               End Sub)
    End Sub

    <Fact>
    Public Sub Login_Cancelled_EndsTheProgram()
        Ui.Run(Sub()
                   ' Cancel on the first login dialog ends Main before any main form shows.
                   Assert.Equal(0, Answering(Sub() TermGrpsModule.Main(), Sub(q) Ctl(Of Button)(q, "btnCancel").PerformClick()))
                   Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is TermGrpsMain AndAlso f.Visible)
                   ' After a message answered with OK, the window's close button cancels the login as well.
                   Answering(Sub() qa.Answer("||NOTICE", Qax.Presets.onlyOK, "", 0, 0, 408, 496), Sub(q) Dismiss(q))
                   ' Closing the login dialog with the window's own button is expected to give
                   ' False, the same as Cancel.
                   Assert.Equal(0, Answering(Sub() ans = qes.message(0, "LOGIN", "ENTER COMMUNITY"), Sub(q) q.Close()))
                   Assert.False(ans)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveDetails_OffersTheUserAndPasswordAtTheNextLogin_WithThePasswordNotSavedInClear()
        Ui.Run(Sub()
                   Dim offered As String() = Nothing
                   ' The first login ticks the save box, so the next login dialog can offer the
                   ' details.
                   Answering(Sub() qes.message(0, "LOGIN", "ENTER COMMUNITY"),
                       Sub(q)
                           Ctl(Of TextBox)(q, "txtCmy").Text = "A"
                           Ctl(Of CheckBox)(q, "chkSaveDetails").Checked = True
                           Login(q, "ALPHA", "ann", "annpw")
                       End Sub)
                   Answering(Sub() qes.message(0, "LOGIN", "ENTER COMMUNITY"),
                       Sub(q)
                           ' Typing the community's first letter, as Login does, should bring back
                           ' the saved user and password.
                           Ctl(Of TextBox)(q, "txtCmy").Text = "A"
                           offered = {Ctl(Of TextBox)(q, "txtUser").Text, Ctl(Of TextBox)(q, "txtPassword").Text}
                           Ctl(Of Button)(q, "btnCancel").PerformClick()
                       End Sub)
                   Assert.Equal({"ann", "annpw"}, offered)
                   ' The settings class is reached by reflection in the program's assembly, and
                   ' Reload rereads the stored values, so the check sees what was written and not
                   ' the copy in memory.
                   Dim saved As Configuration.ApplicationSettingsBase = GetType(Question).Assembly.GetType("TermGrps.My.MySettings").GetProperty("Default").GetValue(Nothing)
                   saved.Reload()
                   Assert.NotEqual("annpw", CStr(saved("lastUserPassword")))
               End Sub)
    End Sub

End Class
