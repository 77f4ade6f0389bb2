''' <summary>
''' Cells > Cells: the state a click paints, the patterns, and the number of states.
''' </summary>
Public Class OptionsCellsTests
    Inherits ProgramTest

    Private Function OpenCellsOptions() As frmOptionsCells
        StartProgram().mnuC_Cells.PerformClick()
        Return frmOptionsCells_1
    End Function

    ''' <summary>
    ''' The function's own variable starts at 0 and counts the cells in the given state.
    ''' </summary>
    Private Function CountState(ByVal State As Integer) As Integer
        For Each c As clsCell In frmBoard_1.Board1.Board
            If c.State = State Then CountState += 1
        Next
    End Function

    <Fact>
    Public Sub ClicksPaintTheChosenStateUntilTheWindowCloses()
        Dim f = OpenCellsOptions()
        f.cbxStates.SelectedIndex = 2
        ' With state 2 chosen, each click paints 2, so two clicks still leave 2 rather than
        ' stepping.
        Click(Cell(3, 3).Pict)
        Click(Cell(3, 3).Pict)
        Assert.Equal(2, Cell(3, 3).State)
        f.Close()
        ' Closing the window brings back stepping: with three states, 2 wraps to 0.
        Click(Cell(3, 3).Pict)
        Assert.Equal(0, Cell(3, 3).State)
    End Sub

    <Fact>
    Public Sub PatternsAllRandomAndCycle()
        Dim f = OpenCellsOptions()
        Assert.Equal(3, f.cbxPattern.Items.Count)
        f.cbxStates.SelectedIndex = 1
        f.cbxPattern.SelectedItem = "All"
        f.btnApply.PerformClick()
        Assert.Equal(625, CountState(1))
        Assert.Equal(" 1", Cell(7, 9).Pict.Text)

        f.cbxStates.SelectedIndex = 2
        f.txtPercent.Text = "40"
        f.cbxPattern.SelectedItem = "Random"
        f.btnApply.PerformClick()
        ' 40 percent of 625 is 250 cells painted 2; the rest keep the 1 that All gave.
        Assert.InRange(CountState(2), 150, 350)
        Assert.Equal(625, CountState(1) + CountState(2))

        Dim Twos = CountState(2)
        f.cbxPattern.SelectedItem = "Cycle"
        ' Cycle moves each cell one state on and wraps: every 2 becomes 0 and every 1 becomes 2.
        f.btnApply.PerformClick()
        Assert.Equal(Twos, CountState(0))
        Assert.Equal(625 - Twos, CountState(2))
    End Sub

    <Fact>
    Public Sub ChangeSetsTheNumberOfStatesResetsRulesAndZeroesTheBoard()
        Dim f = OpenCellsOptions()
        Click(Cell(1, 1).Pict)
        clsStates_1.States(0, 0) = 2
        f.txtNumStates.Text = "4"
        f.btnChangeStates.PerformClick()
        Assert.Equal(4, clsStates.Number_States)
        ' The rule table is made anew, so the 2 put in (0, 0) is gone.
        Assert.Equal(0, clsStates_1.States(0, 0))
        ' The second index is the neighbour sum: 8 neighbours of at most state 3 give 0 to 24.
        Assert.Equal(24, clsStates_1.States.GetUpperBound(1))
        Assert.Equal(625, CountState(0))
        Assert.Equal(4, f.cbxStates.Items.Count)
        Assert.Equal(" 3", f.cbxStates.Items(3))
    End Sub

    <Fact>
    Public Sub StatesStayWithinTheirBounds()
        clsStates.Number_States = 1
        Assert.Equal(clsStates.Min_Number_States, clsStates.Number_States)
        clsStates.Number_States = 500
        Assert.Equal(clsStates.Max_Number_States, clsStates.Number_States)
        clsStates.Number_States = 5
        Dim c As New clsCell()
        c.State = 7
        ' 7 is held to the top state 4, not wrapped, since 7 Mod 5 would be 2.
        Assert.Equal(4, c.State)
        clsStates_1.States(1, 1) = 9
        clsStates_1.States(1, 2) = -3
        clsStates_1.Validate_States()
        ' Validate_States holds each rule to 0 through 4: 9 becomes 4 and −3 becomes 0.
        Assert.Equal(4, clsStates_1.States(1, 1))
        Assert.Equal(0, clsStates_1.States(1, 2))
    End Sub
End Class
