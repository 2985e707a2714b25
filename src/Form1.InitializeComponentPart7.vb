Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'Cb_AllowMP40
        '
        Me.Cb_AllowMP40.Size = CType(resources.GetObject("Cb_AllowMP40.Size"), System.Drawing.Size)
        Me.Cb_AllowMP40.TabIndex = CType(resources.GetObject("Cb_AllowMP40.TabIndex"), Integer)
        Me.Cb_AllowMP40.Text = resources.GetString("Cb_AllowMP40.Text")
        Me.Cb_AllowMP40.TextAlign = CType(resources.GetObject("Cb_AllowMP40.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP40.Visible = CType(resources.GetObject("Cb_AllowMP40.Visible"), Boolean)
        '
        'Cb_AllowMP44
        '
        Me.Cb_AllowMP44.AccessibleDescription = CType(resources.GetObject("Cb_AllowMP44.AccessibleDescription"), String)
        Me.Cb_AllowMP44.AccessibleName = CType(resources.GetObject("Cb_AllowMP44.AccessibleName"), String)
        Me.Cb_AllowMP44.Anchor = CType(resources.GetObject("Cb_AllowMP44.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowMP44.Appearance = CType(resources.GetObject("Cb_AllowMP44.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowMP44.BackgroundImage = CType(resources.GetObject("Cb_AllowMP44.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowMP44.CheckAlign = CType(resources.GetObject("Cb_AllowMP44.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP44.Checked = True
        Me.Cb_AllowMP44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowMP44.Dock = CType(resources.GetObject("Cb_AllowMP44.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowMP44.Enabled = CType(resources.GetObject("Cb_AllowMP44.Enabled"), Boolean)
        Me.Cb_AllowMP44.FlatStyle = CType(resources.GetObject("Cb_AllowMP44.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowMP44.Font = CType(resources.GetObject("Cb_AllowMP44.Font"), System.Drawing.Font)
        Me.Cb_AllowMP44.Image = CType(resources.GetObject("Cb_AllowMP44.Image"), System.Drawing.Image)
        Me.Cb_AllowMP44.ImageAlign = CType(resources.GetObject("Cb_AllowMP44.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP44.ImageIndex = CType(resources.GetObject("Cb_AllowMP44.ImageIndex"), Integer)
        Me.Cb_AllowMP44.ImeMode = CType(resources.GetObject("Cb_AllowMP44.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowMP44.Location = CType(resources.GetObject("Cb_AllowMP44.Location"), System.Drawing.Point)
        Me.Cb_AllowMP44.Name = "Cb_AllowMP44"
        Me.Cb_AllowMP44.RightToLeft = CType(resources.GetObject("Cb_AllowMP44.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowMP44.Size = CType(resources.GetObject("Cb_AllowMP44.Size"), System.Drawing.Size)
        Me.Cb_AllowMP44.TabIndex = CType(resources.GetObject("Cb_AllowMP44.TabIndex"), Integer)
        Me.Cb_AllowMP44.Text = resources.GetString("Cb_AllowMP44.Text")
        Me.Cb_AllowMP44.TextAlign = CType(resources.GetObject("Cb_AllowMP44.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP44.Visible = CType(resources.GetObject("Cb_AllowMP44.Visible"), Boolean)
        '
        'Cb_AllowPPSH
        '
        Me.Cb_AllowPPSH.AccessibleDescription = CType(resources.GetObject("Cb_AllowPPSH.AccessibleDescription"), String)
        Me.Cb_AllowPPSH.AccessibleName = CType(resources.GetObject("Cb_AllowPPSH.AccessibleName"), String)
        Me.Cb_AllowPPSH.Anchor = CType(resources.GetObject("Cb_AllowPPSH.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowPPSH.Appearance = CType(resources.GetObject("Cb_AllowPPSH.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowPPSH.BackgroundImage = CType(resources.GetObject("Cb_AllowPPSH.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowPPSH.CheckAlign = CType(resources.GetObject("Cb_AllowPPSH.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPPSH.Checked = True
        Me.Cb_AllowPPSH.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowPPSH.Dock = CType(resources.GetObject("Cb_AllowPPSH.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowPPSH.Enabled = CType(resources.GetObject("Cb_AllowPPSH.Enabled"), Boolean)
        Me.Cb_AllowPPSH.FlatStyle = CType(resources.GetObject("Cb_AllowPPSH.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowPPSH.Font = CType(resources.GetObject("Cb_AllowPPSH.Font"), System.Drawing.Font)
        Me.Cb_AllowPPSH.Image = CType(resources.GetObject("Cb_AllowPPSH.Image"), System.Drawing.Image)
        Me.Cb_AllowPPSH.ImageAlign = CType(resources.GetObject("Cb_AllowPPSH.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPPSH.ImageIndex = CType(resources.GetObject("Cb_AllowPPSH.ImageIndex"), Integer)
        Me.Cb_AllowPPSH.ImeMode = CType(resources.GetObject("Cb_AllowPPSH.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowPPSH.Location = CType(resources.GetObject("Cb_AllowPPSH.Location"), System.Drawing.Point)
        Me.Cb_AllowPPSH.Name = "Cb_AllowPPSH"
        Me.Cb_AllowPPSH.RightToLeft = CType(resources.GetObject("Cb_AllowPPSH.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowPPSH.Size = CType(resources.GetObject("Cb_AllowPPSH.Size"), System.Drawing.Size)
        Me.Cb_AllowPPSH.TabIndex = CType(resources.GetObject("Cb_AllowPPSH.TabIndex"), Integer)
        Me.Cb_AllowPPSH.Text = resources.GetString("Cb_AllowPPSH.Text")
        Me.Cb_AllowPPSH.TextAlign = CType(resources.GetObject("Cb_AllowPPSH.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPPSH.Visible = CType(resources.GetObject("Cb_AllowPPSH.Visible"), Boolean)
        '
        'Cb_AllowSten
        '
        Me.Cb_AllowSten.AccessibleDescription = CType(resources.GetObject("Cb_AllowSten.AccessibleDescription"), String)
        Me.Cb_AllowSten.AccessibleName = CType(resources.GetObject("Cb_AllowSten.AccessibleName"), String)
        Me.Cb_AllowSten.Anchor = CType(resources.GetObject("Cb_AllowSten.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowSten.Appearance = CType(resources.GetObject("Cb_AllowSten.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowSten.BackgroundImage = CType(resources.GetObject("Cb_AllowSten.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowSten.CheckAlign = CType(resources.GetObject("Cb_AllowSten.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSten.Checked = True
        Me.Cb_AllowSten.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowSten.Dock = CType(resources.GetObject("Cb_AllowSten.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowSten.Enabled = CType(resources.GetObject("Cb_AllowSten.Enabled"), Boolean)
        Me.Cb_AllowSten.FlatStyle = CType(resources.GetObject("Cb_AllowSten.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowSten.Font = CType(resources.GetObject("Cb_AllowSten.Font"), System.Drawing.Font)
        Me.Cb_AllowSten.Image = CType(resources.GetObject("Cb_AllowSten.Image"), System.Drawing.Image)
        Me.Cb_AllowSten.ImageAlign = CType(resources.GetObject("Cb_AllowSten.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSten.ImageIndex = CType(resources.GetObject("Cb_AllowSten.ImageIndex"), Integer)
        Me.Cb_AllowSten.ImeMode = CType(resources.GetObject("Cb_AllowSten.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowSten.Location = CType(resources.GetObject("Cb_AllowSten.Location"), System.Drawing.Point)
        Me.Cb_AllowSten.Name = "Cb_AllowSten"
        Me.Cb_AllowSten.RightToLeft = CType(resources.GetObject("Cb_AllowSten.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowSten.Size = CType(resources.GetObject("Cb_AllowSten.Size"), System.Drawing.Size)
        Me.Cb_AllowSten.TabIndex = CType(resources.GetObject("Cb_AllowSten.TabIndex"), Integer)
        Me.Cb_AllowSten.Text = resources.GetString("Cb_AllowSten.Text")
        Me.Cb_AllowSten.TextAlign = CType(resources.GetObject("Cb_AllowSten.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSten.Visible = CType(resources.GetObject("Cb_AllowSten.Visible"), Boolean)
        '
        'Cb_AllowThompson
        '
        Me.Cb_AllowThompson.AccessibleDescription = CType(resources.GetObject("Cb_AllowThompson.AccessibleDescription"), String)
        Me.Cb_AllowThompson.AccessibleName = CType(resources.GetObject("Cb_AllowThompson.AccessibleName"), String)
        Me.Cb_AllowThompson.Anchor = CType(resources.GetObject("Cb_AllowThompson.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowThompson.Appearance = CType(resources.GetObject("Cb_AllowThompson.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowThompson.BackgroundImage = CType(resources.GetObject("Cb_AllowThompson.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowThompson.CheckAlign = CType(resources.GetObject("Cb_AllowThompson.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowThompson.Checked = True
        Me.Cb_AllowThompson.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowThompson.Dock = CType(resources.GetObject("Cb_AllowThompson.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowThompson.Enabled = CType(resources.GetObject("Cb_AllowThompson.Enabled"), Boolean)
        Me.Cb_AllowThompson.FlatStyle = CType(resources.GetObject("Cb_AllowThompson.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowThompson.Font = CType(resources.GetObject("Cb_AllowThompson.Font"), System.Drawing.Font)
        Me.Cb_AllowThompson.Image = CType(resources.GetObject("Cb_AllowThompson.Image"), System.Drawing.Image)
        Me.Cb_AllowThompson.ImageAlign = CType(resources.GetObject("Cb_AllowThompson.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowThompson.ImageIndex = CType(resources.GetObject("Cb_AllowThompson.ImageIndex"), Integer)
        Me.Cb_AllowThompson.ImeMode = CType(resources.GetObject("Cb_AllowThompson.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowThompson.Location = CType(resources.GetObject("Cb_AllowThompson.Location"), System.Drawing.Point)
        Me.Cb_AllowThompson.Name = "Cb_AllowThompson"
        Me.Cb_AllowThompson.RightToLeft = CType(resources.GetObject("Cb_AllowThompson.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowThompson.Size = CType(resources.GetObject("Cb_AllowThompson.Size"), System.Drawing.Size)
        Me.Cb_AllowThompson.TabIndex = CType(resources.GetObject("Cb_AllowThompson.TabIndex"), Integer)
        Me.Cb_AllowThompson.Text = resources.GetString("Cb_AllowThompson.Text")
        Me.Cb_AllowThompson.TextAlign = CType(resources.GetObject("Cb_AllowThompson.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowThompson.Visible = CType(resources.GetObject("Cb_AllowThompson.Visible"), Boolean)
        '
        'Cb_AllowBren
        '
        Me.Cb_AllowBren.AccessibleDescription = CType(resources.GetObject("Cb_AllowBren.AccessibleDescription"), String)
        Me.Cb_AllowBren.AccessibleName = CType(resources.GetObject("Cb_AllowBren.AccessibleName"), String)
        Me.Cb_AllowBren.Anchor = CType(resources.GetObject("Cb_AllowBren.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowBren.Appearance = CType(resources.GetObject("Cb_AllowBren.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowBren.BackgroundImage = CType(resources.GetObject("Cb_AllowBren.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowBren.CheckAlign = CType(resources.GetObject("Cb_AllowBren.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBren.Checked = True
        Me.Cb_AllowBren.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowBren.Dock = CType(resources.GetObject("Cb_AllowBren.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowBren.Enabled = CType(resources.GetObject("Cb_AllowBren.Enabled"), Boolean)
        Me.Cb_AllowBren.FlatStyle = CType(resources.GetObject("Cb_AllowBren.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowBren.Font = CType(resources.GetObject("Cb_AllowBren.Font"), System.Drawing.Font)
        Me.Cb_AllowBren.Image = CType(resources.GetObject("Cb_AllowBren.Image"), System.Drawing.Image)
        Me.Cb_AllowBren.ImageAlign = CType(resources.GetObject("Cb_AllowBren.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBren.ImageIndex = CType(resources.GetObject("Cb_AllowBren.ImageIndex"), Integer)
        Me.Cb_AllowBren.ImeMode = CType(resources.GetObject("Cb_AllowBren.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowBren.Location = CType(resources.GetObject("Cb_AllowBren.Location"), System.Drawing.Point)
        Me.Cb_AllowBren.Name = "Cb_AllowBren"
        Me.Cb_AllowBren.RightToLeft = CType(resources.GetObject("Cb_AllowBren.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowBren.Size = CType(resources.GetObject("Cb_AllowBren.Size"), System.Drawing.Size)
        Me.Cb_AllowBren.TabIndex = CType(resources.GetObject("Cb_AllowBren.TabIndex"), Integer)
        Me.Cb_AllowBren.Text = resources.GetString("Cb_AllowBren.Text")
        Me.Cb_AllowBren.TextAlign = CType(resources.GetObject("Cb_AllowBren.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowBren.Visible = CType(resources.GetObject("Cb_AllowBren.Visible"), Boolean)
        '
        'Cb_AllowMachineGuns
        '
        Me.Cb_AllowMachineGuns.AccessibleDescription = CType(resources.GetObject("Cb_AllowMachineGuns.AccessibleDescription"), String)
        Me.Cb_AllowMachineGuns.AccessibleName = CType(resources.GetObject("Cb_AllowMachineGuns.AccessibleName"), String)
        Me.Cb_AllowMachineGuns.Anchor = CType(resources.GetObject("Cb_AllowMachineGuns.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowMachineGuns.Appearance = CType(resources.GetObject("Cb_AllowMachineGuns.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowMachineGuns.BackgroundImage = CType(resources.GetObject("Cb_AllowMachineGuns.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowMachineGuns.CheckAlign = CType(resources.GetObject("Cb_AllowMachineGuns.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMachineGuns.Checked = True
        Me.Cb_AllowMachineGuns.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowMachineGuns.Dock = CType(resources.GetObject("Cb_AllowMachineGuns.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowMachineGuns.Enabled = CType(resources.GetObject("Cb_AllowMachineGuns.Enabled"), Boolean)
        Me.Cb_AllowMachineGuns.FlatStyle = CType(resources.GetObject("Cb_AllowMachineGuns.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowMachineGuns.Font = CType(resources.GetObject("Cb_AllowMachineGuns.Font"), System.Drawing.Font)
        Me.Cb_AllowMachineGuns.Image = CType(resources.GetObject("Cb_AllowMachineGuns.Image"), System.Drawing.Image)
        Me.Cb_AllowMachineGuns.ImageAlign = CType(resources.GetObject("Cb_AllowMachineGuns.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMachineGuns.ImageIndex = CType(resources.GetObject("Cb_AllowMachineGuns.ImageIndex"), Integer)
        Me.Cb_AllowMachineGuns.ImeMode = CType(resources.GetObject("Cb_AllowMachineGuns.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowMachineGuns.Location = CType(resources.GetObject("Cb_AllowMachineGuns.Location"), System.Drawing.Point)
        Me.Cb_AllowMachineGuns.Name = "Cb_AllowMachineGuns"
        Me.Cb_AllowMachineGuns.RightToLeft = CType(resources.GetObject("Cb_AllowMachineGuns.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowMachineGuns.Size = CType(resources.GetObject("Cb_AllowMachineGuns.Size"), System.Drawing.Size)
        Me.Cb_AllowMachineGuns.TabIndex = CType(resources.GetObject("Cb_AllowMachineGuns.TabIndex"), Integer)
        Me.Cb_AllowMachineGuns.Text = resources.GetString("Cb_AllowMachineGuns.Text")
        Me.Cb_AllowMachineGuns.TextAlign = CType(resources.GetObject("Cb_AllowMachineGuns.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMachineGuns.Visible = CType(resources.GetObject("Cb_AllowMachineGuns.Visible"), Boolean)
        '
        'Gb_Snipers
        '
        Me.Gb_Snipers.AccessibleDescription = CType(resources.GetObject("Gb_Snipers.AccessibleDescription"), String)
        Me.Gb_Snipers.AccessibleName = CType(resources.GetObject("Gb_Snipers.AccessibleName"), String)
        Me.Gb_Snipers.Anchor = CType(resources.GetObject("Gb_Snipers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_Snipers.BackgroundImage = CType(resources.GetObject("Gb_Snipers.BackgroundImage"), System.Drawing.Image)
        Me.Gb_Snipers.Controls.AddRange(New System.Windows.Forms.Control() {Me.Cb_AllowKar98kSniper, Me.Cb_AllowNagantSniper, Me.Cb_AllowSpringfield})
        Me.Gb_Snipers.Dock = CType(resources.GetObject("Gb_Snipers.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_Snipers.Enabled = CType(resources.GetObject("Gb_Snipers.Enabled"), Boolean)
        Me.Gb_Snipers.Font = CType(resources.GetObject("Gb_Snipers.Font"), System.Drawing.Font)
        Me.Gb_Snipers.ImeMode = CType(resources.GetObject("Gb_Snipers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_Snipers.Location = CType(resources.GetObject("Gb_Snipers.Location"), System.Drawing.Point)
        Me.Gb_Snipers.Name = "Gb_Snipers"
        Me.Gb_Snipers.RightToLeft = CType(resources.GetObject("Gb_Snipers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_Snipers.Size = CType(resources.GetObject("Gb_Snipers.Size"), System.Drawing.Size)
        Me.Gb_Snipers.TabIndex = CType(resources.GetObject("Gb_Snipers.TabIndex"), Integer)
        Me.Gb_Snipers.TabStop = False
        Me.Gb_Snipers.Text = resources.GetString("Gb_Snipers.Text")
        Me.Gb_Snipers.Visible = CType(resources.GetObject("Gb_Snipers.Visible"), Boolean)
        '
        'Cb_AllowKar98kSniper
        '
        Me.Cb_AllowKar98kSniper.AccessibleDescription = CType(resources.GetObject("Cb_AllowKar98kSniper.AccessibleDescription"), String)
        Me.Cb_AllowKar98kSniper.AccessibleName = CType(resources.GetObject("Cb_AllowKar98kSniper.AccessibleName"), String)
        Me.Cb_AllowKar98kSniper.Anchor = CType(resources.GetObject("Cb_AllowKar98kSniper.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowKar98kSniper.Appearance = CType(resources.GetObject("Cb_AllowKar98kSniper.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowKar98kSniper.BackgroundImage = CType(resources.GetObject("Cb_AllowKar98kSniper.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowKar98kSniper.CheckAlign = CType(resources.GetObject("Cb_AllowKar98kSniper.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98kSniper.Checked = True
        Me.Cb_AllowKar98kSniper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowKar98kSniper.Dock = CType(resources.GetObject("Cb_AllowKar98kSniper.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowKar98kSniper.Enabled = CType(resources.GetObject("Cb_AllowKar98kSniper.Enabled"), Boolean)
        Me.Cb_AllowKar98kSniper.FlatStyle = CType(resources.GetObject("Cb_AllowKar98kSniper.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowKar98kSniper.Font = CType(resources.GetObject("Cb_AllowKar98kSniper.Font"), System.Drawing.Font)
        Me.Cb_AllowKar98kSniper.Image = CType(resources.GetObject("Cb_AllowKar98kSniper.Image"), System.Drawing.Image)
        Me.Cb_AllowKar98kSniper.ImageAlign = CType(resources.GetObject("Cb_AllowKar98kSniper.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98kSniper.ImageIndex = CType(resources.GetObject("Cb_AllowKar98kSniper.ImageIndex"), Integer)
        Me.Cb_AllowKar98kSniper.ImeMode = CType(resources.GetObject("Cb_AllowKar98kSniper.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowKar98kSniper.Location = CType(resources.GetObject("Cb_AllowKar98kSniper.Location"), System.Drawing.Point)
        Me.Cb_AllowKar98kSniper.Name = "Cb_AllowKar98kSniper"
        Me.Cb_AllowKar98kSniper.RightToLeft = CType(resources.GetObject("Cb_AllowKar98kSniper.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowKar98kSniper.Size = CType(resources.GetObject("Cb_AllowKar98kSniper.Size"), System.Drawing.Size)
        Me.Cb_AllowKar98kSniper.TabIndex = CType(resources.GetObject("Cb_AllowKar98kSniper.TabIndex"), Integer)
        Me.Cb_AllowKar98kSniper.Text = resources.GetString("Cb_AllowKar98kSniper.Text")
        Me.Cb_AllowKar98kSniper.TextAlign = CType(resources.GetObject("Cb_AllowKar98kSniper.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98kSniper.Visible = CType(resources.GetObject("Cb_AllowKar98kSniper.Visible"), Boolean)
        '
        'Cb_AllowNagantSniper
        '
        Me.Cb_AllowNagantSniper.AccessibleDescription = CType(resources.GetObject("Cb_AllowNagantSniper.AccessibleDescription"), String)
        Me.Cb_AllowNagantSniper.AccessibleName = CType(resources.GetObject("Cb_AllowNagantSniper.AccessibleName"), String)
        Me.Cb_AllowNagantSniper.Anchor = CType(resources.GetObject("Cb_AllowNagantSniper.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowNagantSniper.Appearance = CType(resources.GetObject("Cb_AllowNagantSniper.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowNagantSniper.BackgroundImage = CType(resources.GetObject("Cb_AllowNagantSniper.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowNagantSniper.CheckAlign = CType(resources.GetObject("Cb_AllowNagantSniper.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagantSniper.Checked = True
        Me.Cb_AllowNagantSniper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowNagantSniper.Dock = CType(resources.GetObject("Cb_AllowNagantSniper.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowNagantSniper.Enabled = CType(resources.GetObject("Cb_AllowNagantSniper.Enabled"), Boolean)
        Me.Cb_AllowNagantSniper.FlatStyle = CType(resources.GetObject("Cb_AllowNagantSniper.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowNagantSniper.Font = CType(resources.GetObject("Cb_AllowNagantSniper.Font"), System.Drawing.Font)
        Me.Cb_AllowNagantSniper.Image = CType(resources.GetObject("Cb_AllowNagantSniper.Image"), System.Drawing.Image)
        Me.Cb_AllowNagantSniper.ImageAlign = CType(resources.GetObject("Cb_AllowNagantSniper.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagantSniper.ImageIndex = CType(resources.GetObject("Cb_AllowNagantSniper.ImageIndex"), Integer)
        Me.Cb_AllowNagantSniper.ImeMode = CType(resources.GetObject("Cb_AllowNagantSniper.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowNagantSniper.Location = CType(resources.GetObject("Cb_AllowNagantSniper.Location"), System.Drawing.Point)
        Me.Cb_AllowNagantSniper.Name = "Cb_AllowNagantSniper"
        Me.Cb_AllowNagantSniper.RightToLeft = CType(resources.GetObject("Cb_AllowNagantSniper.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowNagantSniper.Size = CType(resources.GetObject("Cb_AllowNagantSniper.Size"), System.Drawing.Size)
        Me.Cb_AllowNagantSniper.TabIndex = CType(resources.GetObject("Cb_AllowNagantSniper.TabIndex"), Integer)
        Me.Cb_AllowNagantSniper.Text = resources.GetString("Cb_AllowNagantSniper.Text")
        Me.Cb_AllowNagantSniper.TextAlign = CType(resources.GetObject("Cb_AllowNagantSniper.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagantSniper.Visible = CType(resources.GetObject("Cb_AllowNagantSniper.Visible"), Boolean)
        '
        'Cb_AllowSpringfield
        '
        Me.Cb_AllowSpringfield.AccessibleDescription = CType(resources.GetObject("Cb_AllowSpringfield.AccessibleDescription"), String)
        Me.Cb_AllowSpringfield.AccessibleName = CType(resources.GetObject("Cb_AllowSpringfield.AccessibleName"), String)
        Me.Cb_AllowSpringfield.Anchor = CType(resources.GetObject("Cb_AllowSpringfield.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowSpringfield.Appearance = CType(resources.GetObject("Cb_AllowSpringfield.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowSpringfield.BackgroundImage = CType(resources.GetObject("Cb_AllowSpringfield.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowSpringfield.CheckAlign = CType(resources.GetObject("Cb_AllowSpringfield.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSpringfield.Checked = True
        Me.Cb_AllowSpringfield.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowSpringfield.Dock = CType(resources.GetObject("Cb_AllowSpringfield.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowSpringfield.Enabled = CType(resources.GetObject("Cb_AllowSpringfield.Enabled"), Boolean)
        Me.Cb_AllowSpringfield.FlatStyle = CType(resources.GetObject("Cb_AllowSpringfield.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowSpringfield.Font = CType(resources.GetObject("Cb_AllowSpringfield.Font"), System.Drawing.Font)
        Me.Cb_AllowSpringfield.Image = CType(resources.GetObject("Cb_AllowSpringfield.Image"), System.Drawing.Image)
        Me.Cb_AllowSpringfield.ImageAlign = CType(resources.GetObject("Cb_AllowSpringfield.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSpringfield.ImageIndex = CType(resources.GetObject("Cb_AllowSpringfield.ImageIndex"), Integer)
        Me.Cb_AllowSpringfield.ImeMode = CType(resources.GetObject("Cb_AllowSpringfield.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowSpringfield.Location = CType(resources.GetObject("Cb_AllowSpringfield.Location"), System.Drawing.Point)
        Me.Cb_AllowSpringfield.Name = "Cb_AllowSpringfield"
        Me.Cb_AllowSpringfield.RightToLeft = CType(resources.GetObject("Cb_AllowSpringfield.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowSpringfield.Size = CType(resources.GetObject("Cb_AllowSpringfield.Size"), System.Drawing.Size)
        Me.Cb_AllowSpringfield.TabIndex = CType(resources.GetObject("Cb_AllowSpringfield.TabIndex"), Integer)
        Me.Cb_AllowSpringfield.Text = resources.GetString("Cb_AllowSpringfield.Text")
        Me.Cb_AllowSpringfield.TextAlign = CType(resources.GetObject("Cb_AllowSpringfield.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSpringfield.Visible = CType(resources.GetObject("Cb_AllowSpringfield.Visible"), Boolean)
        '
        'Cb_AllowSnipers
        '
        Me.Cb_AllowSnipers.AccessibleDescription = CType(resources.GetObject("Cb_AllowSnipers.AccessibleDescription"), String)
        Me.Cb_AllowSnipers.AccessibleName = CType(resources.GetObject("Cb_AllowSnipers.AccessibleName"), String)
        Me.Cb_AllowSnipers.Anchor = CType(resources.GetObject("Cb_AllowSnipers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowSnipers.Appearance = CType(resources.GetObject("Cb_AllowSnipers.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowSnipers.BackgroundImage = CType(resources.GetObject("Cb_AllowSnipers.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowSnipers.CheckAlign = CType(resources.GetObject("Cb_AllowSnipers.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSnipers.Checked = True
        Me.Cb_AllowSnipers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowSnipers.Dock = CType(resources.GetObject("Cb_AllowSnipers.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowSnipers.Enabled = CType(resources.GetObject("Cb_AllowSnipers.Enabled"), Boolean)
        Me.Cb_AllowSnipers.FlatStyle = CType(resources.GetObject("Cb_AllowSnipers.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowSnipers.Font = CType(resources.GetObject("Cb_AllowSnipers.Font"), System.Drawing.Font)
        Me.Cb_AllowSnipers.Image = CType(resources.GetObject("Cb_AllowSnipers.Image"), System.Drawing.Image)
        Me.Cb_AllowSnipers.ImageAlign = CType(resources.GetObject("Cb_AllowSnipers.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSnipers.ImageIndex = CType(resources.GetObject("Cb_AllowSnipers.ImageIndex"), Integer)
        Me.Cb_AllowSnipers.ImeMode = CType(resources.GetObject("Cb_AllowSnipers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowSnipers.Location = CType(resources.GetObject("Cb_AllowSnipers.Location"), System.Drawing.Point)
        Me.Cb_AllowSnipers.Name = "Cb_AllowSnipers"
        Me.Cb_AllowSnipers.RightToLeft = CType(resources.GetObject("Cb_AllowSnipers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowSnipers.Size = CType(resources.GetObject("Cb_AllowSnipers.Size"), System.Drawing.Size)
        Me.Cb_AllowSnipers.TabIndex = CType(resources.GetObject("Cb_AllowSnipers.TabIndex"), Integer)
        Me.Cb_AllowSnipers.Text = resources.GetString("Cb_AllowSnipers.Text")
        Me.Cb_AllowSnipers.TextAlign = CType(resources.GetObject("Cb_AllowSnipers.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowSnipers.Visible = CType(resources.GetObject("Cb_AllowSnipers.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = CType(resources.GetObject("TabPage3.AccessibleDescription"), String)
        Me.TabPage3.AccessibleName = CType(resources.GetObject("TabPage3.AccessibleName"), String)
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackColor = System.Drawing.Color.DarkOrange
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Gb_ShowObjectCarrier, Me.Label38, Me.Tb_RoundLimit, Me.Label37, Me.Tb_RoundLength, Me.Label36, Me.Tb_GracePeriod, Me.Label35, Me.Gb_DrawFriend, Me.Label24, Me.Tb_AlivePointTime, Me.Label23, Me.Tb_RoundlimitRE, Me.Label17, Me.B_ApplyGTSSettings, Me.Tb_Fraglimit, Me.Tb_Timelimit, Me.Label12, Me.Label11, Me.Label9, Me.GroupBox2, Me.Panel10, Me.Panel9, Me.Panel8, Me.Panel7, Me.Panel6, Me.Panel5, Me.Label52, Me.Panel2, Me.Panel4, Me.Label32, Me.Tb_LogFileName, Me.Label31, Me.Gb_Pure, Me.Label30, Me.Gb_Developer, Me.Label16, Me.Gb_FloodProtect, Me.Label29, Me.Label28, Me.Tb_ServerFPS, Me.Label27, Me.GroupBox3, Me.Label19, Me.Tb_PortUsed, Me.Label18})
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'Gb_ShowObjectCarrier
        '
        Me.Gb_ShowObjectCarrier.AccessibleDescription = CType(resources.GetObject("Gb_ShowObjectCarrier.AccessibleDescription"), String)
        Me.Gb_ShowObjectCarrier.AccessibleName = CType(resources.GetObject("Gb_ShowObjectCarrier.AccessibleName"), String)
        Me.Gb_ShowObjectCarrier.Anchor = CType(resources.GetObject("Gb_ShowObjectCarrier.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_ShowObjectCarrier.BackColor = System.Drawing.Color.DarkOrange
        Me.Gb_ShowObjectCarrier.BackgroundImage = CType(resources.GetObject("Gb_ShowObjectCarrier.BackgroundImage"), System.Drawing.Image)
        Me.Gb_ShowObjectCarrier.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rb_ShowObjectCarrierNo, Me.Rb_ShowObjectCarrierYes})
        Me.Gb_ShowObjectCarrier.Dock = CType(resources.GetObject("Gb_ShowObjectCarrier.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_ShowObjectCarrier.Enabled = CType(resources.GetObject("Gb_ShowObjectCarrier.Enabled"), Boolean)
        Me.Gb_ShowObjectCarrier.Font = CType(resources.GetObject("Gb_ShowObjectCarrier.Font"), System.Drawing.Font)
        Me.Gb_ShowObjectCarrier.ImeMode = CType(resources.GetObject("Gb_ShowObjectCarrier.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_ShowObjectCarrier.Location = CType(resources.GetObject("Gb_ShowObjectCarrier.Location"), System.Drawing.Point)
        Me.Gb_ShowObjectCarrier.Name = "Gb_ShowObjectCarrier"
        Me.Gb_ShowObjectCarrier.RightToLeft = CType(resources.GetObject("Gb_ShowObjectCarrier.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_ShowObjectCarrier.Size = CType(resources.GetObject("Gb_ShowObjectCarrier.Size"), System.Drawing.Size)
        Me.Gb_ShowObjectCarrier.TabIndex = CType(resources.GetObject("Gb_ShowObjectCarrier.TabIndex"), Integer)
        Me.Gb_ShowObjectCarrier.TabStop = False
        Me.Gb_ShowObjectCarrier.Text = resources.GetString("Gb_ShowObjectCarrier.Text")
        Me.Gb_ShowObjectCarrier.Visible = CType(resources.GetObject("Gb_ShowObjectCarrier.Visible"), Boolean)
        '
        'Rb_ShowObjectCarrierNo
        '
        Me.Rb_ShowObjectCarrierNo.AccessibleDescription = CType(resources.GetObject("Rb_ShowObjectCarrierNo.AccessibleDescription"), String)
        Me.Rb_ShowObjectCarrierNo.AccessibleName = CType(resources.GetObject("Rb_ShowObjectCarrierNo.AccessibleName"), String)
        Me.Rb_ShowObjectCarrierNo.Anchor = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Rb_ShowObjectCarrierNo.Appearance = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Appearance"), System.Windows.Forms.Appearance)
        Me.Rb_ShowObjectCarrierNo.BackColor = System.Drawing.Color.DarkOrange
        Me.Rb_ShowObjectCarrierNo.BackgroundImage = CType(resources.GetObject("Rb_ShowObjectCarrierNo.BackgroundImage"), System.Drawing.Image)
        Me.Rb_ShowObjectCarrierNo.CheckAlign = CType(resources.GetObject("Rb_ShowObjectCarrierNo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ShowObjectCarrierNo.Checked = True
        Me.Rb_ShowObjectCarrierNo.Dock = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Dock"), System.Windows.Forms.DockStyle)
        Me.Rb_ShowObjectCarrierNo.Enabled = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Enabled"), Boolean)
        Me.Rb_ShowObjectCarrierNo.FlatStyle = CType(resources.GetObject("Rb_ShowObjectCarrierNo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Rb_ShowObjectCarrierNo.Font = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Font"), System.Drawing.Font)
        Me.Rb_ShowObjectCarrierNo.Image = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Image"), System.Drawing.Image)
        Me.Rb_ShowObjectCarrierNo.ImageAlign = CType(resources.GetObject("Rb_ShowObjectCarrierNo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ShowObjectCarrierNo.ImageIndex = CType(resources.GetObject("Rb_ShowObjectCarrierNo.ImageIndex"), Integer)
        Me.Rb_ShowObjectCarrierNo.ImeMode = CType(resources.GetObject("Rb_ShowObjectCarrierNo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Rb_ShowObjectCarrierNo.Location = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Location"), System.Drawing.Point)
        Me.Rb_ShowObjectCarrierNo.Name = "Rb_ShowObjectCarrierNo"
        Me.Rb_ShowObjectCarrierNo.RightToLeft = CType(resources.GetObject("Rb_ShowObjectCarrierNo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Rb_ShowObjectCarrierNo.Size = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Size"), System.Drawing.Size)
        Me.Rb_ShowObjectCarrierNo.TabIndex = CType(resources.GetObject("Rb_ShowObjectCarrierNo.TabIndex"), Integer)
        Me.Rb_ShowObjectCarrierNo.TabStop = True
        Me.Rb_ShowObjectCarrierNo.Text = resources.GetString("Rb_ShowObjectCarrierNo.Text")
        Me.Rb_ShowObjectCarrierNo.TextAlign = CType(resources.GetObject("Rb_ShowObjectCarrierNo.TextAlign"), System.Drawing.ContentAlignment)
        Me.Rb_ShowObjectCarrierNo.Visible = CType(resources.GetObject("Rb_ShowObjectCarrierNo.Visible"), Boolean)

    End Sub
End Class
