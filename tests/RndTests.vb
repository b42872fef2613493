Public Class RndTests
    Inherits ProgramTest

    <Fact> Public Sub NewListHoldsTheColumnsAskedFromBagAndBankers()
        Dim Bag = BallsFrom(1, 20)
        ChooseBag(Bag)
        ChooseBankers(30, 31)
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        Window.Text1.Text = "25"
        Dim Messages = Answer(Sub() Window.Command1.PerformClick(), "OK")
        Assert.Contains("25 kolon", Assert.Single(Messages))
        Dim List = ReadList()
        Assert.Equal(25, List.Count)
        Assert.All(List, Sub(Column)
                             Assert.Equal(Column.Distinct().OrderBy(Function(b) b), Column)
                             Assert.Equal(10, Column.Length)
                             Assert.Subset(New HashSet(Of Short)(Bag.Concat({30S, 31S})), New HashSet(Of Short)(Column))
                             Assert.Contains(30S, Column)
                             Assert.Contains(31S, Column)
                         End Sub)
        Assert.True(Opened(Of frmComLst).Visible)
    End Sub

    <Fact> Public Sub AppendingAddsAfterTheListWithinTheLimit()
        ChooseBag(BallsFrom(1, 20))
        Dim First = BallsFrom(41, 50)
        WriteList(First, First, First)
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        Raise(Window, "OnActivated")
        WaitFor(Function() Window.Option2.Checked)
        Assert.Equal("32764", Window.Text1.Text)
        Window.Text1.Text = "32765"
        Assert.Contains("En çok 32764 kolon", Assert.Single(Answer(Sub() Window.Command1.PerformClick(), "OK")))
        Window.Text1.Text = "4"
        Answer(Sub() Window.Command1.PerformClick(), "OK")
        Dim List = ReadList()
        Assert.Equal(7, List.Count)
        Assert.Equal(First, List(2))
        Assert.All(List.Skip(3), Sub(Column) Assert.All(Column, Sub(Ball) Assert.InRange(Ball, 1S, 20S)))
    End Sub

    <Fact> Public Sub CountsOutsideTheLimitsAreRefused()
        Assert.Contains("En az 10 top", Assert.Single(Answer(Sub() Loto.ListRnd.PerformClick(), "OK")))
        ChooseBag(BallsFrom(1, 10))
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        Window.Text1.Text = "0"
        Assert.Contains("En az 1 ve en çok 32767", Assert.Single(Answer(Sub() Press(Window, Keys.F1), "OK")))
        Assert.False(File.Exists("ONNUMARA.LST"))
    End Sub
End Class
