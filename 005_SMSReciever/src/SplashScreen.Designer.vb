Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents pbLoad As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatusText As System.Windows.Forms.Label

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SplashScreen))
        Me.pbLoad = New System.Windows.Forms.ProgressBar()
        Me.lblStatusText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pbLoad
        '
        Me.pbLoad.Location = New System.Drawing.Point(89, 222)
        Me.pbLoad.Name = "pbLoad"
        Me.pbLoad.Size = New System.Drawing.Size(272, 6)
        Me.pbLoad.Step = 1
        Me.pbLoad.TabIndex = 0
        '
        'lblStatusText
        '
        Me.lblStatusText.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusText.Location = New System.Drawing.Point(96, 3)
        Me.lblStatusText.Name = "lblStatusText"
        Me.lblStatusText.Size = New System.Drawing.Size(256, 12)
        Me.lblStatusText.TabIndex = 1
        Me.lblStatusText.Text = "...loading"
        Me.lblStatusText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatusText.Visible = False
        '
        'SplashScreen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(450, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblStatusText)
        Me.Controls.Add(Me.pbLoad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
