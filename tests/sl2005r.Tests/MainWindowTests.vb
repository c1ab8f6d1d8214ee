''' <summary>
''' Drives the main window frmLoto through its buttons, function keys and menu. The tests check the
''' shared Numara, Bag and Banko arrays, the ball labels and caption, and the files the window reads
''' and writes. The drawn balls appear on timers, so the tests use WaitFor until Timer6 stops and
''' the sixth label shows before reading the labels. Message boxes are answered through Answer, and
''' their texts are compared.
''' </summary>
Public Class MainWindowTests
    Inherits ProgramTest

    Private Shared Function Labels(ByVal Main As frmLoto) As String()
        ' The six ball labels in draw order, which line up with Numara(1) to Numara(6).
        Return {Main.Label1_1.Text, Main.Label1_2.Text, Main.Label1_3.Text, Main.Label1_4.Text, Main.Label1_5.Text, Main.Label1_6.Text}
    End Function

    <Fact> Public Sub StartShowsTheClockBannerAndTheSavedPosition()
        ' Exit's layout: two Single records, top then left, in twips (15 to a pixel at 96 DPI).
        FileOpen(1, "SL2005.CFG", OpenMode.Random, , , 4)
        FilePut(1, 1500.0!, 1)
        FilePut(1, 3000.0!, 2)
        FileClose(1)
        Dim Main As frmLoto = StartProgram()
        ' 1500 twips divided by 15 is 100 pixels, and 3000 is 200, so these checks expect a 96 DPI
        ' screen.
        Assert.Equal(100, Main.Top)
        Assert.Equal(200, Main.Left)
        Assert.Equal({"File", "Bag", "Banko", "List", "Help"}, Main.MainMenu1.Items.Cast(Of ToolStripItem).Select(Function(Item) Item.Text))
        Dim Start As Integer = Main.Picture3.Left
        ' The clock label gains text and the banner picture moves only once the window's timers
        ' have run.
        WaitFor(Function() Main.Label2.Text <> "" And Main.Picture3.Left <> Start)
        Assert.Equal(Today, CDate(Main.Label2.Text))
        Assert.Equal(Main.Picture3.Left, Main.Picture4.Left)
    End Sub

    <Fact> Public Sub DrawFromTheBagHoldsTheBankoAndBagBalls()
        Bag(0) = 7 : Array.Copy(New Short() {3, 8, 14, 22, 31, 40, 47}, 0, Bag, 1, 7)
        Banko(0) = 1 : Banko(1) = 5
        Dim Main As frmLoto = StartProgram()
        Main.Command1.PerformClick()
        Dim Drawn As Short() = Numara.Skip(1).ToArray()
        Assert.Equal(6, Drawn.Distinct().Count())
        ' With one banko ball, place 1 is always 5, since GetRandomSelectedBalls returns Banko(n)
        ' for any n up to Banko(0).
        Assert.Equal(5, Drawn(0))
        ' The other five places are drawn from the seven bag balls only.
        Assert.All(Drawn.Skip(1), Sub(Ball) Assert.Contains(Ball, Bag.Skip(1).Take(7)))
        WaitFor(Function() Not Main.Timer6.Enabled And Main.Label1_6.Visible)
        Assert.Equal(Drawn.Select(Function(Ball) CStr(Ball)), Labels(Main))
    End Sub

    <Fact> Public Sub NumberSortSortsTheDrawAndTheShownBalls()
        Dim Main As frmLoto = StartProgram()
        Main.Command1.PerformClick()
        WaitFor(Function() Not Main.Timer6.Enabled And Main.Label1_6.Visible)
        ' Clicking Check1 after the draw sorts both Numara and the labels.
        ClickOn(Main.Check1)
        Dim Sorted = Numara.Skip(1).OrderBy(Function(Ball) Ball).ToArray()
        Assert.Equal(Sorted, Numara.Skip(1))
        Assert.Equal(Sorted.Select(Function(Ball) CStr(Ball)), Labels(Main))
        ' An empty bag draws from all 49 balls.
        Main.Command1.PerformClick()
        Assert.Equal(6, Numara.Skip(1).Distinct().Count())
        Assert.All(Numara.Skip(1), Sub(Ball) Assert.InRange(Ball, 1S, 49S))
        ' With Check1 still checked, the next draw comes out sorted at once.
        Assert.Equal(Numara.Skip(1).OrderBy(Function(Ball) Ball), Numara.Skip(1))
    End Sub

    <Fact> Public Sub DrawRefusesFewerThanSixBalls()
        Bag(0) = 4 : Array.Copy(New Short() {3, 8, 14, 22}, 0, Bag, 1, 4)
        Banko(0) = 1 : Banko(1) = 5
        Dim Main As frmLoto = StartProgram()
        ' Four bag balls plus one banko ball make five, fewer than six. So the draw is refused,
        ' and Numara(1) keeps the 0 that ProgramTest set.
        Assert.Equal({"You must select 6 balls at least!"}, Answer(Sub() Main.Command1.PerformClick(), "OK"))
        Assert.Equal(0, Numara(1))
    End Sub

    <Fact> Public Sub DrawFromTheListShowsARecordOfIt()
        WriteList("SKORLOTO.LST", {1, 2, 3, 4, 5, 6}, {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim Main As frmLoto = StartProgram()
        Main.Option2.Checked = True
        Main.Command1.PerformClick()
        ' The records start at 1, 7 and 13, that is 6r - 5, so (first ball + 5) \ 6 gives the
        ' record: 7 gives 12 \ 6 = 2.
        Dim Record As Integer = (Numara(1) + 5) \ 6
        Assert.Equal(" SKORLOTO.LST  Record = " & Record & " [ 3 ]", Main.Text)
        Assert.Equal(ReadList("SKORLOTO.LST")(Record - 1), Numara.Skip(1))
        Assert.Equal(Numara.Skip(1).Select(Function(Ball) CStr(Ball)), Labels(Main))
    End Sub

    <Fact> Public Sub DrawFromAMissingOrEmptyListIsReported()
        Dim Main As frmLoto = StartProgram()
        Main.Option2.Checked = True
        Assert.Equal({"Combination list file could not be found !"}, Answer(Sub() Main.Command1.PerformClick(), "OK"))
        ' After the missing-file message the window falls back to Option1.
        Assert.True(Main.Option1.Checked)
        File.WriteAllBytes("SKORLOTO.LST", {})
        Main.Option2.Checked = True
        Assert.Equal({"There is no any records in the combination list file !"}, Answer(Sub() Main.Command1.PerformClick(), "OK"))
    End Sub

    <Fact> Public Sub F1AppendsTheDrawToTheRndFile()
        Dim Main As frmLoto = StartProgram()
        Press(Main, Keys.F1)
        ' F1 before any draw writes no file.
        Assert.False(File.Exists("SKORLOTO.RND"))
        Main.Command1.PerformClick()
        Press(Main, Keys.F1)
        Dim First = Numara.Skip(1).ToArray()
        Main.Command1.PerformClick()
        Press(Main, Keys.F1)
        Assert.Equal(" SKORLOTO.RND Record No= 2", Main.Text)
        Dim Saved = ReadList("SKORLOTO.RND")
        ' Record 1 holds the first draw with its balls in ascending order. Record 2 holds the
        ' second draw as Numara holds it after F1.
        Assert.Equal(First.OrderBy(Function(Ball) Ball), Saved(0))
        Assert.Equal(Numara.Skip(1), Saved(1))
    End Sub

    <Fact> Public Sub F3RenamesTheRndFileAndKeepsTheOldList()
        WriteList("SKORLOTO.LST", {1, 2, 3, 4, 5, 6})
        WriteList("SKORLOTO.RND", {7, 8, 9, 10, 11, 12}, {13, 14, 15, 16, 17, 18})
        Dim Main As frmLoto = StartProgram()
        ' The second message is the result: the two RND records have become the list. The earlier
        ' one-record list is kept as SKORLOTO.OLD.
        Assert.Equal(" 2 combinations have been saved into 'SKORLOTO.LST' file.", Answer(Sub() Press(Main, Keys.F3), "Yes", "OK")(1))
        Assert.False(File.Exists("SKORLOTO.RND"))
        Assert.Equal(2, ReadList("SKORLOTO.LST").Count)
        Assert.Equal(New Short() {1, 2, 3, 4, 5, 6}, ReadList("SKORLOTO.OLD").Single())
        ' A copy that fails, here onto a locked list, reports it and keeps the .RND file.
        WriteList("SKORLOTO.RND", {19, 20, 21, 22, 23, 24})
        ' A stream opened with FileShare.None keeps the list locked, so the copy made by F3 cannot
        ' write it.
        Using Lock As New FileStream("SKORLOTO.LST", FileMode.Open, FileAccess.Read, FileShare.None)
            Assert.DoesNotContain("saved", Answer(Sub() Press(Main, Keys.F3), "Yes", "OK")(1))
        End Using
        Assert.Equal(New Short() {19, 20, 21, 22, 23, 24}, ReadList("SKORLOTO.RND").Single())
        Assert.Equal(2, ReadList("SKORLOTO.LST").Count)
    End Sub

    <Fact> Public Sub F4DeletesTheRndFileAfterYes()
        WriteList("SKORLOTO.RND", {7, 8, 9, 10, 11, 12})
        Dim Main As frmLoto = StartProgram()
        Answer(Sub() Press(Main, Keys.F4), "No")
        Assert.True(File.Exists("SKORLOTO.RND"))
        ' Answering No kept the file. After Yes, the second message confirms the deletion.
        Assert.Equal("SKORLOTO.RND file has been deleted.", Answer(Sub() Press(Main, Keys.F4), "Yes", "OK")(1))
        Assert.False(File.Exists("SKORLOTO.RND"))
    End Sub

    <Fact> Public Sub F6AndF8LoadTheBagAndTheBankoFromTheDatFile()
        ' Records 1.. the bag (count, balls, zeros to record 50), records 51.. the banko.
        WriteDat(New Short() {7, 3, 8, 14, 22, 31, 40, 47}.Concat(Enumerable.Repeat(0S, 42)).Concat({2S, 14S, 40S}))
        Dim Main As frmLoto = StartProgram()
        Answer(Sub() Press(Main, Keys.F6), "Yes")
        Assert.Equal(New Short() {7, 3, 8, 14, 22, 31, 40, 47}, Bag.Take(8))
        Answer(Sub() Press(Main, Keys.F8), "Yes")
        Assert.Equal(New Short() {2, 14, 40}, Banko.Take(3))
        ' F8 takes the banko balls 14 and 40 out of the seven bag balls, which leaves five.
        Assert.Equal(New Short() {5, 3, 8, 22, 31, 47}, Bag.Take(6))
    End Sub

    <Fact> Public Sub F9ListsEightSortedDrawsAndWritesThem()
        Dim Main As frmLoto = StartProgram()
        Press(Main, Keys.F9)
        Dim List As frmList = Shown(Of frmList)()
        ' The page is read only after Timer1 has stopped.
        WaitFor(Function() Not List.Timer1.Enabled)
        Dim Page As String = List.Label2.Text
        Dim Lines = Page.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(8, Lines.Length)
        For Line As Integer = 1 To 8
            Assert.StartsWith(" Draw " & Line & " - ", Lines(Line - 1))
            ' Substring(10) skips the prefix, e.g. " Draw 1 - ", which is ten characters for the
            ' one-digit draw numbers 1 to 8.
            Dim Balls = Lines(Line - 1).Substring(10).Split({" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(Ball) CInt(Ball)).ToArray()
            Assert.Equal(6, Balls.Distinct().Count())
            Assert.Equal(Balls.OrderBy(Function(Ball) Ball), Balls)
        Next
        ' Space brings up a new page of eight draws.
        Press(List, Keys.Space)
        WaitFor(Function() Not List.Timer1.Enabled)
        Assert.NotEqual(Page, List.Label2.Text)
        Answer(Sub() Press(List, Keys.F1), "OK")
        ' The text file starts with the title and ends with the page last shown.
        Assert.EndsWith(List.Label2.Text, File.ReadAllText("SKORLOTO.TXT"))
        Assert.StartsWith("< SKORLOTO 2005.NET Randomizer >", File.ReadAllText("SKORLOTO.TXT"))
        Press(List, Keys.Escape)
        Assert.Empty(Application.OpenForms.OfType(Of frmList))
    End Sub

    <Fact> Public Sub F10AndAboutShowTheirMessages()
        Dim Main As frmLoto = StartProgram()
        Assert.StartsWith("FUNCTION KEYS : ", Answer(Sub() Press(Main, Keys.F10), "OK").Single())
        ' The About item is reached through its menu entry, and its message is checked like that
        ' of F10.
        Assert.StartsWith("'SKORLOTO 2005.NET Randomizer' is", Answer(Sub() Main.mnuAbout.PerformClick(), "OK").Single())
    End Sub
End Class
