''' <summary>
''' The main window: its start, cell clicks, Board > New Board and File > Quit.
''' </summary>
Public Class BoardTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsA25By25BoardOfState0Cells()
        Dim f = StartProgram()
        Assert.True(f.Visible)
        Assert.Equal(5, f.Menu.MenuItems.Count)
        Assert.Equal(25, clsBoard.Hor_Cells)
        Assert.Equal(25, clsBoard.Ver_Cells)
        ' 625 is 25 × 25: the window's controls are one picture per cell and nothing else.
        Assert.Equal(625, f.Controls.Count)
        Assert.Equal(0, Cell(24, 24).State)
        ' Left comes from Hor and Top from Ver at 16 pixels a cell, so cell (3, 7) sits at 48,
        ' 112.
        Assert.Equal(3 * 16, Cell(3, 7).Pict.Left)
        Assert.Equal(7 * 16, Cell(3, 7).Pict.Top)
        Assert.Equal(16, Cell(3, 7).Pict.Width)
        Assert.Equal(" 0", Cell(3, 7).Pict.Text)
    End Sub

    <Fact>
    Public Sub ClickingACellStepsItsStateAndWrapsToZero()
        StartProgram()
        ' No Cells window is open, so a click steps the state by one.
        Click(Cell(2, 3).Pict)
        Assert.Equal(1, Cell(2, 3).State)
        Assert.Equal(" 1", Cell(2, 3).Pict.Text)
        Assert.Equal(ColorArray(1), Cell(2, 3).Pict.BackColor)
        Click(Cell(2, 3).Pict)
        ' Init_Program sets three states, so these clicks go 1 to 2 and then wrap to 0.
        Click(Cell(2, 3).Pict)
        Assert.Equal(0, Cell(2, 3).State)
    End Sub

    <Fact>
    Public Sub NewBoardClearsStatesBlocksAndStepCount()
        Dim f = StartProgram()
        Click(Cell(1, 1).Pict)
        Cell(2, 2).Change_To_Block()
        frmOptionsTime.Time_Steps_Passed = 5
        f.mnuB_NewBoard.PerformClick()
        Assert.Equal(0, Cell(1, 1).State)
        Assert.Equal(clsCell.Is_Not_Block, Cell(2, 2).Block)
        Assert.Equal(0, frmOptionsTime.Time_Steps_Passed)
        ' Still 625: the new board's pictures take the old ones' place rather than adding to them.
        Assert.Equal(625, f.Controls.Count)
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        Dim f = StartProgram()
        f.mnuF_Quit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
