''' <summary>
''' Tests the grouping window, opened with F4 from the main window over a bag of balls 1 to 40,
''' where balls are clicked into one of three groups, each with a lowest and a highest count. The
''' window then draws, saves, loads, lists and prunes columns that keep those counts. The helpers
''' build each group the way a user would: choose the group first, then click its balls, then set
''' its limits.
''' </summary>
Public Class ArbitGrpTests
    Inherits ProgramTest

    Private ReadOnly Window As frmArbitGrp

    Public Sub New()
        ChooseBag(BallsFrom(1, 40))
        Press(Loto, Keys.F4)
        Window = Opened(Of frmArbitGrp)()
    End Sub

    ''' <summary>Makes the group active, clicks its balls into it and sets its limits.</summary>
    Private Sub MakeGroup(ByVal Number As Short, ByVal Min As String, ByVal Max As String, ByVal Balls As Short())
        ' Groups are numbered from 1, but the radio button and combo arrays start at 0. The radio
        ' is clicked before the balls because a ball joins whichever group is active.
        Window.Option1(Number - 1).PerformClick()
        For Each Ball In Balls
            Window.cmdBall(Ball).PerformClick()
        Next
        Window.Combo1(Number - 1).Text = Min
        Window.Combo2(Number - 1).Text = Max
    End Sub

    ''' <summary>Three groups of eight balls: 1-8 and 11-18 take 3 to 5, 21-28 takes 2 to 4.</summary>
    Private Sub MakeThreeGroups()
        MakeGroup(1, "3", "5", BallsFrom(1, 8))
        MakeGroup(2, "3", "5", BallsFrom(11, 18))
        MakeGroup(3, "2", "4", BallsFrom(21, 28))
    End Sub

    Private Shared Sub AssertKeepsTheGroups(ByVal Column As IEnumerable(Of Short))
        Assert.Equal(10, Column.Distinct().Count())
        Assert.InRange(Column.Count(Function(b) b >= 1 And b <= 8), 3, 5)
        Assert.InRange(Column.Count(Function(b) b >= 11 And b <= 18), 3, 5)
        Assert.InRange(Column.Count(Function(b) b >= 21 And b <= 28), 2, 4)
    End Sub

    Private Function Drawn() As Short()
        ' The label separates balls with " - " within a line and with line breaks between lines,
        ' and every piece must parse as a number.
        Return Window.lblDraw.Text.Split({" - ", vbCrLf}, StringSplitOptions.None).Select(Function(b) CShort(b)).ToArray()
    End Function

    <Fact> Public Sub BallsJoinTheActiveGroupOnceAndClearEmptiesOnlyIt()
        Assert.True(Window.Option1(0).Checked)
        ' Only balls in the bag are enabled, and ball 50 lies outside 1 to 40.
        Assert.False(Window.cmdBall(50).Enabled)
        MakeGroup(1, "", "", {1S, 2S, 3S})
        MakeGroup(2, "", "", {4S, 5S, 6S, 3S})
        ' Row 0 of BWin holds a group's count and rows 1 onward hold its balls. Ball 3 is already
        ' in group 1, so group 2 does not take it, and each group ends with three balls.
        Assert.Equal({3S, 1S, 2S, 3S}, Enumerable.Range(0, 4).Select(Function(Row) BWin(Row, 1)))
        Assert.Equal({3S, 4S, 5S, 6S}, Enumerable.Range(0, 4).Select(Function(Row) BWin(Row, 2)))
        Assert.Equal("04 05 06", Window.lblWindow(1).Text.Trim())
        Assert.True(Window.cmdBall(4).Font.Bold)
        ' F4 empties only the active group, here group 2 because its radio was clicked last. Ball
        ' 3 stays bold because group 1 still holds it.
        Press(Window, Keys.F4)
        Assert.Equal(0S, BWin(0, 2))
        Assert.Equal("", Window.lblWindow(1).Text)
        Assert.False(Window.cmdBall(4).Font.Bold)
        Assert.True(Window.cmdBall(3).Font.Bold)
    End Sub

    <Fact> Public Sub DrawKeepsEachGroupsLimitsInOrderOrSaysNoneFits()
        MakeThreeGroups()
        Press(Window, Keys.F9)
        Press(Window, Keys.F1)
        AssertKeepsTheGroups(Drawn())
        Assert.Equal(Drawn().OrderBy(Function(b) b), Drawn())

        ' A highest count of 2 below a lowest of 3 in groups 1 and 2 leaves no column that can
        ' keep the limits.
        Window.Combo2(0).Text = "2"
        Window.Combo2(1).Text = "2"
        Dim Messages = Answer(Sub() Press(Window, Keys.F1), "OK")
        Assert.Contains("uygun kombinasyon yok", Assert.Single(Messages))
        ' Answer gets no replies here, so an empty result means F7 opened no dialog after the
        ' failed draw.
        Assert.Empty(Answer(Sub() Press(Window, Keys.F7)))
    End Sub

    <Fact> Public Sub GroupingSavesAndLoadsBack()
        MakeThreeGroups()
        Answer(Sub() Press(Window, Keys.F3), "Yes", "OK")
        Assert.Equal(1040, FileLen("ONNUMARA.CFG"))
        ' Group 3 is active now, so F4 clears it, and group 1's lowest count is also changed.
        ' Loading with F2 must restore both.
        Press(Window, Keys.F4)
        Window.Combo1(0).Text = "9"
        Answer(Sub() Press(Window, Keys.F2), "Yes")
        Assert.Equal(BallsFrom(21, 28), Enumerable.Range(1, 8).Select(Function(Row) BWin(Row, 3)))
        Assert.Equal("21 22 23 24 25 26 27 28", Window.lblWindow(2).Text.Trim())
        Assert.Equal("3", Window.Combo1(0).Text)
        Assert.Equal("4", Window.Combo2(2).Text)
    End Sub

    <Fact> Public Sub DrawnColumnIsAddedToTheList()
        MakeThreeGroups()
        Press(Window, Keys.F1)
        Dim Column = Drawn().OrderBy(Function(b) b).ToArray()
        Answer(Sub() Press(Window, Keys.F7), "Yes", "OK")
        Assert.Equal(Column, Assert.Single(ReadList()))
    End Sub

    <Fact> Public Sub NewListNeedsTwentyTwoGroupedBallsThenWritesTheColumnsAsked()
        ' A single group of eight balls is below the needed total, so F5 only shows a message;
        ' three groups make 24.
        MakeGroup(1, "3", "5", BallsFrom(1, 8))
        Dim Messages = Answer(Sub() Press(Window, Keys.F5), "OK")
        Assert.Contains("en az 22 topun", Assert.Single(Messages))
        MakeGroup(2, "3", "5", BallsFrom(11, 18))
        MakeGroup(3, "2", "4", BallsFrom(21, 28))
        Answer(Sub() Press(Window, Keys.F5), "Yes")
        ' Later runs reuse this frmKombin reference, so the test relies on F5 showing this same
        ' window again.
        Dim Combinator = Opened(Of frmKombin)()
        Combinator.Text1.Text = "20"
        Combinator.Command1.PerformClick()
        WaitFor(Function() Not Combinator.Timer1.Enabled)
        Dim List = ReadList()
        Assert.Equal(20, List.Count)
        Assert.All(List, AddressOf AssertKeepsTheGroups)

        ' A second list replaces the first, which is kept in ONNUMARA.OLD; İptal stops it.
        Answer(Sub() Press(Window, Keys.F5), "Yes")
        Combinator.Text1.Text = "100000"
        Combinator.Command1.PerformClick()
        ' Records are 22 bytes long, so this waits until at least five columns are written before
        ' stopping.
        WaitFor(Function() File.Exists("ONNUMARA.LST") AndAlso FileLen("ONNUMARA.LST") >= 5 * 22)
        Combinator.Command2.PerformClick()
        Assert.False(Combinator.Timer1.Enabled)
        Assert.Equal("Kapat", Combinator.Command2.Text)
        ' The number of columns written before the stop takes effect varies, so only a range is
        ' checked.
        Assert.InRange(ReadList().Count, 5, 1000)
        Assert.Equal(20 * 22, FileLen("ONNUMARA.OLD"))

        ' A list whose limits can't make ten stops at once and leaves no column to add.
        Window.Combo2(0).Text = "2"
        Window.Combo2(1).Text = "2"
        Answer(Sub() Press(Window, Keys.F5), "Yes")
        Combinator.Command1.PerformClick()
        WaitFor(Function() Not Combinator.Timer1.Enabled)
        Assert.Empty(Answer(Sub() Press(Window, Keys.F7)))
    End Sub

    <Fact> Public Sub PruneRemovesTheColumnsThatBreakTheGroups()
        MakeGroup(1, "2", "3", BallsFrom(1, 12))
        MakeGroup(2, "2", "3", BallsFrom(21, 32))
        ' Only this column has two or three balls in both 1-12 and 21-32. The second has four in
        ' 1-12, and the third has only one.
        Dim Keeps As Short() = {1, 2, 21, 22, 41, 42, 43, 44, 45, 46}
        WriteList(Keeps, New Short() {1, 2, 3, 4, 21, 22, 41, 42, 43, 44}, New Short() {1, 21, 22, 41, 42, 43, 44, 45, 46, 47})
        Dim Messages = Answer(Sub() Press(Window, Keys.F8), "Yes", "OK")
        Assert.Contains("1 uygun kolon", Messages(1))
        Assert.Equal(Keeps, Assert.Single(ReadList()))
    End Sub

    <Fact> Public Sub HelpKeysShowTheirBoxes()
        Assert.Contains("F1= Yeni Kolon", Assert.Single(Answer(Sub() Press(Window, Keys.F10), "OK")))
        Assert.Contains("Keyfi Guruplama", Assert.Single(Answer(Sub() Press(Window, Keys.F11), "OK")))
        Assert.Contains("DERLEME", Assert.Single(Answer(Sub() Press(Window, Keys.F12), "OK")))
    End Sub
End Class
