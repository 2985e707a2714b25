''' <summary>
''' Fixed-size help dialog that lists four setup steps; its OK button is the accept button and
''' returns DialogResult.OK.
''' </summary>
Public Class HowToUse
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Friend WithEvents Lb_Steps As System.Windows.Forms.Label
    Friend WithEvents B_OK As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Lb_Steps = New System.Windows.Forms.Label
        Me.B_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lb_Steps
        '
        Me.Lb_Steps.Location = New System.Drawing.Point(12, 12)
        Me.Lb_Steps.Name = "Lb_Steps"
        Me.Lb_Steps.Size = New System.Drawing.Size(416, 150)
        Me.Lb_Steps.Text = "1. General tab: pick a game type, type the map name after ""mp_"" and press Add to Rotation. " & _
            "Repeat for each map, in the order the server should play them." & vbCrLf & vbCrLf & _
            "2. Fill in the server name, message of the day and the other settings on the General, Weapons, " & _
            "Advanced and Custom tabs. The colour buttons add a colour code to the end of the name or message." & vbCrLf & vbCrLf & _
            "3. Advanced tab: for each game type, pick it, edit its limits and press Apply." & vbCrLf & vbCrLf & _
            "4. File > Save Config: save the .cfg file into the server's main folder. Do not call it server.cfg."
        '
        'B_OK
        '
        Me.B_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.B_OK.Location = New System.Drawing.Point(353, 170)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(75, 24)
        Me.B_OK.Text = "OK"
        '
        'HowToUse
        '
        Me.AcceptButton = Me.B_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(440, 206)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.B_OK, Me.Lb_Steps})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HowToUse"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "How To Use"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
