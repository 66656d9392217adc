Imports System.Configuration

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Connect
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            tunnelTime.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tunnelTime As System.Timers.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim AppSettingsReader1 As AppSettingsReader = New AppSettingsReader
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.tunnelTime = New System.Timers.Timer
        CType(Me.tunnelTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Attemping to connect... reasons for failure include: bad password, bad domain, ba" & _
            "d user, bad network."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(8, 48)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(528, 48)
        Me.ProgressBar1.TabIndex = 1
        '
        'tunnelTime
        '
        Me.tunnelTime.AutoReset = CType(AppSettingsReader1.GetValue("tunnelTime.AutoReset", GetType(Boolean)), Boolean)
        Me.tunnelTime.Enabled = CType(AppSettingsReader1.GetValue("tunnelTime.Enabled", GetType(Boolean)), Boolean)
        Me.tunnelTime.Interval = CType(AppSettingsReader1.GetValue("tunnelTime.Interval", GetType(Double)), Double)
        Me.tunnelTime.SynchronizingObject = Me
        '
        'Connect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(560, 101)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ProgressBar1, Me.Label1})
        Me.MaximumSize = New System.Drawing.Size(568, 128)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(568, 128)
        Me.Name = "Connect"
        Me.Text = "Connecting..."
        Me.TopMost = True
        CType(Me.tunnelTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
