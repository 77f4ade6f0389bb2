Public Class frmOptionsCells
    ' Collect User Selection Options for Frmboard
    Public Shared intState
    Public Shared Property Percent_Rand_Blocks() As Double
        Get
            Return Private_Percent_Rand_Blocks
        End Get
        Set(ByVal Value As Double)
            ' Out-of-range entries are pinned to 0..100 rather than rejected.
            If Value > 100 Then
                Private_Percent_Rand_Blocks = 100
            ElseIf Value < 0 Then
                Private_Percent_Rand_Blocks = 0
            Else
                Private_Percent_Rand_Blocks = Value
            End If
        End Set
    End Property
    Private Shared Private_Percent_Rand_Blocks As Double
    Sub Init_States_Box()
        ' Initialize Options
        intState = 0
        ' Add States to ComboBox
        cbxStates.Items.Clear()
        Dim i
        For i = 0 To clsStates.Number_States - 1
            ' Str puts a leading space before non-negative numbers, so 3 shows as " 3"; Val in the
            ' selection handler skips it.
            cbxStates.Items.Add(Str(i))
        Next
        cbxStates.Text = "0"
    End Sub
    Private Sub frmOptionsCells_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Init_States_Box()
        txtNumStates.Text = Str(clsStates.Number_States)
        txtPercent.Text = "50"
    End Sub
    Private Sub frmOptionsCells_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Let the Class Know that the Form is Not About To Open
        intState = -1
    End Sub
    Sub All_State(ByVal temp As Integer)
        ' make the state user chose for all
        Dim i, j As Integer
        For i = 0 To clsBoard.Hor_Cells - 1
            For j = 0 To clsBoard.Ver_Cells - 1
                frmBoard_1.Board1.Board(i, j).State = temp
            Next
        Next
        frmBoard_1.Board1.DrawBoard()
    End Sub
    ''' <summary>
    ''' The pattern is matched on the item text, so any other selection does nothing.
    ''' </summary>
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        Dim i, j As Integer

        ' Apply Selected Pattern and State to Array if Agreed Upon

        If cbxPattern.SelectedItem = "All" Then

            All_State(intState)
            frmBoard_1.Board1.DrawBoard()

        ElseIf cbxPattern.SelectedItem = "Random" Then

            ' Set the Percent to Place The Chosen State
            Percent_Rand_Blocks = Val(txtPercent.Text)

            ' Place Randomly the color
            For i = 0 To clsBoard.Hor_Cells - 1
                For j = 0 To clsBoard.Ver_Cells - 1
                    ' 100 * NextDouble lies in [0, 100), so 0 percent never places the state and
                    ' 100 always does; at 50 each cell is changed about half the time.
                    If 100 * RandNum.NextDouble < Percent_Rand_Blocks Then
                        frmBoard_1.Board1.Board(i, j).State = intState
                    Else
                    End If
                Next
            Next
            frmBoard_1.Board1.DrawBoard()

        ElseIf cbxPattern.SelectedItem = "Cycle" Then
            For i = 0 To clsBoard.Hor_Cells - 1
                For j = 0 To clsBoard.Ver_Cells - 1
                    ' Cycle wraps with Mod, so with 3 states a cell in state 2 goes back to 0.
                    frmBoard_1.Board1.Board(i, j).State = (frmBoard_1.Board1.Board(i, j).State + 1) Mod clsStates.Number_States
                Next
            Next
            frmBoard_1.Board1.DrawBoard()
        Else
        End If
    End Sub
    Private Sub cbxStates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxStates.SelectedIndexChanged
        'Get Color Selected For Applying
        intState = Val(cbxStates.Text)
    End Sub
    ''' <summary>
    ''' Cells are zeroed after the new count is set, so none keeps a state number at or past that
    ''' count.
    ''' </summary>
    Private Sub btnChangeStates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeStates.Click
        ' Make the New Number of States
        clsStates.Number_States = Val(txtNumStates.Text)
        ' Zero the Board.cells
        All_State(0)
        ' re-init the states
        Init_States_Box()
    End Sub
End Class
