' Holds the board options window: it shows and edits the board size and the random-block
' percentage, and fills the board with block patterns. Show_Form copies the shared clsBoard sizes
' and Percent_Rand_Blocks into the text boxes. The New Board button reads the sizes back and
' rebuilds frmBoard_1's board. The Apply button writes a pattern chosen in cbxBlocks into every
' cell of frmBoard_1.Board1, then redraws. The shared frmOptionsBoard_1 reference is cleared on
' close, so myIsVisible reports False after that.
Partial Public Class frmOptionsBoard
  Private Shared Private_Percent_Rand_Blocks As Double

  Public Shared Property Percent_Rand_Blocks() As Double
    Get
      Return Private_Percent_Rand_Blocks
    End Get
    Set(ByVal Value As Double)
      ' Clamps the value into 0..100, so 150 is stored as 100 and -5 as 0.
      If Value > 100 Then
        Private_Percent_Rand_Blocks = 100
      ElseIf Value < 0 Then
        Private_Percent_Rand_Blocks = 0
      Else
        Private_Percent_Rand_Blocks = Value
      End If
    End Set
  End Property

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
  End Sub

  Public Sub Show_Form()
    Me.Show()
    ' Str puts a leading space before non-negative numbers, so 12 shows as " 12"; Val ignores that
    ' space when the text is read back.
    txtHor_Cells.Text = Str(clsBoard.Hor_Cells)
    txtVer_Cells.Text = Str(clsBoard.Ver_Cells)
    txtPercent_Blocks.Text = Str(Percent_Rand_Blocks)
  End Sub

  Public Shared Function myIsVisible() As Boolean
    ' Without the Nothing check, reading Visible after the form was closed would fail on a cleared
    ' reference.
    If Not IsNothing(frmOptionsBoard_1) Then
      If frmOptionsBoard_1.Visible Then
        myIsVisible = True
      Else
        myIsVisible = False
      End If
    Else
      myIsVisible = False
    End If

  End Function

  Private Sub frmOptionsBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub


  Private Sub frmOptionsBoard_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed

   Me.Dispose()

    ' Clearing the shared reference after Dispose makes myIsVisible return False until a new
    ' instance is assigned.
    frmOptionsBoard_1 = Nothing


  End Sub

  Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
    ' Refilling the boxes from the stored values before hiding throws away any edits that were not
    ' applied.
    Show_Form()
    Me.Hide()
  End Sub

  Private Sub btnNewBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewBoard.Click
    ' Val returns 0 for text with no leading number, and CInt rounds any fraction.
    clsBoard.Hor_Cells = CInt(Val(txtHor_Cells.Text))
    clsBoard.Ver_Cells = CInt(Val(txtVer_Cells.Text))
    frmBoard_1.Init_Board(-10, -10)
  End Sub

  Private Sub btnBlocksApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlocksApply.Click
    Dim i, j As Integer
    Dim k1, k2, k3 As Integer

    If cbxBlocks.SelectedItem = "None" Then

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1
          frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Not_Block
        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "Random" Then

      ' This goes through the clamping setter, so typed values outside 0..100 become 0 or 100.
      Percent_Rand_Blocks = Val(txtPercent_Blocks.Text)

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1

          ' NextDouble gives [0,1), scaled to [0,100). Each cell is blocked independently with
          ' that chance, so 25 blocks about a quarter of the cells, 0 blocks none and 100 blocks
          ' all.
          If (100.0# * RandNum.NextDouble() < Percent_Rand_Blocks) Then '#Bug Found, Cannot not be integers else will run math on first get number and give same result - False Percentagers
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Block
          Else
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Not_Block
          End If
        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "Toggle" Then
      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1
          frmBoard_1.Board1.Board(i, j).ToFrom_Block()
        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "Border" Then

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1
          ' Only the edge cells are set here, and the interior keeps its blocks. On a 5 by 4 board
          ' these are the cells with i = 0 or 4, or j = 0 or 3.
          If (i = 0 Or j = 0 Or i = clsBoard.Hor_Cells - 1 Or j = clsBoard.Ver_Cells - 1) Then
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Block
          End If
        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "4 Sides" Then

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1
          k1 = myMax(i, j) - myMin(i, j)

          ' The 4, 5 and 6 Sides modes differ only in the divisor, 2, 3 or 4. Cells whose myMax
          ' minus myMin value divides evenly become blocks, and all other cells are cleared.
          If myMod(k1, 2) = 0 Then
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Block
          Else
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Not_Block
          End If

        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "5 Sides" Then

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1

          k2 = myMax(i, j) - myMin(i, j)

          If myMod(k2, 3) = 0 Then
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Block
          Else
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Not_Block
          End If
        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    ElseIf cbxBlocks.SelectedItem = "6 Sides" Then

      For i = 0 To clsBoard.Hor_Cells - 1
        For j = 0 To clsBoard.Ver_Cells - 1


          k3 = myMax(i, j) - myMin(i, j)

          If myMod(k3, 4) = 0 Then
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Block
          Else
            frmBoard_1.Board1.Board(i, j).Block = clsCell.Is_Not_Block
          End If

        Next
      Next
      frmBoard_1.Board1.DrawBoard()

    End If

  End Sub

End Class
