Public Class LotoTests
    Inherits ProgramTest

    <Fact> Public Sub StartDrawsAnOpeningColumnOfTenDistinctBalls()
        Dim Column = Shown()
        Assert.Equal(10, Column.Distinct().Count())
        Assert.All(Column, Sub(Ball) Assert.InRange(Ball, 1S, 80S))
        Assert.Equal(Column, Numara.Skip(1))
        WaitFor(Function() Loto.Label11.Text.Contains("Saat:"))
    End Sub
End Class
