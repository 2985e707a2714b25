Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'B_ColorMOTDNormal
        '
        Me.B_ColorMOTDNormal.Size = CType(resources.GetObject("B_ColorMOTDNormal.Size"), System.Drawing.Size)
        Me.B_ColorMOTDNormal.TabIndex = CType(resources.GetObject("B_ColorMOTDNormal.TabIndex"), Integer)
        Me.B_ColorMOTDNormal.Text = resources.GetString("B_ColorMOTDNormal.Text")
        Me.B_ColorMOTDNormal.TextAlign = CType(resources.GetObject("B_ColorMOTDNormal.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDNormal.Visible = CType(resources.GetObject("B_ColorMOTDNormal.Visible"), Boolean)
        '
        'B_ColorMOTDYellow
        '
        Me.B_ColorMOTDYellow.AccessibleDescription = CType(resources.GetObject("B_ColorMOTDYellow.AccessibleDescription"), String)
        Me.B_ColorMOTDYellow.AccessibleName = CType(resources.GetObject("B_ColorMOTDYellow.AccessibleName"), String)
        Me.B_ColorMOTDYellow.Anchor = CType(resources.GetObject("B_ColorMOTDYellow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorMOTDYellow.BackColor = System.Drawing.Color.Yellow
        Me.B_ColorMOTDYellow.BackgroundImage = CType(resources.GetObject("B_ColorMOTDYellow.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorMOTDYellow.Dock = CType(resources.GetObject("B_ColorMOTDYellow.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorMOTDYellow.Enabled = CType(resources.GetObject("B_ColorMOTDYellow.Enabled"), Boolean)
        Me.B_ColorMOTDYellow.FlatStyle = CType(resources.GetObject("B_ColorMOTDYellow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorMOTDYellow.Font = CType(resources.GetObject("B_ColorMOTDYellow.Font"), System.Drawing.Font)
        Me.B_ColorMOTDYellow.Image = CType(resources.GetObject("B_ColorMOTDYellow.Image"), System.Drawing.Image)
        Me.B_ColorMOTDYellow.ImageAlign = CType(resources.GetObject("B_ColorMOTDYellow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDYellow.ImageIndex = CType(resources.GetObject("B_ColorMOTDYellow.ImageIndex"), Integer)
        Me.B_ColorMOTDYellow.ImeMode = CType(resources.GetObject("B_ColorMOTDYellow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorMOTDYellow.Location = CType(resources.GetObject("B_ColorMOTDYellow.Location"), System.Drawing.Point)
        Me.B_ColorMOTDYellow.Name = "B_ColorMOTDYellow"
        Me.B_ColorMOTDYellow.RightToLeft = CType(resources.GetObject("B_ColorMOTDYellow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorMOTDYellow.Size = CType(resources.GetObject("B_ColorMOTDYellow.Size"), System.Drawing.Size)
        Me.B_ColorMOTDYellow.TabIndex = CType(resources.GetObject("B_ColorMOTDYellow.TabIndex"), Integer)
        Me.B_ColorMOTDYellow.Text = resources.GetString("B_ColorMOTDYellow.Text")
        Me.B_ColorMOTDYellow.TextAlign = CType(resources.GetObject("B_ColorMOTDYellow.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDYellow.Visible = CType(resources.GetObject("B_ColorMOTDYellow.Visible"), Boolean)
        '
        'B_ColorMOTDRed
        '
        Me.B_ColorMOTDRed.AccessibleDescription = CType(resources.GetObject("B_ColorMOTDRed.AccessibleDescription"), String)
        Me.B_ColorMOTDRed.AccessibleName = CType(resources.GetObject("B_ColorMOTDRed.AccessibleName"), String)
        Me.B_ColorMOTDRed.Anchor = CType(resources.GetObject("B_ColorMOTDRed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorMOTDRed.BackColor = System.Drawing.Color.OrangeRed
        Me.B_ColorMOTDRed.BackgroundImage = CType(resources.GetObject("B_ColorMOTDRed.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorMOTDRed.Dock = CType(resources.GetObject("B_ColorMOTDRed.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorMOTDRed.Enabled = CType(resources.GetObject("B_ColorMOTDRed.Enabled"), Boolean)
        Me.B_ColorMOTDRed.FlatStyle = CType(resources.GetObject("B_ColorMOTDRed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorMOTDRed.Font = CType(resources.GetObject("B_ColorMOTDRed.Font"), System.Drawing.Font)
        Me.B_ColorMOTDRed.Image = CType(resources.GetObject("B_ColorMOTDRed.Image"), System.Drawing.Image)
        Me.B_ColorMOTDRed.ImageAlign = CType(resources.GetObject("B_ColorMOTDRed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDRed.ImageIndex = CType(resources.GetObject("B_ColorMOTDRed.ImageIndex"), Integer)
        Me.B_ColorMOTDRed.ImeMode = CType(resources.GetObject("B_ColorMOTDRed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorMOTDRed.Location = CType(resources.GetObject("B_ColorMOTDRed.Location"), System.Drawing.Point)
        Me.B_ColorMOTDRed.Name = "B_ColorMOTDRed"
        Me.B_ColorMOTDRed.RightToLeft = CType(resources.GetObject("B_ColorMOTDRed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorMOTDRed.Size = CType(resources.GetObject("B_ColorMOTDRed.Size"), System.Drawing.Size)
        Me.B_ColorMOTDRed.TabIndex = CType(resources.GetObject("B_ColorMOTDRed.TabIndex"), Integer)
        Me.B_ColorMOTDRed.Text = resources.GetString("B_ColorMOTDRed.Text")
        Me.B_ColorMOTDRed.TextAlign = CType(resources.GetObject("B_ColorMOTDRed.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDRed.Visible = CType(resources.GetObject("B_ColorMOTDRed.Visible"), Boolean)
        '
        'B_ColorMOTDGreen
        '
        Me.B_ColorMOTDGreen.AccessibleDescription = CType(resources.GetObject("B_ColorMOTDGreen.AccessibleDescription"), String)
        Me.B_ColorMOTDGreen.AccessibleName = CType(resources.GetObject("B_ColorMOTDGreen.AccessibleName"), String)
        Me.B_ColorMOTDGreen.Anchor = CType(resources.GetObject("B_ColorMOTDGreen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorMOTDGreen.BackColor = System.Drawing.Color.LawnGreen
        Me.B_ColorMOTDGreen.BackgroundImage = CType(resources.GetObject("B_ColorMOTDGreen.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorMOTDGreen.Dock = CType(resources.GetObject("B_ColorMOTDGreen.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorMOTDGreen.Enabled = CType(resources.GetObject("B_ColorMOTDGreen.Enabled"), Boolean)
        Me.B_ColorMOTDGreen.FlatStyle = CType(resources.GetObject("B_ColorMOTDGreen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorMOTDGreen.Font = CType(resources.GetObject("B_ColorMOTDGreen.Font"), System.Drawing.Font)
        Me.B_ColorMOTDGreen.Image = CType(resources.GetObject("B_ColorMOTDGreen.Image"), System.Drawing.Image)
        Me.B_ColorMOTDGreen.ImageAlign = CType(resources.GetObject("B_ColorMOTDGreen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDGreen.ImageIndex = CType(resources.GetObject("B_ColorMOTDGreen.ImageIndex"), Integer)
        Me.B_ColorMOTDGreen.ImeMode = CType(resources.GetObject("B_ColorMOTDGreen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorMOTDGreen.Location = CType(resources.GetObject("B_ColorMOTDGreen.Location"), System.Drawing.Point)
        Me.B_ColorMOTDGreen.Name = "B_ColorMOTDGreen"
        Me.B_ColorMOTDGreen.RightToLeft = CType(resources.GetObject("B_ColorMOTDGreen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorMOTDGreen.Size = CType(resources.GetObject("B_ColorMOTDGreen.Size"), System.Drawing.Size)
        Me.B_ColorMOTDGreen.TabIndex = CType(resources.GetObject("B_ColorMOTDGreen.TabIndex"), Integer)
        Me.B_ColorMOTDGreen.Text = resources.GetString("B_ColorMOTDGreen.Text")
        Me.B_ColorMOTDGreen.TextAlign = CType(resources.GetObject("B_ColorMOTDGreen.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDGreen.Visible = CType(resources.GetObject("B_ColorMOTDGreen.Visible"), Boolean)
        '
        'B_ColorMOTDBlue
        '
        Me.B_ColorMOTDBlue.AccessibleDescription = CType(resources.GetObject("B_ColorMOTDBlue.AccessibleDescription"), String)
        Me.B_ColorMOTDBlue.AccessibleName = CType(resources.GetObject("B_ColorMOTDBlue.AccessibleName"), String)
        Me.B_ColorMOTDBlue.Anchor = CType(resources.GetObject("B_ColorMOTDBlue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorMOTDBlue.BackColor = System.Drawing.Color.Blue
        Me.B_ColorMOTDBlue.BackgroundImage = CType(resources.GetObject("B_ColorMOTDBlue.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorMOTDBlue.Dock = CType(resources.GetObject("B_ColorMOTDBlue.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorMOTDBlue.Enabled = CType(resources.GetObject("B_ColorMOTDBlue.Enabled"), Boolean)
        Me.B_ColorMOTDBlue.FlatStyle = CType(resources.GetObject("B_ColorMOTDBlue.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorMOTDBlue.Font = CType(resources.GetObject("B_ColorMOTDBlue.Font"), System.Drawing.Font)
        Me.B_ColorMOTDBlue.Image = CType(resources.GetObject("B_ColorMOTDBlue.Image"), System.Drawing.Image)
        Me.B_ColorMOTDBlue.ImageAlign = CType(resources.GetObject("B_ColorMOTDBlue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDBlue.ImageIndex = CType(resources.GetObject("B_ColorMOTDBlue.ImageIndex"), Integer)
        Me.B_ColorMOTDBlue.ImeMode = CType(resources.GetObject("B_ColorMOTDBlue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorMOTDBlue.Location = CType(resources.GetObject("B_ColorMOTDBlue.Location"), System.Drawing.Point)
        Me.B_ColorMOTDBlue.Name = "B_ColorMOTDBlue"
        Me.B_ColorMOTDBlue.RightToLeft = CType(resources.GetObject("B_ColorMOTDBlue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorMOTDBlue.Size = CType(resources.GetObject("B_ColorMOTDBlue.Size"), System.Drawing.Size)
        Me.B_ColorMOTDBlue.TabIndex = CType(resources.GetObject("B_ColorMOTDBlue.TabIndex"), Integer)
        Me.B_ColorMOTDBlue.Text = resources.GetString("B_ColorMOTDBlue.Text")
        Me.B_ColorMOTDBlue.TextAlign = CType(resources.GetObject("B_ColorMOTDBlue.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDBlue.Visible = CType(resources.GetObject("B_ColorMOTDBlue.Visible"), Boolean)
        '
        'B_ColorMOTDPurple
        '
        Me.B_ColorMOTDPurple.AccessibleDescription = CType(resources.GetObject("B_ColorMOTDPurple.AccessibleDescription"), String)
        Me.B_ColorMOTDPurple.AccessibleName = CType(resources.GetObject("B_ColorMOTDPurple.AccessibleName"), String)
        Me.B_ColorMOTDPurple.Anchor = CType(resources.GetObject("B_ColorMOTDPurple.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorMOTDPurple.BackColor = System.Drawing.Color.MediumOrchid
        Me.B_ColorMOTDPurple.BackgroundImage = CType(resources.GetObject("B_ColorMOTDPurple.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorMOTDPurple.Dock = CType(resources.GetObject("B_ColorMOTDPurple.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorMOTDPurple.Enabled = CType(resources.GetObject("B_ColorMOTDPurple.Enabled"), Boolean)
        Me.B_ColorMOTDPurple.FlatStyle = CType(resources.GetObject("B_ColorMOTDPurple.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorMOTDPurple.Font = CType(resources.GetObject("B_ColorMOTDPurple.Font"), System.Drawing.Font)
        Me.B_ColorMOTDPurple.Image = CType(resources.GetObject("B_ColorMOTDPurple.Image"), System.Drawing.Image)
        Me.B_ColorMOTDPurple.ImageAlign = CType(resources.GetObject("B_ColorMOTDPurple.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDPurple.ImageIndex = CType(resources.GetObject("B_ColorMOTDPurple.ImageIndex"), Integer)
        Me.B_ColorMOTDPurple.ImeMode = CType(resources.GetObject("B_ColorMOTDPurple.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorMOTDPurple.Location = CType(resources.GetObject("B_ColorMOTDPurple.Location"), System.Drawing.Point)
        Me.B_ColorMOTDPurple.Name = "B_ColorMOTDPurple"
        Me.B_ColorMOTDPurple.RightToLeft = CType(resources.GetObject("B_ColorMOTDPurple.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorMOTDPurple.Size = CType(resources.GetObject("B_ColorMOTDPurple.Size"), System.Drawing.Size)
        Me.B_ColorMOTDPurple.TabIndex = CType(resources.GetObject("B_ColorMOTDPurple.TabIndex"), Integer)
        Me.B_ColorMOTDPurple.Text = resources.GetString("B_ColorMOTDPurple.Text")
        Me.B_ColorMOTDPurple.TextAlign = CType(resources.GetObject("B_ColorMOTDPurple.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorMOTDPurple.Visible = CType(resources.GetObject("B_ColorMOTDPurple.Visible"), Boolean)
        '
        'Tb_MOTD
        '
        Me.Tb_MOTD.AccessibleDescription = CType(resources.GetObject("Tb_MOTD.AccessibleDescription"), String)
        Me.Tb_MOTD.AccessibleName = CType(resources.GetObject("Tb_MOTD.AccessibleName"), String)
        Me.Tb_MOTD.Anchor = CType(resources.GetObject("Tb_MOTD.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Tb_MOTD.AutoSize = CType(resources.GetObject("Tb_MOTD.AutoSize"), Boolean)
        Me.Tb_MOTD.BackgroundImage = CType(resources.GetObject("Tb_MOTD.BackgroundImage"), System.Drawing.Image)
        Me.Tb_MOTD.Dock = CType(resources.GetObject("Tb_MOTD.Dock"), System.Windows.Forms.DockStyle)
        Me.Tb_MOTD.Enabled = CType(resources.GetObject("Tb_MOTD.Enabled"), Boolean)
        Me.Tb_MOTD.Font = CType(resources.GetObject("Tb_MOTD.Font"), System.Drawing.Font)
        Me.Tb_MOTD.ImeMode = CType(resources.GetObject("Tb_MOTD.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Tb_MOTD.Location = CType(resources.GetObject("Tb_MOTD.Location"), System.Drawing.Point)
        Me.Tb_MOTD.MaxLength = CType(resources.GetObject("Tb_MOTD.MaxLength"), Integer)
        Me.Tb_MOTD.Multiline = CType(resources.GetObject("Tb_MOTD.Multiline"), Boolean)
        Me.Tb_MOTD.Name = "Tb_MOTD"
        Me.Tb_MOTD.PasswordChar = CType(resources.GetObject("Tb_MOTD.PasswordChar"), Char)
        Me.Tb_MOTD.RightToLeft = CType(resources.GetObject("Tb_MOTD.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Tb_MOTD.ScrollBars = CType(resources.GetObject("Tb_MOTD.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Tb_MOTD.Size = CType(resources.GetObject("Tb_MOTD.Size"), System.Drawing.Size)
        Me.Tb_MOTD.TabIndex = CType(resources.GetObject("Tb_MOTD.TabIndex"), Integer)
        Me.Tb_MOTD.Text = resources.GetString("Tb_MOTD.Text")
        Me.Tb_MOTD.TextAlign = CType(resources.GetObject("Tb_MOTD.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Tb_MOTD.Visible = CType(resources.GetObject("Tb_MOTD.Visible"), Boolean)
        Me.Tb_MOTD.WordWrap = CType(resources.GetObject("Tb_MOTD.WordWrap"), Boolean)
        '
        'label33
        '
        Me.label33.AccessibleDescription = CType(resources.GetObject("label33.AccessibleDescription"), String)
        Me.label33.AccessibleName = CType(resources.GetObject("label33.AccessibleName"), String)
        Me.label33.Anchor = CType(resources.GetObject("label33.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.label33.AutoSize = CType(resources.GetObject("label33.AutoSize"), Boolean)
        Me.label33.Dock = CType(resources.GetObject("label33.Dock"), System.Windows.Forms.DockStyle)
        Me.label33.Enabled = CType(resources.GetObject("label33.Enabled"), Boolean)
        Me.label33.Font = CType(resources.GetObject("label33.Font"), System.Drawing.Font)
        Me.label33.Image = CType(resources.GetObject("label33.Image"), System.Drawing.Image)
        Me.label33.ImageAlign = CType(resources.GetObject("label33.ImageAlign"), System.Drawing.ContentAlignment)
        Me.label33.ImageIndex = CType(resources.GetObject("label33.ImageIndex"), Integer)
        Me.label33.ImeMode = CType(resources.GetObject("label33.ImeMode"), System.Windows.Forms.ImeMode)
        Me.label33.Location = CType(resources.GetObject("label33.Location"), System.Drawing.Point)
        Me.label33.Name = "label33"
        Me.label33.RightToLeft = CType(resources.GetObject("label33.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.label33.Size = CType(resources.GetObject("label33.Size"), System.Drawing.Size)
        Me.label33.TabIndex = CType(resources.GetObject("label33.TabIndex"), Integer)
        Me.label33.Text = resources.GetString("label33.Text")
        Me.label33.TextAlign = CType(resources.GetObject("label33.TextAlign"), System.Drawing.ContentAlignment)
        Me.label33.Visible = CType(resources.GetObject("label33.Visible"), Boolean)
        '
        'B_ColorServerNameLightBlue
        '
        Me.B_ColorServerNameLightBlue.AccessibleDescription = CType(resources.GetObject("B_ColorServerNameLightBlue.AccessibleDescription"), String)
        Me.B_ColorServerNameLightBlue.AccessibleName = CType(resources.GetObject("B_ColorServerNameLightBlue.AccessibleName"), String)
        Me.B_ColorServerNameLightBlue.Anchor = CType(resources.GetObject("B_ColorServerNameLightBlue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.B_ColorServerNameLightBlue.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.B_ColorServerNameLightBlue.BackgroundImage = CType(resources.GetObject("B_ColorServerNameLightBlue.BackgroundImage"), System.Drawing.Image)
        Me.B_ColorServerNameLightBlue.Dock = CType(resources.GetObject("B_ColorServerNameLightBlue.Dock"), System.Windows.Forms.DockStyle)
        Me.B_ColorServerNameLightBlue.Enabled = CType(resources.GetObject("B_ColorServerNameLightBlue.Enabled"), Boolean)
        Me.B_ColorServerNameLightBlue.FlatStyle = CType(resources.GetObject("B_ColorServerNameLightBlue.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.B_ColorServerNameLightBlue.Font = CType(resources.GetObject("B_ColorServerNameLightBlue.Font"), System.Drawing.Font)
        Me.B_ColorServerNameLightBlue.Image = CType(resources.GetObject("B_ColorServerNameLightBlue.Image"), System.Drawing.Image)
        Me.B_ColorServerNameLightBlue.ImageAlign = CType(resources.GetObject("B_ColorServerNameLightBlue.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorServerNameLightBlue.ImageIndex = CType(resources.GetObject("B_ColorServerNameLightBlue.ImageIndex"), Integer)
        Me.B_ColorServerNameLightBlue.ImeMode = CType(resources.GetObject("B_ColorServerNameLightBlue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ColorServerNameLightBlue.Location = CType(resources.GetObject("B_ColorServerNameLightBlue.Location"), System.Drawing.Point)
        Me.B_ColorServerNameLightBlue.Name = "B_ColorServerNameLightBlue"
        Me.B_ColorServerNameLightBlue.RightToLeft = CType(resources.GetObject("B_ColorServerNameLightBlue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ColorServerNameLightBlue.Size = CType(resources.GetObject("B_ColorServerNameLightBlue.Size"), System.Drawing.Size)
        Me.B_ColorServerNameLightBlue.TabIndex = CType(resources.GetObject("B_ColorServerNameLightBlue.TabIndex"), Integer)
        Me.B_ColorServerNameLightBlue.Text = resources.GetString("B_ColorServerNameLightBlue.Text")
        Me.B_ColorServerNameLightBlue.TextAlign = CType(resources.GetObject("B_ColorServerNameLightBlue.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ColorServerNameLightBlue.Visible = CType(resources.GetObject("B_ColorServerNameLightBlue.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_Retrieval, Me.Rb_TeamDeathmatch, Me.Rb_BehindEnemyLines, Me.Rb_SearchandDestroy, Me.Rb_Deathmatch})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'Rb_Retrieval
        '
        Me.Rb_Retrieval.AccessibleDescription = CType(resources.GetObject("Rb_Retrieval.AccessibleDescription"), String)
        Me.Rb_Retrieval.AccessibleName = CType(resources.GetObject("Rb_Retrieval.AccessibleName"), String)
        Me.Rb_Retrieval.Anchor = CType(resources.GetObject("Rb_Retrieval.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_Retrieval.Appearance = CType(resources.GetObject("Rb_Retrieval.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_Retrieval.BackgroundImage = CType(resources.GetObject("Rb_Retrieval.BackgroundImage"), System.Drawing.Image)
        Me.Rb_Retrieval.CheckAlign = CType(resources.GetObject("Rb_Retrieval.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_Retrieval.Dock = CType(resources.GetObject("Rb_Retrieval.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_Retrieval.Enabled = CType(resources.GetObject("Rb_Retrieval.Enabled"), Boolean)
        Me.Rb_Retrieval.FlatStyle = CType(resources.GetObject("Rb_Retrieval.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_Retrieval.Font = CType(resources.GetObject("Rb_Retrieval.Font"), System.Drawing.Font)
        Me.Rb_Retrieval.Image = CType(resources.GetObject("Rb_Retrieval.Image"), System.Drawing.Image)
        Me.Rb_Retrieval.ImageAlign = CType(resources.GetObject("Rb_Retrieval.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_Retrieval.ImageIndex = CType(resources.GetObject("Rb_Retrieval.ImageIndex"), Integer)
        Me.Rb_Retrieval.ImeMode = CType(resources.GetObject("Rb_Retrieval.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_Retrieval.Location = CType(resources.GetObject("Rb_Retrieval.Location"), System.Drawing.Point)
        Me.Rb_Retrieval.Name = "Rb_Retrieval"
        Me.Rb_Retrieval.RightToLeft = CType(resources.GetObject("Rb_Retrieval.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_Retrieval.Size = CType(resources.GetObject("Rb_Retrieval.Size"), System.Drawing.Size)
        Me.Rb_Retrieval.TabIndex = CType(resources.GetObject("Rb_Retrieval.TabIndex"), Integer)
        Me.Rb_Retrieval.Text = resources.GetString("Rb_Retrieval.Text")
        Me.Rb_Retrieval.TextAlign = CType(resources.GetObject("Rb_Retrieval.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_Retrieval.Visible = CType(resources.GetObject("Rb_Retrieval.Visible"), Boolean)
        '
        'Rb_TeamDeathmatch
        '
        Me.Rb_TeamDeathmatch.AccessibleDescription = CType(resources.GetObject("Rb_TeamDeathmatch.AccessibleDescription"), String)
        Me.Rb_TeamDeathmatch.AccessibleName = CType(resources.GetObject("Rb_TeamDeathmatch.AccessibleName"), String)
        Me.Rb_TeamDeathmatch.Anchor = CType(resources.GetObject("Rb_TeamDeathmatch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_TeamDeathmatch.Appearance = CType(resources.GetObject("Rb_TeamDeathmatch.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_TeamDeathmatch.BackgroundImage = CType(resources.GetObject("Rb_TeamDeathmatch.BackgroundImage"), System.Drawing.Image)
        Me.Rb_TeamDeathmatch.CheckAlign = CType(resources.GetObject("Rb_TeamDeathmatch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_TeamDeathmatch.Checked = True
        Me.Rb_TeamDeathmatch.Dock = CType(resources.GetObject("Rb_TeamDeathmatch.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_TeamDeathmatch.Enabled = CType(resources.GetObject("Rb_TeamDeathmatch.Enabled"), Boolean)
        Me.Rb_TeamDeathmatch.FlatStyle = CType(resources.GetObject("Rb_TeamDeathmatch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_TeamDeathmatch.Font = CType(resources.GetObject("Rb_TeamDeathmatch.Font"), System.Drawing.Font)
        Me.Rb_TeamDeathmatch.Image = CType(resources.GetObject("Rb_TeamDeathmatch.Image"), System.Drawing.Image)
        Me.Rb_TeamDeathmatch.ImageAlign = CType(resources.GetObject("Rb_TeamDeathmatch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_TeamDeathmatch.ImageIndex = CType(resources.GetObject("Rb_TeamDeathmatch.ImageIndex"), Integer)
        Me.Rb_TeamDeathmatch.ImeMode = CType(resources.GetObject("Rb_TeamDeathmatch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_TeamDeathmatch.Location = CType(resources.GetObject("Rb_TeamDeathmatch.Location"), System.Drawing.Point)
        Me.Rb_TeamDeathmatch.Name = "Rb_TeamDeathmatch"
        Me.Rb_TeamDeathmatch.RightToLeft = CType(resources.GetObject("Rb_TeamDeathmatch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_TeamDeathmatch.Size = CType(resources.GetObject("Rb_TeamDeathmatch.Size"), System.Drawing.Size)
        Me.Rb_TeamDeathmatch.TabIndex = CType(resources.GetObject("Rb_TeamDeathmatch.TabIndex"), Integer)
        Me.Rb_TeamDeathmatch.TabStop = True
        Me.Rb_TeamDeathmatch.Text = resources.GetString("Rb_TeamDeathmatch.Text")
        Me.Rb_TeamDeathmatch.TextAlign = CType(resources.GetObject("Rb_TeamDeathmatch.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_TeamDeathmatch.Visible = CType(resources.GetObject("Rb_TeamDeathmatch.Visible"), Boolean)
        '
        'Rb_BehindEnemyLines
        '
        Me.Rb_BehindEnemyLines.AccessibleDescription = CType(resources.GetObject("Rb_BehindEnemyLines.AccessibleDescription"), String)
        Me.Rb_BehindEnemyLines.AccessibleName = CType(resources.GetObject("Rb_BehindEnemyLines.AccessibleName"), String)
        Me.Rb_BehindEnemyLines.Anchor = CType(resources.GetObject("Rb_BehindEnemyLines.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_BehindEnemyLines.Appearance = CType(resources.GetObject("Rb_BehindEnemyLines.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_BehindEnemyLines.BackgroundImage = CType(resources.GetObject("Rb_BehindEnemyLines.BackgroundImage"), System.Drawing.Image)
        Me.Rb_BehindEnemyLines.CheckAlign = CType(resources.GetObject("Rb_BehindEnemyLines.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_BehindEnemyLines.Dock = CType(resources.GetObject("Rb_BehindEnemyLines.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_BehindEnemyLines.Enabled = CType(resources.GetObject("Rb_BehindEnemyLines.Enabled"), Boolean)
        Me.Rb_BehindEnemyLines.FlatStyle = CType(resources.GetObject("Rb_BehindEnemyLines.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_BehindEnemyLines.Font = CType(resources.GetObject("Rb_BehindEnemyLines.Font"), System.Drawing.Font)
        Me.Rb_BehindEnemyLines.Image = CType(resources.GetObject("Rb_BehindEnemyLines.Image"), System.Drawing.Image)
        Me.Rb_BehindEnemyLines.ImageAlign = CType(resources.GetObject("Rb_BehindEnemyLines.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_BehindEnemyLines.ImageIndex = CType(resources.GetObject("Rb_BehindEnemyLines.ImageIndex"), Integer)
        Me.Rb_BehindEnemyLines.ImeMode = CType(resources.GetObject("Rb_BehindEnemyLines.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_BehindEnemyLines.Location = CType(resources.GetObject("Rb_BehindEnemyLines.Location"), System.Drawing.Point)
        Me.Rb_BehindEnemyLines.Name = "Rb_BehindEnemyLines"
        Me.Rb_BehindEnemyLines.RightToLeft = CType(resources.GetObject("Rb_BehindEnemyLines.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_BehindEnemyLines.Size = CType(resources.GetObject("Rb_BehindEnemyLines.Size"), System.Drawing.Size)
        Me.Rb_BehindEnemyLines.TabIndex = CType(resources.GetObject("Rb_BehindEnemyLines.TabIndex"), Integer)
        Me.Rb_BehindEnemyLines.Text = resources.GetString("Rb_BehindEnemyLines.Text")
        Me.Rb_BehindEnemyLines.TextAlign = CType(resources.GetObject("Rb_BehindEnemyLines.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_BehindEnemyLines.Visible = CType(resources.GetObject("Rb_BehindEnemyLines.Visible"), Boolean)
        '
        'Rb_SearchandDestroy
        '
        Me.Rb_SearchandDestroy.AccessibleDescription = CType(resources.GetObject("Rb_SearchandDestroy.AccessibleDescription"), String)
        Me.Rb_SearchandDestroy.AccessibleName = CType(resources.GetObject("Rb_SearchandDestroy.AccessibleName"), String)
        Me.Rb_SearchandDestroy.Anchor = CType(resources.GetObject("Rb_SearchandDestroy.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_SearchandDestroy.Appearance = CType(resources.GetObject("Rb_SearchandDestroy.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_SearchandDestroy.BackgroundImage = CType(resources.GetObject("Rb_SearchandDestroy.BackgroundImage"), System.Drawing.Image)
        Me.Rb_SearchandDestroy.CheckAlign = CType(resources.GetObject("Rb_SearchandDestroy.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_SearchandDestroy.Dock = CType(resources.GetObject("Rb_SearchandDestroy.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_SearchandDestroy.Enabled = CType(resources.GetObject("Rb_SearchandDestroy.Enabled"), Boolean)
        Me.Rb_SearchandDestroy.FlatStyle = CType(resources.GetObject("Rb_SearchandDestroy.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_SearchandDestroy.Font = CType(resources.GetObject("Rb_SearchandDestroy.Font"), System.Drawing.Font)
        Me.Rb_SearchandDestroy.Image = CType(resources.GetObject("Rb_SearchandDestroy.Image"), System.Drawing.Image)
        Me.Rb_SearchandDestroy.ImageAlign = CType(resources.GetObject("Rb_SearchandDestroy.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_SearchandDestroy.ImageIndex = CType(resources.GetObject("Rb_SearchandDestroy.ImageIndex"), Integer)
        Me.Rb_SearchandDestroy.ImeMode = CType(resources.GetObject("Rb_SearchandDestroy.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_SearchandDestroy.Location = CType(resources.GetObject("Rb_SearchandDestroy.Location"), System.Drawing.Point)
        Me.Rb_SearchandDestroy.Name = "Rb_SearchandDestroy"
        Me.Rb_SearchandDestroy.RightToLeft = CType(resources.GetObject("Rb_SearchandDestroy.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_SearchandDestroy.Size = CType(resources.GetObject("Rb_SearchandDestroy.Size"), System.Drawing.Size)
        Me.Rb_SearchandDestroy.TabIndex = CType(resources.GetObject("Rb_SearchandDestroy.TabIndex"), Integer)
        Me.Rb_SearchandDestroy.Text = resources.GetString("Rb_SearchandDestroy.Text")
        Me.Rb_SearchandDestroy.TextAlign = CType(resources.GetObject("Rb_SearchandDestroy.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_SearchandDestroy.Visible = CType(resources.GetObject("Rb_SearchandDestroy.Visible"), Boolean)
        '
        'Rb_Deathmatch
        '
        Me.Rb_Deathmatch.AccessibleDescription = CType(resources.GetObject("Rb_Deathmatch.AccessibleDescription"), String)
        Me.Rb_Deathmatch.AccessibleName = CType(resources.GetObject("Rb_Deathmatch.AccessibleName"), String)
        Me.Rb_Deathmatch.Anchor = CType(resources.GetObject("Rb_Deathmatch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_Deathmatch.Appearance = CType(resources.GetObject("Rb_Deathmatch.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_Deathmatch.BackgroundImage = CType(resources.GetObject("Rb_Deathmatch.BackgroundImage"), System.Drawing.Image)
        Me.Rb_Deathmatch.CheckAlign = CType(resources.GetObject("Rb_Deathmatch.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_Deathmatch.Dock = CType(resources.GetObject("Rb_Deathmatch.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_Deathmatch.Enabled = CType(resources.GetObject("Rb_Deathmatch.Enabled"), Boolean)
        Me.Rb_Deathmatch.FlatStyle = CType(resources.GetObject("Rb_Deathmatch.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_Deathmatch.Font = CType(resources.GetObject("Rb_Deathmatch.Font"), System.Drawing.Font)
        Me.Rb_Deathmatch.Image = CType(resources.GetObject("Rb_Deathmatch.Image"), System.Drawing.Image)
        Me.Rb_Deathmatch.ImageAlign = CType(resources.GetObject("Rb_Deathmatch.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_Deathmatch.ImageIndex = CType(resources.GetObject("Rb_Deathmatch.ImageIndex"), Integer)
    End Sub

End Class
