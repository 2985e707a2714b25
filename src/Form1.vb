Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handler methods attach with Handles clauses. Assigning a new instance to one
    ''' of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend fields like this one can be read, and even replaced, by any code in the same
    ''' assembly, so a reassignment made outside Form1 also moves the Handles-clause handlers to the
    ''' new control.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' MainMenu and MenuItem make the classic menu bar, which is attached through the form's Menu
    ''' property rather than added to Controls.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A TabControl shows one TabPage at a time, and the order of pages in its TabPages collection
    ''' sets the order of the tabs on screen.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents B_ColorServerNamePurple As System.Windows.Forms.Button
    Friend WithEvents B_ColorServerNameLightBlue As System.Windows.Forms.Button
    Friend WithEvents B_ColorServerNameBlue As System.Windows.Forms.Button
    Friend WithEvents B_ColorServerNameYellow As System.Windows.Forms.Button
    Friend WithEvents B_ColorServerNameNormal As System.Windows.Forms.Button
    Friend WithEvents B_ColorServerNameGreen As System.Windows.Forms.Button
    ''' <summary>
    ''' A MenuItem holds its submenu in its own MenuItems collection, so the menu tree's nesting
    ''' comes from which collection each item is added to, not from the field order here.
    ''' </summary>
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents B_ColorServerNameRed As System.Windows.Forms.Button
    Friend WithEvents B_DeleteMapRotationItem As System.Windows.Forms.Button
    Friend WithEvents B_ClearMapRotation As System.Windows.Forms.Button
    Friend WithEvents B_AddtoRotation As System.Windows.Forms.Button
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' RadioButtons with AutoCheck on act as one group per parent container, so checking one clears
    ''' only the others that share its parent; the container each Rb_ field sits in decides the
    ''' grouping, not its name.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Rb_TeamDeathmatch As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_BehindEnemyLines As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Rb_SearchandDestroy As System.Windows.Forms.RadioButton
    Friend WithEvents Rb_Deathmatch As System.Windows.Forms.RadioButton
    Friend WithEvents Tb_MapName As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' When nothing in this ListBox is selected, SelectedIndex is -1, so code that deletes the
    ''' selected item has to allow for that case before indexing into Items.
    ''' </summary>
    Friend WithEvents Lb_MapRotation As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cb_AllowBAR As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Panel, like a GroupBox, is a container: hiding or disabling it hides or disables every
    ''' control placed inside it.
    ''' </summary>
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Cb_AllowBren As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowEnfield As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowFG42 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Cb_AllowKar98k As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowKar98kSniper As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowThompson As System.Windows.Forms.CheckBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Cb_AllowSten As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowSpringfield As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowPPSH As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowPanzerfaust As System.Windows.Forms.CheckBox
    Friend WithEvents Gb_DrawFriend As System.Windows.Forms.GroupBox
    Friend WithEvents Cb_AllowNagantSniper As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowNagant As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowMP44 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Rb_DM is a separate field and control from Rb_Deathmatch, and a check on one affects the
    ''' other only if both share the same parent container.
    ''' </summary>
    Friend WithEvents Rb_DM As System.Windows.Forms.RadioButton
    Friend WithEvents Cb_AllowMP40 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Private rather than Friend, so only code inside Form1 can reach this checkbox. Other classes
    ''' in the assembly cannot.
    ''' </summary>
    Private WithEvents Cb_AllowM1Garand As System.Windows.Forms.CheckBox
    Friend WithEvents Cb_AllowM1Carbine As System.Windows.Forms.CheckBox
    Friend WithEvents Rb_SD As System.Windows.Forms.RadioButton
    Friend WithEvents Cb_AllowSnipers As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox such as Gb_Snipers greys out every child control at
    ''' once, while each child keeps its own Checked value.
    ''' </summary>
    Friend WithEvents Gb_Snipers As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Private like Cb_AllowM1Garand, so this tab page is reachable only from within Form1.
    ''' </summary>
    Private WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Cb_AllowMachineGuns As System.Windows.Forms.CheckBox
    Friend WithEvents Rb_BEL As System.Windows.Forms.RadioButton
    Friend WithEvents Gb_MachineGuns As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckBox.Checked is a plain Boolean, but when ThreeState is on, CheckState can also be
    ''' Indeterminate, and Checked then reads True.
    ''' </summary>
    Friend WithEvents Cb_AllowRifles As System.Windows.Forms.CheckBox

End Class
