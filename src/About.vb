''' <summary>
''' Fixed-size dialog that shows a title and a one-line description, with an OK button that closes
''' it with DialogResult.OK and also answers Enter.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Friend WithEvents Lb_Title As System.Windows.Forms.Label
    Friend WithEvents Lb_Description As System.Windows.Forms.Label
    Friend WithEvents B_OK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Lb_Title = New System.Windows.Forms.Label
        Me.Lb_Description = New System.Windows.Forms.Label
        Me.B_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lb_Title
        '
        Me.Lb_Title.Location = New System.Drawing.Point(12, 12)
        Me.Lb_Title.Name = "Lb_Title"
        Me.Lb_Title.Size = New System.Drawing.Size(296, 20)
        Me.Lb_Title.Text = "BraviNia Server Config Maker"
        '
        'Lb_Description
        '
        Me.Lb_Description.Location = New System.Drawing.Point(12, 36)
        Me.Lb_Description.Name = "Lb_Description"
        Me.Lb_Description.Size = New System.Drawing.Size(296, 32)
        Me.Lb_Description.Text = "Makes a game server's .cfg file from the settings on its tabs."
        '
        'B_OK
        '
        Me.B_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.B_OK.Location = New System.Drawing.Point(233, 76)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(75, 24)
        Me.B_OK.Text = "OK"
        '
        'About
        '
        Me.AcceptButton = Me.B_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(320, 112)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.B_OK, Me.Lb_Description, Me.Lb_Title})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
