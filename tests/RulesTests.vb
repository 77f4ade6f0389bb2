''' <summary>
''' Cells > States, the Special States window and Options > Time.
''' </summary>
Public Class RulesTests
    Inherits ProgramTest

    Private Sub ApplySpecial(ByVal Rules As String)
        frmSpecialStates_1.cbxStates.SelectedItem = Rules
        frmSpecialStates_1.btnApply.PerformClick()
    End Sub

    Private Function StartWithLife() As frmBoard
        Dim f = StartProgram()
        f.mnuF_AllWindows.PerformClick()
        ' All Windows opens Special States, which ApplySpecial needs in frmSpecialStates_1.
        ApplySpecial("(2) Life")
        Return f
    End Function

    ''' <summary>
    ''' Takes (Hor, Ver) pairs and makes each of those cells state 1.
    ''' </summary>
    Private Sub SetLive(ByVal ParamArray HV() As Integer)
        For i = 0 To HV.Length - 1 Step 2
            Cell(HV(i), HV(i + 1)).State = 1
        Next
    End Sub

    ''' <summary>
    ''' Live cells come in Board order, Hor first then Ver, since a 2-D array enumerates its last
    ''' index fastest.
    ''' </summary>
    Private Function Live() As String
        Dim s As String = ""
        For Each c As clsCell In frmBoard_1.Board1.Board
            If c.State = 1 Then s &= c.Hor & "," & c.Ver & " "
        Next
        Return s.Trim()
    End Function

    <Fact>
    Public Sub StatesWindowShowsAndSavesTheRulesOfTheChosenState()
        StartProgram().mnuC_States.PerformClick()
        Dim f = frmOptionsStates_1
        ' 17 boxes, one for each neighbour sum from 0 to 16 with three states.
        Assert.Equal(17, f.Text_Next.Length)
        f.cbxCurrentState.SelectedIndex = 1
        f.Text_Next(3).Text = "1"
        f.Text_Next(4).Text = "7"
        f.btnSave.PerformClick()
        Assert.Equal(1, clsStates_1.States(1, 3))
        ' The typed 7 is held to the top state, 2; only the chosen state's row changes.
        Assert.Equal(2, clsStates_1.States(1, 4))
        Assert.Equal(0, clsStates_1.States(0, 3))
        f.cbxCurrentState.SelectedIndex = 0
        ' Changing the chosen state reloads the boxes from the rule table.
        Assert.Equal(" 0", f.Text_Next(4).Text)
        f.cbxCurrentState.SelectedIndex = 1
        Assert.Equal(" 2", f.Text_Next(4).Text)
    End Sub

    <Fact>
    Public Sub SpecialStatesRandomSumAndLife()
        Dim f = StartProgram()
        f.mnuF_AllWindows.PerformClick()
        ApplySpecial("() Random")
        Dim Seen(2) As Boolean
        For Each s As Integer In clsStates_1.States
            Assert.InRange(s, 0, 2)
            Seen(s) = True
        Next
        Assert.Equal({True, True, True}, Seen)

        ApplySpecial("() Sum")
        Assert.Equal(0, clsStates_1.States(2, 0))
        ' Sum gives the neighbour sum Mod 3, whatever the cell's state: 5 gives 2 and 16 gives 1.
        Assert.Equal(2, clsStates_1.States(1, 5))
        Assert.Equal(1, clsStates_1.States(0, 16))

        Click(Cell(2, 2).Pict)
        ApplySpecial("(2) Life")
        Assert.Equal(2, clsStates.Number_States)
        ' Life also sets two states and zeroes the board, keeping 625 pictures.
        Assert.Equal(0, Cell(2, 2).State)
        Assert.Equal(625, f.Controls.Count)
        ' State 0 becomes 1 only with 3 live neighbours; state 1 stays with 2 or 3, as in Life.
        Assert.Equal({0, 0, 0, 1, 0, 0, 0, 0, 0}, Enumerable.Range(0, 9).Select(Function(j) clsStates_1.States(0, j)))
        Assert.Equal({0, 0, 1, 1, 0, 0, 0, 0, 0}, Enumerable.Range(0, 9).Select(Function(j) clsStates_1.States(1, j)))
    End Sub

    <Fact>
    Public Sub TimeGoRunsStepsShowsTheCountAndResetZeroesIt()
        StartWithLife().mnuO_Time.PerformClick()
        Dim t = frmOptionsTime_1
        SetLive(4, 5, 5, 5, 6, 5)
        t.txtTimeSteps.Text = "1"
        t.btnGo.PerformClick()
        ' A horizontal blinker turns vertical after one step.
        Assert.Equal("5,4 5,5 5,6", Live())
        Assert.Equal(" 1", t.lblDisplayTimeSteps.Text)
        Assert.Equal(ColorArray(1), Cell(5, 4).Pict.BackColor)
        t.txtTimeSteps.Text = "2"
        t.btnGo.PerformClick()
        Assert.Equal("5,4 5,5 5,6", Live())
        ' Two more steps bring it back to vertical, and the count reaches 3.
        Assert.Equal(" 3", t.lblDisplayTimeSteps.Text)
        t.txtTimeSteps.Text = ""
        t.btnGo.PerformClick()
        ' An empty box still runs a step, and the blinker turns horizontal.
        Assert.Equal("4,5 5,5 6,5", Live())
        t.btnReset.PerformClick()
        Assert.Equal(" 0", t.lblDisplayTimeSteps.Text)
        ' Reset zeroes only the count; the cells stay as they were.
        Assert.Equal("4,5 5,5 6,5", Live())
    End Sub

    <Fact>
    Public Sub TimeStepsWrapAcrossTheEdgesAndBlocksCountZero()
        StartWithLife()
        SetLive(24, 10, 0, 10, 1, 10)
        frmBoard_1.Board1.Time_Step(1)
        ' The board wraps: column 24 neighbours column 0, so the blinker turns vertical at column
        ' 0.
        Assert.Equal("0,9 0,10 0,11", Live())

        frmBoard_1.mnuB_NewBoard.PerformClick()
        SetLive(10, 10, 11, 10, 12, 10)
        Cell(12, 10).Change_To_Block()
        frmBoard_1.Board1.Time_Step(1)
        Assert.Equal(clsCell.Is_Block, Cell(12, 10).Block)
        ' The block counts as 0: (11, 10) keeps one live neighbour and dies, and (11, 9) gets two,
        ' too few to be born.
        Assert.Equal(0, Cell(11, 9).State)
        Assert.Equal(0, Cell(11, 10).State)
    End Sub
End Class
