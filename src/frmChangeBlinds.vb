Public Class frmChangeBlinds

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmChangeBlinds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtSB.Text = Game.CurrentBlindLevel.ToString
        ' All text is selected so typing replaces the old value.
        Me.txtSB.Focus()
        Me.txtSB.SelectAll()
    End Sub

    Private Sub menuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCancel.Click
        Me.Close()
    End Sub

    Private Sub menuOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuOK.Click
        ' Val reads only leading digits, so "30x" gives 30. CInt rounds halves to even, so 12.5
        ' becomes 12. Blank text, a blind below 1, or one whose big blind would not fit an Integer
        ' is refused and the form stays open.
        If Val(Me.txtSB.Text) < 1 Or Val(Me.txtSB.Text) > Integer.MaxValue \ 2 Then Exit Sub
        Game.CurrentBlindLevel = CInt(Val(Me.txtSB.Text))
        Me.Close()
    End Sub
End Class
