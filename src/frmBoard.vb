''' <summary>
''' Hosts the board's cell picture controls and sizes the window around a visible pixel area. Shared
''' indent and shown-pixel properties clamp whatever is assigned into fixed ranges. Init_Board
''' rebuilds everything in a fixed order: it detaches the old controls, reinitialises Board1,
''' attaches each cell's Pict, calls DrawForm and resets the time-step counter. DrawForm derives
''' Width and Height from the shown pixels and then has the board draw itself. Menu handlers open
''' the option and info forms, and closing this form quits the application.
''' </summary>
Public Class frmBoard
    Inherits System.Windows.Forms.Form

    Public Board1 As clsBoard
    ''' <summary>
    ''' When True, DrawForm replaces both shown-pixel sizes with the full board size before sizing
    ''' the window.
    ''' </summary>
    Public Show_All_Cells As Boolean
#Region " Properties "

    ''' <summary>
    ''' Bounds that the Hor_Indent and Ver_Indent setters clamp to.
    ''' </summary>
    Public Const Max_Hor_Indent As Integer = 1000
    Public Const Max_Ver_Indent As Integer = 1000
    Public Const Min_Hor_Indent As Integer = -100
    Public Const Min_Ver_Indent As Integer = -100
    Private Shared Private_Hor_Indent As Integer
    Private Shared Private_Ver_Indent As Integer
    ''' <summary>
    ''' The setter clamps out-of-range values, so 1500 is stored as 1000 and -250 as -100. The value
    ''' is Shared, so it applies to every instance of this form.
    ''' </summary>
    Public Shared Property Hor_Indent() As Integer
        Get
            Hor_Indent = Private_Hor_Indent
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Hor_Indent Then
                Private_Hor_Indent = Max_Hor_Indent
            ElseIf Value < Min_Hor_Indent Then
                Private_Hor_Indent = Min_Hor_Indent
            Else
                Private_Hor_Indent = Int(Value)
            End If
        End Set
    End Property
    Public Shared Property Ver_Indent() As Integer
        Get
            Ver_Indent = Private_Ver_Indent
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Ver_Indent Then
                Private_Ver_Indent = Max_Ver_Indent
            ElseIf Value < Min_Ver_Indent Then
                Private_Ver_Indent = Min_Ver_Indent
            Else
                Private_Ver_Indent = Int(Value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Evaluated once, when the type initialises: 100 cells at clsCell.Max_Hor_Pixels plus the
    ''' largest indent, combined with 123 by myMax.
    ''' </summary>
    Public Shared Max_Hor_Shown_Pixels = myMax(100 * clsCell.Max_Hor_Pixels + Max_Hor_Indent, 123)
    Public Shared Max_Ver_Shown_Pixels = 100 * clsCell.Max_Ver_Pixels + Max_Ver_Indent
    ''' <summary>
    ''' Multiplying by 0 cancels the cell term, so only Min_Hor_Indent (-100) reaches myMin. In the
    ''' same way, Min_Ver_Shown_Pixels is just -100.
    ''' </summary>
    Public Shared Min_Hor_Shown_Pixels = myMin(0 * clsCell.Min_Hor_Pixels + Min_Hor_Indent, 123)
    Public Shared Min_Ver_Shown_Pixels = 0 * clsCell.Min_Ver_Pixels + Min_Ver_Indent
    Private Shared Private_Hor_Shown_Pixels As Integer
    Private Shared Private_Ver_Shown_Pixels As Integer
    ''' <summary>
    ''' Assignments are clamped between Min_Hor_Shown_Pixels and Max_Hor_Shown_Pixels, so a DrawForm
    ''' caller never sees a value outside those bounds.
    ''' </summary>
    Public Shared Property Hor_Shown_Pixels() As Integer
        Get
            Hor_Shown_Pixels = Private_Hor_Shown_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Hor_Shown_Pixels Then
                Private_Hor_Shown_Pixels = Max_Hor_Shown_Pixels
            ElseIf Value < Min_Hor_Shown_Pixels Then
                Private_Hor_Shown_Pixels = Min_Hor_Shown_Pixels
            Else
                Private_Hor_Shown_Pixels = Int(Value)
            End If
        End Set
    End Property
    Public Shared Property Ver_Shown_Pixels() As Integer
        Get
            Ver_Shown_Pixels = Private_Ver_Shown_Pixels
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Ver_Shown_Pixels Then
                Private_Ver_Shown_Pixels = Max_Ver_Shown_Pixels
            ElseIf Value < Min_Ver_Shown_Pixels Then
                Private_Ver_Shown_Pixels = Min_Ver_Shown_Pixels
            Else
                Private_Ver_Shown_Pixels = Int(Value)
            End If
        End Set
    End Property

#End Region
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Board1 = New clsBoard
        ' Because both indents are Shared, constructing a new form resets them for every instance.
        Hor_Indent = 0 : Ver_Indent = 0
    End Sub

    Public Sub Remove_Cells()
        ' Clears every control on the form, not only cell pictures, so the previous board's
        ' pictures are gone before Attach_Cells adds the new ones.
        Controls.Clear()
    End Sub
    Public Sub Attach_Cells()
        Dim x, y As Integer
        ' Reads the shared cell counts, so it must run after Init_B has set them for the new
        ' board.
        For x = 0 To clsBoard.Hor_Cells - 1
            For y = 0 To clsBoard.Ver_Cells - 1
                Controls.Add(Board1.Board(x, y).Pict)
            Next
        Next
    End Sub
    ''' <summary>
    ''' The -10 defaults are passed unchanged to Init_B.
    ''' </summary>
    Public Sub Init_Board(Optional ByVal HC As Integer = -10, Optional ByVal VC As Integer = -10)
        Remove_Cells()
        Board1.Init_B(HC, VC)
        Attach_Cells()
        DrawForm()
        ' Setting this shared counter to 0 restarts the time-step count for the new board.
        frmOptionsTime.Time_Steps_Passed = 0
    End Sub
    Public Sub DrawForm()
        If Show_All_Cells = True Then
            Hor_Shown_Pixels = clsBoard.Hor_Cells * clsBoard.Hor_Pixels
            Ver_Shown_Pixels = clsBoard.Ver_Cells * clsBoard.Ver_Pixels
        End If

        ' Int of the Double quotient counts the whole cells that fit. For example, with Hor_Pixels
        ' 10 and Hor_Cells 50, a shown width of 300 fits 30 cells, giving Width 300+16+8 = 324. A
        ' shown width of 500 fits 50 cells, giving 508.
        If Int(Hor_Shown_Pixels / clsBoard.Hor_Pixels) < clsBoard.Hor_Cells Then
            Width = Hor_Shown_Pixels + 16 + 8
        Else
            Width = Hor_Shown_Pixels + 8
        End If

        ' The vertical version of the same test. With Ver_Pixels 10 and Ver_Cells 40, a shown
        ' height of 250 gives 250+16+52+2 = 320, and a shown height of 400 gives 454.
        If Int(Ver_Shown_Pixels / clsBoard.Ver_Pixels) < clsBoard.Ver_Cells Then
            Height = Ver_Shown_Pixels + 16 + 52 + 2
        Else
            Height = Ver_Shown_Pixels + 52 + 2
        End If

        ' Drawing happens only after the window has its new size.
        Board1.DrawBoard()
    End Sub
#Region "Forms"

    Private Sub frmBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The initial visible area is the whole board plus the indent, clamped by the setters. For
        ' example, 30 cells of 12 pixels with indent 0 gives 360.
        Ver_Shown_Pixels = clsBoard.Ver_Cells * clsBoard.Ver_Pixels + Ver_Indent
        Hor_Shown_Pixels = clsBoard.Hor_Cells * clsBoard.Hor_Pixels + Hor_Indent
        Init_Board()
    End Sub

    Private Sub frmBoard_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the board window ends the whole application.
        AppQuit()
    End Sub
#End Region

    Private Sub mnuF_AllWindows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuF_AllWindows.Click
        If Not IsNothing(frmSpecialStates_1) Then frmSpecialStates_1.Close()
        frmSpecialStates_1 = New frmSpecialStates
        frmSpecialStates_1.Show()

        ' Calls the other handlers directly, so each window opens using its own reuse-or-recreate
        ' rule.
        mnuB_Board_Click(sender, e)
        mnuC_Cells_Click(sender, e)
        mnuC_States_Click(sender, e)
        mnuO_Display_Click(sender, e)
        mnuO_Time_Click(sender, e)
    End Sub

    Private Sub mnuC_Cells_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuC_Cells.Click
        ' Closes any existing instance and makes a new one, so only one is referenced and it
        ' starts from fresh state.
        If Not IsNothing(frmOptionsCells_1) Then frmOptionsCells_1.Close()
        frmOptionsCells_1 = New frmOptionsCells
        frmOptionsCells_1.Show()
    End Sub

    Private Sub mnuI_A_Program_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuI_A_Program.Click
        ' Every click creates a new instance and overwrites the stored reference without closing
        ' the old one.
        frmInfoAboutProgram_1 = New frmInfoAboutProgram
        frmInfoAboutProgram_1.Show()
    End Sub

    Private Sub mnuI_A_Lordavan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuI_A_Lordavan.Click
        frmInfoAboutLordavan_1 = New frmInfoAboutLordavan
        frmInfoAboutLordavan_1.Show()
    End Sub

    Private Sub mnuI_A_Author_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuI_A_Author.Click
        frmInfoAboutAuthor_1 = New frmInfoAboutAuthor
        frmInfoAboutAuthor_1.Show()
    End Sub

    Private Sub mnuI_License_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuI_License.Click
        frmInfoLicense_1 = New frmInfoLicense
        frmInfoLicense_1.Show()
    End Sub

    Private Sub mnuO_Time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuO_Time.Click
        If Not IsNothing(frmOptionsTime_1) Then frmOptionsTime_1.Close()
        frmOptionsTime_1 = New frmOptionsTime
        frmOptionsTime_1.Show()
    End Sub

    Private Sub mnuC_States_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuC_States.Click
        If Not IsNothing(frmOptionsStates_1) Then frmOptionsStates_1.Close()
        frmOptionsStates_1 = New frmOptionsStates
        frmOptionsStates_1.Show()
    End Sub

    Private Sub mnuB_NewBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuB_NewBoard.Click
        ' Rebuilds with Init_Board's default arguments.
        Init_Board()
    End Sub

    Private Sub mnuB_Redraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuB_Redraw.Click
        ' Resizes and redraws without reinitialising the cells.
        DrawForm()
    End Sub

    Private Sub mnuO_Display_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuO_Display.Click
        ' Unlike the Cells, States and Time windows, one instance is kept and reshown through
        ' Show_Form.
        If IsNothing(frmOptionsDisplay_1) Then
            frmOptionsDisplay_1 = New frmOptionsDisplay
        End If
        frmOptionsDisplay_1.Show_Form()
    End Sub

    Private Sub mnuF_Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuF_Quit.Click
        AppQuit()
    End Sub

    Private Sub mnuB_Board_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuB_Board.Click
        If IsNothing(frmOptionsBoard_1) Then frmOptionsBoard_1 = New frmOptionsBoard
        frmOptionsBoard_1.Show_Form()
    End Sub

End Class
