''' <summary>
''' Tests the list window, opened with F9, over lists written straight to ONNUMARA.LST. It covers
''' paging, deleting and pruning columns, and writing a chosen range to a text file or to the
''' printer through frmCLPrint.
''' </summary>
Public Class ComLstTests
    Inherits ProgramTest

    ''' <summary>Column i of the list holds i to i + 9.</summary>
    Private Shared Function Columns(ByVal Count As Short) As Short()()
        Return Enumerable.Range(1, Count).Select(Function(i) BallsFrom(i, i + 9)).ToArray()
    End Function

    Private Function OpenList(ByVal ParamArray List As Short()()) As frmComLst
        WriteList(List)
        Press(Loto, Keys.F9)
        Return Opened(Of frmComLst)()
    End Function

    Private Shared Function FirstRow(ByVal Window As frmComLst) As String
        Return Window.Label1.Text.Split(vbCr)(0)
    End Function

    <Fact> Public Sub KeysAndClicksPageThroughTheList()
        Dim Window = OpenList(Columns(60))
        ' Each row shows a column's balls and their sum (1 + 2 + … + 10 = 55), and a page holds 25
        ' rows.
        Assert.Equal("Kolon - 01 :  01, 02, 03, 04, 05, 06, 07, 08, 09, 10  [ 55 ]", FirstRow(Window))
        Assert.Equal(25, Window.Label1.Text.Split(vbLf).Count(Function(Line) Line.StartsWith("Kolon")))
        Dim Steps = {Keys.PageDown, Keys.End, Keys.Up, Keys.Home, Keys.Down, Keys.PageUp}
        ' With 60 columns, End shows the last 25 rows starting at 36, and PageUp from row 02 stops
        ' at 01.
        Dim Tops = {"26", "36", "35", "01", "02", "01"}
        For i = 0 To Steps.Length - 1
            Press(Window, Steps(i))
            Assert.StartsWith("Kolon - " & Tops(i) & " ", FirstRow(Window))
        Next
        ' A click on the label pages down, as PageDown does.
        Raise(Window.Label1, "OnClick")
        Assert.StartsWith("Kolon - 26 ", FirstRow(Window))
        Assert.Equal(" Kombinasyon Listesi - Sayfa 2", Window.Text)
    End Sub

    <Fact> Public Sub DeletesOneColumnOrTheWholeList()
        Dim List = Columns(5)
        Dim Window = OpenList(List)
        ' Numbers outside 1 to 5 delete nothing.
        Answer(Sub() Press(Window, Keys.F3), "9")
        Answer(Sub() Press(Window, Keys.F3), "-3")
        Assert.Equal(5, ReadList().Count)
        Answer(Sub() Press(Window, Keys.F3), "3")
        Assert.Equal({List(0), List(1), List(3), List(4)}, ReadList())
        ' The view moves to the deleted position, which now shows the column that was fourth.
        Assert.StartsWith("Kolon - 3 :  04", FirstRow(Window))
        Answer(Sub() Press(Window, Keys.F4), "Yes", "OK")
        Assert.False(File.Exists("ONNUMARA.LST"))
        ' The whole list's four 22-byte records remain in ONNUMARA.OLD.
        Assert.Equal(4 * 22, FileLen("ONNUMARA.OLD"))
    End Sub

    <Fact> Public Sub PrunesColumnsHoldingAnyOrNoneOfTheNumbers()
        Dim List = Columns(60)
        Dim Window = OpenList(List)
        Dim Messages = Answer(Sub() Press(Window, Keys.F5), "5,12", "Yes")
        Assert.Contains("'5,12' numaralı topların yer aldığı", Messages(1))
        ' Columns 1 to 5 hold 5 and columns 3 to 12 hold 12, so the first twelve go.
        Assert.Equal(List.Skip(12), ReadList())
        ' F6 keeps only columns holding 60 or 61, which are the ones starting at 51 or later.
        Answer(Sub() Press(Window, Keys.F6), "60,61", "Yes")
        Assert.Equal(List.Skip(50), ReadList())
        Assert.StartsWith("Kolon - 01 :  51", FirstRow(Window))
    End Sub

    <Fact> Public Sub DeletesIdenticalThenSimilarColumns()
        Dim A = BallsFrom(1, 10)
        Dim B As Short() = {1, 2, 3, 4, 5, 6, 7, 8, 20, 21}
        Dim D = BallsFrom(30, 39)
        ' The reversed copy holds the same balls as A, so F8 treats it as identical to A.
        Dim Window = OpenList(A, B, A.Reverse().ToArray(), D)
        Dim Original = File.ReadAllBytes("ONNUMARA.LST")
        Answer(Sub() Press(Window, Keys.F8), "Yes")
        Assert.Equal({A, B, D}, ReadList())
        Assert.Equal(Original, File.ReadAllBytes("ONNUMARA.OLD"))
        ' B shares eight balls with A and comes after it, so F7 with 8 removes B.
        Answer(Sub() Press(Window, Keys.F7), "8", "Yes")
        Assert.Equal({A, D}, ReadList())
    End Sub

    Private Function OpenPrinting(ByVal Key As Keys) As frmCLPrint
        Press(OpenList(Columns(60)), Key)
        Return Opened(Of frmCLPrint)()
    End Function

    ''' <summary>A range of 599 columns makes ONNUMARA.TXT longer than 32767 bytes.</summary>
    <Fact> Public Sub WritesTheChosenRangeToTheTextFile()
        Press(OpenList(Columns(600)), Keys.F1)
        Dim Window = Opened(Of frmCLPrint)()
        ' The stop box starts at the list's length.
        Assert.Equal("600", Window.Text2.Text)
        Window.Text1.Text = "2"
        Dim Messages = Answer(Sub() Press(Window, Keys.F1), "Yes", "OK")
        Dim Lines = File.ReadAllLines("ONNUMARA.TXT")
        Assert.Equal("Kolon 002 - 02, 03, 04, 05, 06, 07, 08, 09, 10, 11  [065]", Lines(3))
        Assert.Equal("Kolon 003 - 03, 04, 05, 06, 07, 08, 09, 10, 11, 12  [075]", Lines(4))
        ' Columns 2 to 600 make 599.
        Assert.Equal("< Toplam 599 kolon. >", Lines.Last())
        Assert.Contains(" " & FileLen("ONNUMARA.TXT") & " byte", Messages(1))
    End Sub

    <Fact> Public Sub PrintsTheChosenRangeOnThePrinter()
        Dim Window = OpenPrinting(Keys.F2)
        Dim Pages As New List(Of Boolean)
        ' This handler is added after the program's own, so it reads HasMorePages as the program
        ' set it for each page.
        AddHandler Window.PrintDocument1.PrintPage, Sub(sender, e) Pages.Add(e.HasMorePages)
        Dim Messages = Answer(Sub() Press(Window, Keys.F1), "Yes", "OK")
        Assert.Equal(2, Messages.Count)
        ' Sixty columns take two pages.
        Assert.Equal({True, False}, Pages)
    End Sub

    <Fact> Public Sub RefusesAStartOrStopOutsideTheList()
        Dim Window = OpenPrinting(Keys.F1)
        Window.Text1.Text = "0"
        Assert.Contains("Başlangıç numarası GEÇERSİZ", Answer(Sub() Press(Window, Keys.F1), "Yes", "OK")(1))
        Window.Text1.Text = "5"
        Window.Text2.Text = "3"
        Assert.Contains("Bitiş Numarası GEÇERSİZ", Answer(Sub() Press(Window, Keys.F1), "Yes", "OK")(1))
        ' Neither refused range writes the file.
        Assert.False(File.Exists("ONNUMARA.TXT"))
    End Sub
End Class
