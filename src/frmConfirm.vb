''' <summary>
''' Asks a yes-or-no question with Label1 stretched across the form, and stores the answer in the
''' shared YN flag before closing, for the caller to read afterward.
''' </summary>
Public Class frmConfirm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmConfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Left = 0
        Me.Label1.Width = Me.Width
    End Sub

    ''' <summary>
    ''' Closing the form any other way leaves YN unchanged.
    ''' </summary>
    Private Sub menuYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuYes.Click
        YN = True
        Me.Close()
    End Sub

    Private Sub menuNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuNo.Click
        YN = False
        Me.Close()
    End Sub
End Class
