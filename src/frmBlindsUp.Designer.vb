Partial Public Class frmBlindsUp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to stop and release its timer.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then Me.Timer1.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents lblBlinds As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBlinds = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 30)
        Me.Label1.Size = New System.Drawing.Size(170, 34)
        Me.Label1.Text = "Blinds Up"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBlinds
        '
        Me.lblBlinds.BackColor = System.Drawing.Color.Blue
        Me.lblBlinds.Font = New System.Drawing.Font("Nina", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblBlinds.ForeColor = System.Drawing.Color.White
        Me.lblBlinds.Location = New System.Drawing.Point(3, 64)
        Me.lblBlinds.Size = New System.Drawing.Size(170, 29)
        Me.lblBlinds.Text = "XX / XX"
        Me.lblBlinds.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 7000
        '
        'frmBlindsUp
        '
        Me.ClientSize = New System.Drawing.Size(176, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblBlinds)
        Me.Menu = Me.MainMenu1
        Me.Text = "Blinds Up"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
