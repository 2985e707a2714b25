Imports System.IO

''' <summary>
''' Each test drives Form1 through its own controls, setting properties and calling PerformClick,
''' then checks control state or the lines of a config file saved through the menu; windows that a
''' click opens are answered by Answer.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsMainWindowWithFourTabs()
        ' Shown gives a visible form whose pending messages have already run, and Using disposes
        ' it when the test ends, even after a failed assertion.
        Using main As Form1 = Shown()
            Assert.True(main.Visible)
            Assert.Equal(4, main.TabControl1.TabPages.Count)
            Assert.Equal("General", main.TabControl1.TabPages(0).Text)
            ' The map name box starts out holding just the prefix "mp_".
            Assert.Equal("mp_", main.Tb_MapName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MapRotationAddsDeletesTheHighlightedRowAndClears()
        Using main As Form1 = Shown()
            main.Rb_SearchandDestroy.Checked = True
            main.Tb_MapName.Text = "mp_carentan"
            main.B_AddtoRotation.PerformClick()
            ' A rotation entry is "gametype", the short code of the checked type (sd for Search
            ' and Destroy), "map" and the name, and adding puts the name box back to "mp_".
            Assert.Equal("gametype sd map mp_carentan", main.Lb_MapRotation.Items(0))
            Assert.Equal("mp_", main.Tb_MapName.Text)

            main.Rb_Deathmatch.Checked = True
            main.Tb_MapName.Text = "mp_harbor"
            main.B_AddtoRotation.PerformClick()
            main.Rb_SearchandDestroy.Checked = True
            main.Tb_MapName.Text = "mp_carentan"
            ' The rotation is now sd carentan, dm harbor, sd carentan, so an entry equal to an
            ' earlier one is still added.
            main.B_AddtoRotation.PerformClick()

            main.Lb_MapRotation.SelectedIndex = -1
            ' With no row highlighted, Delete removes nothing and all three rows stay.
            main.B_DeleteMapRotationItem.PerformClick()
            Assert.Equal(3, main.Lb_MapRotation.Items.Count)

            main.Lb_MapRotation.SelectedIndex = 2
            ' Deleting index 2 removes only that row, so the earlier sd carentan stays even though
            ' its text is the same.
            main.B_DeleteMapRotationItem.PerformClick()
            Assert.Equal(New Object() {"gametype sd map mp_carentan", "gametype dm map mp_harbor"}, main.Lb_MapRotation.Items.Cast(Of Object)().ToArray())

            main.B_ClearMapRotation.PerformClick()
            Assert.Equal(0, main.Lb_MapRotation.Items.Count)
            ' Clear empties the list but leaves the main window open.
            Assert.True(main.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ColourButtonsAppendTheirCodes()
        Using main As Form1 = Shown()
            ' Normal is ^7, and red through purple are ^1 to ^6, in the same order as the buttons
            ' below.
            Dim codes() As String = {"^7", "^1", "^2", "^3", "^4", "^5", "^6"}
            Dim nameButtons() As Button = {main.B_ColorServerNameNormal, main.B_ColorServerNameRed, main.B_ColorServerNameGreen,
                main.B_ColorServerNameYellow, main.B_ColorServerNameBlue, main.B_ColorServerNameLightBlue, main.B_ColorServerNamePurple}
            Dim messageButtons() As Button = {main.B_ColorMOTDNormal, main.B_ColorMOTDRed, main.B_ColorMOTDGreen,
                main.B_ColorMOTDYellow, main.B_ColorMOTDBlue, main.B_ColorMOTDLightBlue, main.B_ColorMOTDPurple}
            main.Tb_ServerName.Text = "My"
            main.Tb_MOTD.Text = "Hi"
            For i As Integer = 0 To codes.Length - 1
                nameButtons(i).PerformClick()
                ' Each click appends its code to the end of the current text with no separator, so
                ' "My" becomes "My^7", then "My^7^1", and so on through ^6.
                messageButtons(i).PerformClick()
            Next
            Assert.Equal("My^7^1^2^3^4^5^6", main.Tb_ServerName.Text)
            Assert.Equal("Hi^7^1^2^3^4^5^6", main.Tb_MOTD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WeaponGroupOffClearsAndDisablesItsBoxesAndOnChecksThem()
        Using main As Form1 = Shown()
            main.TabControl1.SelectedIndex = 1
            Dim groups() As CheckBox = {main.Cb_AllowMachineGuns, main.Cb_AllowRifles, main.Cb_AllowSnipers, main.Cb_AllowOthers}
            Dim boxes() As GroupBox = {main.Gb_MachineGuns, main.Gb_Rifles, main.Gb_Snipers, main.Gb_Others}
            For i As Integer = 0 To groups.Length - 1
                groups(i).Checked = False
                ' Unchecking a group's box disables its group box and unchecks every box inside
                ' it.
                Assert.False(boxes(i).Enabled)
                ' Cast assumes each child of the group box is a CheckBox, so any other kind of
                ' control would throw here.
                Assert.All(boxes(i).Controls.Cast(Of CheckBox)(), Sub(box) Assert.False(box.Checked, box.Name))
                groups(i).Checked = True
                Assert.True(boxes(i).Enabled)
                ' Checking the group again enables it and checks every box in it except FG42,
                ' which stays unchecked.
                Assert.All(boxes(i).Controls.Cast(Of CheckBox)(), Sub(box) Assert.Equal(box IsNot main.Cb_AllowFG42, box.Checked))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GameTypeShowsItsBoxesAndLimitsAndApplyKeepsThemForThatTypeOnly()
        Using main As Form1 = Shown()
            ' The rows below list the defaults the form shows for each type when that type's radio
            ' button is checked.
            main.TabControl1.SelectedIndex = 2
            ' type, time limit, score limit, then enabled: grace period, round length, round limit, alive point time, carrier
            Dim rows() As Object = {
                New Object() {main.Rb_DM, "30", "50", False, False, False, False, False},
                New Object() {main.Rb_SD, "0", "10", True, True, True, False, False},
                New Object() {main.Rb_BEL, "30", "50", False, False, False, True, False},
                New Object() {main.Rb_RE, "0", "0", True, True, True, False, True},
                New Object() {main.Rb_TDM, "30", "100", False, False, False, False, False}}
            For Each row() As Object In rows
                CType(row(0), RadioButton).Checked = True
                Assert.Equal(row(1), main.Tb_Timelimit.Text)
                Assert.Equal(row(2), main.Tb_Fraglimit.Text)
                ' Skip(3) drops the radio button and the two limits, which leaves the five enabled
                ' flags compared in the row's order; for example, SD enables only grace period,
                ' round length and round limit.
                Assert.Equal(row.Skip(3).ToArray(), New Object() {main.Tb_GracePeriod.Enabled, main.Tb_RoundLength.Enabled,
                    main.Tb_RoundLimit.Enabled, main.Tb_AlivePointTime.Enabled, main.Gb_ShowObjectCarrier.Enabled})
            Next
            main.Rb_SD.Checked = True
            ' Search and Destroy's round fields default to grace period 15, round length 4 and
            ' round limit 0.
            Assert.Equal(New String() {"15", "4", "0"}, {main.Tb_GracePeriod.Text, main.Tb_RoundLength.Text, main.Tb_RoundLimit.Text})

            main.Tb_Timelimit.Text = "12"
            main.Tb_GracePeriod.Text = "20"
            ' Apply stores the shown values for the checked type only.
            main.B_ApplyGTSSettings.PerformClick()
            main.Rb_RE.Checked = True
            Assert.Equal("0", main.Tb_Timelimit.Text)
            Assert.Equal("15", main.Tb_GracePeriod.Text)
            main.Rb_SD.Checked = True
            Assert.Equal("12", main.Tb_Timelimit.Text)
            ' Switching to RE showed its own 0 and 15, and back on SD the applied 12 and 20
            ' return, so the values are kept per game type.
            Assert.Equal("20", main.Tb_GracePeriod.Text)

            main.Tb_Timelimit.Text = "5"
            main.Tb_Fraglimit.Text = ""
            ' With the score limit empty, Apply shows a notice, which is answered with OK.
            Answer(main, Sub() main.B_ApplyGTSSettings.PerformClick(), Sub(notice) Click(notice, "OK"))
            main.Rb_RE.Checked = True
            main.Rb_SD.Checked = True
            ' Reloading SD shows 12 and 10, so this Apply kept none of the edited values, not even
            ' the time limit of 5.
            Assert.Equal(New String() {"12", "10"}, {main.Tb_Timelimit.Text, main.Tb_Fraglimit.Text})
        End Using
    End Sub

    <Fact>
    Public Sub PrivateServerEnablesItsBoxesAndIsSavedOnlyWhileChecked()
        Using main As Form1 = Shown()
            main.Cb_PrivateServer.Checked = True
            Assert.True(main.Tb_PrivatePassword.Enabled)
            Assert.True(main.Tb_NumPrivateClients.Enabled)
            main.Tb_PrivatePassword.Text = "secret"
            main.Tb_NumPrivateClients.Text = "4"
            ' While the box is checked, the saved file has both private lines with the typed
            ' values.
            Dim saved() As String = SaveConfig(main)
            Assert.Contains("seta g_privateclients ""4""", saved)
            Assert.Contains("seta g_privatepassword ""secret""", saved)

            main.Cb_PrivateServer.Checked = False
            Assert.False(main.Tb_PrivatePassword.Enabled)
            Assert.False(main.Tb_NumPrivateClients.Enabled)
            saved = SaveConfig(main)
            ' Once the box is unchecked, no saved line mentions g_private at all.
            Assert.DoesNotContain(saved, Function(line) line.Contains("g_private"))
        End Using
    End Sub

    <Fact>
    Public Sub SaveConfigWritesTheSettingsAndCancelWritesNothing()
        Using main As Form1 = Shown()
            main.Tb_MapName.Text = "mp_carentan"
            ' No game type radio is checked here, and the saved entry below reads tdm, the type
            ' the General tab starts with.
            main.B_AddtoRotation.PerformClick()
            main.Tb_ServerName.Text = "^1Fort"
            main.Tb_MOTD.Text = "Welcome"
            main.Cb_AllowSnipers.Checked = False
            main.Tb_CustomCVAR.Text = "seta g_inactivity ""0""" & vbCrLf & "seta sv_timeout ""60"""
            main.TabControl1.SelectedIndex = 2
            main.Rb_DM.Checked = True
            main.Tb_Fraglimit.Text = "75"
            main.B_ApplyGTSSettings.PerformClick()

            Dim saved() As String = SaveConfig(main)
            ' On the file's second line, the single entry is followed by a space before the
            ' closing quote, and one more space ends the line.
            Assert.Equal("seta sv_mapRotation ""gametype tdm map mp_carentan "" ", saved(1))
            Assert.Contains("seta sv_hostname ""^1Fort""", saved)
            ' The MOTD line ends in ^7, a space and the typed text, inside the quotes.
            Assert.Contains(saved, Function(line) line.StartsWith("seta scr_motd") AndAlso line.EndsWith("^7 Welcome"""))
            For Each weapon As String In {"bar", "mp40", "mp44", "ppsh", "sten", "thompson", "bren", "m1garand", "nagant",
                                          "enfield", "kar98k", "m1carbine", "panzerfaust"}
                Assert.Contains("seta scr_allow_" & weapon & " ""1""", saved)
            Next
            For Each weapon As String In {"kar98ksniper", "springfield", "fg42"}
                ' Turning snipers off saves 0 for kar98ksniper, springfield and fg42, while every
                ' weapon in the list above stays 1.
                Assert.Contains("seta scr_allow_" & weapon & " ""0""", saved)
            Next
            For Each limit As String In {"dm_scorelimit ""75""", "dm_timelimit ""30""", "tdm_scorelimit ""100""", "tdm_timelimit ""30""",
                                         "sd_scorelimit ""10""", "sd_timelimit ""0""", "sd_graceperiod ""15""", "sd_roundlength ""4""",
                                         "bel_timelimit ""30""", "bel_scorelimit ""50""", "re_graceperiod ""15""", "re_roundlength ""4"""}
                ' Only dm_scorelimit was applied; every other limit here is its type's default,
                ' saved without ever selecting that type.
                Assert.Contains("seta scr_" & limit, saved)
            Next
            Dim custom As Integer = Array.IndexOf(saved, "seta g_inactivity ""0""")
            Assert.True(custom > 0)
            ' Custom lines come after at least one other line and keep their order; the second
            ' comes back with a trailing space, while the first matches exactly.
            Assert.Equal("seta sv_timeout ""60"" ", saved(custom + 1))
            ' map_rotate is the file's final line.
            Assert.Equal("map_rotate", saved.Last())

            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "cancelled.cfg")
            ' Deleting first means a file left by an earlier run cannot make the check pass, and
            ' File.Delete does not throw if the file is missing.
            File.Delete(path)
            AnswerSaveConfig(main, path, "Cancel")
            ' Cancel in the save dialog writes no file.
            Assert.False(File.Exists(path))
        End Using
    End Sub

    <Fact>
    Public Sub HelpWindowsOpenOverTheMainWindowAndOkClosesThem()
        Using main As Form1 = Shown()
            Dim opened As New List(Of Form)
            Dim answerOk As Action(Of Form) = Sub(window)
                                                  ' Each help window must be owned by the main form; a
                                                  ' failed Assert here is caught by Answer, which
                                                  ' closes the window and fails the test.
                                                  Assert.Same(main, window.Owner)
                                                  opened.Add(window)
                                                  Click(window, "OK")
                                              End Sub
            Answer(main, Sub() main.MenuItem5.PerformClick(), answerOk)
            Answer(main, Sub() main.MenuItem6.PerformClick(), answerOk)
            Assert.IsType(Of HowToUse)(opened(0))
            Assert.IsType(Of About)(opened(1))
            ' MenuItem5 opened HowToUse and MenuItem6 opened About, and OK left both of them
            ' disposed.
            Assert.All(opened, Sub(window) Assert.True(window.IsDisposed))
        End Using
    End Sub

    Private Shared Function Shown() As Form1
        Dim main As New Form1
        main.Show()
        ' DoEvents runs the messages queued by Show before a test reads or changes control state.
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs click, and answers each window that it opens in turn with the next step, from a timer
    ''' that ticks in the windows' own message loop while they are open.
    ''' </summary>
    Private Shared Sub Answer(main As Form, click As Action, ParamArray steps() As Action(Of Form))
        ' These are the windows already handed a step, so each window is answered once, and its
        ' position in this list picks its step.
        Dim answered As New List(Of Form)
        Dim failure As Exception = Nothing
        ' A Windows Forms Timer ticks on the UI thread's message loop, which keeps running while a
        ' window opened by click runs its own loop, so ticks still arrive every 100 ms before
        ' click returns.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim window As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(
                                           Function(f) f IsNot main AndAlso f.Visible AndAlso Not answered.Contains(f))
                                       ' Once every step is used, any further windows are left
                                       ' alone.
                                       If window IsNot Nothing AndAlso answered.Count < steps.Length Then
                                           answered.Add(window)
                                           Try
                                               steps(answered.Count - 1)(window)
                                           Catch ex As Exception
                                               ' Closed, so that a failed step ends the test instead of leaving it waiting.
                                               failure = ex
                                               ' Closing the window lets click return, so the
                                               ' failure is reported below.
                                               window.Close()
                                           End Try
                                       End If
                                   End Sub
            ' The timer is started before click, so it is already ticking when a window opens
            ' during click.
            timer.Start()
            click()
        End Using
        ' A step's exception is rethrown here, after the timer is disposed, as a test failure.
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException("A window's step failed: " & failure.Message)
        ' Fewer windows than steps also fails the test, for example if the save notice never
        ' appeared.
        Assert.Equal(steps.Length, answered.Count)
    End Sub

    ''' <summary>Saves through File > Save Config into a new file, and returns its lines.</summary>
    Private Shared Function SaveConfig(main As Form1) As String()
        ' A new GUID in "N" form (32 hex digits) gives a file name that no other run uses.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cfg")
        AnswerSaveConfig(main, path, "Save")
        ' The lines are read first and the file is then removed, so temp files do not pile up.
        Dim lines() As String = File.ReadAllLines(path)
        File.Delete(path)
        Return lines
    End Function

    ''' <summary>Clicks File > Save Config, answers the notice, types path into the save dialog and clicks button.</summary>
    Private Shared Sub AnswerSaveConfig(main As Form1, path As String, button As String)
        ' Save Config opens two windows in turn: first a notice, answered with OK, then the save
        ' dialog.
        Answer(main, Sub() main.MenuItem3.PerformClick(),
               Sub(notice) Click(notice, "OK"),
               Sub(dialog)
                   ' The path is typed into the dialog's first editable combo box before the named
                   ' button is clicked.
                   EditableComboBox(dialog).Text = path
                   Click(dialog, button)
               End Sub)
    End Sub

    Private Shared Function Descendants(parent As Control) As IEnumerable(Of Control)
        ' Walks the tree depth first, yielding each control and then all of its descendants, so
        ' nested buttons and boxes are found.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    Private Shared Sub Click(window As Form, text As String)
        ' Mnemonic ampersands are removed, so a button labelled "&Save" matches "Save"; First
        ' throws if no button matches, which inside Answer fails the test.
        Descendants(window).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    Private Shared Function EditableComboBox(dialog As Form) As ComboBox
        ' Only the DropDown style is editable, so any DropDownList boxes in the dialog are
        ' skipped.
        Return Descendants(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
    End Function

End Class
