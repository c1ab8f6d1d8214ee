''' <summary>
''' Tests the two list windows: frmComLst for SKORLOTO.LST, opened by F12, and frmRndLst for
''' SKORLOTO.RND, opened by F2. It also tests the print dialogs they open, and each theory runs its
''' case for both lists. The Write path is checked in SKORLOTO.TXT. The Print path goes through a
''' preview controller, whose page images are scanned for bands of text.
''' </summary>
Public Class ListTests
    Inherits ProgramTest

    ''' <summary>
    ''' Sixty draws of 1 to 5 plus a sixth ball of N Mod 43 + 6. For example, N = 7 gives 13 and N =
    ''' 60 gives 23, so the sixth ball stays between 6 and 48 and never repeats one of the first
    ''' five.
    ''' </summary>
    Private Shared ReadOnly Draws As Short()() = Enumerable.Range(1, 60).Select(Function(N) New Short() {1, 2, 3, 4, 5, CShort(N Mod 43 + 6)}).ToArray()

    ''' <summary>
    ''' Opens the list by its key, presses Write (or Print) and works the dialog that opens.
    ''' </summary>
    Private Function ThroughDialog(ByVal Key As Keys, ByVal Write As Boolean, ByVal Work As Action(Of Form)) As frmComLst
        Press(StartProgram(), Key)
        Dim List As frmComLst = Application.OpenForms.OfType(Of frmComLst).Single()
        ' Command2 is Write and Command1 is Print, matching KLTDY being True only when the sender
        ' is Command2.
        Dim Command As Button = If(Write, List.Command2, List.Command1)
        ' ShowDialog blocks until the dialog closes, so Work reaches the dialog through Answer's
        ' timer.
        Answer(Sub() Command.PerformClick(), Work)
        Return List
    End Function

    <Fact> Public Sub EachListShowsEveryRecordOfItsFile()
        Dim Main As frmLoto = StartProgram()
        ' A missing LST file and an empty one each give their own message, and F2 with no RND file
        ' gives a third.
        Assert.Equal({"Combination list file 'SKORLOTO.LST' could not be found !"}, Answer(Sub() Press(Main, Keys.F12), "OK"))
        File.WriteAllBytes("SKORLOTO.LST", {})
        Assert.Equal({"Combination list file 'SKORLOTO.LST' is empty !"}, Answer(Sub() Press(Main, Keys.F12), "OK"))
        Assert.Equal({"There is no any random combination records to be listed !"}, Answer(Sub() Press(Main, Keys.F2), "OK"))
        WriteList("SKORLOTO.LST", Draws)
        WriteList("SKORLOTO.RND", Draws.Take(3).ToArray())
        Press(Main, Keys.F12)
        Dim Combinations As frmComLst = Shown(Of frmComLst)()
        Assert.Equal(60, Combinations.List1.Items.Count)
        ' For record 7, the number is padded to two digits because the last record, 60, has two.
        ' The sixth ball is 7 Mod 43 + 6 = 13, and the sum 1+2+3+4+5+13 = 28 is shown as 028.
        Assert.Equal("Draw 07  -  01   02   03   04   05   13   [ 028 ]", Combinations.List1.Items(6))
        Press(Combinations, Keys.Escape)
        Press(Main, Keys.F2)
        Dim Random As frmRndLst = Shown(Of frmRndLst)()
        ' With three records the padding is one digit. The sixth balls are 7, 8 and 9, giving sums
        ' of 22, 23 and 24.
        Assert.Equal({"Draw 1  -  01   02   03   04   05   07   [ 022 ]", "Draw 2  -  01   02   03   04   05   08   [ 023 ]", "Draw 3  -  01   02   03   04   05   09   [ 024 ]"}, Random.List1.Items.Cast(Of String))
    End Sub

    <Theory, InlineData(Keys.F12, "SKORLOTO.LST", "6/49 Combination List [ "), InlineData(Keys.F2, "SKORLOTO.RND", "6/49 Random Combinations List [ ")>
    Public Sub WriteMakesTheTextFileOfTheChosenRecords(ByVal Key As Keys, ByVal ListFile As String, ByVal Title As String)
        WriteList(ListFile, Draws)
        ThroughDialog(Key, True,
            Sub(Dialog)
                Assert.Equal("Write", Dialog.Controls("Command1").Text)
                ' The range 5 to 9 selects five records.
                Dialog.Controls("Text1").Text = "5"
                Dialog.Controls("Text2").Text = "9"
                Answer(Sub() CType(Dialog.Controls("Command1"), Button).PerformClick(), "Yes", "OK")
                Dialog.Close()
            End Sub)
        Dim Lines As String() = File.ReadAllText("SKORLOTO.TXT").Split({vbCrLf}, StringSplitOptions.None)
        Assert.StartsWith("< SKORLOTO 2005 Randomizer >", Lines(0))
        Assert.StartsWith(Title, Lines(1))
        Assert.Equal("", Lines(2))
        ' The text file uses its own layout: commas, no padding of the record number, and no
        ' spaces inside the brackets. Record 5 has a sixth ball of 11 and a sum of 26.
        Assert.Matches("^Draw 5 - 01, 02, 03, 04, 05, 11  \[026\]$", Lines(3))
        Assert.Equal(5, Lines.Count(Function(Line) Line.StartsWith("Draw ")))
        Assert.Equal({"", "< Total 5 combinations. >", ""}, Lines.Skip(8))
    End Sub

    <Theory, InlineData(Keys.F12, "SKORLOTO.LST"), InlineData(Keys.F2, "SKORLOTO.RND")>
    Public Sub TheDialogsRefuseRangesOutsideTheList(ByVal Key As Keys, ByVal ListFile As String)
        WriteList(ListFile, Draws)
        ThroughDialog(Key, True,
            Sub(Dialog)
                Dim Command1 As Button = Dialog.Controls("Command1")
                Dialog.Controls("Text1").Text = "0"
                ' Two message boxes open. The first is the question answered with Yes, which
                ' Skip(1) drops.
                Assert.Equal({"INVALID beginning number !"}, Answer(Sub() Command1.PerformClick(), "Yes", "OK").Skip(1))
                Dialog.Controls("Text1").Text = "1"
                ' 61 is one past the last of the 60 records.
                Dialog.Controls("Text2").Text = "61"
                Assert.Equal({"INVALID finishing number !"}, Answer(Sub() Command1.PerformClick(), "Yes", "OK").Skip(1))
                ' Enter moves from Begin to End to the button.
                Dialog.Controls("Text1").Focus()
                KeyIn(Dialog.Controls("Text1"), ChrW(13))
                Assert.Same(Dialog.Controls("Text2"), Dialog.ActiveControl)
                KeyIn(Dialog.Controls("Text2"), ChrW(13))
                Assert.Same(Command1, Dialog.ActiveControl)
                Dialog.Close()
            End Sub)
        ' Every Write was refused, so no text file was made.
        Assert.False(File.Exists("SKORLOTO.TXT"))
    End Sub

    ''' <summary>
    ''' Counts the rows of text on a page: the bands of dark pixel rows.
    ''' </summary>
    Private Shared Function TextRows(ByVal Page As Bitmap) As Integer
        ' Inked remembers whether the previous pixel row was dark, so each band of dark rows is
        ' counted once.
        Dim Rows As Integer, Inked As Boolean
        For Y As Integer = 0 To Page.Height - 1
            Dim Row As Integer = Y
            ' Any pixel with a brightness below 0.5 makes the row count as ink.
            Dim Dark As Boolean = Enumerable.Range(0, Page.Width).Any(Function(X) Page.GetPixel(X, Row).GetBrightness() < 0.5)
            If Dark And Not Inked Then Rows += 1
            Inked = Dark
        Next
        Return Rows
    End Function

    <Theory, InlineData(Keys.F12, "SKORLOTO.LST"), InlineData(Keys.F2, "SKORLOTO.RND")>
    Public Sub PrintLaysOutTheTitleTheLinesAndTheTotalOnPages(ByVal Key As Keys, ByVal ListFile As String)
        WriteList(ListFile, Draws)
        Dim Preview As New Printing.PreviewPrintController
        ThroughDialog(Key, False,
            Sub(Dialog)
                Assert.Equal("Print", Dialog.Controls("Command1").Text)
                ' PrintDocument1 is reached by reflection and given the preview controller, so the
                ' pages are rendered to images instead of being printed.
                CType(Dialog.GetType().GetProperty("PrintDocument1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Dialog), Printing.PrintDocument).PrintController = Preview
                ' Printing opens a modal window with an OK button, and PrinterOK clicks it. Answer
                ' counts only message boxes, so a count of 1 is the Yes question alone.
                Dim PrinterOK As New Action(Of Form)(Sub(Printer) Printer.Controls.OfType(Of Button).First(Function(B) B.Text = "OK").PerformClick())
                Assert.Equal(1, Answer(Sub() CType(Dialog.Controls("Command1"), Button).PerformClick(), "Yes", PrinterOK).Count)
                Dialog.Close()
            End Sub)
        Dim Pages = Preview.GetPreviewPageInfo().Select(Function(Page) TextRows(Page.Image)).ToArray()
        ' Page 1 holds the title and the header, page 2 the header, and it ends with the total.
        Assert.Equal(2, Pages.Length)
        ' Taking the two non-draw rows away from each page leaves exactly the 60 draws, split
        ' between the pages.
        Assert.Equal(60, Pages(0) - 2 + Pages(1) - 2)
    End Sub
End Class
