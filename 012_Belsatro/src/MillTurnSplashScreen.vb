''' <summary>
''' The splash window frmPostConfig_Load shows for three seconds while the form starts, then
''' hides.
''' </summary>
Friend Class MillTurnSplashScreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblTitle As System.Windows.Forms.Label

    ''' <summary>
    ''' Builds the window entirely in code: one bold 12-point label fills a fixed 320 by 120 client
    ''' area, centred on the screen.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Text = "Mill/Turn Post Configuration"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        ' With no control box the title bar has no close button, so the window leaves the screen
        ' only when code hides it.
        Me.ControlBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New System.Drawing.Size(320, 120)
        Me.Text = "BELSATRO"
    End Sub
End Class
