Partial Public Class frmConfirm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents menuNo As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents menuYes As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.menuYes = New System.Windows.Forms.MenuItem
        Me.menuNo = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.menuYes)
        Me.MainMenu1.MenuItems.Add(Me.menuNo)
        '
        'menuYes
        '
        Me.menuYes.Text = "&Yes"
        '
        'menuNo
        '
        Me.menuNo.Text = "&No"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 74)
        Me.Label1.Size = New System.Drawing.Size(152, 22)
        Me.Label1.Text = "Are You Sure?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmConfirm
        '
        Me.ClientSize = New System.Drawing.Size(176, 180)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.MainMenu1
        Me.Text = "Confirm"

    End Sub

End Class
