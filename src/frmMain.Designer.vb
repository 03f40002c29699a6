Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents menuStartStop As System.Windows.Forms.MenuItem
    Friend WithEvents menuMenu As System.Windows.Forms.MenuItem
    Friend WithEvents menuChangeBlinds As System.Windows.Forms.MenuItem
    Friend WithEvents menuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents menuExit As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRunningTime As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBlinds As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTimeLeft As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.menuStartStop = New System.Windows.Forms.MenuItem
        Me.menuMenu = New System.Windows.Forms.MenuItem
        Me.menuChangeBlinds = New System.Windows.Forms.MenuItem
        Me.menuAbout = New System.Windows.Forms.MenuItem
        Me.menuExit = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblRunningTime = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblBlinds = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblTimeLeft = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.menuStartStop)
        Me.MainMenu1.MenuItems.Add(Me.menuMenu)
        '
        'menuStartStop
        '
        Me.menuStartStop.Text = "&Start"
        '
        'menuMenu
        '
        Me.menuMenu.MenuItems.Add(Me.menuChangeBlinds)
        Me.menuMenu.MenuItems.Add(Me.menuAbout)
        Me.menuMenu.MenuItems.Add(Me.menuExit)
        Me.menuMenu.Text = "&Menu"
        '
        'menuChangeBlinds
        '
        Me.menuChangeBlinds.Text = "&Change Blinds"
        '
        'menuAbout
        '
        Me.menuAbout.Text = "&About"
        '
        'menuExit
        '
        Me.menuExit.Text = "E&xit"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.Text = "Running Time"
        '
        'lblRunningTime
        '
        Me.lblRunningTime.Font = New System.Drawing.Font("Nina", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblRunningTime.ForeColor = System.Drawing.Color.Black
        Me.lblRunningTime.Location = New System.Drawing.Point(3, 24)
        Me.lblRunningTime.Size = New System.Drawing.Size(170, 29)
        Me.lblRunningTime.Text = "00:00"
        Me.lblRunningTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 60)
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.Text = "Blinds"
        '
        'lblBlinds
        '
        Me.lblBlinds.BackColor = System.Drawing.Color.Blue
        Me.lblBlinds.Font = New System.Drawing.Font("Nina", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblBlinds.ForeColor = System.Drawing.Color.White
        Me.lblBlinds.Location = New System.Drawing.Point(3, 80)
        Me.lblBlinds.Size = New System.Drawing.Size(170, 29)
        Me.lblBlinds.Text = "0 / 0"
        Me.lblBlinds.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 116)
        Me.Label3.Size = New System.Drawing.Size(170, 20)
        Me.Label3.Text = "Time Left"
        '
        'lblTimeLeft
        '
        Me.lblTimeLeft.Font = New System.Drawing.Font("Nina", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTimeLeft.ForeColor = System.Drawing.Color.Black
        Me.lblTimeLeft.Location = New System.Drawing.Point(3, 136)
        Me.lblTimeLeft.Size = New System.Drawing.Size(170, 29)
        Me.lblTimeLeft.Text = "00:00"
        Me.lblTimeLeft.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(176, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblRunningTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBlinds)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTimeLeft)
        Me.Menu = Me.MainMenu1
        Me.Text = "Poker Timer"

    End Sub

End Class
