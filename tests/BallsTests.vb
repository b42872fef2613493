''' <summary>
''' Tests the bag window (F2): clicks toggle balls in and out of the bag, bankers are refused, and a
''' saved bag loads back next to the saved bankers.
''' </summary>
Public Class BallsTests
    Inherits ProgramTest

    <Fact> Public Sub ClicksPutBallsInAndOutOfTheBagButNeverABanker()
        ChooseBankers(7)
        Press(Loto, Keys.F2)
        Dim Window = Opened(Of frmBalls)()
        For Each Ball In {3, 7, 12, 3, 40}
            Window.cmdBall(Ball).PerformClick()
        Next
        ' Ball 3 is clicked twice, so it goes in and comes out again, and banker 7 is refused;
        ' Torba(0) is the count.
        Assert.Equal({2S, 12S, 40S}, Torba.Take(3))
        Assert.True(Window.cmdBall(12).Font.Bold)
        Assert.False(Window.cmdBall(3).Font.Bold)
        Press(Window, Keys.Escape)
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact> Public Sub SavedBagLoadsBackAndLeavesTheBankersInTheFile()
        ChooseBankers(70)
        Press(Loto, Keys.F3)
        Answer(Sub() Press(Opened(Of frmBanko), Keys.F3), "Yes", "OK")
        ChooseBag(4, 44, 64)
        Press(Loto, Keys.F2)
        Answer(Sub() Opened(Of frmBalls).Command1.PerformClick(), "Yes", "OK")
        ' Zeroing both counts makes the asserts below depend on the two loads.
        Torba(0) = 0
        Banko(0) = 0
        Answer(Sub() Loto.LoadBalls.PerformClick(), "Yes")
        Answer(Sub() Loto.LoadBankoBalls.PerformClick(), "Yes")
        Assert.Equal({3S, 4S, 44S, 64S}, Torba.Take(4))
        Assert.Equal({1S, 70S}, Banko.Take(2))
    End Sub
End Class
