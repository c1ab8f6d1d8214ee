''' <summary>
''' Drives the bag table that F5 opens from the main window. Each test clicks ball labels, presses
''' the table's function keys, and then checks the shared Bag array, the label colours and
''' SKORLOTO.DAT. Every test starts from the empty bag and banko that ProgramTest sets up.
''' </summary>
Public Class BagTableTests
    Inherits ProgramTest

    Private Shared Function Ball(ByVal Table As frmBalls, ByVal Number As Integer) As Label
        ' The ball labels are found by name, "Label" followed by the number, so Ball(Table, 5) is
        ' Label5.
        Return Table.Controls("Label" & Number)
    End Function

    Private Shared Function OpenTable() As frmBalls
        Press(StartProgram(), Keys.F5)
        Return Shown(Of frmBalls)()
    End Function

    <Fact> Public Sub ClickedBallsGoIntoTheBagWithoutTheBanko()
        ' Banko ball 5 is set before the table opens, so its label is expected to be hidden.
        Banko(0) = 1 : Banko(1) = 5
        Dim Table As frmBalls = OpenTable()
        Assert.False(Ball(Table, 5).Visible)
        For Each Number In {3, 8, 14, 22, 31}
            ClickOn(Ball(Table, Number))
        Next
        Assert.Equal(Color.Black, Ball(Table, 3).ForeColor)
        Press(Table, Keys.F1)
        ' The leading 5 is Bag(0), the count of the five clicked balls, not the banko ball; the
        ' balls follow in the order they were clicked.
        Assert.Equal(New Short() {5, 3, 8, 14, 22, 31}, Bag.Take(6))
        Press(Table, Keys.F4)
        Press(Table, Keys.F1)
        ' After F4 and then F1, the bag holds 48 balls: the 49 balls less the banko ball 5, whose
        ' absence the next line checks.
        Assert.Equal(48, Bag(0))
        Assert.DoesNotContain(5S, Bag.Skip(1).Take(48))
        Press(Table, Keys.F5)
        ClickOn(Ball(Table, 3))
        ' After F5 and one click, F1 is refused with a message, and the bag keeps its 48 balls.
        Assert.Equal({"You must select 5 balls, at least !"}, Answer(Sub() Press(Table, Keys.F1), "OK"))
        Assert.Equal(48, Bag(0))
        Assert.StartsWith("Bag Menu FUNCTION KEYS", Answer(Sub() Press(Table, Keys.F10), "OK").Single())
        Assert.StartsWith("'BAG' is a symbolic", Answer(Sub() Press(Table, Keys.F11), "OK").Single())
        Press(Table, Keys.Escape)
        Assert.True(Table.IsDisposed)
    End Sub

    <Fact> Public Sub SaveWritesTheDatFileAndLoadReadsItBack()
        Dim Table As frmBalls = OpenTable()
        For Each Number In {3, 8, 14, 22, 31, 40}
            ClickOn(Ball(Table, Number))
        Next
        Answer(Sub() Press(Table, Keys.F3), "Yes", "OK")
        ' 50 records of 2 bytes each: the bag count followed by 49 ball places. The F4, F1 and F2
        ' steps then read them back.
        Assert.Equal(100, FileLen("SKORLOTO.DAT"))
        Press(Table, Keys.F4)
        Press(Table, Keys.F1)
        Answer(Sub() Press(Table, Keys.F2), "Yes")
        Assert.Equal(New Short() {6, 3, 8, 14, 22, 31, 40}, Bag.Take(7))
        Assert.Equal(Color.Gray, Ball(Table, 4).ForeColor)
        Assert.Equal(Color.Black, Ball(Table, 40).ForeColor)
    End Sub
End Class
