Partial Public Class frmGameStart
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents menuCancel As System.Windows.Forms.MenuItem
    Friend WithEvents menuStartGame As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbStartingBlinds As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbBlindInterval As System.Windows.Forms.ComboBox

    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.menuCancel = New System.Windows.Forms.MenuItem
        Me.menuStartGame = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbStartingBlinds = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbBlindInterval = New System.Windows.Forms.ComboBox
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.menuCancel)
        Me.MainMenu1.MenuItems.Add(Me.menuStartGame)
        '
        'menuCancel
        '
        Me.menuCancel.Text = "&Cancel"
        '
        'menuStartGame
        '
        Me.menuStartGame.Text = "&Start"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Size = New System.Drawing.Size(152, 22)
        Me.Label1.Text = "Starting Small Blind"
        '
        'cbStartingBlinds
        '
        Me.cbStartingBlinds.Items.Add("1")
        Me.cbStartingBlinds.Items.Add("5")
        Me.cbStartingBlinds.Items.Add("10")
        Me.cbStartingBlinds.Items.Add("25")
        Me.cbStartingBlinds.Items.Add("50")
        Me.cbStartingBlinds.Items.Add("100")
        Me.cbStartingBlinds.Location = New System.Drawing.Point(3, 36)
        Me.cbStartingBlinds.Size = New System.Drawing.Size(98, 24)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 73)
        Me.Label2.Size = New System.Drawing.Size(173, 22)
        Me.Label2.Text = "Blind Interval (minutes)"
        '
        'cbBlindInterval
        '
        Me.cbBlindInterval.Items.Add("1")
        Me.cbBlindInterval.Items.Add("5")
        Me.cbBlindInterval.Items.Add("10")
        Me.cbBlindInterval.Items.Add("15")
        Me.cbBlindInterval.Items.Add("20")
        Me.cbBlindInterval.Items.Add("30")
        Me.cbBlindInterval.Items.Add("45")
        Me.cbBlindInterval.Items.Add("60")
        Me.cbBlindInterval.Location = New System.Drawing.Point(3, 98)
        Me.cbBlindInterval.Size = New System.Drawing.Size(98, 24)
        '
        'frmGameStart
        '
        Me.ClientSize = New System.Drawing.Size(176, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbStartingBlinds)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbBlindInterval)
        Me.Menu = Me.MainMenu1
        Me.Text = "Start Game"

    End Sub

End Class
