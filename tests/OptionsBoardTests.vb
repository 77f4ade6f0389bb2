''' <summary>
''' Board > Board: a new board of the typed size, the block patterns, and block clicks.
''' </summary>
Public Class OptionsBoardTests
    Inherits ProgramTest

    Private Function OpenBoardOptions() As frmOptionsBoard
        StartProgram().mnuB_Board.PerformClick()
        Return frmOptionsBoard_1
    End Function

    Private Sub ApplyBlocks(ByVal f As frmOptionsBoard, ByVal Pattern As String)
        f.cbxBlocks.SelectedItem = Pattern
        f.btnBlocksApply.PerformClick()
    End Sub

    <Fact>
    Public Sub NewBoardMakesABoardOfTheTypedSize()
        Dim f = OpenBoardOptions()
        f.txtHor_Cells.Text = "30"
        f.txtVer_Cells.Text = "20"
        f.btnNewBoard.PerformClick()
        Assert.Equal(600, frmBoard_1.Controls.Count)
        ' The far corner (29, 19) sits at 29 × 16 = 464 across and 19 × 16 = 304 down.
        Assert.Equal(29 * 16, Cell(29, 19).Pict.Left)
        Assert.Equal(19 * 16, Cell(29, 19).Pict.Top)
    End Sub

    <Fact>
    Public Sub BlockPatterns()
        Dim f = OpenBoardOptions()
        Assert.Equal(7, f.cbxBlocks.Items.Count)

        f.txtPercent_Blocks.Text = "30"
        ApplyBlocks(f, "Random")
        ' 30 percent of 625 is about 188 blocks; the range leaves room for the random spread.
        Assert.InRange(BlockCount(), 100, 275)

        ApplyBlocks(f, "None")
        Assert.Equal(0, BlockCount())

        ApplyBlocks(f, "Border")
        ' The border is 4 × 25 cells less the 4 corners counted twice: 96.
        Assert.Equal(96, BlockCount())
        Assert.Equal(clsCell.Is_Block, Cell(0, 5).Block)
        Assert.Equal(clrBlack, Cell(0, 5).Pict.BackColor)
        Assert.Equal(clsCell.Is_Block, Cell(24, 5).Block)
        Assert.Equal(clsCell.Is_Not_Block, Cell(1, 5).Block)

        ApplyBlocks(f, "Toggle")
        ' Toggle flips every cell, so the 96 border blocks become the only non-blocks.
        Assert.Equal(625 - 96, BlockCount())
        Assert.Equal(clsCell.Is_Not_Block, Cell(0, 5).Block)

        Dim Sides As Integer
        For Sides = 4 To 6
            ' Str(4) gives " 4", so Trim is needed to match the item "4 Sides".
            ApplyBlocks(f, Str(Sides).Trim() & " Sides")
            For Each c As clsCell In frmBoard_1.Board1.Board
                ' A cell is a block just when Hor minus Ver is a multiple of Sides − 2: every 2nd
                ' diagonal for 4 Sides, every 4th for 6; each pattern overwrites the one before.
                Assert.Equal(Math.Abs(c.Hor - c.Ver) Mod (Sides - 2) = 0, c.Block = clsCell.Is_Block)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ClicksToggleBlocksWhileTheWindowIsVisible()
        Dim f = OpenBoardOptions()
        ' While Board > Board is visible, a click toggles the block and leaves the state.
        Click(Cell(4, 4).Pict)
        Assert.Equal(clsCell.Is_Block, Cell(4, 4).Block)
        Assert.Equal(clrBlack, Cell(4, 4).Pict.BackColor)
        Click(Cell(4, 4).Pict)
        Assert.Equal(clsCell.Is_Not_Block, Cell(4, 4).Block)

        f.btnDone.PerformClick()
        Assert.False(f.Visible)
        ' Once Done hides the window, clicks step states again: 0 to 1.
        Click(Cell(4, 4).Pict)
        Assert.Equal(1, Cell(4, 4).State)
        Assert.Equal(clsCell.Is_Not_Block, Cell(4, 4).Block)

        frmBoard_1.mnuB_Board.PerformClick()
        frmOptionsBoard_1.Close()
        ' Closing the reopened window also turns clicks back to stepping: 1 to 2.
        Click(Cell(4, 4).Pict)
        Assert.Equal(2, Cell(4, 4).State)
        Assert.Equal(clsCell.Is_Not_Block, Cell(4, 4).Block)
    End Sub

    <Fact>
    Public Sub SizesAndPercentsStayWithinTheirBounds()
        clsBoard.Hor_Cells = 150
        clsBoard.Ver_Cells = -5
        ' Out-of-range sizes are held to the bounds: 150 to the maximum, −5 to the minimum.
        Assert.Equal(clsBoard.Max_Hor_Cells, clsBoard.Hor_Cells)
        Assert.Equal(clsBoard.Min_Ver_Cells, clsBoard.Ver_Cells)
        frmOptionsBoard.Percent_Rand_Blocks = 150
        Assert.Equal(100.0, frmOptionsBoard.Percent_Rand_Blocks)
        frmOptionsBoard.Percent_Rand_Blocks = -5
        Assert.Equal(0.0, frmOptionsBoard.Percent_Rand_Blocks)
    End Sub
End Class
