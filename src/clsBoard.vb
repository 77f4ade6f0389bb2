Option Strict On
Option Explicit On 
''' <summary>
''' Grid of cells for one board. Size and pixel dimensions are Shared, so every clsBoard, including
''' Temp_Board, uses the same values.
''' </summary>
Public Class clsBoard

    ''' <summary>
    ''' Indexed (h, v), with h from 0 to Hor_Cells-1 and v from 0 to Ver_Cells-1. Init_B rebuilds
    ''' it.
    ''' </summary>
    Public Board(,) As clsCell  '(HOR_CELLS, VER_CELLS)

    Public Const Max_Hor_Cells As Integer = 100
    Public Const Max_Ver_Cells As Integer = 100
    Public Const Min_Hor_Cells As Integer = 0
    Public Const Min_Ver_Cells As Integer = 0

    Private Shared Private_Hor_Cells, Private_Ver_Cells As Integer
    Public Shared Property Hor_Cells() As Integer
        Get
            Hor_Cells = Private_Hor_Cells
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Hor_Cells Then
                Private_Hor_Cells = Max_Hor_Cells
            ElseIf Value < Min_Hor_Cells Then
                Private_Hor_Cells = Min_Hor_Cells
            Else
                Private_Hor_Cells = Int(Value)
            End If
        End Set
    End Property
    Public Shared Property Ver_Cells() As Integer
        Get
            Ver_Cells = Private_Ver_Cells
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Hor_Cells Then
                Private_Ver_Cells = Max_Ver_Cells
            ElseIf Value < Min_Ver_Cells Then
                Private_Ver_Cells = Min_Ver_Cells
            Else
                Private_Ver_Cells = Int(Value)
            End If
        End Set
    End Property

    Private Shared Private_Hor_Pixels, Private_Ver_Pixels As Integer
    Public Shared Property Hor_Pixels() As Integer
        Get
            Hor_Pixels = Private_Hor_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > clsCell.Max_Hor_Pixels Then
                Private_Hor_Pixels = clsCell.Max_Hor_Pixels
            ElseIf Value < clsCell.Min_Hor_Pixels Then
                Private_Hor_Pixels = clsCell.Min_Hor_Pixels
            Else
                Private_Hor_Pixels = Int(Value)
            End If
        End Set
    End Property
    Public Shared Property Ver_Pixels() As Integer
        Get
            Ver_Pixels = Private_Ver_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > clsCell.Max_Ver_Pixels Then
                Private_Ver_Pixels = clsCell.Max_Ver_Pixels
            ElseIf Value < clsCell.Min_Ver_Pixels Then
                Private_Ver_Pixels = clsCell.Min_Ver_Pixels
            Else
                Private_Ver_Pixels = Int(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' -10 means keep the current shared size. Every cell is replaced, so all states, blocks and
    ''' labels from before are dropped.
    ''' </summary>
    Public Sub Init_B(Optional ByVal HC As Integer = -10, Optional ByVal VC As Integer = -10)
        'Purpose: For each cell in board, makes a new Cell
        'Inputs:  HC - Horizontal Cells
        '         VC - Vertical Cells
        'Outputs: Board(H, V) - Cell

        If HC <> -10 Then Hor_Cells = HC
        If VC <> -10 Then Ver_Cells = VC
        ' A size of 0 gives ReDim Board(-1, -1), an empty board, and the loops below then do
        ' nothing.
        ReDim Board(Hor_Cells - 1, Ver_Cells - 1)

        Dim h, v As Integer
        For h = 0 To Hor_Cells - 1
            For v = 0 To Ver_Cells - 1
                Board(h, v) = New clsCell()
                Board(h, v).Hor = h
                Board(h, v).Ver = v
            Next
        Next
    End Sub



    ''' <summary>
    ''' Because the sizes are Shared, building any board resets the board to 25 x 25 cells of 16
    ''' pixels and sets the step count to 0.
    ''' </summary>
    Sub New()
        'Purpose: Initializes the board (default attributes are given (put in later))
        'Inputs:  None
        'Outputs: Board(H, V) - Cell

        ReDim Board(-1, -1)
        Hor_Cells = 25
        Ver_Cells = 25
        Hor_Pixels = 16
        Ver_Pixels = 16

        Init_B()

        frmOptionsTime.Time_Steps_Passed = 0
    End Sub

    Public Sub DrawBoard()
        'Purpose: Displays the board on the screen
        'Inputs:  Board(H, V) - cell.block
        'Outputs: Board(H, V) - cell.pict

        Dim h, v As Integer
        For h = 0 To Hor_Cells - 1
            For v = 0 To Ver_Cells - 1
                ' Hor_Pixels is shared by all cells, so one assignment sets every cell's width.
                ' Ver_Pixels is stored per cell.
                clsCell.Hor_Pixels = Hor_Pixels
                Board(h, v).Ver_Pixels = Ver_Pixels
                Board(h, v).DrawCell()
            Next
        Next
    End Sub

    Public Sub Copy_From_Temp()
        'Purpose: Copies values from Temp_Board to board two
        'Inputs:  TempBoard
        'Outputs: Board(H, V)

        Dim h, v As Integer
        For h = 0 To Hor_Cells - 1
            For v = 0 To Ver_Cells - 1
                Board(h, v).Block = Temp_Board.Board(h, v).Block
                Board(h, v).State = Temp_Board.Board(h, v).State
            Next
        Next
    End Sub

    ''' <summary>
    ''' All new states are worked out into Temp_Board from the unchanged Board, then copied back.
    ''' This way every cell sees its neighbours as they were in the same step, not as already
    ''' updated.
    ''' </summary>
    Public Sub Next_Time_Step()
        'Purpose: goes from one board to the next FOR a certain time step
        'Inputs:  Board(H, V) - cell.state, cell.block, board(h,v).sum_surrounding()
        '         TempBoard   - cell.state, cell.block
        'Outputs: TempBoard   - cell.block, cell.state
        ' Rebuilding here keeps Temp_Board the same size as the current shared size.
        Temp_Board.Init_B()
        Dim h, v As Integer
        For h = 0 To Hor_Cells - 1
            For v = 0 To Ver_Cells - 1
                ' Blocks carry over unchanged; only State evolves.
                Temp_Board.Board(h, v).Block = Board(h, v).Block
                ' Rule lookup: the row is the cell's own state and the column is its neighbour
                ' sum.
                Temp_Board.Board(h, v).State = clsStates_1.States(Board(h, v).State, Board(h, v).Sum_Surrounding())
            Next
        Next

        Copy_From_Temp()
        frmOptionsTime.Time_Steps_Passed = frmOptionsTime.Time_Steps_Passed + 1
    End Sub

    ''' <summary>
    ''' With Bool True the board is redrawn after each step; otherwise only the data changes. A Num
    ''' of 0 or less does nothing.
    ''' </summary>
    Public Sub Time_Step(ByVal Num As Integer, Optional ByVal Bool As Boolean = False)
        'Purpose: Goes from one board to the next NUM times
        'Inputs:  (see next_time_step)
        'Outputs: board as defined in next_time_step
        Dim i As Integer
        For i = 1 To Num
            If Bool = True Then
                Next_Time_Step()
                DrawBoard()
            Else
                Next_Time_Step()
            End If
        Next
    End Sub


    Public Event Event1()
End Class
