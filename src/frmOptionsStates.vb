''' <summary>
''' Edits a two-dimensional table held in clsStates_1.States one state at a time. The load handler
''' builds a column of numbered labels and text boxes, one pair per table column, then fills them
''' for state 0. Choosing a state in the combo box reloads the boxes from the table. Save writes the
''' boxes back and then calls Validate_States on the table. Edits not saved before switching state
''' are discarded, because switching only reloads.
''' </summary>
Public Class frmOptionsStates
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Shared Attributes "

    Public Const Max_Window_Height As Integer = 600
    Public Const Top_Controls_Height As Integer = 50
    Public Const Left_Label_Sum As Integer = 32
    Public Const Height_Label_Sum As Integer = 16
    Public Const Width_Label_Sum As Integer = 40
    Public Const Left_Text_Next As Integer = 72
    Public Const Height_Text_Next As Integer = 20
    Public Const Width_Text_Next As Integer = 40

    ''' <summary>
    ''' Parallel arrays indexed by table column. They stay Nothing until the load handler builds
    ''' them, so Show_States and Save_States must not run before Load.
    ''' </summary>
    Public Label_Sum() As Label
    Public Text_Next() As TextBox

    Public intCurrentState As Integer

#End Region

#Region " Shared Subroutines "

    Public Sub Show_States(ByVal TempState As Integer)

        ' State numbers outside the table are ignored without raising an error.
        If TempState < 0 Or TempState >= clsStates.Number_States Then
            Return
        End If

        Dim intX As Integer
        ' Covers columns 0 through 8*(Number_States-1). With Number_States = 3 that is 17 columns,
        ' matching the 17 text boxes built in Load.
        For intX = 0 To 8 * (clsStates.Number_States - 1)
            ' Str puts a leading space before non-negative numbers.
            Text_Next(intX).Text = Str(clsStates_1.States(TempState, intX))
        Next

    End Sub

    Public Sub Save_States(ByVal TempState As Integer)

        If TempState < 0 Or TempState >= clsStates.Number_States Then
            Return
        End If

        Dim intX As Integer
        For intX = 0 To 8 * (clsStates.Number_States - 1)
            ' Val reads only the leading numeric part of each box, so empty or non-numeric text
            ' stores 0 and text like 12abc stores 12.
            clsStates_1.States(TempState, intX) = Val(Text_Next(intX).Text)
        Next

        clsStates_1.Validate_States()

    End Sub

#End Region

#Region " OLD Subroutines "

    Private Sub frmOptionsStates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The height allows one 20-pixel row per box plus three spare rows below the 50-pixel
        ' header. For Number_States = 3 that is 50 + 19*20 = 430, and it is passed through myMin
        ' with Max_Window_Height.
        Me.Height = myMin(Top_Controls_Height + (8 * (clsStates.Number_States - 1) + 3) * Height_Text_Next, Max_Window_Height)

        'Add numbers to dropdown list
        intCurrentState = 0
        Dim intX As Integer
        For intX = 0 To clsStates.Number_States - 1
            cbxCurrentState.Items.Add(Str(intX))
        Next

        cbxCurrentState.Text = "0"

        'Redimension Arrays and initialize
        ReDim Label_Sum(-1)
        ReDim Text_Next(-1)
        ReDim Label_Sum(8 * (clsStates.Number_States - 1))
        ReDim Text_Next(8 * (clsStates.Number_States - 1))

        'Add Textboxes to window
        For intX = 0 To 8 * (clsStates.Number_States - 1)
            Label_Sum(intX) = New Label()
            Label_Sum(intX).Left = Left_Label_Sum
            ' Each row sits Height_Text_Next pixels below the previous one, and its label and box
            ' share the same Top.
            Label_Sum(intX).Top = Top_Controls_Height + intX * Height_Text_Next
            Label_Sum(intX).Width = Width_Label_Sum
            Label_Sum(intX).Height = Height_Label_Sum
            Label_Sum(intX).Text = Str(intX) + ":"
            Label_Sum(intX).TextAlign = ContentAlignment.TopRight
            Me.Controls.Add(Label_Sum(intX))

            Text_Next(intX) = New TextBox()
            Text_Next(intX).Left = Left_Text_Next
            Text_Next(intX).Top = Top_Controls_Height + intX * Height_Text_Next
            Text_Next(intX).Width = Width_Text_Next
            Text_Next(intX).Height = Height_Text_Next
            Me.Controls.Add(Text_Next(intX))
        Next

        'Add text to textboxes
        Show_States(intCurrentState)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Save_States(intCurrentState)

    End Sub

    Private Sub cbxCurrentState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCurrentState.SelectedIndexChanged

        ' The items are the strings 0 through Number_States-1, so Val of the selected text gives
        ' the state number.
        intCurrentState = Val(cbxCurrentState.Text)
        Show_States(intCurrentState)

    End Sub

#End Region

End Class
