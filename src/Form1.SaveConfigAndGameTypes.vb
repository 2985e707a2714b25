' Turns the form's settings into a game server config file and keeps the limits for each gametype
' while the user switches between game modes. MenuItem3_Click asks for a path and writes one seta
' line per setting in fixed sections (general, weapons, advanced, gametype-specific, custom), then
' ends with map_rotate. The five gametype radio handlers share one set of limit text boxes. They
' fill the boxes from form-level fields such as DMTimelimit and enable only the boxes that mode
' uses. B_ApplyGTSSettings_Click_1 copies the boxes back into those fields for the checked mode,
' and the save routine reads the fields, so a mode's edits reach the file only after Apply is
' clicked while that mode is selected.
Imports Scripting
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ' create variables for default gametype settings

    Friend WithEvents Rb_ServerTypeInternet As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These controls are declared WithEvents so a Handles clause can bind to their events; in this
    ''' file MenuItem3_Click only reads their Checked or Text state when it writes the config.
    ''' </summary>
    Friend WithEvents Rb_ServerTypeLAN As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_ServerTypeListen As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_FriendlyFireReflect As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_FriendlyFireNo As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_FriendlyFireYes As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_AllowDownloadYes As System.Windows.Forms.RadioButton
    Friend WithEvents Tb_MaxPing As System.Windows.Forms.TextBox
    Friend WithEvents Tb_MaxClients As System.Windows.Forms.TextBox
    Friend WithEvents Tb_RCONPass As System.Windows.Forms.TextBox
    Friend WithEvents Rb_ShowObjectCarrierYes As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Builds the whole config in one pass from the current control states and the stored gametype
    ''' fields. Nothing is written if the dialog is cancelled. A chosen file that already exists is
    ''' replaced, not appended to.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

        'initiate variables
        
        Dim CheatsTracker As Integer
        ' These trackers are locals, so they start at 0 on every click; if no radio button in a
        ' group is checked, the value written for that group is 0.
        Dim VoteTracker As Integer
        Dim MapCycleCounter As Integer
        Dim FriendlyFireTracker As Integer
        Dim ServerTypeHolder As Integer
        Dim FSOptions As FileSystemObject
        Dim FSTextStream As TextStream

        ' The warning appears on every save, before the dialog opens, even if the user then
        ' cancels.
        MsgBox("DO NOT name the .cfg file server.cfg - I believe this name is registered.", MsgBoxStyle.Information)
        FSOptions = CreateObject("scripting.filesystemobject")
        ' open the save file dialog
        Dim dialog As New SaveFileDialog
        ' Each filter is a description|pattern pair; the .cfg entry is listed first, so it is the
        ' one selected when the dialog opens.
        dialog.Filter = "CoD Server Config Files|*.cfg|All Files|*.*"

        ' add a title
        dialog.Title = "Save into your server's Call of Duty/Main Directory"

        ' put the default file name as myconfig
        dialog.FileName = "MyConfig"

        ' open the .cfg file to write settings
        If dialog.ShowDialog() = DialogResult.OK Then
            ' File.CreateText creates the file or truncates an existing one and writes UTF-8 text;
            ' the stream stays open until the Close call at the end of this block.
            Dim sw As IO.StreamWriter = IO.File.CreateText(dialog.FileName)
            ' start outputting things into the config file

            ' GENERAL SETTINGS SECTION

                sw.WriteLine("// GENERAL SETTINGS")
                ' Outputs MapRotation
                sw.Write("seta sv_mapRotation " & """")
                ' from 0 to the last item in the listbox
                For MapCycleCounter = 0 To Lb_MapRotation.Items.Count - 1
                    ' add the contents of the listbox to the config file
                    sw.Write(Lb_MapRotation.Items.Item(MapCycleCounter) & " ")
                Next MapCycleCounter
                ' Closes the quoted map list. Every item is followed by a space, so items X and Y
                ' give seta sv_mapRotation "X Y ", with a trailing space inside the quotes; an
                ' empty list box gives "".
                sw.Write("""")
                ' The map rotation line was built with Write calls, so this WriteLine is what ends
                ' it (with a trailing space).
                sw.WriteLine(" ")

                'Outputs Server Name
                sw.WriteLine("seta sv_hostname " & """" & Tb_ServerName.Text & """")

                'Outputs MOTD
                sw.WriteLine("seta scr_motd " & """" & "^2This Server Uses GarbeVex's CoD CFG Maker^1|" & "^7 " & Tb_MOTD.Text & """")

                'Outputs RCON Password
                sw.WriteLine("seta rconPassword " & """" & Tb_RCONPass.Text & """")

                'Outputs Friendly Fire
                If Rb_FriendlyFireYes.Checked Then FriendlyFireTracker = 1
                ' The three radio buttons map Yes to 1, No to 0 and Reflect to 2; the If
                ' statements run in order, so if more than one were checked the last one checked
                ' would decide.
                If Rb_FriendlyFireNo.Checked Then FriendlyFireTracker = 0
                If Rb_FriendlyFireReflect.Checked Then FriendlyFireTracker = 2
                sw.WriteLine("seta scr_friendlyfire " & """" & FriendlyFireTracker & """")

                'Outputs Cheats On / Off
                If Rb_CheatsOn.Checked Then CheatsTracker = 1
                ' Cheats map On to 1 and Off to 0.
                If Rb_CheatsOff.Checked Then CheatsTracker = 0
                sw.WriteLine("seta sv_cheats " & """" & CheatsTracker & """")

                'Outputs Max Clients
                sw.WriteLine("seta sv_maxclients " & """" & Tb_MaxClients.Text & """")

                'Outputs Max Ping
                sw.WriteLine("seta sv_maxPing " & """" & Tb_MaxPing.Text & """")

                'Outputs Server Types
                If Rb_ServerTypeListen.Checked Then ServerTypeHolder = 0
                If Rb_ServerTypeLAN.Checked Then ServerTypeHolder = 1
                ' Listen maps to 0, LAN to 1 and Internet to 2 for dedicated. sv_gamespy is 1 only
                ' for Internet and 0 in every other case, including when no server type is
                ' checked.
                If Rb_ServerTypeInternet.Checked Then
                    ServerTypeHolder = 2
                    sw.WriteLine("seta sv_gamespy " & """1""")
                Else
                    sw.WriteLine("seta sv_gamespy " & """0""")
                End If
                sw.WriteLine("seta dedicated " & """" & ServerTypeHolder & """")


                'Outputs Allow Voting
                If Rb_AllowVotingYes.Checked Then VoteTracker = 1
                If Rb_AllowVotingNo.Checked Then VoteTracker = 0
                ' The same vote value goes to both g_allowvote and scr_allow_vote, so the two
                ' cvars always agree.
                sw.WriteLine("seta g_allowvote " & """" & VoteTracker & """")
                sw.WriteLine("seta scr_allow_vote " & """" & VoteTracker & """")


                'Outputs Private Server Configs
                If Cb_PrivateServer.Checked Then
                    ' The private client lines are left out entirely when the box is unchecked,
                    ' rather than written with zero values; the two text boxes are only editable
                    ' in that state, through Cb_PrivateServer_CheckedChanged_1.
                    sw.WriteLine("seta g_privateclients " & """" & Tb_NumPrivateClients.Text & """")
                    sw.WriteLine("seta g_privatepassword " & """" & Tb_PrivatePassword.Text & """")
                End If

                'Outputs Allow Downloading
                If Rb_AllowDownloadYes.Checked Then
                    ' Anything other than Yes, including no selection, writes 0.
                    sw.WriteLine("seta sv_allowDownload """ & "1" & """")
                Else : sw.WriteLine("seta sv_allowDownload """ & "0" & """")
                End If
                sw.WriteLine(" ")

                ' WEAPONS SETTINGS SECTION


                sw.WriteLine("// WEAPONS SETTINGS")
                ' Outputs Bar Config
                If Cb_AllowBAR.Checked Then
                    ' Each weapon checkbox always produces one line, 1 when checked and 0
                    ' otherwise, so the file lists every weapon explicitly whatever the user left
                    ' enabled.
                    sw.WriteLine("seta scr_allow_bar """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_bar """ & "0" & """")
                End If


                ' Outputs MP40 Config
                If Cb_AllowMP40.Checked Then
                    sw.WriteLine("seta scr_allow_mp40 """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_mp40 """ & "0" & """")
                End If

                ' Outputs MP44 Config
                If Cb_AllowMP44.Checked Then
                    sw.WriteLine("seta scr_allow_mp44 """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_mp44 """ & "0" & """")
                End If

                ' Outputs PPSH Config
                If Cb_AllowPPSH.Checked Then
                    sw.WriteLine("seta scr_allow_ppsh """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_ppsh """ & "0" & """")
                End If

                ' Outputs Sten Config
                If Cb_AllowSten.Checked Then
                    sw.WriteLine("seta scr_allow_sten """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_sten """ & "0" & """")
                End If

                ' Outputs Thompson Config
                If Cb_AllowThompson.Checked Then
                    sw.WriteLine("seta scr_allow_thompson """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_thompson """ & "0" & """")
                End If

                ' Outputs Bren Config
                If Cb_AllowBren.Checked Then
                    sw.WriteLine("seta scr_allow_bren """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_bren """ & "0" & """")
                End If

                ' Outputs M1Garand Config
                If Cb_AllowM1Garand.Checked Then
                    sw.WriteLine("seta scr_allow_m1garand """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_m1garand """ & "0" & """")
                End If

                ' Outputs Nagant Config
                If Cb_AllowNagant.Checked Then
                    sw.WriteLine("seta scr_allow_nagant """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_nagant """ & "0" & """")
                End If

                ' Outputs Enfield Config
                If Cb_AllowEnfield.Checked Then
                    sw.WriteLine("seta scr_allow_enfield """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_enfield """ & "0" & """")
                End If

                ' Outputs Kar98k Config
                If Cb_AllowKar98k.Checked Then
                    sw.WriteLine("seta scr_allow_kar98k """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_kar98k """ & "0" & """")
                End If

                ' Outputs M1Carbine Config
                If Cb_AllowM1Carbine.Checked Then
                    sw.WriteLine("seta scr_allow_m1carbine """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_m1carbine """ & "0" & """")
                End If

                ' Outputs Kar98kSniper Config
                If Cb_AllowKar98kSniper.Checked Then
                    sw.WriteLine("seta scr_allow_kar98ksniper """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_kar98ksniper """ & "0" & """")
                End If

                ' Outputs Springfield Config
                If Cb_AllowSpringfield.Checked Then
                    sw.WriteLine("seta scr_allow_springfield """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_springfield """ & "0" & """")
                End If

                ' Outputs FG42 Config
                If Cb_AllowFG42.Checked Then
                    sw.WriteLine("seta scr_allow_fg42 """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_fg42 """ & "0" & """")
                End If

                ' Outputs Panzerfaust Config
                If Cb_AllowPanzerfaust.Checked Then
                    sw.WriteLine("seta scr_allow_panzerfaust """ & "1" & """")
                Else : sw.WriteLine("seta scr_allow_panzerfaust """ & "0" & """")
                End If
                sw.WriteLine(" ")

                ' ADVANCED SETTINGS SECTION


                sw.WriteLine("// ADVANCED SETTINGS")
                ' Outputs Port Used
                sw.WriteLine("seta net_port """ & Tb_PortUsed.Text & """")

                ' Outputs ForceRespawn
                If Rb_ForceRespawnYes.Checked Then
                    ' The advanced on/off options follow the same pattern: the named radio button
                    ' gives 1 and any other state gives 0.
                    sw.WriteLine("seta scr_forcerespawn """ & "1" & """")
                Else : sw.WriteLine("seta scr_forcerespawn """ & "0" & """")
                End If

                ' Outputs Flood Protection
                If Rb_FloodProtectOn.Checked Then
                    sw.WriteLine("seta sv_floodprotect """ & "1" & """")
                Else : sw.WriteLine("seta sv_floodprotect """ & "0" & """")
                End If

                ' Outputs Developer argument
                If Rb_DeveloperOn.Checked Then
                    sw.WriteLine("seta developer """ & "1" & """")
                Else : sw.WriteLine("seta developer """ & "0" & """")
                End If

                ' Outputs Pure
                If Rb_PureOn.Checked Then
                    sw.WriteLine("seta pure """ & "1" & """")
                Else : sw.WriteLine("seta pure """ & "0" & """")
                End If

                ' Outputs Logfilename
                sw.WriteLine("seta g_log """ & Tb_LogFileName.Text & ".log" & """")

                ' Outputs DrawFriend
                If Rb_DrawFriendYes.Checked Then
                    sw.WriteLine("seta scr_drawfriend """ & "1" & """")
                Else : sw.WriteLine("seta scr_drawfriend """ & "0" & """")
                End If

                ' Outputs server frames per second
                sw.WriteLine("seta sv_fps """ & Tb_ServerFPS.Text & """")
                ' The net_port, sv_fps and g_log values above are taken from text boxes as typed.
                ' The log name gets .log appended, so games becomes games.log, and an empty box
                ' gives .log.
                sw.WriteLine(" ")

                ' TIMELIMIT / FRAGLIMIT / ROUND SETTINGS SECTION

                sw.WriteLine("// GAMETYPE - SPECIFIC SETTINGS")

                ' outputs DM fraglimit
                sw.WriteLine("seta scr_dm_scorelimit """ & DMFraglimit & """")

                ' outputs DM timelimit
                sw.WriteLine("seta scr_dm_timelimit """ & DMTimelimit & """")

                'outputs TDM Fraglimit
                sw.WriteLine("seta scr_tdm_scorelimit """ & TDMFraglimit & """")

                ' outputs TDM timelimit
                sw.WriteLine("seta scr_tdm_timelimit """ & TDMTimelimit & """")

                'outputs SD fraglimit
                sw.WriteLine("seta scr_sd_scorelimit """ & SDFraglimit & """")

                'outputs SD timelimit
                sw.WriteLine("seta scr_sd_timelimit """ & SDTimelimit & """")

                'outputs SD graceperiod
                sw.WriteLine("seta scr_sd_graceperiod """ & SDGracePeriod & """")

                ' outputs SD roundlength
                sw.WriteLine("seta scr_sd_roundlength """ & SDRoundLength & """")

                ' outputs SD roundlimit
                sw.WriteLine("seta scr_sd_roundlimit """ & SDRoundLimit & """")

                ' outputs bel alivepointtime
                sw.WriteLine("seta scr_bel_alivepointtime """ & Tb_AlivePointTime.Text & """")

                'outputs bel timelimit
                sw.WriteLine("seta scr_bel_timelimit """ & BELTimelimit & """")

                ' outputs bel fraglimit
                sw.WriteLine("seta scr_bel_scorelimit """ & BELFraglimit & """")

                ' outputs showcarrier
                If Rb_ShowObjectCarrierYes.Checked Then
                    ' Gb_ShowObjectCarrier is only enabled while RE is selected, but this line is
                    ' written whatever mode is chosen, using whichever radio button was last left
                    ' checked.
                    sw.WriteLine("seta scr_re_showcarrier """ & "1" & """")
                Else : sw.WriteLine("seta scr_re_showcarrier """ & "0" & """")
                End If

                ' outputs re fraglimit
                sw.WriteLine("seta scr_re_scorelimit """ & REFraglimit & """")

                ' outputs re timelimit
                sw.WriteLine("seta scr_re_timelimit """ & RETimelimit & """")

                ' outputs re graceperiod
                sw.WriteLine("seta scr_re_graceperiod """ & REGracePeriod & """")

                ' outputs re roundlength
                sw.WriteLine("seta scr_re_roundlength """ & RERoundLength & """")

                ' outputs re roundlimit
                sw.WriteLine("seta scr_re_roundlimit """ & RERoundLimit & """")
                ' Apart from scr_bel_alivepointtime, which is read straight from
                ' Tb_AlivePointTime, every gametype value in this section comes from the stored
                ' fields. Edits in the shared limit boxes that were never applied with
                ' B_ApplyGTSSettings_Click_1 are therefore not saved.
                sw.WriteLine(" ")

                ' OUTPUTS CUSTOM ENTRIES SECTION

                sw.WriteLine("// CUSTOM ENTRY")
                ' The custom text is written as typed, line breaks included. The WriteLine that
                ' follows ends its last line, so a final line with no newline of its own gets a
                ' trailing space.
                sw.Write(Tb_CustomCVAR.Text) ' Outputs Custom
                sw.WriteLine(" ")

                ' Writes the same scr_motd line a second time, so it appears after anything typed
                ' in Tb_CustomCVAR.
                sw.WriteLine("seta scr_motd " & """" & "^2This Server Uses GarbeVex's CoD CFG Maker^1|" & "^7 " & Tb_MOTD.Text & """")
                sw.WriteLine("// Please leave the above line in or somehow acknowledge you have used this program, thanks.")
                sw.WriteLine(" ")
                sw.WriteLine("// START MAP CYCLE")
                ' map_rotate is the last command in the file, after every seta line.
                sw.WriteLine("map_rotate")

                ' flush and close the stream

                sw.Flush()
                ' Close releases the file; the file stays open from CreateText until this point.
                sw.Close()

            

        End If

    End Sub

    Private Sub Label26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Gb_Cheats_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Tabcontrol4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Keeps the two private server boxes editable only while the checkbox is ticked, which matches
    ''' the save routine writing the private lines only in that state.
    ''' </summary>
    Private Sub Cb_PrivateServer_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_PrivateServer.CheckedChanged

        ' if private server is checked
        If Cb_PrivateServer.Checked Then
            Tb_PrivatePassword.Enabled = True
            Tb_NumPrivateClients.Enabled = True
        Else
            Tb_PrivatePassword.Enabled = False
            Tb_NumPrivateClients.Enabled = False
        End If

    End Sub

    Private Sub Tb_NumPrivateClients_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb_NumPrivateClients.TextChanged

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Runs on every change of Rb_BEL.Checked, including when it becomes unchecked, and does not
    ''' test Checked, so the boxes end up showing whichever mode's handler ran last. Only the alive
    ''' point time box is enabled here. The round and grace boxes keep whatever text the previous
    ''' mode put in them, but they are disabled.
    ''' </summary>
    Private Sub Rb_BEL_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_BEL.CheckedChanged

        Gb_ShowObjectCarrier.Enabled = False
        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        Tb_AlivePointTime.Enabled = True
        Tb_Timelimit.Text = BELTimelimit
        Tb_Fraglimit.Text = BELFraglimit
        ' The stored numbers convert to text here, for example a stored 20 shows as "20".
        Tb_AlivePointTime.Text = BELAlivePointTime

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub
    ''' <summary>
    ''' DM uses only the time and frag limits, so these are the only boxes refilled; the disabled
    ''' boxes keep their old text, and Apply ignores them for DM.
    ''' </summary>
    Private Sub Rb_DM_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_DM.CheckedChanged

        Gb_ShowObjectCarrier.Enabled = False
        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        Tb_AlivePointTime.Enabled = False
        Tb_Timelimit.Text = DMTimelimit
        Tb_Fraglimit.Text = DMFraglimit

    End Sub

    ''' <summary>
    ''' TDM is handled like DM but reads the TDM fields.
    ''' </summary>
    Private Sub Rb_TDM_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_TDM.CheckedChanged

        Gb_ShowObjectCarrier.Enabled = False
        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        Tb_AlivePointTime.Enabled = False
        Tb_Timelimit.Text = TDMTimelimit
        Tb_Fraglimit.Text = TDMFraglimit

    End Sub

    ''' <summary>
    ''' SD is one of the two modes with rounds, so it enables the round limit, round length and
    ''' grace period boxes and loads all five stored SD values into them.
    ''' </summary>
    Private Sub Rb_SD_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_SD.CheckedChanged

        Gb_ShowObjectCarrier.Enabled = False
        Tb_RoundLimit.Enabled = True
        Tb_RoundLength.Enabled = True
        Tb_GracePeriod.Enabled = True
        Tb_AlivePointTime.Enabled = False
        Tb_Timelimit.Text = SDTimelimit
        Tb_Fraglimit.Text = SDFraglimit
        Tb_GracePeriod.Text = SDGracePeriod
        Tb_RoundLength.Text = SDRoundLength
        Tb_RoundLimit.Text = SDRoundLimit

    End Sub

    ''' <summary>
    ''' RE is the only mode that enables Gb_ShowObjectCarrier; otherwise it matches SD, loading the
    ''' five RE fields.
    ''' </summary>
    Private Sub Rb_RE_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_RE.CheckedChanged

        Gb_ShowObjectCarrier.Enabled = True
        Tb_RoundLimit.Enabled = True
        Tb_RoundLength.Enabled = True
        Tb_GracePeriod.Enabled = True
        Tb_AlivePointTime.Enabled = False
        Tb_Timelimit.Text = RETimelimit
        Tb_Fraglimit.Text = REFraglimit
        Tb_GracePeriod.Text = REGracePeriod
        Tb_RoundLength.Text = RERoundLength
        Tb_RoundLimit.Text = RERoundLimit

    End Sub

    ''' <summary>
    ''' Stores the shared limit boxes into the fields of whichever mode is checked. For example,
    ''' with RE checked and Tb_Timelimit set to 30, RETimelimit becomes 30. The save routine then
    ''' writes it as scr_re_timelimit "30", and Rb_RE_CheckedChanged_1 puts it back into the box
    ''' later.
    ''' </summary>
    Private Sub B_ApplyGTSSettings_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ApplyGTSSettings.Click

        ' If the validation check fails, the handler returns before any field is assigned, so a
        ' partly valid set of boxes stores nothing.
        If Not LimitBoxesHoldNumbers() Then Exit Sub

        ' if TDM is selcted then put the Text Box values into the variables
        If Rb_TDM.Checked Then
            ' Option Strict Off converts the text to Double using the current culture; the check
            ' above has made sure that each box this mode uses holds a number.
            TDMTimelimit = Tb_Timelimit.Text
            TDMFraglimit = Tb_Fraglimit.Text
        End If

        ' if DM is selcted then put the Text Box values into the variables
        If Rb_DM.Checked Then
            DMTimelimit = Tb_Timelimit.Text
            DMFraglimit = Tb_Fraglimit.Text
        End If

        ' if SD is selcted then put the Text Box values into the variables
        If Rb_SD.Checked Then
            ' SD reads all five boxes, which matches the boxes that Rb_SD_CheckedChanged_1
            ' enables.
            SDGracePeriod = Tb_GracePeriod.Text
            SDTimelimit = Tb_Timelimit.Text
            SDFraglimit = Tb_Fraglimit.Text
            SDRoundLength = Tb_RoundLength.Text
            SDRoundLimit = Tb_RoundLimit.Text
        End If

        ' if BEL is selcted then put the Text Box values into the variables
        If Rb_BEL.Checked Then
            ' BELAlivePointTime is what Rb_BEL_CheckedChanged_1 shows, while the save routine
            ' reads Tb_AlivePointTime directly.
            BELAlivePointTime = Tb_AlivePointTime.Text
            BELTimelimit = Tb_Timelimit.Text
            BELFraglimit = Tb_Fraglimit.Text
        End If

        ' if RE is selcted then put the Text Box values into the variables
        If Rb_RE.Checked Then
            ' RE reads the same five boxes as SD but stores them in the RE fields, so the two
            ' modes keep separate values.
            REGracePeriod = Tb_GracePeriod.Text
            RETimelimit = Tb_Timelimit.Text
            REFraglimit = Tb_Fraglimit.Text
            RERoundLength = Tb_RoundLength.Text
            RERoundLimit = Tb_RoundLimit.Text
        End If

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        'How To Use Window
        Dim HowToDialog As HowToUse = New HowToUse
        ' ShowDialog(Me) opens the window modally with this form as its owner. A modal form is not
        ' disposed when it closes, so it is disposed here after the user dismisses it.
        HowToDialog.ShowDialog(Me)
        HowToDialog.Dispose()

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        'About Window
        Dim AboutDialog As About = New About
            ' Shown and disposed the same way as the How To Use window.
            AboutDialog.ShowDialog(Me)
            AboutDialog.Dispose()

    End Sub

    Private Sub MenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click


    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

End Class
