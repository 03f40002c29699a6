Public Class GameTests

    Public Sub New()
        Game = New GameStructure
    End Sub

    ' Runs answer on the open form of type T as soon as the message loop waits for its user, so a
    ' dialog that the code under test shows can be answered.
    Private Shared Sub WhenOpen(Of T As Form)(ByVal answer As Action(Of T))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim F As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                      If F IsNot Nothing Then
                          RemoveHandler Application.Idle, handler
                          answer(F)
                      End If
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Private Shared Sub Tick(ByVal F As frmMain)
        GetType(frmMain).GetMethod("Timer1_Tick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(F, New Object() {F.Timer1, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartKeyStartsTheChosenGame()
        Dim F As New frmMain
        ' A blank interval is refused, so only Cancel closes the form.
        WhenOpen(Of frmGameStart)(Sub(G)
                                      G.cbBlindInterval.Text = ""
                                      G.menuStartGame.PerformClick()
                                      G.menuCancel.PerformClick()
                                  End Sub)
        F.menuStartStop.PerformClick()
        Assert.False(Game.Running)

        WhenOpen(Of frmGameStart)(Sub(G)
                                      G.cbStartingBlinds.Text = "25"
                                      G.cbBlindInterval.Text = "15"
                                      G.menuStartGame.PerformClick()
                                  End Sub)
        F.menuStartStop.PerformClick()
        Assert.True(Game.Running)
        Assert.Equal(25, Game.CurrentBlindLevel)
        Assert.Equal(15, Game.BlindInterval)
        Assert.Equal("25 / 50", F.lblBlinds.Text)
        Assert.Equal("&Stop", F.menuStartStop.Text)
    End Sub

    <Fact>
    Public Sub TickPastTheIntervalRaisesTheBlinds()
        Game.CurrentBlindLevel = 5
        Game.BlindInterval = 15
        Game.GameStart = Now.AddMinutes(-16)
        Game.Running = True
        Dim F As New frmMain
        Tick(F)
        Dim Shown As frmBlindsUp = Application.OpenForms.OfType(Of frmBlindsUp)().FirstOrDefault()
        Assert.NotNull(Shown)
        Shown.Close()
        Assert.False(Shown.Timer1.Enabled)
        Assert.Equal(10, Game.CurrentBlindLevel)
        Assert.Equal(TimeSpan.Zero, Game.BlindsRunning)
        Assert.Equal("10 / 20", F.lblBlinds.Text)
        Assert.Equal("15:00", F.lblTimeLeft.Text)

        ' A small blind that cannot double without the big blind passing the Integer range stays.
        Game.CurrentBlindLevel = Integer.MaxValue \ 2
        Game.GameStart = Now.AddMinutes(-16)
        F = New frmMain
        Tick(F)
        Application.OpenForms.OfType(Of frmBlindsUp)().First().Close()
        Assert.Equal(Integer.MaxValue \ 2, Game.CurrentBlindLevel)
    End Sub

    <Fact>
    Public Sub TimeLeftIsTheIntervalLessTheLevelTime()
        Game.CurrentBlindLevel = 5
        Game.BlindInterval = 15
        ' Half a second past the full second, so the display does not flip during the test.
        Game.GameStart = Now.AddSeconds(-90.5)
        Game.Running = True
        Dim F As New frmMain
        Tick(F)
        Assert.Equal("01:30", F.lblRunningTime.Text)
        Assert.Equal("13:29", F.lblTimeLeft.Text)
    End Sub

    <Fact>
    Public Sub ChangeBlindsSetsTheSmallBlindOnOKOnly()
        Game.CurrentBlindLevel = 10
        Dim F As New frmMain
        WhenOpen(Of frmChangeBlinds)(Sub(C)
                                         C.txtSB.Text = "30x"
                                         C.menuCancel.PerformClick()
                                     End Sub)
        F.menuChangeBlinds.PerformClick()
        Assert.Equal(10, Game.CurrentBlindLevel)

        ' A blind too large for an Integer is refused, so only Cancel closes the form.
        WhenOpen(Of frmChangeBlinds)(Sub(C)
                                         C.txtSB.Text = "99999999999"
                                         C.menuOK.PerformClick()
                                         C.menuCancel.PerformClick()
                                     End Sub)
        F.menuChangeBlinds.PerformClick()
        Assert.Equal(10, Game.CurrentBlindLevel)

        WhenOpen(Of frmChangeBlinds)(Sub(C)
                                         C.txtSB.Text = "30x"
                                         C.menuOK.PerformClick()
                                     End Sub)
        F.menuChangeBlinds.PerformClick()
        Assert.Equal(30, Game.CurrentBlindLevel)
        Assert.Equal("30 / 60", F.lblBlinds.Text)
    End Sub

    <Fact>
    Public Sub AboutClosesItselfAfterSevenSeconds()
        Dim F As New frmMain
        Dim About As frmAbout = Nothing
        WhenOpen(Of frmAbout)(Sub(A) About = A)
        Dim Started As DateTime = Now
        F.menuAbout.PerformClick()
        Assert.True(About.IsDisposed)
        Assert.Equal("version 1.1", About.lblVersion.Text)
        Assert.InRange((Now - Started).TotalSeconds, 6.5, 10)
    End Sub

    <Fact>
    Public Sub ConfirmedReturnsTheAnswer()
        Dim Shown As frmConfirm = Nothing
        WhenOpen(Of frmConfirm)(Sub(C)
                                    Shown = C
                                    C.menuYes.PerformClick()
                                End Sub)
        Assert.True(Confirmed())
        Assert.True(Shown.IsDisposed)
        WhenOpen(Of frmConfirm)(Sub(C) C.menuNo.PerformClick())
        Assert.False(Confirmed())
    End Sub

    <Fact>
    Public Sub UnansweredConfirmationCountsAsNo()
        YN = True
        WhenOpen(Of frmConfirm)(Sub(C) C.Close())
        Assert.False(Confirmed())
    End Sub

    <Fact>
    Public Sub StopKeyStopsTheGameOnYesOnly()
        Game.GameStart = Now
        Game.Running = True
        Dim F As New frmMain
        WhenOpen(Of frmConfirm)(Sub(C) C.menuNo.PerformClick())
        F.menuStartStop.PerformClick()
        Assert.True(Game.Running)

        WhenOpen(Of frmConfirm)(Sub(C) C.menuYes.PerformClick())
        F.menuStartStop.PerformClick()
        Assert.False(Game.Running)
        Assert.Equal("&Start", F.menuStartStop.Text)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramOnYesOnly()
        Dim F As New frmMain
        F.Show()
        WhenOpen(Of frmConfirm)(Sub(C) C.menuNo.PerformClick())
        F.menuExit.PerformClick()
        Assert.False(F.IsDisposed)

        WhenOpen(Of frmConfirm)(Sub(C) C.menuYes.PerformClick())
        F.menuExit.PerformClick()
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub TimeShowsMinutesInFull()
        Assert.Equal("65:30", TimeSpanToStringMS(New TimeSpan(1, 5, 30)))
        Assert.Equal("60:00", TimeSpanToStringMS(TimeSpan.FromMinutes(60)))
        Assert.Equal("09:05", TimeSpanToStringMS(New TimeSpan(0, 9, 5)))
    End Sub

End Class
