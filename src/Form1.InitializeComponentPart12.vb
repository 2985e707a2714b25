Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        Me.TextBox1.AccessibleDescription = CType(resources.GetObject("TextBox1.AccessibleDescription"), String)
        Me.TextBox1.AccessibleName = CType(resources.GetObject("TextBox1.AccessibleName"), String)
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ForeColor = System.Drawing.Color.Lime
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        Me.Label42.AccessibleDescription = CType(resources.GetObject("Label42.AccessibleDescription"), String)
        Me.Label42.AccessibleName = CType(resources.GetObject("Label42.AccessibleName"), String)
        Me.Label42.Anchor = CType(resources.GetObject("Label42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = CType(resources.GetObject("Label42.AutoSize"), Boolean)
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Dock = CType(resources.GetObject("Label42.Dock"), System.Windows.Forms.DockStyle)
        Me.Label42.Enabled = CType(resources.GetObject("Label42.Enabled"), Boolean)
        Me.Label42.Font = CType(resources.GetObject("Label42.Font"), System.Drawing.Font)
        Me.Label42.ForeColor = System.Drawing.Color.Lime
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.ImageAlign = CType(resources.GetObject("Label42.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label42.ImageIndex = CType(resources.GetObject("Label42.ImageIndex"), Integer)
        Me.Label42.ImeMode = CType(resources.GetObject("Label42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label42.Location = CType(resources.GetObject("Label42.Location"), System.Drawing.Point)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = CType(resources.GetObject("Label42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label42.Size = CType(resources.GetObject("Label42.Size"), System.Drawing.Size)
        Me.Label42.TabIndex = CType(resources.GetObject("Label42.TabIndex"), Integer)
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = CType(resources.GetObject("Label42.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label42.Visible = CType(resources.GetObject("Label42.Visible"), Boolean)
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label42, Me.TextBox1, Me.Label8, Me.TabControl1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Gb_AllowVote.ResumeLayout(False)
        Me.Gb_Cheats.ResumeLayout(False)
        Me.Gb_ServerType.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Gb_AllowDownload.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Gb_Others.ResumeLayout(False)
        Me.Gb_Rifles.ResumeLayout(False)
        Me.Gb_MachineGuns.ResumeLayout(False)
        Me.Gb_Snipers.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Gb_ShowObjectCarrier.ResumeLayout(False)
        Me.Gb_DrawFriend.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Gb_Pure.ResumeLayout(False)
        Me.Gb_Developer.ResumeLayout(False)
        Me.Gb_FloodProtect.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
