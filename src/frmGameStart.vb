Partial Public Class frmGameStart

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Wired here instead of by Handles. Adding Handles to the handler as well would make it
        ' run twice.
        AddHandler menuStartGame.Click, AddressOf menuStartGame_Click
    End Sub

    Private Sub frmGameStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Indexes into the designer lists set the defaults to a small blind of 5 and a 10 minute
        ' interval.
        Me.cbStartingBlinds.SelectedIndex = 1
        Me.cbBlindInterval.SelectedIndex = 2
    End Sub

    Private Sub menuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCancel.Click
        Me.Close()
    End Sub

    Private Sub menuStartGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A blind or interval below 1, or too large for an Integer (the big blind included), is
        ' refused and the form stays open.
        If Val(Me.cbStartingBlinds.Text) < 1 Or Val(Me.cbStartingBlinds.Text) > Integer.MaxValue \ 2 Or Val(Me.cbBlindInterval.Text) < 1 Or Val(Me.cbBlindInterval.Text) > Integer.MaxValue Then Exit Sub
        Game.CurrentBlindLevel = CInt(Val(Me.cbStartingBlinds.Text))
        Game.BlindInterval = CInt(Val(Me.cbBlindInterval.Text))
        Game.GameStart = Now
        Game.Running = True
        Me.Close()
    End Sub

End Class
