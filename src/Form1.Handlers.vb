' Form1's handlers build a map rotation list of "gametype <mode> map <name>" entries, insert caret
' colour codes into the server name and message-of-the-day boxes, and switch groups of weapon
' check boxes on or off together. Game-mode settings live in per-mode Double fields, while one
' shared set of limit text boxes edits them. The Rb_DM, Rb_TDM, Rb_SD, Rb_BEL and Rb_RE subs fill
' those boxes from one mode's fields and enable only the boxes that mode uses.
' B_ApplyGTSSettings_Click validates the boxes through LimitBoxesHoldNumbers and then writes them
' back.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by B_AddtoRotation_Click from whichever mode radio button is checked; if none is
    ''' checked, it keeps the value from the previous add.
    ''' </summary>
    Dim gametype As String
    ''' <summary>
    ''' Stored per mode and copied to and from the shared text boxes. Double converts both ways, so
    ''' a stored 30 is shown as "30".
    ''' </summary>
    Dim TDMTimelimit, DMTimelimit, SDTimelimit, BELTimelimit As Double
    Dim TDMFraglimit, DMFraglimit, SDFraglimit, BELFraglimit, REFraglimit As Double
    ''' <summary>
    ''' RETimelimit, REFraglimit and BELAlivePointTime get no default in Form1_Load, so they stay 0
    ''' until applied, and selecting that mode shows "0".
    ''' </summary>
    Dim RETimelimit As Double
    Dim BELAlivePointTime As Double
    Dim SDGracePeriod, REGracePeriod, SDRoundLength, RERoundLength, RERoundLimit, SDRoundLimit As Double

    Friend WithEvents Tb_GracePeriod As System.Windows.Forms.TextBox
    Friend WithEvents Tb_PrivatePassword As System.Windows.Forms.TextBox
    Friend WithEvents Cb_PrivateServer As System.Windows.Forms.CheckBox
    Friend WithEvents Tb_RoundLength As System.Windows.Forms.TextBox
    Friend WithEvents Tb_RoundLimit As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Enabled only by Rb_RE_CheckedChanged; every other mode sub disables it.
    ''' </summary>
    Friend WithEvents Gb_ShowObjectCarrier As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Seeds every mode's defaults except RETimelimit, REFraglimit and BELAlivePointTime. Only the
    ''' time and frag boxes are filled, and they get TDM's values (30 and 100) whichever mode button
    ''' starts checked.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TDMTimelimit = 30
        DMTimelimit = 30
        SDTimelimit = 0
        BELTimelimit = 30
        TDMFraglimit = 100
        DMFraglimit = 50
        SDFraglimit = 10
        BELFraglimit = 50

        SDGracePeriod = 15
        REGracePeriod = 15

        SDRoundLength = 4
        RERoundLength = 4
        RERoundLimit = 0
        SDRoundLimit = 0


        Tb_Timelimit.Text = TDMTimelimit

        Tb_Fraglimit.Text = TDMFraglimit

    End Sub

    ''' <summary>
    ''' End stops the program at once, without closing the form normally.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        End
    End Sub

    Private Sub B_AddtoRotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_AddtoRotation.Click

        ' The checks are separate Ifs rather than ElseIf, so if several buttons were checked, the
        ' last match in this order would win.
        If Rb_Deathmatch.Checked Then
            gametype = "dm"
        End If
        If Rb_TeamDeathmatch.Checked Then
            gametype = "tdm"
        End If
        If Rb_SearchandDestroy.Checked Then
            gametype = "sd"
        End If
        If Rb_BehindEnemyLines.Checked Then
            gametype = "bel"
        End If
        If Rb_Retrieval.Checked Then
            gametype = "re"
        End If

        ' Each entry has the form "gametype <mode> map <name>", e.g. "gametype tdm map
        ' mp_carentan".
        Lb_MapRotation.Items.Add("gametype " & gametype & " " & "map " & Tb_MapName.Text)
        ' Resets the box to the common prefix so the next map name can be typed after it.
        Tb_MapName.Text = "mp_"

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub

    Private Sub B_ClearMapRotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ClearMapRotation.Click
        Lb_MapRotation.Items.Clear()
    End Sub

    Private Sub B_DeleteMapRotationItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_DeleteMapRotationItem.Click
        ' RemoveAt deletes the highlighted row itself, even when the same map and mode were added
        ' twice. With no row highlighted, SelectedIndex is -1 and nothing is removed.
        If Lb_MapRotation.SelectedIndex >= 0 Then Lb_MapRotation.Items.RemoveAt(Lb_MapRotation.SelectedIndex)
    End Sub

    Private Sub B_ColorServerNameNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameNormal.Click
        ' The code is always appended at the end of the text, not at the cursor. Select then
        ' returns focus to the box so typing continues after the code.
        Tb_ServerName.AppendText("^7")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNameRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameRed.Click
        Tb_ServerName.AppendText("^1")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNameGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameGreen.Click
        Tb_ServerName.AppendText("^2")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNameYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameYellow.Click
        Tb_ServerName.AppendText("^3")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNameBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameBlue.Click
        Tb_ServerName.AppendText("^4")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNameLightBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNameLightBlue.Click
        Tb_ServerName.AppendText("^5")
        Tb_ServerName.Select()
    End Sub
    Private Sub B_ColorServerNamePurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorServerNamePurple.Click
        Tb_ServerName.AppendText("^6")
        Tb_ServerName.Select()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub Cb_AllowFG42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_AllowFG42.CheckedChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub Cb_AllowSnipers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_AllowSnipers.CheckedChanged
        ' Unchecking the group box clears and disables every sniper check box. Rechecking it turns
        ' all of them back on, so a user's earlier individual choices are not kept.
        If Cb_AllowSnipers.Checked = False Then
            Cb_AllowKar98kSniper.Checked = False
            Cb_AllowNagantSniper.Checked = False
            Cb_AllowSpringfield.Checked = False
            Gb_Snipers.Enabled = False
        Else
            Gb_Snipers.Enabled = True
            Cb_AllowKar98kSniper.Checked = True
            Cb_AllowNagantSniper.Checked = True
            Cb_AllowSpringfield.Checked = True
        End If
    End Sub

    Private Sub Cb_AllowMachineGuns_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_AllowMachineGuns.CheckedChanged
        ' Follows the same pattern as the sniper group, over seven machine gun check boxes.
        If Cb_AllowMachineGuns.Checked = False Then
            Gb_MachineGuns.Enabled = False
            Cb_AllowMP40.Checked = False
            Cb_AllowMP44.Checked = False
            Cb_AllowPPSH.Checked = False
            Cb_AllowBAR.Checked = False
            Cb_AllowSten.Checked = False
            Cb_AllowThompson.Checked = False
            Cb_AllowBren.Checked = False
        Else
            Gb_MachineGuns.Enabled = True
            Cb_AllowBAR.Checked = True
            Cb_AllowMP40.Checked = True
            Cb_AllowMP44.Checked = True
            Cb_AllowPPSH.Checked = True
            Cb_AllowSten.Checked = True
            Cb_AllowThompson.Checked = True
            Cb_AllowBren.Checked = True
        End If
    End Sub

    Private Sub Cb_AllowRifles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_AllowRifles.CheckedChanged
        ' Follows the same pattern over the five rifle check boxes.
        If Cb_AllowRifles.Checked = False Then
            Gb_Rifles.Enabled = False
            Cb_AllowM1Garand.Checked = False
            Cb_AllowNagant.Checked = False
            Cb_AllowEnfield.Checked = False
            Cb_AllowKar98k.Checked = False
            Cb_AllowM1Carbine.Checked = False
        Else
            Gb_Rifles.Enabled = True
            Cb_AllowM1Garand.Checked = True
            Cb_AllowNagant.Checked = True
            Cb_AllowEnfield.Checked = True
            Cb_AllowKar98k.Checked = True
            Cb_AllowM1Carbine.Checked = True
        End If
    End Sub

    Private Sub Cb_AllowOthers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cb_AllowOthers.CheckedChanged
        If Cb_AllowOthers.Checked = False Then
            Gb_Others.Enabled = False
            Cb_AllowFG42.Checked = False
            Cb_AllowPanzerfaust.Checked = False
        Else
            Gb_Others.Enabled = True
            Cb_AllowFG42.Checked = False
            Cb_AllowPanzerfaust.Checked = True
        End If
    End Sub

    Private Sub Tb_DMTimelimit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the text boxes into the stored values of the selected mode only, so the other modes
    ''' keep theirs. Run this before switching modes, because each mode's CheckedChanged handler
    ''' overwrites the boxes with that mode's stored values. Each Text is converted to Double under
    ''' the current culture; if a box that the mode uses is empty or non-numeric, nothing is stored.
    ''' </summary>
    Private Sub B_ApplyGTSSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The guard runs before any field is touched, so one bad box stores nothing for the mode,
        ' not even the valid boxes.
        If Not LimitBoxesHoldNumbers() Then Exit Sub

        If Rb_TDM.Checked Then
            ' Text is converted implicitly to Double. For example, with TDM checked and boxes "20"
            ' and "150", TDMTimelimit becomes 20 and TDMFraglimit 150, while DM keeps 30 and 50.
            TDMTimelimit = Tb_Timelimit.Text
            TDMFraglimit = Tb_Fraglimit.Text
        End If


        If Rb_DM.Checked Then
            DMTimelimit = Tb_Timelimit.Text
            DMFraglimit = Tb_Fraglimit.Text
        End If
        If Rb_SD.Checked Then
            ' SD and RE also store grace period, round length and round limit, the boxes their
            ' mode subs enable.
            SDGracePeriod = Tb_GracePeriod.Text
            SDTimelimit = Tb_Timelimit.Text
            SDFraglimit = Tb_Fraglimit.Text
            SDRoundLength = Tb_RoundLength.Text
            SDRoundLimit = Tb_RoundLimit.Text
        End If
        If Rb_BEL.Checked Then
            ' Only BEL reads the alive point time box.
            BELAlivePointTime = Tb_AlivePointTime.Text
            BELTimelimit = Tb_Timelimit.Text
            BELFraglimit = Tb_Fraglimit.Text
        End If
        If Rb_RE.Checked Then
            REGracePeriod = Tb_GracePeriod.Text
            RETimelimit = Tb_Timelimit.Text
            REFraglimit = Tb_Fraglimit.Text
            RERoundLength = Tb_RoundLength.Text
            RERoundLimit = Tb_RoundLimit.Text
        End If
    End Sub

    ''' <summary>
    ''' True when each enabled limit box, that is each box the selected mode uses, holds a number.
    ''' Otherwise it tells the user and returns False.
    ''' </summary>
    Private Function LimitBoxesHoldNumbers() As Boolean
        Dim box As System.Windows.Forms.TextBox
        ' All six boxes are listed, but disabled ones are skipped. In DM mode, for example, the
        ' grace period box may hold stale text from another mode without blocking the apply.
        For Each box In New System.Windows.Forms.TextBox() {Tb_Timelimit, Tb_Fraglimit, Tb_GracePeriod, Tb_RoundLength, Tb_RoundLimit, Tb_AlivePointTime}
            ' IsNumeric is False for blank text, so an enabled empty box fails. And evaluates both
            ' sides, which is harmless here.
            If box.Enabled And Not IsNumeric(box.Text) Then
                ' The loop stops at the first bad box, so the user gets a single message even when
                ' several boxes are wrong.
                MsgBox("Each limit must be a number.", MsgBoxStyle.Exclamation)
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Boxes this mode does not use keep their last text but are disabled. That keeps them out of
    ''' both the number check and the apply step.
    ''' </summary>
    Private Sub Rb_DM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Gb_ShowObjectCarrier.Enabled = False

        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        Tb_AlivePointTime.Enabled = False

        ' The implicit Double-to-String conversion means DM's default 30 appears as "30".
        Tb_Timelimit.Text = DMTimelimit

        Tb_Fraglimit.Text = DMFraglimit

    End Sub

    Private Sub Rb_TDM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Gb_ShowObjectCarrier.Enabled = False

        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        Tb_AlivePointTime.Enabled = False

        Tb_Timelimit.Text = TDMTimelimit

        Tb_Fraglimit.Text = TDMFraglimit

    End Sub

    Private Sub Rb_SD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Gb_ShowObjectCarrier.Enabled = False

        ' SD is one of two modes, with RE, that use the round and grace boxes, so all five values
        ' are loaded. The default SDTimelimit of 0 shows as "0".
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

    Private Sub Rb_BEL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Gb_ShowObjectCarrier.Enabled = False

        Tb_RoundLimit.Enabled = False
        Tb_RoundLength.Enabled = False
        Tb_GracePeriod.Enabled = False
        ' Alive point time is enabled for BEL only.
        Tb_AlivePointTime.Enabled = True

        Tb_Timelimit.Text = BELTimelimit
        Tb_Fraglimit.Text = BELFraglimit
        ' Shows 0 until a value has been applied while BEL was selected, because Form1_Load gives
        ' this field no default.
        Tb_AlivePointTime.Text = BELAlivePointTime
    End Sub

    Private Sub Rb_RE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' RE is the only mode that enables the carrier display group.
        Gb_ShowObjectCarrier.Enabled = True

        Tb_RoundLimit.Enabled = True
        Tb_RoundLength.Enabled = True
        Tb_GracePeriod.Enabled = True
        Tb_AlivePointTime.Enabled = False

        ' Until settings are applied in RE mode, the time and frag boxes show 0 here, since
        ' Form1_Load sets no RE time or frag default.
        Tb_Timelimit.Text = RETimelimit
        Tb_Fraglimit.Text = REFraglimit
        Tb_GracePeriod.Text = REGracePeriod
        Tb_RoundLength.Text = RERoundLength
        Tb_RoundLimit.Text = RERoundLimit
    End Sub

    Private Sub B_ColorMOTDNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDNormal.Click
        ' Same as the server name buttons: the code goes at the end of the text and focus returns
        ' to the box.
        Tb_MOTD.AppendText("^7")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDRed.Click
        Tb_MOTD.AppendText("^1")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDGreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDGreen.Click
        Tb_MOTD.AppendText("^2")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDYellow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDYellow.Click
        Tb_MOTD.AppendText("^3")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDBlue.Click
        Tb_MOTD.AppendText("^4")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDLightBlue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDLightBlue.Click
        Tb_MOTD.AppendText("^5")
        Tb_MOTD.Select()
    End Sub
    Private Sub B_ColorMOTDPurple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ColorMOTDPurple.Click
        Tb_MOTD.AppendText("^6")
        Tb_MOTD.Select()
    End Sub

    Private Sub Cb_PrivateServer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Disabling the boxes leaves their text in place, so a password typed earlier reappears
        ' when the box is checked again.
        If Cb_PrivateServer.Checked Then
            Tb_PrivatePassword.Enabled = True
            Tb_NumPrivateClients.Enabled = True
        Else
            Tb_PrivatePassword.Enabled = False
            Tb_NumPrivateClients.Enabled = False
        End If

    End Sub

    Private Sub Rb_SearchandDestroy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rb_SearchandDestroy.CheckedChanged

    End Sub
End Class
