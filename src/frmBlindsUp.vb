''' <summary>
''' Shows the current blind pair (the small blind, then a big blind of twice that) across the full
''' form width, and closes itself when Timer1 first ticks.
''' </summary>
Public Class frmBlindsUp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmBlindsUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A level of 25 reads "25 / 50".
        Me.lblBlinds.Text = Game.CurrentBlindLevel.ToString & " / " & (Game.CurrentBlindLevel * 2).ToString
        Me.Label1.Left = 0
        Me.Label1.Width = Me.Width
        Me.lblBlinds.Left = 0
        Me.lblBlinds.Width = Me.Width
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
End Class
