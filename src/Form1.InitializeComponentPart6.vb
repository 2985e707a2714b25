Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        '
        'B_ClearMapRotation
        '
        Me.B_ClearMapRotation.Font = CType(resources.GetObject("B_ClearMapRotation.Font"), System.Drawing.Font)
        Me.B_ClearMapRotation.Image = CType(resources.GetObject("B_ClearMapRotation.Image"), System.Drawing.Image)
        Me.B_ClearMapRotation.ImageAlign = CType(resources.GetObject("B_ClearMapRotation.ImageAlign"), System.Drawing.ContentAlignment)
        Me.B_ClearMapRotation.ImageIndex = CType(resources.GetObject("B_ClearMapRotation.ImageIndex"), Integer)
        Me.B_ClearMapRotation.ImeMode = CType(resources.GetObject("B_ClearMapRotation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.B_ClearMapRotation.Location = CType(resources.GetObject("B_ClearMapRotation.Location"), System.Drawing.Point)
        Me.B_ClearMapRotation.Name = "B_ClearMapRotation"
        Me.B_ClearMapRotation.RightToLeft = CType(resources.GetObject("B_ClearMapRotation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.B_ClearMapRotation.Size = CType(resources.GetObject("B_ClearMapRotation.Size"), System.Drawing.Size)
        Me.B_ClearMapRotation.TabIndex = CType(resources.GetObject("B_ClearMapRotation.TabIndex"), Integer)
        Me.B_ClearMapRotation.Text = resources.GetString("B_ClearMapRotation.Text")
        Me.B_ClearMapRotation.TextAlign = CType(resources.GetObject("B_ClearMapRotation.TextAlign"), System.Drawing.ContentAlignment)
        Me.B_ClearMapRotation.Visible = CType(resources.GetObject("B_ClearMapRotation.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = CType(resources.GetObject("TabPage2.AccessibleDescription"), String)
        Me.TabPage2.AccessibleName = CType(resources.GetObject("TabPage2.AccessibleName"), String)
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.Gb_Others, Me.Cb_AllowOthers, Me.Gb_Rifles, Me.Cb_AllowRifles, Me.Gb_MachineGuns, Me.Cb_AllowMachineGuns, Me.Gb_Snipers, Me.Cb_AllowSnipers, Me.Label7})
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Gb_Others
        '
        Me.Gb_Others.AccessibleDescription = CType(resources.GetObject("Gb_Others.AccessibleDescription"), String)
        Me.Gb_Others.AccessibleName = CType(resources.GetObject("Gb_Others.AccessibleName"), String)
        Me.Gb_Others.Anchor = CType(resources.GetObject("Gb_Others.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_Others.BackgroundImage = CType(resources.GetObject("Gb_Others.BackgroundImage"), System.Drawing.Image)
        Me.Gb_Others.Controls.AddRange(New System.Windows.Forms.Control() {Me.Cb_AllowFG42, Me.Cb_AllowPanzerfaust})
        Me.Gb_Others.Dock = CType(resources.GetObject("Gb_Others.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_Others.Enabled = CType(resources.GetObject("Gb_Others.Enabled"), Boolean)
        Me.Gb_Others.Font = CType(resources.GetObject("Gb_Others.Font"), System.Drawing.Font)
        Me.Gb_Others.ImeMode = CType(resources.GetObject("Gb_Others.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_Others.Location = CType(resources.GetObject("Gb_Others.Location"), System.Drawing.Point)
        Me.Gb_Others.Name = "Gb_Others"
        Me.Gb_Others.RightToLeft = CType(resources.GetObject("Gb_Others.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_Others.Size = CType(resources.GetObject("Gb_Others.Size"), System.Drawing.Size)
        Me.Gb_Others.TabIndex = CType(resources.GetObject("Gb_Others.TabIndex"), Integer)
        Me.Gb_Others.TabStop = False
        Me.Gb_Others.Text = resources.GetString("Gb_Others.Text")
        Me.Gb_Others.Visible = CType(resources.GetObject("Gb_Others.Visible"), Boolean)
        '
        'Cb_AllowFG42
        '
        Me.Cb_AllowFG42.AccessibleDescription = CType(resources.GetObject("Cb_AllowFG42.AccessibleDescription"), String)
        Me.Cb_AllowFG42.AccessibleName = CType(resources.GetObject("Cb_AllowFG42.AccessibleName"), String)
        Me.Cb_AllowFG42.Anchor = CType(resources.GetObject("Cb_AllowFG42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowFG42.Appearance = CType(resources.GetObject("Cb_AllowFG42.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowFG42.BackgroundImage = CType(resources.GetObject("Cb_AllowFG42.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowFG42.CheckAlign = CType(resources.GetObject("Cb_AllowFG42.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowFG42.Dock = CType(resources.GetObject("Cb_AllowFG42.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowFG42.Enabled = CType(resources.GetObject("Cb_AllowFG42.Enabled"), Boolean)
        Me.Cb_AllowFG42.FlatStyle = CType(resources.GetObject("Cb_AllowFG42.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowFG42.Font = CType(resources.GetObject("Cb_AllowFG42.Font"), System.Drawing.Font)
        Me.Cb_AllowFG42.Image = CType(resources.GetObject("Cb_AllowFG42.Image"), System.Drawing.Image)
        Me.Cb_AllowFG42.ImageAlign = CType(resources.GetObject("Cb_AllowFG42.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowFG42.ImageIndex = CType(resources.GetObject("Cb_AllowFG42.ImageIndex"), Integer)
        Me.Cb_AllowFG42.ImeMode = CType(resources.GetObject("Cb_AllowFG42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowFG42.Location = CType(resources.GetObject("Cb_AllowFG42.Location"), System.Drawing.Point)
        Me.Cb_AllowFG42.Name = "Cb_AllowFG42"
        Me.Cb_AllowFG42.RightToLeft = CType(resources.GetObject("Cb_AllowFG42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowFG42.Size = CType(resources.GetObject("Cb_AllowFG42.Size"), System.Drawing.Size)
        Me.Cb_AllowFG42.TabIndex = CType(resources.GetObject("Cb_AllowFG42.TabIndex"), Integer)
        Me.Cb_AllowFG42.Text = resources.GetString("Cb_AllowFG42.Text")
        Me.Cb_AllowFG42.TextAlign = CType(resources.GetObject("Cb_AllowFG42.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowFG42.Visible = CType(resources.GetObject("Cb_AllowFG42.Visible"), Boolean)
        '
        'Cb_AllowPanzerfaust
        '
        Me.Cb_AllowPanzerfaust.AccessibleDescription = CType(resources.GetObject("Cb_AllowPanzerfaust.AccessibleDescription"), String)
        Me.Cb_AllowPanzerfaust.AccessibleName = CType(resources.GetObject("Cb_AllowPanzerfaust.AccessibleName"), String)
        Me.Cb_AllowPanzerfaust.Anchor = CType(resources.GetObject("Cb_AllowPanzerfaust.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowPanzerfaust.Appearance = CType(resources.GetObject("Cb_AllowPanzerfaust.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowPanzerfaust.BackgroundImage = CType(resources.GetObject("Cb_AllowPanzerfaust.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowPanzerfaust.CheckAlign = CType(resources.GetObject("Cb_AllowPanzerfaust.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPanzerfaust.Checked = True
        Me.Cb_AllowPanzerfaust.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowPanzerfaust.Dock = CType(resources.GetObject("Cb_AllowPanzerfaust.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowPanzerfaust.Enabled = CType(resources.GetObject("Cb_AllowPanzerfaust.Enabled"), Boolean)
        Me.Cb_AllowPanzerfaust.FlatStyle = CType(resources.GetObject("Cb_AllowPanzerfaust.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowPanzerfaust.Font = CType(resources.GetObject("Cb_AllowPanzerfaust.Font"), System.Drawing.Font)
        Me.Cb_AllowPanzerfaust.Image = CType(resources.GetObject("Cb_AllowPanzerfaust.Image"), System.Drawing.Image)
        Me.Cb_AllowPanzerfaust.ImageAlign = CType(resources.GetObject("Cb_AllowPanzerfaust.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPanzerfaust.ImageIndex = CType(resources.GetObject("Cb_AllowPanzerfaust.ImageIndex"), Integer)
        Me.Cb_AllowPanzerfaust.ImeMode = CType(resources.GetObject("Cb_AllowPanzerfaust.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowPanzerfaust.Location = CType(resources.GetObject("Cb_AllowPanzerfaust.Location"), System.Drawing.Point)
        Me.Cb_AllowPanzerfaust.Name = "Cb_AllowPanzerfaust"
        Me.Cb_AllowPanzerfaust.RightToLeft = CType(resources.GetObject("Cb_AllowPanzerfaust.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowPanzerfaust.Size = CType(resources.GetObject("Cb_AllowPanzerfaust.Size"), System.Drawing.Size)
        Me.Cb_AllowPanzerfaust.TabIndex = CType(resources.GetObject("Cb_AllowPanzerfaust.TabIndex"), Integer)
        Me.Cb_AllowPanzerfaust.Text = resources.GetString("Cb_AllowPanzerfaust.Text")
        Me.Cb_AllowPanzerfaust.TextAlign = CType(resources.GetObject("Cb_AllowPanzerfaust.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowPanzerfaust.Visible = CType(resources.GetObject("Cb_AllowPanzerfaust.Visible"), Boolean)
        '
        'Cb_AllowOthers
        '
        Me.Cb_AllowOthers.AccessibleDescription = CType(resources.GetObject("Cb_AllowOthers.AccessibleDescription"), String)
        Me.Cb_AllowOthers.AccessibleName = CType(resources.GetObject("Cb_AllowOthers.AccessibleName"), String)
        Me.Cb_AllowOthers.Anchor = CType(resources.GetObject("Cb_AllowOthers.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowOthers.Appearance = CType(resources.GetObject("Cb_AllowOthers.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowOthers.BackgroundImage = CType(resources.GetObject("Cb_AllowOthers.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowOthers.CheckAlign = CType(resources.GetObject("Cb_AllowOthers.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowOthers.Checked = True
        Me.Cb_AllowOthers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowOthers.Dock = CType(resources.GetObject("Cb_AllowOthers.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowOthers.Enabled = CType(resources.GetObject("Cb_AllowOthers.Enabled"), Boolean)
        Me.Cb_AllowOthers.FlatStyle = CType(resources.GetObject("Cb_AllowOthers.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowOthers.Font = CType(resources.GetObject("Cb_AllowOthers.Font"), System.Drawing.Font)
        Me.Cb_AllowOthers.Image = CType(resources.GetObject("Cb_AllowOthers.Image"), System.Drawing.Image)
        Me.Cb_AllowOthers.ImageAlign = CType(resources.GetObject("Cb_AllowOthers.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowOthers.ImageIndex = CType(resources.GetObject("Cb_AllowOthers.ImageIndex"), Integer)
        Me.Cb_AllowOthers.ImeMode = CType(resources.GetObject("Cb_AllowOthers.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowOthers.Location = CType(resources.GetObject("Cb_AllowOthers.Location"), System.Drawing.Point)
        Me.Cb_AllowOthers.Name = "Cb_AllowOthers"
        Me.Cb_AllowOthers.RightToLeft = CType(resources.GetObject("Cb_AllowOthers.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowOthers.Size = CType(resources.GetObject("Cb_AllowOthers.Size"), System.Drawing.Size)
        Me.Cb_AllowOthers.TabIndex = CType(resources.GetObject("Cb_AllowOthers.TabIndex"), Integer)
        Me.Cb_AllowOthers.Text = resources.GetString("Cb_AllowOthers.Text")
        Me.Cb_AllowOthers.TextAlign = CType(resources.GetObject("Cb_AllowOthers.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowOthers.Visible = CType(resources.GetObject("Cb_AllowOthers.Visible"), Boolean)
        '
        'Gb_Rifles
        '
        Me.Gb_Rifles.AccessibleDescription = CType(resources.GetObject("Gb_Rifles.AccessibleDescription"), String)
        Me.Gb_Rifles.AccessibleName = CType(resources.GetObject("Gb_Rifles.AccessibleName"), String)
        Me.Gb_Rifles.Anchor = CType(resources.GetObject("Gb_Rifles.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_Rifles.BackgroundImage = CType(resources.GetObject("Gb_Rifles.BackgroundImage"), System.Drawing.Image)
        Me.Gb_Rifles.Controls.AddRange(New System.Windows.Forms.Control() {Me.Cb_AllowM1Garand, Me.Cb_AllowNagant, Me.Cb_AllowEnfield, Me.Cb_AllowKar98k, Me.Cb_AllowM1Carbine})
        Me.Gb_Rifles.Dock = CType(resources.GetObject("Gb_Rifles.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_Rifles.Enabled = CType(resources.GetObject("Gb_Rifles.Enabled"), Boolean)
        Me.Gb_Rifles.Font = CType(resources.GetObject("Gb_Rifles.Font"), System.Drawing.Font)
        Me.Gb_Rifles.ImeMode = CType(resources.GetObject("Gb_Rifles.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_Rifles.Location = CType(resources.GetObject("Gb_Rifles.Location"), System.Drawing.Point)
        Me.Gb_Rifles.Name = "Gb_Rifles"
        Me.Gb_Rifles.RightToLeft = CType(resources.GetObject("Gb_Rifles.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_Rifles.Size = CType(resources.GetObject("Gb_Rifles.Size"), System.Drawing.Size)
        Me.Gb_Rifles.TabIndex = CType(resources.GetObject("Gb_Rifles.TabIndex"), Integer)
        Me.Gb_Rifles.TabStop = False
        Me.Gb_Rifles.Text = resources.GetString("Gb_Rifles.Text")
        Me.Gb_Rifles.Visible = CType(resources.GetObject("Gb_Rifles.Visible"), Boolean)
        '
        'Cb_AllowM1Garand
        '
        Me.Cb_AllowM1Garand.AccessibleDescription = CType(resources.GetObject("Cb_AllowM1Garand.AccessibleDescription"), String)
        Me.Cb_AllowM1Garand.AccessibleName = CType(resources.GetObject("Cb_AllowM1Garand.AccessibleName"), String)
        Me.Cb_AllowM1Garand.Anchor = CType(resources.GetObject("Cb_AllowM1Garand.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowM1Garand.Appearance = CType(resources.GetObject("Cb_AllowM1Garand.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowM1Garand.BackgroundImage = CType(resources.GetObject("Cb_AllowM1Garand.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowM1Garand.CheckAlign = CType(resources.GetObject("Cb_AllowM1Garand.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Garand.Checked = True
        Me.Cb_AllowM1Garand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowM1Garand.Dock = CType(resources.GetObject("Cb_AllowM1Garand.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowM1Garand.Enabled = CType(resources.GetObject("Cb_AllowM1Garand.Enabled"), Boolean)
        Me.Cb_AllowM1Garand.FlatStyle = CType(resources.GetObject("Cb_AllowM1Garand.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowM1Garand.Font = CType(resources.GetObject("Cb_AllowM1Garand.Font"), System.Drawing.Font)
        Me.Cb_AllowM1Garand.Image = CType(resources.GetObject("Cb_AllowM1Garand.Image"), System.Drawing.Image)
        Me.Cb_AllowM1Garand.ImageAlign = CType(resources.GetObject("Cb_AllowM1Garand.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Garand.ImageIndex = CType(resources.GetObject("Cb_AllowM1Garand.ImageIndex"), Integer)
        Me.Cb_AllowM1Garand.ImeMode = CType(resources.GetObject("Cb_AllowM1Garand.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowM1Garand.Location = CType(resources.GetObject("Cb_AllowM1Garand.Location"), System.Drawing.Point)
        Me.Cb_AllowM1Garand.Name = "Cb_AllowM1Garand"
        Me.Cb_AllowM1Garand.RightToLeft = CType(resources.GetObject("Cb_AllowM1Garand.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowM1Garand.Size = CType(resources.GetObject("Cb_AllowM1Garand.Size"), System.Drawing.Size)
        Me.Cb_AllowM1Garand.TabIndex = CType(resources.GetObject("Cb_AllowM1Garand.TabIndex"), Integer)
        Me.Cb_AllowM1Garand.Text = resources.GetString("Cb_AllowM1Garand.Text")
        Me.Cb_AllowM1Garand.TextAlign = CType(resources.GetObject("Cb_AllowM1Garand.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Garand.Visible = CType(resources.GetObject("Cb_AllowM1Garand.Visible"), Boolean)
        '
        'Cb_AllowNagant
        '
        Me.Cb_AllowNagant.AccessibleDescription = CType(resources.GetObject("Cb_AllowNagant.AccessibleDescription"), String)
        Me.Cb_AllowNagant.AccessibleName = CType(resources.GetObject("Cb_AllowNagant.AccessibleName"), String)
        Me.Cb_AllowNagant.Anchor = CType(resources.GetObject("Cb_AllowNagant.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowNagant.Appearance = CType(resources.GetObject("Cb_AllowNagant.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowNagant.BackgroundImage = CType(resources.GetObject("Cb_AllowNagant.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowNagant.CheckAlign = CType(resources.GetObject("Cb_AllowNagant.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagant.Checked = True
        Me.Cb_AllowNagant.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowNagant.Dock = CType(resources.GetObject("Cb_AllowNagant.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowNagant.Enabled = CType(resources.GetObject("Cb_AllowNagant.Enabled"), Boolean)
        Me.Cb_AllowNagant.FlatStyle = CType(resources.GetObject("Cb_AllowNagant.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowNagant.Font = CType(resources.GetObject("Cb_AllowNagant.Font"), System.Drawing.Font)
        Me.Cb_AllowNagant.Image = CType(resources.GetObject("Cb_AllowNagant.Image"), System.Drawing.Image)
        Me.Cb_AllowNagant.ImageAlign = CType(resources.GetObject("Cb_AllowNagant.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagant.ImageIndex = CType(resources.GetObject("Cb_AllowNagant.ImageIndex"), Integer)
        Me.Cb_AllowNagant.ImeMode = CType(resources.GetObject("Cb_AllowNagant.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowNagant.Location = CType(resources.GetObject("Cb_AllowNagant.Location"), System.Drawing.Point)
        Me.Cb_AllowNagant.Name = "Cb_AllowNagant"
        Me.Cb_AllowNagant.RightToLeft = CType(resources.GetObject("Cb_AllowNagant.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowNagant.Size = CType(resources.GetObject("Cb_AllowNagant.Size"), System.Drawing.Size)
        Me.Cb_AllowNagant.TabIndex = CType(resources.GetObject("Cb_AllowNagant.TabIndex"), Integer)
        Me.Cb_AllowNagant.Text = resources.GetString("Cb_AllowNagant.Text")
        Me.Cb_AllowNagant.TextAlign = CType(resources.GetObject("Cb_AllowNagant.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowNagant.Visible = CType(resources.GetObject("Cb_AllowNagant.Visible"), Boolean)
        '
        'Cb_AllowEnfield
        '
        Me.Cb_AllowEnfield.AccessibleDescription = CType(resources.GetObject("Cb_AllowEnfield.AccessibleDescription"), String)
        Me.Cb_AllowEnfield.AccessibleName = CType(resources.GetObject("Cb_AllowEnfield.AccessibleName"), String)
        Me.Cb_AllowEnfield.Anchor = CType(resources.GetObject("Cb_AllowEnfield.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowEnfield.Appearance = CType(resources.GetObject("Cb_AllowEnfield.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowEnfield.BackgroundImage = CType(resources.GetObject("Cb_AllowEnfield.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowEnfield.CheckAlign = CType(resources.GetObject("Cb_AllowEnfield.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowEnfield.Checked = True
        Me.Cb_AllowEnfield.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowEnfield.Dock = CType(resources.GetObject("Cb_AllowEnfield.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowEnfield.Enabled = CType(resources.GetObject("Cb_AllowEnfield.Enabled"), Boolean)
        Me.Cb_AllowEnfield.FlatStyle = CType(resources.GetObject("Cb_AllowEnfield.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowEnfield.Font = CType(resources.GetObject("Cb_AllowEnfield.Font"), System.Drawing.Font)
        Me.Cb_AllowEnfield.Image = CType(resources.GetObject("Cb_AllowEnfield.Image"), System.Drawing.Image)
        Me.Cb_AllowEnfield.ImageAlign = CType(resources.GetObject("Cb_AllowEnfield.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowEnfield.ImageIndex = CType(resources.GetObject("Cb_AllowEnfield.ImageIndex"), Integer)
        Me.Cb_AllowEnfield.ImeMode = CType(resources.GetObject("Cb_AllowEnfield.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowEnfield.Location = CType(resources.GetObject("Cb_AllowEnfield.Location"), System.Drawing.Point)
        Me.Cb_AllowEnfield.Name = "Cb_AllowEnfield"
        Me.Cb_AllowEnfield.RightToLeft = CType(resources.GetObject("Cb_AllowEnfield.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowEnfield.Size = CType(resources.GetObject("Cb_AllowEnfield.Size"), System.Drawing.Size)
        Me.Cb_AllowEnfield.TabIndex = CType(resources.GetObject("Cb_AllowEnfield.TabIndex"), Integer)
        Me.Cb_AllowEnfield.Text = resources.GetString("Cb_AllowEnfield.Text")
        Me.Cb_AllowEnfield.TextAlign = CType(resources.GetObject("Cb_AllowEnfield.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowEnfield.Visible = CType(resources.GetObject("Cb_AllowEnfield.Visible"), Boolean)
        '
        'Cb_AllowKar98k
        '
        Me.Cb_AllowKar98k.AccessibleDescription = CType(resources.GetObject("Cb_AllowKar98k.AccessibleDescription"), String)
        Me.Cb_AllowKar98k.AccessibleName = CType(resources.GetObject("Cb_AllowKar98k.AccessibleName"), String)
        Me.Cb_AllowKar98k.Anchor = CType(resources.GetObject("Cb_AllowKar98k.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowKar98k.Appearance = CType(resources.GetObject("Cb_AllowKar98k.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowKar98k.BackgroundImage = CType(resources.GetObject("Cb_AllowKar98k.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowKar98k.CheckAlign = CType(resources.GetObject("Cb_AllowKar98k.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98k.Checked = True
        Me.Cb_AllowKar98k.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowKar98k.Dock = CType(resources.GetObject("Cb_AllowKar98k.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowKar98k.Enabled = CType(resources.GetObject("Cb_AllowKar98k.Enabled"), Boolean)
        Me.Cb_AllowKar98k.FlatStyle = CType(resources.GetObject("Cb_AllowKar98k.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowKar98k.Font = CType(resources.GetObject("Cb_AllowKar98k.Font"), System.Drawing.Font)
        Me.Cb_AllowKar98k.Image = CType(resources.GetObject("Cb_AllowKar98k.Image"), System.Drawing.Image)
        Me.Cb_AllowKar98k.ImageAlign = CType(resources.GetObject("Cb_AllowKar98k.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98k.ImageIndex = CType(resources.GetObject("Cb_AllowKar98k.ImageIndex"), Integer)
        Me.Cb_AllowKar98k.ImeMode = CType(resources.GetObject("Cb_AllowKar98k.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowKar98k.Location = CType(resources.GetObject("Cb_AllowKar98k.Location"), System.Drawing.Point)
        Me.Cb_AllowKar98k.Name = "Cb_AllowKar98k"
        Me.Cb_AllowKar98k.RightToLeft = CType(resources.GetObject("Cb_AllowKar98k.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowKar98k.Size = CType(resources.GetObject("Cb_AllowKar98k.Size"), System.Drawing.Size)
        Me.Cb_AllowKar98k.TabIndex = CType(resources.GetObject("Cb_AllowKar98k.TabIndex"), Integer)
        Me.Cb_AllowKar98k.Text = resources.GetString("Cb_AllowKar98k.Text")
        Me.Cb_AllowKar98k.TextAlign = CType(resources.GetObject("Cb_AllowKar98k.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowKar98k.Visible = CType(resources.GetObject("Cb_AllowKar98k.Visible"), Boolean)
        '
        'Cb_AllowM1Carbine
        '
        Me.Cb_AllowM1Carbine.AccessibleDescription = CType(resources.GetObject("Cb_AllowM1Carbine.AccessibleDescription"), String)
        Me.Cb_AllowM1Carbine.AccessibleName = CType(resources.GetObject("Cb_AllowM1Carbine.AccessibleName"), String)
        Me.Cb_AllowM1Carbine.Anchor = CType(resources.GetObject("Cb_AllowM1Carbine.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowM1Carbine.Appearance = CType(resources.GetObject("Cb_AllowM1Carbine.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowM1Carbine.BackgroundImage = CType(resources.GetObject("Cb_AllowM1Carbine.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowM1Carbine.CheckAlign = CType(resources.GetObject("Cb_AllowM1Carbine.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Carbine.Checked = True
        Me.Cb_AllowM1Carbine.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowM1Carbine.Dock = CType(resources.GetObject("Cb_AllowM1Carbine.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowM1Carbine.Enabled = CType(resources.GetObject("Cb_AllowM1Carbine.Enabled"), Boolean)
        Me.Cb_AllowM1Carbine.FlatStyle = CType(resources.GetObject("Cb_AllowM1Carbine.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowM1Carbine.Font = CType(resources.GetObject("Cb_AllowM1Carbine.Font"), System.Drawing.Font)
        Me.Cb_AllowM1Carbine.Image = CType(resources.GetObject("Cb_AllowM1Carbine.Image"), System.Drawing.Image)
        Me.Cb_AllowM1Carbine.ImageAlign = CType(resources.GetObject("Cb_AllowM1Carbine.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Carbine.ImageIndex = CType(resources.GetObject("Cb_AllowM1Carbine.ImageIndex"), Integer)
        Me.Cb_AllowM1Carbine.ImeMode = CType(resources.GetObject("Cb_AllowM1Carbine.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowM1Carbine.Location = CType(resources.GetObject("Cb_AllowM1Carbine.Location"), System.Drawing.Point)
        Me.Cb_AllowM1Carbine.Name = "Cb_AllowM1Carbine"
        Me.Cb_AllowM1Carbine.RightToLeft = CType(resources.GetObject("Cb_AllowM1Carbine.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowM1Carbine.Size = CType(resources.GetObject("Cb_AllowM1Carbine.Size"), System.Drawing.Size)
        Me.Cb_AllowM1Carbine.TabIndex = CType(resources.GetObject("Cb_AllowM1Carbine.TabIndex"), Integer)
        Me.Cb_AllowM1Carbine.Text = resources.GetString("Cb_AllowM1Carbine.Text")
        Me.Cb_AllowM1Carbine.TextAlign = CType(resources.GetObject("Cb_AllowM1Carbine.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowM1Carbine.Visible = CType(resources.GetObject("Cb_AllowM1Carbine.Visible"), Boolean)
        '
        'Cb_AllowRifles
        '
        Me.Cb_AllowRifles.AccessibleDescription = CType(resources.GetObject("Cb_AllowRifles.AccessibleDescription"), String)
        Me.Cb_AllowRifles.AccessibleName = CType(resources.GetObject("Cb_AllowRifles.AccessibleName"), String)
        Me.Cb_AllowRifles.Anchor = CType(resources.GetObject("Cb_AllowRifles.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowRifles.Appearance = CType(resources.GetObject("Cb_AllowRifles.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowRifles.BackgroundImage = CType(resources.GetObject("Cb_AllowRifles.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowRifles.CheckAlign = CType(resources.GetObject("Cb_AllowRifles.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowRifles.Checked = True
        Me.Cb_AllowRifles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowRifles.Dock = CType(resources.GetObject("Cb_AllowRifles.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowRifles.Enabled = CType(resources.GetObject("Cb_AllowRifles.Enabled"), Boolean)
        Me.Cb_AllowRifles.FlatStyle = CType(resources.GetObject("Cb_AllowRifles.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowRifles.Font = CType(resources.GetObject("Cb_AllowRifles.Font"), System.Drawing.Font)
        Me.Cb_AllowRifles.Image = CType(resources.GetObject("Cb_AllowRifles.Image"), System.Drawing.Image)
        Me.Cb_AllowRifles.ImageAlign = CType(resources.GetObject("Cb_AllowRifles.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowRifles.ImageIndex = CType(resources.GetObject("Cb_AllowRifles.ImageIndex"), Integer)
        Me.Cb_AllowRifles.ImeMode = CType(resources.GetObject("Cb_AllowRifles.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowRifles.Location = CType(resources.GetObject("Cb_AllowRifles.Location"), System.Drawing.Point)
        Me.Cb_AllowRifles.Name = "Cb_AllowRifles"
        Me.Cb_AllowRifles.RightToLeft = CType(resources.GetObject("Cb_AllowRifles.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Cb_AllowRifles.Size = CType(resources.GetObject("Cb_AllowRifles.Size"), System.Drawing.Size)
        Me.Cb_AllowRifles.TabIndex = CType(resources.GetObject("Cb_AllowRifles.TabIndex"), Integer)
        Me.Cb_AllowRifles.Text = resources.GetString("Cb_AllowRifles.Text")
        Me.Cb_AllowRifles.TextAlign = CType(resources.GetObject("Cb_AllowRifles.TextAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowRifles.Visible = CType(resources.GetObject("Cb_AllowRifles.Visible"), Boolean)
        '
        'Gb_MachineGuns
        '
        Me.Gb_MachineGuns.AccessibleDescription = CType(resources.GetObject("Gb_MachineGuns.AccessibleDescription"), String)
        Me.Gb_MachineGuns.AccessibleName = CType(resources.GetObject("Gb_MachineGuns.AccessibleName"), String)
        Me.Gb_MachineGuns.Anchor = CType(resources.GetObject("Gb_MachineGuns.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Gb_MachineGuns.BackgroundImage = CType(resources.GetObject("Gb_MachineGuns.BackgroundImage"), System.Drawing.Image)
        Me.Gb_MachineGuns.Controls.AddRange(New System.Windows.Forms.Control() {Me.Cb_AllowBAR, Me.Cb_AllowMP40, Me.Cb_AllowMP44, Me.Cb_AllowPPSH, Me.Cb_AllowSten, Me.Cb_AllowThompson, Me.Cb_AllowBren})
        Me.Gb_MachineGuns.Dock = CType(resources.GetObject("Gb_MachineGuns.Dock"), System.Windows.Forms.DockStyle)
        Me.Gb_MachineGuns.Enabled = CType(resources.GetObject("Gb_MachineGuns.Enabled"), Boolean)
        Me.Gb_MachineGuns.Font = CType(resources.GetObject("Gb_MachineGuns.Font"), System.Drawing.Font)
        Me.Gb_MachineGuns.ImeMode = CType(resources.GetObject("Gb_MachineGuns.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Gb_MachineGuns.Location = CType(resources.GetObject("Gb_MachineGuns.Location"), System.Drawing.Point)
        Me.Gb_MachineGuns.Name = "Gb_MachineGuns"
        Me.Gb_MachineGuns.RightToLeft = CType(resources.GetObject("Gb_MachineGuns.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Gb_MachineGuns.Size = CType(resources.GetObject("Gb_MachineGuns.Size"), System.Drawing.Size)
        Me.Gb_MachineGuns.TabIndex = CType(resources.GetObject("Gb_MachineGuns.TabIndex"), Integer)
        Me.Gb_MachineGuns.TabStop = False
        Me.Gb_MachineGuns.Text = resources.GetString("Gb_MachineGuns.Text")
        Me.Gb_MachineGuns.Visible = CType(resources.GetObject("Gb_MachineGuns.Visible"), Boolean)
        '
        'Cb_AllowMP40
        '
        Me.Cb_AllowMP40.AccessibleDescription = CType(resources.GetObject("Cb_AllowMP40.AccessibleDescription"), String)
        Me.Cb_AllowMP40.AccessibleName = CType(resources.GetObject("Cb_AllowMP40.AccessibleName"), String)
        Me.Cb_AllowMP40.Anchor = CType(resources.GetObject("Cb_AllowMP40.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Cb_AllowMP40.Appearance = CType(resources.GetObject("Cb_AllowMP40.Appearance"), System.Windows.Forms.Appearance)
        Me.Cb_AllowMP40.BackgroundImage = CType(resources.GetObject("Cb_AllowMP40.BackgroundImage"), System.Drawing.Image)
        Me.Cb_AllowMP40.CheckAlign = CType(resources.GetObject("Cb_AllowMP40.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP40.Checked = True
        Me.Cb_AllowMP40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Cb_AllowMP40.Dock = CType(resources.GetObject("Cb_AllowMP40.Dock"), System.Windows.Forms.DockStyle)
        Me.Cb_AllowMP40.Enabled = CType(resources.GetObject("Cb_AllowMP40.Enabled"), Boolean)
        Me.Cb_AllowMP40.FlatStyle = CType(resources.GetObject("Cb_AllowMP40.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Cb_AllowMP40.Font = CType(resources.GetObject("Cb_AllowMP40.Font"), System.Drawing.Font)
        Me.Cb_AllowMP40.Image = CType(resources.GetObject("Cb_AllowMP40.Image"), System.Drawing.Image)
        Me.Cb_AllowMP40.ImageAlign = CType(resources.GetObject("Cb_AllowMP40.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Cb_AllowMP40.ImageIndex = CType(resources.GetObject("Cb_AllowMP40.ImageIndex"), Integer)
        Me.Cb_AllowMP40.ImeMode = CType(resources.GetObject("Cb_AllowMP40.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Cb_AllowMP40.Location = CType(resources.GetObject("Cb_AllowMP40.Location"), System.Drawing.Point)
        Me.Cb_AllowMP40.Name = "Cb_AllowMP40"
        Me.Cb_AllowMP40.RightToLeft = CType(resources.GetObject("Cb_AllowMP40.RightToLeft"), System.Windows.Forms.RightToLeft)

    End Sub

#End Region

End Class
