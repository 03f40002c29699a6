Partial Public Class frmChangeBlinds
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents txtSB As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents menuOK As System.Windows.Forms.MenuItem
    Friend WithEvents menuCancel As System.Windows.Forms.MenuItem
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSB = New System.Windows.Forms.TextBox
        Me.menuCancel = New System.Windows.Forms.MenuItem
        Me.menuOK = New System.Windows.Forms.MenuItem
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.menuCancel)
        Me.MainMenu1.MenuItems.Add(Me.menuOK)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 22)
        Me.Label1.Size = New System.Drawing.Size(135, 24)
        Me.Label1.Text = "Current Small Blind"
        '
        'txtSB
        '
        Me.txtSB.Location = New System.Drawing.Point(0, 49)
        Me.txtSB.Size = New System.Drawing.Size(103, 24)
        '
        'menuCancel
        '
        Me.menuCancel.Text = "&Cancel"
        '
        'menuOK
        '
        Me.menuOK.Text = "&OK"
        '
        'frmChangeBlinds
        '
        Me.ClientSize = New System.Drawing.Size(176, 180)
        Me.Controls.Add(Me.txtSB)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Change Current Blinds"

    End Sub

End Class
