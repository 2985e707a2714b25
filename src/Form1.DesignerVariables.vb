Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Designer Variables"
    ''' <summary>
    ''' These fields are declared WithEvents so that handlers written with a Handles clause attach
    ''' to them. Assigning a different control to one of these fields moves those handlers to the
    ''' new control and detaches them from the old one.
    ''' </summary>
    Friend WithEvents Gb_Rifles As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Rb_TDM is one of the five mode buttons (Rb_DM, Rb_TDM, Rb_SD, Rb_BEL, Rb_RE) that choose
    ''' which stored limits the shared boxes show and which stored values Apply overwrites. They are
    ''' separate from the rotation buttons such as Rb_Retrieval, so the mode being edited and the
    ''' mode added to the rotation can differ.
    ''' </summary>
    Friend WithEvents Rb_TDM As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Checking it enables Gb_Others and checks Panzerfaust, but FG42 stays unchecked; unchecking
    ''' it clears both boxes and disables the group.
    ''' </summary>
    Friend WithEvents Cb_AllowOthers As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Its Enabled state follows Cb_AllowOthers, so while that box is cleared, neither weapon
    ''' inside can be ticked on its own.
    ''' </summary>
    Friend WithEvents Gb_Others As System.Windows.Forms.GroupBox
    Friend WithEvents Tb_MOTD As System.Windows.Forms.TextBox
    Friend WithEvents Rb_RE As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each MOTD colour button appends one code: Normal ^7, Red ^1, Green ^2, Yellow ^3, Blue ^4,
    ''' LightBlue ^5, Purple ^6. The server-name buttons use the same codes.
    ''' </summary>
    Friend WithEvents B_ColorMOTDLightBlue As System.Windows.Forms.Button
    Friend WithEvents B_ColorMOTDNormal As System.Windows.Forms.Button
    Friend WithEvents B_ColorMOTDYellow As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_ColorMOTDRed As System.Windows.Forms.Button
    Friend WithEvents B_ColorMOTDGreen As System.Windows.Forms.Button
    Friend WithEvents B_ColorMOTDBlue As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents B_ColorMOTDPurple As System.Windows.Forms.Button
    Friend WithEvents label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Rb_Retrieval is one of the rotation buttons, not a mode button. When it is checked,
    ''' B_AddtoRotation_Click writes the mode as "re", so the entry begins "gametype re map ".
    ''' </summary>
    Friend WithEvents Rb_Retrieval As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Gb_FloodProtect As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only when they share the same parent container. Each On/Off
    ''' or Yes/No pair must stay inside one group box or panel, or both buttons of a pair can end up
    ''' checked.
    ''' </summary>
    Friend WithEvents Rb_FloodProtectOff As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_FloodProtectOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Tb_ServerFPS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Tb_Timelimit and Tb_Fraglimit are shared by all modes. Each mode handler overwrites them
    ''' with that mode's stored value, and Apply converts them back into the selected mode's fields.
    ''' Unlike the round and alive-point boxes, no mode handler disables them. Example: with TDM at
    ''' its load values, selecting DM changes the boxes from 30 and 100 to 30 and 50.
    ''' </summary>
    Friend WithEvents Tb_Timelimit As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This Yes/No pair follows the same rule: moving one button to a different container lets both
    ''' be checked at once.
    ''' </summary>
    Friend WithEvents Rb_ForceRespawnNo As System.Windows.Forms.RadioButton
    Friend WithEvents Tb_Fraglimit As System.Windows.Forms.TextBox
    Friend WithEvents Rb_ForceRespawnYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Tb_PortUsed As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Apply stores the limit boxes into the selected mode's fields only after
    ''' LimitBoxesHoldNumbers accepts every enabled box. A single bad entry leaves all of that
    ''' mode's fields unchanged.
    ''' </summary>
    Friend WithEvents B_ApplyGTSSettings As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Gb_Developer As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_DeveloperOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Rb_DeveloperOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Tb_RoundlimitRE As System.Windows.Forms.TextBox
    Friend WithEvents Gb_Pure As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_PureOn As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_PureOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Tb_LogFileName As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' While this box is disabled, which is in every mode except BEL, LimitBoxesHoldNumbers skips
    ''' it. Leftover non-numeric text here therefore does not block Apply for the other modes.
    ''' </summary>
    Friend WithEvents Tb_AlivePointTime As System.Windows.Forms.TextBox
    ''' <summary>
    ''' It receives the ^1 to ^7 colour codes from the server-name buttons, which use the same
    ''' mapping as the MOTD buttons.
    ''' </summary>
    Friend WithEvents Tb_ServerName As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Tb_CustomCVAR As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its starting Enabled state is read from the resource file rather than set from
    ''' Cb_PrivateServer.
    ''' </summary>
    Friend WithEvents Tb_NumPrivateClients As System.Windows.Forms.TextBox
    Friend WithEvents Rb_DrawFriendYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Gb_AllowVote As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_AllowVotingNo As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_DrawFriendNo As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_AllowVotingYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Gb_Cheats As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Rb_CheatsOff As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_CheatsOn As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Rb_ShowObjectCarrierNo As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_AllowDownloadNo As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Panel1 and Panel3 get a yellow background and a single-line border and are added directly to
    ''' TabPage1, next to Panel11 and Panel12, which get the same look.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Gb_ServerType As System.Windows.Forms.GroupBox
    Friend WithEvents Gb_AllowDownload As System.Windows.Forms.GroupBox

#End Region


End Class
