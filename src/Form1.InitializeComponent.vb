Option Strict On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Builds every control through InitializeComponent, whose tail calls InitializeComponentPart2
    ''' to Part12 in order, before the Load handler fills the limit boxes.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.Label7 = New System.Windows.Forms.Label
        Me.Cb_AllowBAR = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Tb_NumPrivateClients = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Gb_AllowVote = New System.Windows.Forms.GroupBox
        Me.Rb_AllowVotingNo = New System.Windows.Forms.RadioButton
        Me.Rb_AllowVotingYes = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.Gb_Cheats = New System.Windows.Forms.GroupBox
        Me.Rb_CheatsOff = New System.Windows.Forms.RadioButton
        Me.Rb_CheatsOn = New System.Windows.Forms.RadioButton
        Me.Label26 = New System.Windows.Forms.Label
        Me.Gb_ServerType = New System.Windows.Forms.GroupBox
        Me.Rb_ServerTypeInternet = New System.Windows.Forms.RadioButton
        Me.Rb_ServerTypeLAN = New System.Windows.Forms.RadioButton
        Me.Rb_ServerTypeListen = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.Tb_PrivatePassword = New System.Windows.Forms.TextBox
        Me.Cb_PrivateServer = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Rb_FriendlyFireReflect = New System.Windows.Forms.RadioButton
        Me.Rb_FriendlyFireNo = New System.Windows.Forms.RadioButton
        Me.Rb_FriendlyFireYes = New System.Windows.Forms.RadioButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.Gb_AllowDownload = New System.Windows.Forms.GroupBox
        Me.Rb_AllowDownloadNo = New System.Windows.Forms.RadioButton
        Me.Rb_AllowDownloadYes = New System.Windows.Forms.RadioButton
        Me.Tb_MaxPing = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Tb_MaxClients = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Tb_RCONPass = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.B_ColorMOTDLightBlue = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.B_ColorMOTDNormal = New System.Windows.Forms.Button
        Me.B_ColorMOTDYellow = New System.Windows.Forms.Button
        Me.B_ColorMOTDRed = New System.Windows.Forms.Button
        Me.B_ColorMOTDGreen = New System.Windows.Forms.Button
        Me.B_ColorMOTDBlue = New System.Windows.Forms.Button
        Me.B_ColorMOTDPurple = New System.Windows.Forms.Button
        Me.Tb_MOTD = New System.Windows.Forms.TextBox
        Me.label33 = New System.Windows.Forms.Label
        Me.B_ColorServerNameLightBlue = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Rb_Retrieval = New System.Windows.Forms.RadioButton
        Me.Rb_TeamDeathmatch = New System.Windows.Forms.RadioButton
        Me.Rb_BehindEnemyLines = New System.Windows.Forms.RadioButton
        Me.Rb_SearchandDestroy = New System.Windows.Forms.RadioButton
        Me.Rb_Deathmatch = New System.Windows.Forms.RadioButton
        Me.B_ColorServerNameNormal = New System.Windows.Forms.Button
        Me.B_ColorServerNameYellow = New System.Windows.Forms.Button
        Me.Tb_ServerName = New System.Windows.Forms.TextBox
        Me.B_ColorServerNameRed = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.B_ColorServerNameGreen = New System.Windows.Forms.Button
        Me.B_DeleteMapRotationItem = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.B_AddtoRotation = New System.Windows.Forms.Button
        Me.Lb_MapRotation = New System.Windows.Forms.ListBox
        Me.Tb_MapName = New System.Windows.Forms.TextBox
        Me.B_ColorServerNameBlue = New System.Windows.Forms.Button
        Me.B_ColorServerNamePurple = New System.Windows.Forms.Button
        Me.B_ClearMapRotation = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Gb_Others = New System.Windows.Forms.GroupBox
        Me.Cb_AllowFG42 = New System.Windows.Forms.CheckBox
        Me.Cb_AllowPanzerfaust = New System.Windows.Forms.CheckBox
        Me.Cb_AllowOthers = New System.Windows.Forms.CheckBox
        Me.Gb_Rifles = New System.Windows.Forms.GroupBox
        Me.Cb_AllowM1Garand = New System.Windows.Forms.CheckBox
        Me.Cb_AllowNagant = New System.Windows.Forms.CheckBox
        Me.Cb_AllowEnfield = New System.Windows.Forms.CheckBox
        Me.Cb_AllowKar98k = New System.Windows.Forms.CheckBox
        Me.Cb_AllowM1Carbine = New System.Windows.Forms.CheckBox
        Me.Cb_AllowRifles = New System.Windows.Forms.CheckBox
        Me.Gb_MachineGuns = New System.Windows.Forms.GroupBox
        Me.Cb_AllowMP40 = New System.Windows.Forms.CheckBox
        Me.Cb_AllowMP44 = New System.Windows.Forms.CheckBox
        Me.Cb_AllowPPSH = New System.Windows.Forms.CheckBox
        Me.Cb_AllowSten = New System.Windows.Forms.CheckBox
        Me.Cb_AllowThompson = New System.Windows.Forms.CheckBox
        Me.Cb_AllowBren = New System.Windows.Forms.CheckBox
        Me.Cb_AllowMachineGuns = New System.Windows.Forms.CheckBox
        Me.Gb_Snipers = New System.Windows.Forms.GroupBox
        Me.Cb_AllowKar98kSniper = New System.Windows.Forms.CheckBox
        Me.Cb_AllowNagantSniper = New System.Windows.Forms.CheckBox
        Me.Cb_AllowSpringfield = New System.Windows.Forms.CheckBox
        Me.Cb_AllowSnipers = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Gb_ShowObjectCarrier = New System.Windows.Forms.GroupBox
        Me.Rb_ShowObjectCarrierNo = New System.Windows.Forms.RadioButton
        Me.Rb_ShowObjectCarrierYes = New System.Windows.Forms.RadioButton
        Me.Label38 = New System.Windows.Forms.Label
        Me.Tb_RoundLimit = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Tb_RoundLength = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Tb_GracePeriod = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Gb_DrawFriend = New System.Windows.Forms.GroupBox
        Me.Rb_DrawFriendNo = New System.Windows.Forms.RadioButton
        Me.Rb_DrawFriendYes = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.Tb_AlivePointTime = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Tb_RoundlimitRE = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.B_ApplyGTSSettings = New System.Windows.Forms.Button
        Me.Tb_Fraglimit = New System.Windows.Forms.TextBox
        Me.Tb_Timelimit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Rb_RE = New System.Windows.Forms.RadioButton
        Me.Rb_TDM = New System.Windows.Forms.RadioButton
        Me.Rb_BEL = New System.Windows.Forms.RadioButton
        Me.Rb_SD = New System.Windows.Forms.RadioButton
        Me.Rb_DM = New System.Windows.Forms.RadioButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Tb_LogFileName = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Gb_Pure = New System.Windows.Forms.GroupBox
        Me.Rb_PureOff = New System.Windows.Forms.RadioButton
        Me.Rb_PureOn = New System.Windows.Forms.RadioButton
        Me.Label30 = New System.Windows.Forms.Label
        Me.Gb_Developer = New System.Windows.Forms.GroupBox
        Me.Rb_DeveloperOff = New System.Windows.Forms.RadioButton
        Me.Rb_DeveloperOn = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Gb_FloodProtect = New System.Windows.Forms.GroupBox
        Me.Rb_FloodProtectOff = New System.Windows.Forms.RadioButton
        Me.Rb_FloodProtectOn = New System.Windows.Forms.RadioButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Tb_ServerFPS = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Rb_ForceRespawnNo = New System.Windows.Forms.RadioButton
        Me.Rb_ForceRespawnYes = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.Tb_PortUsed = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.Tb_CustomCVAR = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Gb_AllowVote.SuspendLayout()
        Me.Gb_Cheats.SuspendLayout()
        Me.Gb_ServerType.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Gb_AllowDownload.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Gb_Others.SuspendLayout()
        Me.Gb_Rifles.SuspendLayout()
        Me.Gb_MachineGuns.SuspendLayout()
        Me.Gb_Snipers.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Gb_ShowObjectCarrier.SuspendLayout()
        Me.Gb_DrawFriend.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Gb_Pure.SuspendLayout()
        Me.Gb_Developer.SuspendLayout()
        Me.Gb_FloodProtect.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6})
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Cb_AllowBAR
        '
        Me.Cb_AllowBAR.AccessibleDescription = CType(resources.GetObject("Cb_AllowBAR.AccessibleDescription"), String)
        Me.Cb_AllowBAR.AccessibleName = CType(resources.GetObject("Cb_AllowBAR.AccessibleName"), String)
        Me.Cb_AllowBAR.Anchor = CType(resources.GetObject("Cb_AllowBAR.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowBAR.Appearance = CType(resources.GetObject("Cb_AllowBAR.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowBAR.BackgroundImage = CType(resources.GetObject("Cb_AllowBAR.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowBAR.CheckAlign = CType(resources.GetObject("Cb_AllowBAR.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBAR.Checked = True
        Me.Cb_AllowBAR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowBAR.Dock = CType(resources.GetObject("Cb_AllowBAR.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowBAR.Enabled = CType(resources.GetObject("Cb_AllowBAR.Enabled"), Boolean)
        Me.Cb_AllowBAR.FlatStyle = CType(resources.GetObject("Cb_AllowBAR.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowBAR.Font = CType(resources.GetObject("Cb_AllowBAR.Font"), System.Drawing.Font)
        Me.Cb_AllowBAR.Image = CType(resources.GetObject("Cb_AllowBAR.Image"), System.Drawing.Image)
        Me.Cb_AllowBAR.ImageAlign = CType(resources.GetObject("Cb_AllowBAR.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBAR.ImageIndex = CType(resources.GetObject("Cb_AllowBAR.ImageIndex"), Integer)
        Me.Cb_AllowBAR.ImeMode = CType(resources.GetObject("Cb_AllowBAR.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowBAR.Location = CType(resources.GetObject("Cb_AllowBAR.Location"), System.Drawing.Point)
        Me.Cb_AllowBAR.Name = "Cb_AllowBAR"
        Me.Cb_AllowBAR.RightToLeft = CType(resources.GetObject("Cb_AllowBAR.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowBAR.Size = CType(resources.GetObject("Cb_AllowBAR.Size"), System.Drawing.Size)
        Me.Cb_AllowBAR.TabIndex = CType(resources.GetObject("Cb_AllowBAR.TabIndex"), Integer)
        Me.Cb_AllowBAR.Text = resources.GetString("Cb_AllowBAR.Text")
        Me.Cb_AllowBAR.TextAlign = CType(resources.GetObject("Cb_AllowBAR.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBAR.Visible = CType(resources.GetObject("Cb_AllowBAR.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = CType(resources.GetObject("TabControl1.AccessibleDescription"), String)
        Me.TabControl1.AccessibleName = CType(resources.GetObject("TabControl1.AccessibleName"), String)
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4})
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = CType(resources.GetObject("TabPage1.AccessibleDescription"), String)
        Me.TabPage1.AccessibleName = CType(resources.GetObject("TabPage1.AccessibleName"), String)
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label43, Me.Panel12, Me.Panel11, Me.Panel3, Me.Panel1, Me.Tb_NumPrivateClients, Me.Label40, Me.Gb_AllowVote, Me.Label34, Me.Gb_Cheats, Me.Label26, Me.Gb_ServerType, Me.Label13, Me.Tb_PrivatePassword, Me.Cb_PrivateServer, Me.GroupBox5, Me.Label25, Me.Gb_AllowDownload, Me.Tb_MaxPing, Me.Label22, Me.Tb_MaxClients, Me.Label21, Me.Label20, Me.Tb_RCONPass, Me.Label15, Me.B_ColorMOTDLightBlue, Me.Label14, Me.B_ColorMOTDNormal, Me.B_ColorMOTDYellow, Me.B_ColorMOTDRed, Me.B_ColorMOTDGreen, Me.B_ColorMOTDBlue, Me.B_ColorMOTDPurple, Me.Tb_MOTD, Me.label33, Me.B_ColorServerNameLightBlue, Me.Label5, Me.Label3, Me.GroupBox1, Me.B_ColorServerNameNormal, Me.B_ColorServerNameYellow, Me.Tb_ServerName, Me.B_ColorServerNameRed, Me.Label2, Me.B_ColorServerNameGreen, Me.B_DeleteMapRotationItem, Me.Label4, Me.Label1, Me.Label6, Me.B_AddtoRotation, Me.Lb_MapRotation, Me.Tb_MapName, Me.B_ColorServerNameBlue, Me.B_ColorServerNamePurple, Me.B_ClearMapRotation})
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'Label43
        '
        Me.Label43.AccessibleDescription = CType(resources.GetObject("Label43.AccessibleDescription"), String)
        Me.Label43.AccessibleName = CType(resources.GetObject("Label43.AccessibleName"), String)
        Me.Label43.Anchor = CType(resources.GetObject("Label43.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = CType(resources.GetObject("Label43.AutoSize"), Boolean)
        Me.Label43.Dock = CType(resources.GetObject("Label43.Dock"), System.Windows.Forms.DockStyle)
        Me.Label43.Enabled = CType(resources.GetObject("Label43.Enabled"), Boolean)
        Me.Label43.Font = CType(resources.GetObject("Label43.Font"), System.Drawing.Font)
        Me.Label43.Image = CType(resources.GetObject("Label43.Image"), System.Drawing.Image)
        Me.Label43.ImageAlign = CType(resources.GetObject("Label43.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label43.ImageIndex = CType(resources.GetObject("Label43.ImageIndex"), Integer)
        Me.Label43.ImeMode = CType(resources.GetObject("Label43.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label43.Location = CType(resources.GetObject("Label43.Location"), System.Drawing.Point)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = CType(resources.GetObject("Label43.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label43.Size = CType(resources.GetObject("Label43.Size"), System.Drawing.Size)
        Me.Label43.TabIndex = CType(resources.GetObject("Label43.TabIndex"), Integer)
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.TextAlign = CType(resources.GetObject("Label43.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label43.Visible = CType(resources.GetObject("Label43.Visible"), Boolean)
        '
        'Panel12
        '
        Me.Panel12.AccessibleDescription = CType(resources.GetObject("Panel12.AccessibleDescription"), String)
        Me.Panel12.AccessibleName = CType(resources.GetObject("Panel12.AccessibleName"), String)
        Me.Panel12.Anchor = CType(resources.GetObject("Panel12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel12.AutoScroll = CType(resources.GetObject("Panel12.AutoScroll"), Boolean)
        Me.Panel12.AutoScrollMargin = CType(resources.GetObject("Panel12.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel12.AutoScrollMinSize = CType(resources.GetObject("Panel12.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel12.BackColor = System.Drawing.Color.Yellow
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Dock = CType(resources.GetObject("Panel12.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel12.Enabled = CType(resources.GetObject("Panel12.Enabled"), Boolean)
        Me.Panel12.Font = CType(resources.GetObject("Panel12.Font"), System.Drawing.Font)
        Me.Panel12.ImeMode = CType(resources.GetObject("Panel12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel12.Location = CType(resources.GetObject("Panel12.Location"), System.Drawing.Point)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.RightToLeft = CType(resources.GetObject("Panel12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel12.Size = CType(resources.GetObject("Panel12.Size"), System.Drawing.Size)
        Me.Panel12.TabIndex = CType(resources.GetObject("Panel12.TabIndex"), Integer)
        Me.Panel12.Text = resources.GetString("Panel12.Text")
        Me.Panel12.Visible = CType(resources.GetObject("Panel12.Visible"), Boolean)
        '
        'Panel11
        '
        Me.Panel11.AccessibleDescription = CType(resources.GetObject("Panel11.AccessibleDescription"), String)
        Me.Panel11.AccessibleName = CType(resources.GetObject("Panel11.AccessibleName"), String)
        Me.Panel11.Anchor = CType(resources.GetObject("Panel11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel11.AutoScroll = CType(resources.GetObject("Panel11.AutoScroll"), Boolean)
        Me.Panel11.AutoScrollMargin = CType(resources.GetObject("Panel11.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel11.AutoScrollMinSize = CType(resources.GetObject("Panel11.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel11.BackColor = System.Drawing.Color.Yellow
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Dock = CType(resources.GetObject("Panel11.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel11.Enabled = CType(resources.GetObject("Panel11.Enabled"), Boolean)
        Me.Panel11.Font = CType(resources.GetObject("Panel11.Font"), System.Drawing.Font)
        Me.Panel11.ImeMode = CType(resources.GetObject("Panel11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel11.Location = CType(resources.GetObject("Panel11.Location"), System.Drawing.Point)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.RightToLeft = CType(resources.GetObject("Panel11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel11.Size = CType(resources.GetObject("Panel11.Size"), System.Drawing.Size)
        Me.Panel11.TabIndex = CType(resources.GetObject("Panel11.TabIndex"), Integer)
        Me.Panel11.Text = resources.GetString("Panel11.Text")
        Me.Panel11.Visible = CType(resources.GetObject("Panel11.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = CType(resources.GetObject("Panel3.AccessibleDescription"), String)
        Me.Panel3.AccessibleName = CType(resources.GetObject("Panel3.AccessibleName"), String)
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackColor = System.Drawing.Color.Yellow
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = CType(resources.GetObject("Panel1.AccessibleDescription"), String)
        Me.Panel1.AccessibleName = CType(resources.GetObject("Panel1.AccessibleName"), String)
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'Tb_NumPrivateClients
        '
        Me.Tb_NumPrivateClients.AccessibleDescription = CType(resources.GetObject("Tb_NumPrivateClients.AccessibleDescription"), String)
        Me.Tb_NumPrivateClients.AccessibleName = CType(resources.GetObject("Tb_NumPrivateClients.AccessibleName"), String)
        Me.Tb_NumPrivateClients.Anchor = CType(resources.GetObject("Tb_NumPrivateClients.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Tb_NumPrivateClients.AutoSize = CType(resources.GetObject("Tb_NumPrivateClients.AutoSize"), Boolean)
        Me.Tb_NumPrivateClients.BackgroundImage = CType(resources.GetObject("Tb_NumPrivateClients.BackgroundImage"), System.Drawing.Image)
        Me.Tb_NumPrivateClients.Dock = CType(resources.GetObject("Tb_NumPrivateClients.Dock"), System.Windows.Forms.DockStyle)
        Me.Tb_NumPrivateClients.Enabled = CType(resources.GetObject("Tb_NumPrivateClients.Enabled"), Boolean)
        Me.Tb_NumPrivateClients.Font = CType(resources.GetObject("Tb_NumPrivateClients.Font"), System.Drawing.Font)
        Me.Tb_NumPrivateClients.ImeMode = CType(resources.GetObject("Tb_NumPrivateClients.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Tb_NumPrivateClients.Location = CType(resources.GetObject("Tb_NumPrivateClients.Location"), System.Drawing.Point)
        Me.Tb_NumPrivateClients.MaxLength = CType(resources.GetObject("Tb_NumPrivateClients.MaxLength"), Integer)
        Me.Tb_NumPrivateClients.Multiline = CType(resources.GetObject("Tb_NumPrivateClients.Multiline"), Boolean)
        Me.Tb_NumPrivateClients.Name = "Tb_NumPrivateClients"
        Me.Tb_NumPrivateClients.PasswordChar = CType(resources.GetObject("Tb_NumPrivateClients.PasswordChar"), Char)
        Me.Tb_NumPrivateClients.RightToLeft = CType(resources.GetObject("Tb_NumPrivateClients.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Tb_NumPrivateClients.ScrollBars = CType(resources.GetObject("Tb_NumPrivateClients.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Tb_NumPrivateClients.Size = CType(resources.GetObject("Tb_NumPrivateClients.Size"), System.Drawing.Size)
        Me.Tb_NumPrivateClients.TabIndex = CType(resources.GetObject("Tb_NumPrivateClients.TabIndex"), Integer)
        Me.Tb_NumPrivateClients.Text = resources.GetString("Tb_NumPrivateClients.Text")
        Me.Tb_NumPrivateClients.TextAlign = CType(resources.GetObject("Tb_NumPrivateClients.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Tb_NumPrivateClients.Visible = CType(resources.GetObject("Tb_NumPrivateClients.Visible"), Boolean)
        Me.Tb_NumPrivateClients.WordWrap = CType(resources.GetObject("Tb_NumPrivateClients.WordWrap"), Boolean)
        '
        'Label40
        '
        Me.Label40.AccessibleDescription = CType(resources.GetObject("Label40.AccessibleDescription"), String)
        Me.Label40.AccessibleName = CType(resources.GetObject("Label40.AccessibleName"), String)
        Me.Label40.Anchor = CType(resources.GetObject("Label40.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = CType(resources.GetObject("Label40.AutoSize"), Boolean)
        Me.Label40.Dock = CType(resources.GetObject("Label40.Dock"), System.Windows.Forms.DockStyle)
        Me.Label40.Enabled = CType(resources.GetObject("Label40.Enabled"), Boolean)
        Me.Label40.Font = CType(resources.GetObject("Label40.Font"), System.Drawing.Font)
        Me.Label40.Image = CType(resources.GetObject("Label40.Image"), System.Drawing.Image)
        Me.Label40.ImageAlign = CType(resources.GetObject("Label40.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label40.ImageIndex = CType(resources.GetObject("Label40.ImageIndex"), Integer)
        Me.Label40.ImeMode = CType(resources.GetObject("Label40.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label40.Location = CType(resources.GetObject("Label40.Location"), System.Drawing.Point)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = CType(resources.GetObject("Label40.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label40.Size = CType(resources.GetObject("Label40.Size"), System.Drawing.Size)
        Me.Label40.TabIndex = CType(resources.GetObject("Label40.TabIndex"), Integer)
        Me.Label40.Text = resources.GetString("Label40.Text")
        Me.Label40.TextAlign = CType(resources.GetObject("Label40.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label40.Visible = CType(resources.GetObject("Label40.Visible"), Boolean)
        '
        'Gb_AllowVote
        '
        Me.Gb_AllowVote.AccessibleDescription = CType(resources.GetObject("Gb_AllowVote.AccessibleDescription"), String)
        Me.Gb_AllowVote.AccessibleName = CType(resources.GetObject("Gb_AllowVote.AccessibleName"), String)
        Me.Gb_AllowVote.Anchor = CType(resources.GetObject("Gb_AllowVote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_AllowVote.BackgroundImage = CType(resources.GetObject("Gb_AllowVote.BackgroundImage"), System.Drawing.Image)


        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
    End Sub

#End Region
End Class
