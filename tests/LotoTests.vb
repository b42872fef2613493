''' <summary>
''' Tests the main window: the opening column, draws from the bag and bankers or from loaded groups,
''' the random ball, sorting, adding columns to ONNUMARA.LST, loading bankers, and opening the other
''' windows. Shown reads the ten number labels, and tests wait for Timer1 to stop before reading a
''' draw.
''' </summary>
Public Class LotoTests
    Inherits ProgramTest

    <Fact> Public Sub StartDrawsAnOpeningColumnOfTenDistinctBalls()
        Dim Column = Shown()
        Assert.Equal(10, Column.Distinct().Count())
        Assert.All(Column, Sub(Ball) Assert.InRange(Ball, 1S, 80S))
        ' Numara holds the shown balls from index 1 onward.
        Assert.Equal(Column, Numara.Skip(1))
        ' The clock label is filled in after start, so the test waits for it.
        WaitFor(Function() Loto.Label11.Text.Contains("Saat:"))
    End Sub

    ''' <summary>A bag of eight balls without ball 8 and two bankers: every column is those ten.</summary>
    <Fact> Public Sub ColumnFromBagAndBankersHoldsOnlyThemAndEveryBanker()
        ' Eight bag balls plus two bankers make exactly ten, so each draw must use all of them.
        Dim Bag As Short() = {3, 7, 11, 15, 19, 23, 27, 31}
        ChooseBag(Bag)
        ChooseBankers(50, 60)
        For Draw = 1 To 3
            Loto.Command1.PerformClick()
            WaitFor(Function() Not Loto.Timer1.Enabled)
            Assert.Equal(Bag.Concat({50S, 60S}), Shown().OrderBy(Function(b) b))
        Next
    End Sub

    ''' <summary>Bankers with no bag, then a bag of seven balls without ball 7 and two bankers.</summary>
    <Fact> Public Sub ColumnNeedsTenBallsInBagAndBankers()
        Dim Draw As Action = Sub()
                                 Press(Loto, Keys.F1)
                                 WaitFor(Function() Not Loto.Timer1.Enabled)
                             End Sub
        ChooseBankers(7)
        ' One banker with no bag is too few.
        Assert.Contains("En az 10 top", Assert.Single(Answer(Draw, "OK")))
        ChooseBag(1, 2, 3, 4, 5, 6, 10)
        ' Seven bag balls plus two bankers make nine, one short of ten.
        ChooseBankers(8, 9)
        Assert.Contains("En az 10 top", Assert.Single(Answer(Draw, "OK")))
    End Sub

    ''' <summary>Writes ONNUMARA.CFG: groups 1 to 6, 11 to 16 and 21 to 26 with the given limits.</summary>
    Private Shared Sub WriteGrouping(ByVal Min As Short(), ByVal Max As Short())
        ' Ballwin(0, g) holds group g's count and rows 1 to 6 hold its balls, while WinMin and
        ' WinMax index groups from 0.
        Dim Config As New ONN_Config_Structure
        Config.Initialize()
        Config.Version = "ONNCFG 1.0"
        For Group = 1 To 3
            Config.Ballwin(0, Group) = 6
            For Row = 1 To 6
                Config.Ballwin(Row, Group) = (Group - 1) * 10 + Row
            Next
            Config.WinMin(Group - 1) = Min(Group - 1)
            Config.WinMax(Group - 1) = Max(Group - 1)
        Next
        Dim File = FreeFile()
        ' The whole config is written as one random-access record the length of the structure.
        FileOpen(File, "ONNUMARA.CFG", OpenMode.Random, , , Len(Config))
        FilePut(File, Config, 1)
        FileClose(File)
    End Sub

    <Fact> Public Sub GroupColumnKeepsTheLoadedLimitsOrSaysNoneFits()
        WriteGrouping({2, 3, 1}, {4, 5, 6})
        Answer(Sub() Loto.mnuGuruplariYukle.PerformClick(), "Yes")
        ' RadioButton2 switches the draw to the loaded groups.
        Loto.RadioButton2.PerformClick()
        Loto.Command1.PerformClick()
        Dim Column = Shown()
        Assert.Equal(10, Column.Distinct().Count())
        Assert.InRange(Column.Count(Function(b) b <= 6), 2, 4)
        Assert.InRange(Column.Count(Function(b) b > 10 And b <= 16), 3, 5)
        Assert.InRange(Column.Count(Function(b) b > 20 And b <= 26), 1, 6)

        ' The three maxima add up to 9, one short of a column's ten, and the draw is expected to
        ' report that none fits.
        WriteGrouping({1, 1, 1}, {3, 3, 3})
        Answer(Sub() Loto.mnuGuruplariYukle.PerformClick(), "Yes")
        Dim Messages = Answer(Sub() Press(Loto, Keys.F1), "OK")
        Assert.Contains("uygun kombinasyon yok", Assert.Single(Messages))
        ' F6 then opens no dialog, so nothing is added.
        Assert.Empty(Answer(Sub() Press(Loto, Keys.F6)))
    End Sub

    <Fact> Public Sub RandomBallShowsOneBallInEverySlot()
        Loto.mnuRandomBall.PerformClick()
        Dim Column = Shown()
        Assert.Single(Column.Distinct())
        Assert.InRange(Column(0), 1S, 80S)
    End Sub

    <Fact> Public Sub SortPutsTheColumnInOrder()
        Dim Drawn = Shown()
        Press(Loto, Keys.F5)
        Assert.Equal(Drawn.OrderBy(Function(b) b), Shown())
    End Sub

    <Fact> Public Sub AddAppendsTheSortedColumnToTheList()
        Dim Drawn = Shown().OrderBy(Function(b) b).ToArray()
        Answer(Sub() Press(Loto, Keys.F6), "Yes", "OK")
        Dim Messages = Answer(Sub() Loto.mnuSaveColumn.PerformClick(), "Yes", "OK")
        ' F6 wrote record 1, so the menu item's save reports record 2, and both stored the column
        ' sorted.
        Assert.Contains("Kayıt Numarası= 2", Messages(1))
        Assert.Equal({Drawn, Drawn}, ReadList())
    End Sub

    <Fact> Public Sub BankersLoadFromTheFileAndLeaveTheBag()
        ChooseBag(5, 6, 7)
        ChooseBankers(7, 70)
        Press(Loto, Keys.F3)
        Dim Window = Opened(Of frmBanko)()
        Answer(Sub() Press(Window, Keys.F3), "Yes", "OK")
        Window.mnuSil.PerformClick()
        Window.Close()
        ' With the bankers cleared, 7 goes back into the bag, and loading the bankers takes it out
        ' again, leaving 5 and 6.
        ChooseBag(7)
        Answer(Sub() Loto.LoadBankoBalls.PerformClick(), "Yes")
        Assert.Equal({2S, 7S, 70S}, Banko.Take(3))
        Assert.Equal({2S, 5S, 6S}, Torba.Take(3))
    End Sub

    <Fact> Public Sub KeysAndMenusOpenTheOtherWindows()
        ' ListRnd needs at least ten balls, and the written list gives F9 a column to show.
        ChooseBag(1, 2, 3, 4, 5, 6, 7, 8, 9, 10)
        WriteList(New Short() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10})
        For Each Key In {Keys.F2, Keys.F3, Keys.F4, Keys.F9, Keys.F10}
            Press(Loto, Key)
        Next
        Loto.ListRnd.PerformClick()
        For Each Kind In {GetType(frmBalls), GetType(frmBanko), GetType(frmArbitGrp), GetType(frmComLst), GetType(frmHelp), GetType(frmRnd)}
            Assert.Single(Application.OpenForms.Cast(Of Form), Function(f) f.GetType() Is Kind AndAlso f.Visible)
        Next
        Assert.Contains("F10= Bilgi", Opened(Of frmHelp).Label5.Text)
        Dim Messages = Answer(Sub() Loto.ProgramMenuItem.PerformClick(), "OK")
        Assert.Contains("ON NUMARA", Assert.Single(Messages))
    End Sub
End Class
