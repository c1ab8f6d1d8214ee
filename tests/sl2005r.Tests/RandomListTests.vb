''' <summary>
''' Tests the random-combination form, opened by pressing F11 on the started program: each test
''' fills the shared Bag and Banko arrays, sets the count in Text1, clicks Command1 and answers the
''' dialogs that follow.
''' </summary>
Public Class RandomListTests
    Inherits ProgramTest

    Private Shared Function OpenGenerator() As frmRnd
        Press(StartProgram(), Keys.F11)
        Return Shown(Of frmRnd)()
    End Function

    <Fact> Public Sub GenerateWritesTheListFromTheBankoAndTheBag()
        Dim Bagged As Short() = {3, 8, 14, 17, 22, 31, 35, 40, 44, 47}
        ' Bag(0) holds the count of balls stored from index 1.
        Bag(0) = 10 : Array.Copy(Bagged, 0, Bag, 1, 10)
        Banko(0) = 1 : Banko(1) = 5
        ' Thirty existing draws must end up in SKORLOTO.OLD, 30 × 14 = 420 bytes.
        WriteList("SKORLOTO.LST", Enumerable.Repeat(New Short() {1, 2, 3, 4, 5, 6}, 30).ToArray())
        Dim Generator As frmRnd = OpenGenerator()
        Generator.Text1.Text = "25"
        Assert.Equal(" 25 combinations have been saved into 'SKORLOTO.LST' file.", Answer(Sub() Generator.Command1.PerformClick(), "Yes", "OK")(1))
        Assert.Equal(25 * 14, FileLen("SKORLOTO.LST"))
        Assert.Equal(30 * 14, FileLen("SKORLOTO.OLD"))
        For Each Draw In ReadList("SKORLOTO.LST")
            ' A draw equal to its sorted distinct form is ascending with no repeats.
            Assert.Equal(Draw.OrderBy(Function(Ball) Ball).Distinct(), Draw)
            Assert.Contains(5S, Draw)
            Assert.All(Draw.Where(Function(Ball) Ball <> 5), Sub(Ball) Assert.Contains(Ball, Bagged))
        Next
    End Sub

    <Fact> Public Sub GenerateRefusesNoCombinationsAndTooFewBalls()
        Dim Generator As frmRnd = OpenGenerator()
        For Each Entry In {"0", ""}
            Generator.Text1.Text = Entry
            Assert.Equal({"INVALID number of combinations !"}, Answer(Sub() Generator.Command1.PerformClick(), "OK"))
        Next
        ' Four bagged balls plus one banko ball make five, below the six required.
        Bag(0) = 4 : Array.Copy(New Short() {3, 8, 14, 22}, 0, Bag, 1, 4)
        Banko(0) = 1 : Banko(1) = 5
        Generator.Text1.Text = "10"
        Assert.Equal({"You must select 6 balls at least!"}, Answer(Sub() Generator.Command1.PerformClick(), "OK"))
        ' A refused request must leave no list file.
        Assert.False(File.Exists("SKORLOTO.LST"))
    End Sub
End Class
