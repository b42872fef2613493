''' <summary>
''' Tests frmRnd, opened from the ListRnd menu, which writes a chosen number of random columns from
''' the bag and bankers to ONNUMARA.LST, either as a new list or appended.
''' </summary>
Public Class RndTests
    Inherits ProgramTest

    <Fact> Public Sub NewListHoldsTheColumnsAskedFromBagAndBankers()
        Dim Bag = BallsFrom(1, 8)
        ChooseBag(Bag)
        ChooseBankers(30, 31)
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        Window.Text1.Text = "25"
        Dim Messages = Answer(Sub() Window.Command1.PerformClick(), "OK")
        Assert.Contains("25 kolon", Assert.Single(Messages))
        Dim List = ReadList()
        Assert.Equal(25, List.Count)
        ' Eight bag balls plus two bankers make exactly ten, so every column is the same, stored
        ' in ascending order.
        Assert.All(List, Sub(Column) Assert.Equal(Bag.Concat({30S, 31S}), Column))
        Assert.True(Opened(Of frmComLst).Visible)
    End Sub

    <Fact> Public Sub AppendingAddsAfterTheListWithinTheLimit()
        ChooseBag(BallsFrom(1, 10))
        Dim First = BallsFrom(41, 50)
        WriteList(First, First, First)
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        ' Activation selects appending and fills in the room left: 32767 less the three columns
        ' already listed, 32764.
        Raise(Window, "OnActivated")
        WaitFor(Function() Window.Option2.Checked)
        Assert.Equal("32764", Window.Text1.Text)
        Window.Text1.Text = "32765"
        Assert.Contains("En çok 32764 kolon", Assert.Single(Answer(Sub() Window.Command1.PerformClick(), "OK")))
        Window.Text1.Text = "4"
        Answer(Sub() Window.Command1.PerformClick(), "OK")
        Dim List = ReadList()
        Assert.Equal(7, List.Count)
        ' The three earlier columns stay first and the four new ones follow.
        Assert.Equal(First, List(2))
        Assert.All(List.Skip(3), Sub(Column) Assert.Equal(BallsFrom(1, 10), Column))
    End Sub

    <Fact> Public Sub CountsOutsideTheLimitsAreRefused()
        Assert.Contains("En az 10 top", Assert.Single(Answer(Sub() Loto.ListRnd.PerformClick(), "OK")))
        ChooseBag(BallsFrom(1, 10))
        Loto.ListRnd.PerformClick()
        Dim Window = Opened(Of frmRnd)()
        Window.Text1.Text = "0"
        ' F1 also runs the count check, and a count of 0 is refused before any file is written.
        Assert.Contains("En az 1 ve en çok 32767", Assert.Single(Answer(Sub() Press(Window, Keys.F1), "OK")))
        Assert.False(File.Exists("ONNUMARA.LST"))
    End Sub
End Class
