Option Explicit On 
''' <summary>
''' One board cell and the Label that shows it. Hor and Ver are its board indices, set by Init_B.
''' </summary>
Public Class clsCell

    '*******WITHIN BOARD********
    Public Hor, Ver As Integer
    Public WithEvents PictEvents As Button
    Public Pict As System.Windows.Forms.Label

    '*******GENERAL CELL ATTRIBUTES********
    Private Cell_Block, Cell_State As Integer
    Public Property Block() As Integer
        Get
            Block = Cell_Block
        End Get
        Set(ByVal Value As Integer)
            Cell_Block = Value
        End Set
    End Property
    ''' <summary>
    ''' Values above the top state are stored as Number_States-1. For example, with 5 states,
    ''' setting 7 stores 4.
    ''' </summary>
    Public Property State() As Integer
        Get
            State = Cell_State
        End Get
        Set(ByVal Value As Integer)
            If Value < 0 Then
                Cell_State = 0
            ElseIf Value > clsStates.Number_States - 1 Then
                Cell_State = clsStates.Number_States - 1
            Else
                Cell_State = Value
            End If
        End Set
    End Property

    '*******DIMENSIONS OF THE PICT********
    Private Shared Private_Hor_Pixels As Integer
    ''' <summary>
    ''' Height is kept per cell, while width (Private_Hor_Pixels) is shared by all cells.
    ''' </summary>
    Private Private_Ver_Pixels As Integer


    Public Shared Max_Hor_Pixels As Integer = 100
    Public Shared Max_Ver_Pixels As Integer = 100
    Public Shared Min_Hor_Pixels As Integer = 1
    Public Shared Min_Ver_Pixels As Integer = 1
    Public Shared Property Hor_Pixels() As Integer
        Get
            Hor_Pixels = Private_Hor_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Hor_Pixels Then
                Private_Hor_Pixels = Max_Hor_Pixels
            ElseIf Value < Min_Hor_Pixels Then
                Private_Hor_Pixels = Min_Hor_Pixels
            Else
                Private_Hor_Pixels = Int(Value)
            End If
        End Set
    End Property
    Public Property Ver_Pixels() As Integer
        Get
            Ver_Pixels = Private_Ver_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Ver_Pixels Then
                Private_Ver_Pixels = Max_Ver_Pixels
            ElseIf Value < Min_Ver_Pixels Then
                Private_Ver_Pixels = Min_Ver_Pixels
            Else
                Private_Ver_Pixels = Int(Value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Values held in Block. DrawPict draws an open cell for Is_Not_Block.
    ''' </summary>
    Public Shared Is_Block As Integer = 1
    Public Shared Is_Not_Block As Integer = 0




    Public Sub Change_To_Block()
        'Purpose: Changes the state of a cell to a block
        'Inputs:  None
        'Outputs: None
        Block = Is_Block
    End Sub

    Public Sub Change_From_Block()
        'Purpose: Changes the state of a cell from a block
        'Inputs:  None
        'Outputs: None
        Block = Is_Not_Block
    End Sub

    Public Sub ToFrom_Block()
        'Purpose: Changes the state of a cell to or from a block
        'Inputs:  None
        'Outputs: None
        If Block = Is_Not_Block Then
            Change_To_Block()
        Else
            Change_From_Block()
        End If
    End Sub

    ''' <summary>
    ''' Called once from New. Calling it again would add the handlers a second time, so one click
    ''' would run _Click twice.
    ''' </summary>
    Public Sub New_Events()
        AddHandler Pict.Click, AddressOf _Click
        AddHandler Pict.DoubleClick, AddressOf _DoubleClick


    End Sub

    Sub New()
        'Purpose: Creates a new cell with default values
        '         the cell can used without it being part of a board
        'Inputs:  none
        'Outputs: All attributes
        Block = Is_Not_Block
        Hor_Pixels = clsBoard.Hor_Pixels
        Ver_Pixels = clsBoard.Ver_Pixels
        Pict = New System.Windows.Forms.Label()
        Pict.Text = ""
        Pict.Left = 0
        Pict.Top = 0
        Hor_Pixels = clsBoard.Hor_Pixels
        Ver_Pixels = clsBoard.Ver_Pixels
        Pict.Width = Hor_Pixels
        Pict.Height = Ver_Pixels
        State = 0
        New_Events()


    End Sub

    Sub Draw_White()
        Pict.BackColor = clrWhite
    End Sub
    Sub Draw_Yellow()
        Pict.BackColor = clrYellow
    End Sub
    Sub Draw_Red()
        Pict.BackColor = clrRed
    End Sub
    Sub Draw_Green()
        Pict.BackColor = clrGreen
    End Sub
    Sub Draw_Blue()
        Pict.BackColor = clrBlue
    End Sub
    Sub Draw_Gray()
        Pict.BackColor = clrGray
    End Sub
    Sub Draw_Black()
        Pict.BackColor = clrBlack
    End Sub

    ''' <summary>
    ''' Colours repeat every 10 states; state 13 uses ColorArray(3). Blocked cells are drawn black
    ''' with no number on them.
    ''' </summary>
    Public Sub DrawPict()
        Pict.Width = Hor_Pixels
        Pict.Height = Ver_Pixels
        Pict.Visible = True
        If Block = Is_Not_Block Then
            Pict.BackColor = ColorArray(State Mod 10)
            Pict.ForeColor = clrBlack
            Pict.Text = Str(State)
            Pict.TextAlign = ContentAlignment.MiddleCenter
        Else
            Draw_Black()
        End If
    End Sub

    ''' <summary>
    ''' The place is the index times the cell size plus the form indent. For example, Hor 3, 16
    ''' pixels and an indent of 10 give Left 58.
    ''' </summary>
    Public Sub DrawCell()
        'Purpose: To draw a cell in the appropriate place, inputs are not changed
        'Inputs:   Cell (Hor, Ver) - cell.ver_pixels, cell.hor_pixels
        'Outputs: for the cell itself, cell.pict

        DrawPict()
        Pict.Left = Hor * Hor_Pixels + frmBoard.Hor_Indent
        Pict.Top = Ver * Ver_Pixels + frmBoard.Ver_Indent
    End Sub


    ''' <summary>
    ''' While the board options form is shown, a click toggles the block. Otherwise it sets the
    ''' cell's state.
    ''' </summary>
    Private Sub _Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictEvents.Click
        'Purpose: Changes the block/not block state
        'Inputs:  None
        'Outputs: cell.block
        'Within board, id cell states are changed if not options
        If frmOptionsBoard.myIsVisible() Then
            ToFrom_Block()
            DrawCell()

        Else
            ' -1 means step through the states in turn. With 4 states, 3 goes back to 0.
            If frmOptionsCells.intState = -1 Then
                'Toggle state
                State = (State + 1) Mod clsStates.Number_States
            Else
                State = CInt(frmOptionsCells.intState)

            End If

            DrawCell()


        End If
        Exit Sub
    End Sub

    Private Sub _DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictEvents.DoubleClick
        'Purpose: To preform an alternative action on a cell
        'Inputs:  None
        'Outputs: None
    End Sub

    ''' <summary>
    ''' Adds the states of the eight neighbours in frmBoard_1.Board1, with each index taken through
    ''' myMod against the board size. Blocked neighbours count 0.
    ''' </summary>
    Public Function Sum_Surrounding() As Integer
        'increments i_SUM FOR each cell surrounding cell that is a STATE (ie not a block)
        'inputs:   boards.state
        'outputs:  cell.sum_surrounding()

        Dim TL, TM, TR, ML, MR, BL, BM, BR, i_SUM As Integer
        i_SUM = 0

        If frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), myMod(Ver - 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then TL = frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), myMod(Ver - 1, clsBoard.Ver_Cells)).State Else TL = 0
        If frmBoard_1.Board1.Board(Hor, myMod(Ver - 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then TM = frmBoard_1.Board1.Board(Hor, myMod(Ver - 1, clsBoard.Ver_Cells)).State Else TM = 0
        If frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), myMod(Ver - 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then TR = frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), myMod(Ver - 1, clsBoard.Ver_Cells)).State Else TR = 0
        If frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), Ver).Block = Is_Not_Block Then ML = frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), Ver).State Else ML = 0
        If frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), Ver).Block = Is_Not_Block Then MR = frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), Ver).State Else MR = 0
        If frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), myMod(Ver + 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then BL = frmBoard_1.Board1.Board(myMod(Hor - 1, clsBoard.Hor_Cells), myMod(Ver + 1, clsBoard.Ver_Cells)).State Else BL = 0
        If frmBoard_1.Board1.Board(Hor, myMod(Ver + 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then BM = frmBoard_1.Board1.Board(Hor, myMod(Ver + 1, clsBoard.Ver_Cells)).State Else BM = 0
        If frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), myMod(Ver + 1, clsBoard.Ver_Cells)).Block = Is_Not_Block Then BR = frmBoard_1.Board1.Board(myMod(Hor + 1, clsBoard.Hor_Cells), myMod(Ver + 1, clsBoard.Ver_Cells)).State Else BR = 0

        ' The largest possible sum is 8*(Number_States-1); with 3 states that is 16, the last
        ' column of States.
        i_SUM = TL + TM + TR + ML + MR + BL + BM + BR
        Sum_Surrounding = i_SUM
    End Function


End Class
