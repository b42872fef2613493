''' <summary>
''' Tests the banker window (F3): function keys set how many entry boxes are shown, F1 applies their
''' values as bankers, and F3 and F2 save and load them.
''' </summary>
Public Class BankoTests
    Inherits ProgramTest

    <Fact> Public Sub FunctionKeysSetTheBoxesAndShowTheHelp()
        Press(Loto, Keys.F3)
        Dim Window = Opened(Of frmBanko)()
        Dim Boxes = Function() Enumerable.Range(0, 5).Count(Function(i) Window.Text1(i).Visible)
        ' F4 plus n shows n boxes, so F6 shows two, F9 five and F4 none.
        Press(Window, Keys.F6)
        Assert.Equal(2, Boxes())
        Press(Window, Keys.F9)
        Assert.Equal(5, Boxes())
        Press(Window, Keys.F4)
        Assert.Equal(0, Boxes())
        Assert.Contains("FONKSİYON TUŞLARI", Assert.Single(Answer(Sub() Press(Window, Keys.F10), "OK")))
        Assert.Contains("'BANKO TOP'", Assert.Single(Answer(Sub() Press(Window, Keys.F11), "OK")))
    End Sub

    <Fact> Public Sub ApplyDropsRepeatsAndBadEntriesAndTakesBankersOutOfTheBag()
        ChooseBag(5, 9, 30)
        Press(Loto, Keys.F3)
        Dim Window = Opened(Of frmBanko)()
        Press(Window, Keys.F9)
        Dim Entries = {"5", "5", "90", "17", "9"}
        For i = 0 To 4
            Window.Text1(i).Text = Entries(i)
        Next
        ' The entry of 90 is cleared as soon as it is typed.
        Assert.Equal("", Window.Text1(2).Text)
        Press(Window, Keys.F1)
        ' The repeated 5 is dropped and the entry order is kept; Banko(0) holds the count, three.
        Assert.Equal({3S, 5S, 17S, 9S}, Banko.Take(4))
        ' Bankers 5 and 9 leave the bag, which keeps only 30.
        Assert.Equal({1S, 30S}, Torba.Take(2))
        Assert.True(Window.Option4.Checked)
        ' The remaining entries move up into the first boxes.
        Assert.Equal({"5", "17", "9"}, Enumerable.Range(0, 3).Select(Function(i) Window.Text1(i).Text))
    End Sub

    <Fact> Public Sub SavedBankersLoadBackButNotFromAShortFile()
        ChooseBankers(12, 34)
        Press(Loto, Keys.F3)
        Dim Window = Opened(Of frmBanko)()
        Answer(Sub() Press(Window, Keys.F3), "Yes", "OK")
        Window.mnuSil.PerformClick()
        Assert.Equal(0S, Banko(0))
        Answer(Sub() Press(Window, Keys.F2), "Yes")
        Assert.Equal({2S, 12S, 34S}, Banko.Take(3))
        Assert.Equal("34", Window.Text1(1).Text)

        ' A count of 5 needs records up to 87; the saved file ends at record 84.
        Dim File = FreeFile()
        FileOpen(File, "ONNUMARA.DAT", OpenMode.Random, , , 2)
        FilePut(File, 5S, 82)
        FileClose(File)
        Dim Messages = Answer(Sub() Press(Window, Keys.F2), "Yes", "OK")
        Assert.Contains("dosyası bozuk", Messages(1))
        ' The refused load leaves the bankers from the earlier load unchanged.
        Assert.Equal({2S, 12S, 34S}, Banko.Take(3))
    End Sub
End Class
