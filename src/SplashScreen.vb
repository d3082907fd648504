''' <summary>
''' The splash shown while MainForm_Load lays out the keypad and loads the word library. MainForm
''' steps Meter and sets LoadingText through the default instance.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Meter = New System.Windows.Forms.ProgressBar
        Me.LoadingText = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Meter
        '
        Me.Meter.Location = New System.Drawing.Point(20, 110)
        Me.Meter.Name = "Meter"
        Me.Meter.Size = New System.Drawing.Size(360, 20)
        Me.Meter.TabIndex = 0
        '
        'LoadingText
        '
        Me.LoadingText.AutoSize = True
        Me.LoadingText.Location = New System.Drawing.Point(160, 80)
        Me.LoadingText.Name = "LoadingText"
        Me.LoadingText.TabIndex = 1
        Me.LoadingText.Text = "Loading....."
        '
        'SplashScreen
        '
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.Meter)
        Me.Controls.Add(Me.LoadingText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SplashScreen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' InitializeComponent sets no Minimum or Maximum, so the bar keeps the ProgressBar default
    ''' range.
    ''' </summary>
    Friend WithEvents Meter As System.Windows.Forms.ProgressBar
    Friend WithEvents LoadingText As System.Windows.Forms.Label
End Class
