Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub menuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuOK.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblAppName.Text = "Mobile Poker Timer"
        Me.lblCopyright.Text = "©2007 Sample Software"
        Me.lblVersion.Text = "version 1.1"
        ' Closes the about screen by itself after seven seconds (Timer1.Interval is 7000 ms) if OK
        ' is not pressed.
        Me.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first so no further tick fires on a disposed form. Closed before Dispose so that
        ' ShowDialog returns under Mono too.
        Me.Timer1.Enabled = False
        Me.Close()
        Me.Dispose()
    End Sub
End Class
