Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Gb_AllowVote.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_AllowVotingNo, Me.Rb_AllowVotingYes})
        Me.Gb_AllowVote.Dock = CType(resources.GetObject("Gb_AllowVote.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_AllowVote.Enabled = CType(resources.GetObject("Gb_AllowVote.Enabled"), Boolean)
        Me.Gb_AllowVote.Font = CType(resources.GetObject("Gb_AllowVote.Font"), System.Drawing.Font)
        Me.Gb_AllowVote.ImeMode = CType(resources.GetObject("Gb_AllowVote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_AllowVote.Location = CType(resources.GetObject("Gb_AllowVote.Location"), System.Drawing.Point)
        Me.Gb_AllowVote.Name = "Gb_AllowVote"
        Me.Gb_AllowVote.RightToLeft = CType(resources.GetObject("Gb_AllowVote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_AllowVote.Size = CType(resources.GetObject("Gb_AllowVote.Size"), System.Drawing.Size)
        Me.Gb_AllowVote.TabIndex = CType(resources.GetObject("Gb_AllowVote.TabIndex"), Integer)
        Me.Gb_AllowVote.TabStop = False
        Me.Gb_AllowVote.Text = resources.GetString("Gb_AllowVote.Text")
        Me.Gb_AllowVote.Visible = CType(resources.GetObject("Gb_AllowVote.Visible"), Boolean)
        '
        'Rb_AllowVotingNo
        '
        Me.Rb_AllowVotingNo.AccessibleDescription = CType(resources.GetObject("Rb_AllowVotingNo.AccessibleDescription"), String)
        Me.Rb_AllowVotingNo.AccessibleName = CType(resources.GetObject("Rb_AllowVotingNo.AccessibleName"), String)
        Me.Rb_AllowVotingNo.Anchor = CType(resources.GetObject("Rb_AllowVotingNo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_AllowVotingNo.Appearance = CType(resources.GetObject("Rb_AllowVotingNo.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_AllowVotingNo.BackgroundImage = CType(resources.GetObject("Rb_AllowVotingNo.BackgroundImage"), System.Drawing.Image)
        Me.Rb_AllowVotingNo.CheckAlign = CType(resources.GetObject("Rb_AllowVotingNo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingNo.Dock = CType(resources.GetObject("Rb_AllowVotingNo.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_AllowVotingNo.Enabled = CType(resources.GetObject("Rb_AllowVotingNo.Enabled"), Boolean)
        Me.Rb_AllowVotingNo.FlatStyle = CType(resources.GetObject("Rb_AllowVotingNo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_AllowVotingNo.Font = CType(resources.GetObject("Rb_AllowVotingNo.Font"), System.Drawing.Font)
        Me.Rb_AllowVotingNo.Image = CType(resources.GetObject("Rb_AllowVotingNo.Image"), System.Drawing.Image)
        Me.Rb_AllowVotingNo.ImageAlign = CType(resources.GetObject("Rb_AllowVotingNo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingNo.ImageIndex = CType(resources.GetObject("Rb_AllowVotingNo.ImageIndex"), Integer)
        Me.Rb_AllowVotingNo.ImeMode = CType(resources.GetObject("Rb_AllowVotingNo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_AllowVotingNo.Location = CType(resources.GetObject("Rb_AllowVotingNo.Location"), System.Drawing.Point)
        Me.Rb_AllowVotingNo.Name = "Rb_AllowVotingNo"
        Me.Rb_AllowVotingNo.RightToLeft = CType(resources.GetObject("Rb_AllowVotingNo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_AllowVotingNo.Size = CType(resources.GetObject("Rb_AllowVotingNo.Size"), System.Drawing.Size)
        Me.Rb_AllowVotingNo.TabIndex = CType(resources.GetObject("Rb_AllowVotingNo.TabIndex"), Integer)
        Me.Rb_AllowVotingNo.Text = resources.GetString("Rb_AllowVotingNo.Text")
        Me.Rb_AllowVotingNo.TextAlign = CType(resources.GetObject("Rb_AllowVotingNo.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingNo.Visible = CType(resources.GetObject("Rb_AllowVotingNo.Visible"), Boolean)
        '
        'Rb_AllowVotingYes
        '
        Me.Rb_AllowVotingYes.AccessibleDescription = CType(resources.GetObject("Rb_AllowVotingYes.AccessibleDescription"), String)
        Me.Rb_AllowVotingYes.AccessibleName = CType(resources.GetObject("Rb_AllowVotingYes.AccessibleName"), String)
        Me.Rb_AllowVotingYes.Anchor = CType(resources.GetObject("Rb_AllowVotingYes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_AllowVotingYes.Appearance = CType(resources.GetObject("Rb_AllowVotingYes.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_AllowVotingYes.BackgroundImage = CType(resources.GetObject("Rb_AllowVotingYes.BackgroundImage"), System.Drawing.Image)
        Me.Rb_AllowVotingYes.CheckAlign = CType(resources.GetObject("Rb_AllowVotingYes.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingYes.Checked = True
        Me.Rb_AllowVotingYes.Dock = CType(resources.GetObject("Rb_AllowVotingYes.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_AllowVotingYes.Enabled = CType(resources.GetObject("Rb_AllowVotingYes.Enabled"), Boolean)
        Me.Rb_AllowVotingYes.FlatStyle = CType(resources.GetObject("Rb_AllowVotingYes.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_AllowVotingYes.Font = CType(resources.GetObject("Rb_AllowVotingYes.Font"), System.Drawing.Font)
        Me.Rb_AllowVotingYes.Image = CType(resources.GetObject("Rb_AllowVotingYes.Image"), System.Drawing.Image)
        Me.Rb_AllowVotingYes.ImageAlign = CType(resources.GetObject("Rb_AllowVotingYes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingYes.ImageIndex = CType(resources.GetObject("Rb_AllowVotingYes.ImageIndex"), Integer)
        Me.Rb_AllowVotingYes.ImeMode = CType(resources.GetObject("Rb_AllowVotingYes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_AllowVotingYes.Location = CType(resources.GetObject("Rb_AllowVotingYes.Location"), System.Drawing.Point)
        Me.Rb_AllowVotingYes.Name = "Rb_AllowVotingYes"
        Me.Rb_AllowVotingYes.RightToLeft = CType(resources.GetObject("Rb_AllowVotingYes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_AllowVotingYes.Size = CType(resources.GetObject("Rb_AllowVotingYes.Size"), System.Drawing.Size)
        Me.Rb_AllowVotingYes.TabIndex = CType(resources.GetObject("Rb_AllowVotingYes.TabIndex"), Integer)
        Me.Rb_AllowVotingYes.TabStop = True
        Me.Rb_AllowVotingYes.Text = resources.GetString("Rb_AllowVotingYes.Text")
        Me.Rb_AllowVotingYes.TextAlign = CType(resources.GetObject("Rb_AllowVotingYes.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_AllowVotingYes.Visible = CType(resources.GetObject("Rb_AllowVotingYes.Visible"), Boolean)
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = CType(resources.GetObject("Label34.AccessibleDescription"), String)
        Me.Label34.AccessibleName = CType(resources.GetObject("Label34.AccessibleName"), String)
        Me.Label34.Anchor = CType(resources.GetObject("Label34.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = CType(resources.GetObject("Label34.AutoSize"), Boolean)
        Me.Label34.Dock = CType(resources.GetObject("Label34.Dock"), System.Windows.Forms.DockStyle)
        Me.Label34.Enabled = CType(resources.GetObject("Label34.Enabled"), Boolean)
        Me.Label34.Font = CType(resources.GetObject("Label34.Font"), System.Drawing.Font)
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.ImageAlign = CType(resources.GetObject("Label34.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label34.ImageIndex = CType(resources.GetObject("Label34.ImageIndex"), Integer)
        Me.Label34.ImeMode = CType(resources.GetObject("Label34.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label34.Location = CType(resources.GetObject("Label34.Location"), System.Drawing.Point)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = CType(resources.GetObject("Label34.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label34.Size = CType(resources.GetObject("Label34.Size"), System.Drawing.Size)
        Me.Label34.TabIndex = CType(resources.GetObject("Label34.TabIndex"), Integer)
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = CType(resources.GetObject("Label34.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label34.Visible = CType(resources.GetObject("Label34.Visible"), Boolean)
        '
        'Gb_Cheats
        '
        Me.Gb_Cheats.AccessibleDescription = CType(resources.GetObject("Gb_Cheats.AccessibleDescription"), String)
        Me.Gb_Cheats.AccessibleName = CType(resources.GetObject("Gb_Cheats.AccessibleName"), String)
        Me.Gb_Cheats.Anchor = CType(resources.GetObject("Gb_Cheats.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_Cheats.BackgroundImage = CType(resources.GetObject("Gb_Cheats.BackgroundImage"), System.Drawing.Image)
        Me.Gb_Cheats.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_CheatsOff, Me.Rb_CheatsOn})
        Me.Gb_Cheats.Dock = CType(resources.GetObject("Gb_Cheats.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_Cheats.Enabled = CType(resources.GetObject("Gb_Cheats.Enabled"), Boolean)
        Me.Gb_Cheats.Font = CType(resources.GetObject("Gb_Cheats.Font"), System.Drawing.Font)
        Me.Gb_Cheats.ImeMode = CType(resources.GetObject("Gb_Cheats.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_Cheats.Location = CType(resources.GetObject("Gb_Cheats.Location"), System.Drawing.Point)
        Me.Gb_Cheats.Name = "Gb_Cheats"
        Me.Gb_Cheats.RightToLeft = CType(resources.GetObject("Gb_Cheats.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_Cheats.Size = CType(resources.GetObject("Gb_Cheats.Size"), System.Drawing.Size)
        Me.Gb_Cheats.TabIndex = CType(resources.GetObject("Gb_Cheats.TabIndex"), Integer)
        Me.Gb_Cheats.TabStop = False
        Me.Gb_Cheats.Text = resources.GetString("Gb_Cheats.Text")
        Me.Gb_Cheats.Visible = CType(resources.GetObject("Gb_Cheats.Visible"), Boolean)
        '
        'Rb_CheatsOff
        '
        Me.Rb_CheatsOff.AccessibleDescription = CType(resources.GetObject("Rb_CheatsOff.AccessibleDescription"), String)
        Me.Rb_CheatsOff.AccessibleName = CType(resources.GetObject("Rb_CheatsOff.AccessibleName"), String)
        Me.Rb_CheatsOff.Anchor = CType(resources.GetObject("Rb_CheatsOff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_CheatsOff.Appearance = CType(resources.GetObject("Rb_CheatsOff.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_CheatsOff.BackgroundImage = CType(resources.GetObject("Rb_CheatsOff.BackgroundImage"), System.Drawing.Image)
        Me.Rb_CheatsOff.CheckAlign = CType(resources.GetObject("Rb_CheatsOff.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOff.Checked = True
        Me.Rb_CheatsOff.Dock = CType(resources.GetObject("Rb_CheatsOff.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_CheatsOff.Enabled = CType(resources.GetObject("Rb_CheatsOff.Enabled"), Boolean)
        Me.Rb_CheatsOff.FlatStyle = CType(resources.GetObject("Rb_CheatsOff.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_CheatsOff.Font = CType(resources.GetObject("Rb_CheatsOff.Font"), System.Drawing.Font)
        Me.Rb_CheatsOff.Image = CType(resources.GetObject("Rb_CheatsOff.Image"), System.Drawing.Image)
        Me.Rb_CheatsOff.ImageAlign = CType(resources.GetObject("Rb_CheatsOff.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOff.ImageIndex = CType(resources.GetObject("Rb_CheatsOff.ImageIndex"), Integer)
        Me.Rb_CheatsOff.ImeMode = CType(resources.GetObject("Rb_CheatsOff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_CheatsOff.Location = CType(resources.GetObject("Rb_CheatsOff.Location"), System.Drawing.Point)
        Me.Rb_CheatsOff.Name = "Rb_CheatsOff"
        Me.Rb_CheatsOff.RightToLeft = CType(resources.GetObject("Rb_CheatsOff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_CheatsOff.Size = CType(resources.GetObject("Rb_CheatsOff.Size"), System.Drawing.Size)
        Me.Rb_CheatsOff.TabIndex = CType(resources.GetObject("Rb_CheatsOff.TabIndex"), Integer)
        Me.Rb_CheatsOff.TabStop = True
        Me.Rb_CheatsOff.Text = resources.GetString("Rb_CheatsOff.Text")
        Me.Rb_CheatsOff.TextAlign = CType(resources.GetObject("Rb_CheatsOff.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOff.Visible = CType(resources.GetObject("Rb_CheatsOff.Visible"), Boolean)
        '
        'Rb_CheatsOn
        '
        Me.Rb_CheatsOn.AccessibleDescription = CType(resources.GetObject("Rb_CheatsOn.AccessibleDescription"), String)
        Me.Rb_CheatsOn.AccessibleName = CType(resources.GetObject("Rb_CheatsOn.AccessibleName"), String)
        Me.Rb_CheatsOn.Anchor = CType(resources.GetObject("Rb_CheatsOn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_CheatsOn.Appearance = CType(resources.GetObject("Rb_CheatsOn.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_CheatsOn.BackgroundImage = CType(resources.GetObject("Rb_CheatsOn.BackgroundImage"), System.Drawing.Image)
        Me.Rb_CheatsOn.CheckAlign = CType(resources.GetObject("Rb_CheatsOn.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOn.Dock = CType(resources.GetObject("Rb_CheatsOn.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_CheatsOn.Enabled = CType(resources.GetObject("Rb_CheatsOn.Enabled"), Boolean)
        Me.Rb_CheatsOn.FlatStyle = CType(resources.GetObject("Rb_CheatsOn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_CheatsOn.Font = CType(resources.GetObject("Rb_CheatsOn.Font"), System.Drawing.Font)
        Me.Rb_CheatsOn.Image = CType(resources.GetObject("Rb_CheatsOn.Image"), System.Drawing.Image)
        Me.Rb_CheatsOn.ImageAlign = CType(resources.GetObject("Rb_CheatsOn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOn.ImageIndex = CType(resources.GetObject("Rb_CheatsOn.ImageIndex"), Integer)
        Me.Rb_CheatsOn.ImeMode = CType(resources.GetObject("Rb_CheatsOn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_CheatsOn.Location = CType(resources.GetObject("Rb_CheatsOn.Location"), System.Drawing.Point)
        Me.Rb_CheatsOn.Name = "Rb_CheatsOn"
        Me.Rb_CheatsOn.RightToLeft = CType(resources.GetObject("Rb_CheatsOn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_CheatsOn.Size = CType(resources.GetObject("Rb_CheatsOn.Size"), System.Drawing.Size)
        Me.Rb_CheatsOn.TabIndex = CType(resources.GetObject("Rb_CheatsOn.TabIndex"), Integer)
        Me.Rb_CheatsOn.Text = resources.GetString("Rb_CheatsOn.Text")
        Me.Rb_CheatsOn.TextAlign = CType(resources.GetObject("Rb_CheatsOn.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_CheatsOn.Visible = CType(resources.GetObject("Rb_CheatsOn.Visible"), Boolean)
        '
        'Label26
        '
        Me.Label26.AccessibleDescription = CType(resources.GetObject("Label26.AccessibleDescription"), String)
        Me.Label26.AccessibleName = CType(resources.GetObject("Label26.AccessibleName"), String)
        Me.Label26.Anchor = CType(resources.GetObject("Label26.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = CType(resources.GetObject("Label26.AutoSize"), Boolean)
        Me.Label26.Dock = CType(resources.GetObject("Label26.Dock"), System.Windows.Forms.DockStyle)
        Me.Label26.Enabled = CType(resources.GetObject("Label26.Enabled"), Boolean)
        Me.Label26.Font = CType(resources.GetObject("Label26.Font"), System.Drawing.Font)
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.ImageAlign = CType(resources.GetObject("Label26.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label26.ImageIndex = CType(resources.GetObject("Label26.ImageIndex"), Integer)
        Me.Label26.ImeMode = CType(resources.GetObject("Label26.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label26.Location = CType(resources.GetObject("Label26.Location"), System.Drawing.Point)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = CType(resources.GetObject("Label26.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label26.Size = CType(resources.GetObject("Label26.Size"), System.Drawing.Size)
        Me.Label26.TabIndex = CType(resources.GetObject("Label26.TabIndex"), Integer)
        Me.Label26.Text = resources.GetString("Label26.Text")
        Me.Label26.TextAlign = CType(resources.GetObject("Label26.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label26.Visible = CType(resources.GetObject("Label26.Visible"), Boolean)
        '
        'Gb_ServerType
        '
        Me.Gb_ServerType.AccessibleDescription = CType(resources.GetObject("Gb_ServerType.AccessibleDescription"), String)
        Me.Gb_ServerType.AccessibleName = CType(resources.GetObject("Gb_ServerType.AccessibleName"), String)
        Me.Gb_ServerType.Anchor = CType(resources.GetObject("Gb_ServerType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_ServerType.BackgroundImage = CType(resources.GetObject("Gb_ServerType.BackgroundImage"), System.Drawing.Image)
        Me.Gb_ServerType.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_ServerTypeInternet, Me.Rb_ServerTypeLAN, Me.Rb_ServerTypeListen})
        Me.Gb_ServerType.Dock = CType(resources.GetObject("Gb_ServerType.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_ServerType.Enabled = CType(resources.GetObject("Gb_ServerType.Enabled"), Boolean)
        Me.Gb_ServerType.Font = CType(resources.GetObject("Gb_ServerType.Font"), System.Drawing.Font)
        Me.Gb_ServerType.ImeMode = CType(resources.GetObject("Gb_ServerType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_ServerType.Location = CType(resources.GetObject("Gb_ServerType.Location"), System.Drawing.Point)
        Me.Gb_ServerType.Name = "Gb_ServerType"
        Me.Gb_ServerType.RightToLeft = CType(resources.GetObject("Gb_ServerType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_ServerType.Size = CType(resources.GetObject("Gb_ServerType.Size"), System.Drawing.Size)
        Me.Gb_ServerType.TabIndex = CType(resources.GetObject("Gb_ServerType.TabIndex"), Integer)
        Me.Gb_ServerType.TabStop = False
        Me.Gb_ServerType.Text = resources.GetString("Gb_ServerType.Text")
        Me.Gb_ServerType.Visible = CType(resources.GetObject("Gb_ServerType.Visible"), Boolean)
        '
        'Rb_ServerTypeInternet
        '
        Me.Rb_ServerTypeInternet.AccessibleDescription = CType(resources.GetObject("Rb_ServerTypeInternet.AccessibleDescription"), String)
        Me.Rb_ServerTypeInternet.AccessibleName = CType(resources.GetObject("Rb_ServerTypeInternet.AccessibleName"), String)
        Me.Rb_ServerTypeInternet.Anchor = CType(resources.GetObject("Rb_ServerTypeInternet.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_ServerTypeInternet.Appearance = CType(resources.GetObject("Rb_ServerTypeInternet.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_ServerTypeInternet.BackgroundImage = CType(resources.GetObject("Rb_ServerTypeInternet.BackgroundImage"), System.Drawing.Image)
        Me.Rb_ServerTypeInternet.CheckAlign = CType(resources.GetObject("Rb_ServerTypeInternet.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeInternet.Checked = True
        Me.Rb_ServerTypeInternet.Dock = CType(resources.GetObject("Rb_ServerTypeInternet.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_ServerTypeInternet.Enabled = CType(resources.GetObject("Rb_ServerTypeInternet.Enabled"), Boolean)
        Me.Rb_ServerTypeInternet.FlatStyle = CType(resources.GetObject("Rb_ServerTypeInternet.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_ServerTypeInternet.Font = CType(resources.GetObject("Rb_ServerTypeInternet.Font"), System.Drawing.Font)
        Me.Rb_ServerTypeInternet.Image = CType(resources.GetObject("Rb_ServerTypeInternet.Image"), System.Drawing.Image)
        Me.Rb_ServerTypeInternet.ImageAlign = CType(resources.GetObject("Rb_ServerTypeInternet.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeInternet.ImageIndex = CType(resources.GetObject("Rb_ServerTypeInternet.ImageIndex"), Integer)
        Me.Rb_ServerTypeInternet.ImeMode = CType(resources.GetObject("Rb_ServerTypeInternet.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_ServerTypeInternet.Location = CType(resources.GetObject("Rb_ServerTypeInternet.Location"), System.Drawing.Point)
        Me.Rb_ServerTypeInternet.Name = "Rb_ServerTypeInternet"
        Me.Rb_ServerTypeInternet.RightToLeft = CType(resources.GetObject("Rb_ServerTypeInternet.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_ServerTypeInternet.Size = CType(resources.GetObject("Rb_ServerTypeInternet.Size"), System.Drawing.Size)
        Me.Rb_ServerTypeInternet.TabIndex = CType(resources.GetObject("Rb_ServerTypeInternet.TabIndex"), Integer)
        Me.Rb_ServerTypeInternet.TabStop = True
        Me.Rb_ServerTypeInternet.Text = resources.GetString("Rb_ServerTypeInternet.Text")
        Me.Rb_ServerTypeInternet.TextAlign = CType(resources.GetObject("Rb_ServerTypeInternet.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeInternet.Visible = CType(resources.GetObject("Rb_ServerTypeInternet.Visible"), Boolean)
        '
        'Rb_ServerTypeLAN
        '
        Me.Rb_ServerTypeLAN.AccessibleDescription = CType(resources.GetObject("Rb_ServerTypeLAN.AccessibleDescription"), String)
        Me.Rb_ServerTypeLAN.AccessibleName = CType(resources.GetObject("Rb_ServerTypeLAN.AccessibleName"), String)
        Me.Rb_ServerTypeLAN.Anchor = CType(resources.GetObject("Rb_ServerTypeLAN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_ServerTypeLAN.Appearance = CType(resources.GetObject("Rb_ServerTypeLAN.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_ServerTypeLAN.BackgroundImage = CType(resources.GetObject("Rb_ServerTypeLAN.BackgroundImage"), System.Drawing.Image)
        Me.Rb_ServerTypeLAN.CheckAlign = CType(resources.GetObject("Rb_ServerTypeLAN.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeLAN.Dock = CType(resources.GetObject("Rb_ServerTypeLAN.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_ServerTypeLAN.Enabled = CType(resources.GetObject("Rb_ServerTypeLAN.Enabled"), Boolean)
        Me.Rb_ServerTypeLAN.FlatStyle = CType(resources.GetObject("Rb_ServerTypeLAN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_ServerTypeLAN.Font = CType(resources.GetObject("Rb_ServerTypeLAN.Font"), System.Drawing.Font)
        Me.Rb_ServerTypeLAN.Image = CType(resources.GetObject("Rb_ServerTypeLAN.Image"), System.Drawing.Image)
        Me.Rb_ServerTypeLAN.ImageAlign = CType(resources.GetObject("Rb_ServerTypeLAN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeLAN.ImageIndex = CType(resources.GetObject("Rb_ServerTypeLAN.ImageIndex"), Integer)
        Me.Rb_ServerTypeLAN.ImeMode = CType(resources.GetObject("Rb_ServerTypeLAN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_ServerTypeLAN.Location = CType(resources.GetObject("Rb_ServerTypeLAN.Location"), System.Drawing.Point)
        Me.Rb_ServerTypeLAN.Name = "Rb_ServerTypeLAN"
        Me.Rb_ServerTypeLAN.RightToLeft = CType(resources.GetObject("Rb_ServerTypeLAN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_ServerTypeLAN.Size = CType(resources.GetObject("Rb_ServerTypeLAN.Size"), System.Drawing.Size)
        Me.Rb_ServerTypeLAN.TabIndex = CType(resources.GetObject("Rb_ServerTypeLAN.TabIndex"), Integer)
        Me.Rb_ServerTypeLAN.Text = resources.GetString("Rb_ServerTypeLAN.Text")
        Me.Rb_ServerTypeLAN.TextAlign = CType(resources.GetObject("Rb_ServerTypeLAN.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeLAN.Visible = CType(resources.GetObject("Rb_ServerTypeLAN.Visible"), Boolean)
        '
        'Rb_ServerTypeListen
        '
        Me.Rb_ServerTypeListen.AccessibleDescription = CType(resources.GetObject("Rb_ServerTypeListen.AccessibleDescription"), String)
        Me.Rb_ServerTypeListen.AccessibleName = CType(resources.GetObject("Rb_ServerTypeListen.AccessibleName"), String)
        Me.Rb_ServerTypeListen.Anchor = CType(resources.GetObject("Rb_ServerTypeListen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_ServerTypeListen.Appearance = CType(resources.GetObject("Rb_ServerTypeListen.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_ServerTypeListen.BackgroundImage = CType(resources.GetObject("Rb_ServerTypeListen.BackgroundImage"), System.Drawing.Image)
        Me.Rb_ServerTypeListen.CheckAlign = CType(resources.GetObject("Rb_ServerTypeListen.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeListen.Dock = CType(resources.GetObject("Rb_ServerTypeListen.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_ServerTypeListen.Enabled = CType(resources.GetObject("Rb_ServerTypeListen.Enabled"), Boolean)
        Me.Rb_ServerTypeListen.FlatStyle = CType(resources.GetObject("Rb_ServerTypeListen.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_ServerTypeListen.Font = CType(resources.GetObject("Rb_ServerTypeListen.Font"), System.Drawing.Font)
        Me.Rb_ServerTypeListen.Image = CType(resources.GetObject("Rb_ServerTypeListen.Image"), System.Drawing.Image)
        Me.Rb_ServerTypeListen.ImageAlign = CType(resources.GetObject("Rb_ServerTypeListen.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeListen.ImageIndex = CType(resources.GetObject("Rb_ServerTypeListen.ImageIndex"), Integer)
        Me.Rb_ServerTypeListen.ImeMode = CType(resources.GetObject("Rb_ServerTypeListen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_ServerTypeListen.Location = CType(resources.GetObject("Rb_ServerTypeListen.Location"), System.Drawing.Point)
        Me.Rb_ServerTypeListen.Name = "Rb_ServerTypeListen"
        Me.Rb_ServerTypeListen.RightToLeft = CType(resources.GetObject("Rb_ServerTypeListen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_ServerTypeListen.Size = CType(resources.GetObject("Rb_ServerTypeListen.Size"), System.Drawing.Size)
        Me.Rb_ServerTypeListen.TabIndex = CType(resources.GetObject("Rb_ServerTypeListen.TabIndex"), Integer)
        Me.Rb_ServerTypeListen.Text = resources.GetString("Rb_ServerTypeListen.Text")
        Me.Rb_ServerTypeListen.TextAlign = CType(resources.GetObject("Rb_ServerTypeListen.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ServerTypeListen.Visible = CType(resources.GetObject("Rb_ServerTypeListen.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = CType(resources.GetObject("Label13.AccessibleDescription"), String)
        Me.Label13.AccessibleName = CType(resources.GetObject("Label13.AccessibleName"), String)
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Tb_PrivatePassword
        '
        Me.Tb_PrivatePassword.AccessibleDescription = CType(resources.GetObject("Tb_PrivatePassword.AccessibleDescription"), String)
        Me.Tb_PrivatePassword.AccessibleName = CType(resources.GetObject("Tb_PrivatePassword.AccessibleName"), String)
        Me.Tb_PrivatePassword.Anchor = CType(resources.GetObject("Tb_PrivatePassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Tb_PrivatePassword.AutoSize = CType(resources.GetObject("Tb_PrivatePassword.AutoSize"), Boolean)
        Me.Tb_PrivatePassword.BackgroundImage = CType(resources.GetObject("Tb_PrivatePassword.BackgroundImage"), System.Drawing.Image)
        Me.Tb_PrivatePassword.Dock = CType(resources.GetObject("Tb_PrivatePassword.Dock"), System.Windows.Forms.DockStyle)
        Me.Tb_PrivatePassword.Enabled = CType(resources.GetObject("Tb_PrivatePassword.Enabled"), Boolean)
        Me.Tb_PrivatePassword.Font = CType(resources.GetObject("Tb_PrivatePassword.Font"), System.Drawing.Font)
        Me.Tb_PrivatePassword.ImeMode = CType(resources.GetObject("Tb_PrivatePassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Tb_PrivatePassword.Location = CType(resources.GetObject("Tb_PrivatePassword.Location"), System.Drawing.Point)
        Me.Tb_PrivatePassword.MaxLength = CType(resources.GetObject("Tb_PrivatePassword.MaxLength"), Integer)
        Me.Tb_PrivatePassword.Multiline = CType(resources.GetObject("Tb_PrivatePassword.Multiline"), Boolean)
        Me.Tb_PrivatePassword.Name = "Tb_PrivatePassword"
        Me.Tb_PrivatePassword.PasswordChar = CType(resources.GetObject("Tb_PrivatePassword.PasswordChar"), Char)
        Me.Tb_PrivatePassword.RightToLeft = CType(resources.GetObject("Tb_PrivatePassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Tb_PrivatePassword.ScrollBars = CType(resources.GetObject("Tb_PrivatePassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Tb_PrivatePassword.Size = CType(resources.GetObject("Tb_PrivatePassword.Size"), System.Drawing.Size)
        Me.Tb_PrivatePassword.TabIndex = CType(resources.GetObject("Tb_PrivatePassword.TabIndex"), Integer)
        Me.Tb_PrivatePassword.Text = resources.GetString("Tb_PrivatePassword.Text")
        Me.Tb_PrivatePassword.TextAlign = CType(resources.GetObject("Tb_PrivatePassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Tb_PrivatePassword.Visible = CType(resources.GetObject("Tb_PrivatePassword.Visible"), Boolean)
        Me.Tb_PrivatePassword.WordWrap = CType(resources.GetObject("Tb_PrivatePassword.WordWrap"), Boolean)
        '
        'Cb_PrivateServer
        '
        Me.Cb_PrivateServer.AccessibleDescription = CType(resources.GetObject("Cb_PrivateServer.AccessibleDescription"), String)
        Me.Cb_PrivateServer.AccessibleName = CType(resources.GetObject("Cb_PrivateServer.AccessibleName"), String)
        Me.Cb_PrivateServer.Anchor = CType(resources.GetObject("Cb_PrivateServer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_PrivateServer.Appearance = CType(resources.GetObject("Cb_PrivateServer.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_PrivateServer.BackgroundImage = CType(resources.GetObject("Cb_PrivateServer.BackgroundImage"), System.Drawing.Image)
        Me.Cb_PrivateServer.CheckAlign = CType(resources.GetObject("Cb_PrivateServer.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_PrivateServer.Dock = CType(resources.GetObject("Cb_PrivateServer.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_PrivateServer.Enabled = CType(resources.GetObject("Cb_PrivateServer.Enabled"), Boolean)
        Me.Cb_PrivateServer.FlatStyle = CType(resources.GetObject("Cb_PrivateServer.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_PrivateServer.Font = CType(resources.GetObject("Cb_PrivateServer.Font"), System.Drawing.Font)
        Me.Cb_PrivateServer.Image = CType(resources.GetObject("Cb_PrivateServer.Image"), System.Drawing.Image)
        Me.Cb_PrivateServer.ImageAlign = CType(resources.GetObject("Cb_PrivateServer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_PrivateServer.ImageIndex = CType(resources.GetObject("Cb_PrivateServer.ImageIndex"), Integer)
        Me.Cb_PrivateServer.ImeMode = CType(resources.GetObject("Cb_PrivateServer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_PrivateServer.Location = CType(resources.GetObject("Cb_PrivateServer.Location"), System.Drawing.Point)
        Me.Cb_PrivateServer.Name = "Cb_PrivateServer"
        Me.Cb_PrivateServer.RightToLeft = CType(resources.GetObject("Cb_PrivateServer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_PrivateServer.Size = CType(resources.GetObject("Cb_PrivateServer.Size"), System.Drawing.Size)
        Me.Cb_PrivateServer.TabIndex = CType(resources.GetObject("Cb_PrivateServer.TabIndex"), Integer)
        Me.Cb_PrivateServer.Text = resources.GetString("Cb_PrivateServer.Text")
        Me.Cb_PrivateServer.TextAlign = CType(resources.GetObject("Cb_PrivateServer.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_PrivateServer.Visible = CType(resources.GetObject("Cb_PrivateServer.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = CType(resources.GetObject("GroupBox5.AccessibleDescription"), String)
        Me.GroupBox5.AccessibleName = CType(resources.GetObject("GroupBox5.AccessibleName"), String)
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_FriendlyFireReflect, Me.Rb_FriendlyFireNo, Me.Rb_FriendlyFireYes})
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'Rb_FriendlyFireReflect
        '
        Me.Rb_FriendlyFireReflect.AccessibleDescription = CType(resources.GetObject("Rb_FriendlyFireReflect.AccessibleDescription"), String)
        Me.Rb_FriendlyFireReflect.AccessibleName = CType(resources.GetObject("Rb_FriendlyFireReflect.AccessibleName"), String)
        Me.Rb_FriendlyFireReflect.Anchor = CType(resources.GetObject("Rb_FriendlyFireReflect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_FriendlyFireReflect.Appearance = CType(resources.GetObject("Rb_FriendlyFireReflect.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_FriendlyFireReflect.BackgroundImage = CType(resources.GetObject("Rb_FriendlyFireReflect.BackgroundImage"), System.Drawing.Image)
        Me.Rb_FriendlyFireReflect.CheckAlign = CType(resources.GetObject("Rb_FriendlyFireReflect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_FriendlyFireReflect.Dock = CType(resources.GetObject("Rb_FriendlyFireReflect.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_FriendlyFireReflect.Enabled = CType(resources.GetObject("Rb_FriendlyFireReflect.Enabled"), Boolean)
        Me.Rb_FriendlyFireReflect.FlatStyle = CType(resources.GetObject("Rb_FriendlyFireReflect.FlatStyle"), System.Windows.Forms.FlatStyle)
    End Sub

#End Region

End Class
