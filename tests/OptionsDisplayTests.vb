''' <summary>
''' Options > Display: cells shown and pixels per cell, Show all cells, Cancel, and reopening.
''' </summary>
Public Class OptionsDisplayTests
    Inherits ProgramTest

    Private Function OpenDisplayOptions() As frmOptionsDisplay
        ' Uses frmBoard_1 as it stands, so the program must be started first.
        frmBoard_1.mnuO_Display.PerformClick()
        Return frmOptionsDisplay_1
    End Function

    <Fact>
    Public Sub OKResizesTheCellsAndTheMainWindow()
        Dim f = StartProgram()
        Dim d = OpenDisplayOptions()
        Assert.Equal(" 25", d.txtHor_Cells_Shown.Text)
        d.txtHor_Cells_Shown.Text = "10"
        d.txtVer_Cells_Shown.Text = "10"
        d.txtHor_Pixels.Text = "20"
        d.txtVer_Pixels.Text = "20"
        d.btnOK.PerformClick()
        Assert.False(d.Visible)
        Assert.Equal(20, Cell(3, 4).Pict.Width)
        Assert.Equal(20, Cell(3, 4).Pict.Height)
        ' Cells are now 20 pixels, so (3, 4) sits at 3 × 20 and 4 × 20.
        Assert.Equal(60, Cell(3, 4).Pict.Left)
        Assert.Equal(80, Cell(3, 4).Pict.Top)
        ' 10 shown cells of 20 pixels make 200, with 16 + 8 more in width and 16 + 52 + 2 in
        ' height; only 10 of 25 cells show, so both scroll bars appear.
        Assert.Equal(200 + 16 + 8, f.Width)
        Assert.Equal(200 + 16 + 52 + 2, f.Height)
        Assert.True(f.HorizontalScroll.Visible)
        Assert.True(f.VerticalScroll.Visible)

        OpenDisplayOptions()
        d.txtHor_Cells_Shown.Text = "5"
        d.btnCancel.PerformClick()
        OpenDisplayOptions()
        ' Cancel dropped the typed 5, and reopening shows the 10 that OK kept.
        Assert.Equal(" 10", d.txtHor_Cells_Shown.Text)

        d.cbxShowAllCells.Checked = True
        d.btnOK.PerformClick()
        ' With every cell shown the 16 drops out: 25 × 20 + 8 = 508.
        Assert.Equal(25 * 20 + 8, f.Width)
        Assert.Equal(25 * 20 + 52 + 2, f.Height)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowLetsTheMenuOpenItAgain()
        StartProgram()
        OpenDisplayOptions().Close()
        Dim d = OpenDisplayOptions()
        Assert.False(d.IsDisposed)
        Assert.True(d.Visible)
    End Sub
End Class
