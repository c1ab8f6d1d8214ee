''' <summary>
''' Works the banko window that F7 opens. Each test chooses balls by clicking their labels, then
''' applies or saves. It checks Banko and Bag, the next draw, and what F8 and F6 read back from
''' SKORLOTO.DAT.
''' </summary>
Public Class BankoTableTests
    Inherits ProgramTest

    Private Shared Sub Choose(ByVal Table As frmBanko, ByVal ParamArray Numbers() As Integer)
        For Each Number In Numbers
            ' frmBanko builds its labels in code without names, so each label is found by its
            ' text.
            ClickOn(Table.Controls.OfType(Of Label).Single(Function(Ball) Ball.Text = CStr(Number)))
        Next
    End Sub

    <Fact> Public Sub AppliedBankoBallsLeaveTheBagAndJoinEveryDraw()
        Bag(0) = 8 : Array.Copy(New Short() {3, 8, 14, 17, 22, 31, 40, 47}, 0, Bag, 1, 8)
        Dim Main As frmLoto = StartProgram()
        Press(Main, Keys.F7)
        Dim Table As frmBanko = Shown(Of frmBanko)()
        Choose(Table, 40, 3, 17)
        Table.Command1.PerformClick()
        ' Applying sorts the choice: clicking 40, 3 and 17 gives a count of 3 followed by 3, 17
        ' and 40. The bag loses those three balls, and its other five balls are packed to the
        ' front.
        Assert.Equal(New Short() {3, 3, 17, 40}, Banko.Take(4))
        Assert.Equal(New Short() {5, 8, 14, 22, 31, 47}, Bag.Take(6))
        Main.Command1.PerformClick()
        ' The three banko balls fill places 1 to 3 of the draw in ascending order.
        Assert.Equal(New Short() {3, 17, 40}, Numara.Skip(1).Take(3))
        Table.Command2.PerformClick()
        Press(Main, Keys.F5)
        Dim BagTable As frmBalls = Shown(Of frmBalls)()
        Assert.False(BagTable.Label3.Visible Or BagTable.Label17.Visible Or BagTable.Label40.Visible)
    End Sub

    <Fact> Public Sub ASixthBankoBallIsRefused()
        Banko(0) = 2 : Banko(1) = 9 : Banko(2) = 11
        Press(StartProgram(), Keys.F7)
        Dim Table As frmBanko = Shown(Of frmBanko)()
        Assert.Equal(Color.Black, Table.Controls.OfType(Of Label).Single(Function(Ball) Ball.Text = "9").ForeColor)
        Choose(Table, 1, 2, 3)
        ' Two preset balls plus three clicked ones make five, so clicking 4 brings up the message
        ' and leaves 4 gray.
        Assert.Equal({"You can select 5 banko balls, at most !"}, Answer(Sub() Choose(Table, 4), "OK"))
        Assert.Equal(Color.Gray, Table.Controls.OfType(Of Label).Single(Function(Ball) Ball.Text = "4").ForeColor)
        Table.Command1.PerformClick()
        ' The whole array is compared, since Banko has exactly six elements: the count and then
        ' five balls in ascending order.
        Assert.Equal(New Short() {5, 1, 2, 3, 9, 11}, Banko)
    End Sub

    <Fact> Public Sub SavedBankoComesBackByF8AndTheBagStillByF6()
        ' The file holds only records 1 to 50, the bag with a count of 7. Saving the banko adds
        ' records 51 onward: a count of 2, then 8 and 22.
        WriteDat(New Short() {7, 3, 8, 14, 22, 31, 40, 47}.Concat(Enumerable.Repeat(0S, 42)))
        Press(StartProgram(), Keys.F7)
        Dim Table As frmBanko = Shown(Of frmBanko)()
        Choose(Table, 8, 22)
        Answer(Sub() Table.Command3.PerformClick(), "Yes", "OK")
        Array.Clear(Banko, 0, Banko.Length)
        Array.Clear(Bag, 0, Bag.Length)
        Dim Main As frmLoto = StartProgram()
        Answer(Sub() Press(Main, Keys.F8), "Yes")
        Assert.Equal(New Short() {2, 8, 22}, Banko.Take(3))
        Answer(Sub() Press(Main, Keys.F6), "Yes")
        ' F8 loads 8 and 22 as banko first, so F6 takes them out of the saved seven-ball bag and
        ' five balls are left.
        Assert.Equal(New Short() {5, 3, 14, 31, 40, 47}, Bag.Take(6))
    End Sub
End Class
