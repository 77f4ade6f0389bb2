''' <summary>
''' Edits the board's display settings: cells shown across and down, the pixel size of a cell, and
''' whether all cells are shown. Show_Form fills the fields from frmBoard, clsBoard and frmBoard_1,
''' and OK writes them back and redraws frmBoard_1.
''' </summary>
Public Class frmOptionsDisplay

    ' Windows Form Designer requires this Public Sub New().
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    Sub Show_Form()
        Const Check_State As Boolean = True
        Me.Show()
        ' Cells shown is derived as shown pixels over cell size, e.g. 400 / 20 = 20.
        txtHor_Cells_Shown.Text = Str(frmBoard.Hor_Shown_Pixels / clsBoard.Hor_Pixels)
        txtVer_Cells_Shown.Text = Str(frmBoard.Ver_Shown_Pixels / clsBoard.Ver_Pixels)
        txtHor_Pixels.Text = Str(clsBoard.Hor_Pixels)
        txtVer_Pixels.Text = Str(clsBoard.Ver_Pixels)
        If frmBoard_1.Show_All_Cells = Check_State Then
            cbxShowAllCells.CheckState = CheckState.Checked
        ElseIf frmBoard_1.Show_All_Cells = Not (Check_State) Then
            cbxShowAllCells.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Refilling the fields from the stored values discards unsaved edits, so the form reopens
        ' with the current settings.
        Show_Form()
        Me.Hide()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
        ' The shown area is stored as cells times cell pixels, e.g. 20 * 20 = 400. Val gives 0 for
        ' non-numeric text.
        frmBoard.Hor_Shown_Pixels = Val(txtHor_Cells_Shown.Text) * Val(txtHor_Pixels.Text)
        frmBoard.Ver_Shown_Pixels = Val(txtVer_Cells_Shown.Text) * Val(txtVer_Pixels.Text)
        clsBoard.Hor_Pixels = Val(txtHor_Pixels.Text)
        clsBoard.Ver_Pixels = Val(txtVer_Pixels.Text)
        If cbxShowAllCells.CheckState = CheckState.Checked Then
            frmBoard_1.Show_All_Cells = True
        ElseIf cbxShowAllCells.CheckState = CheckState.Unchecked Then
            frmBoard_1.Show_All_Cells = False
        End If
        ' Redraws only after every setting has been stored.
        frmBoard_1.DrawForm()
    End Sub

    Private Sub frmOptionsDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Function myIsVisible() As Boolean
        Const Check_State As Boolean = True

        ' Returns True only when the form reference exists and is visible.
        If Not IsNothing(frmOptionsDisplay) Then
            If frmOptionsDisplay.Visible = Check_State Then
                myIsVisible = True
            Else : myIsVisible = False
            End If
        Else : myIsVisible = False
        End If
    End Function

    Private Sub frmOptionsDisplay_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
        ' Clears the shared variable so that Options > Display builds a new form.
        frmOptionsDisplay_1 = Nothing
    End Sub

End Class
