Option Explicit On
''' <summary>
''' The program's shared names: one variable for each window, the rule table in use, the helper
''' functions and colours that the classes call, and the start.
''' </summary>
Public Module [Global]

    Public frmBoard_1 As frmBoard
    Public frmOptionsBoard_1 As frmOptionsBoard
    Public frmOptionsCells_1 As frmOptionsCells
    Public frmOptionsDisplay_1 As frmOptionsDisplay
    Public frmOptionsStates_1 As frmOptionsStates
    Public frmOptionsTime_1 As frmOptionsTime
    Public frmSpecialStates_1 As frmSpecialStates
    Public frmInfoAboutProgram_1 As frmInfoAboutProgram
    Public frmInfoAboutLordavan_1 As frmInfoAboutLordavan
    Public frmInfoAboutAuthor_1 As frmInfoAboutAuthor
    Public frmInfoLicense_1 As frmInfoLicense

    ''' <summary>
    ''' The rule table in use; setting clsStates.Number_States makes it anew.
    ''' </summary>
    Public clsStates_1 As clsStates
    ''' <summary>
    ''' The board that Next_Time_Step works the new states into.
    ''' </summary>
    Public Temp_Board As clsBoard
    Public RandNum As New System.Random()

    Public clrWhite As Color = Color.White
    Public clrYellow As Color = Color.Yellow
    Public clrRed As Color = Color.Red
    Public clrGreen As Color = Color.Green
    Public clrBlue As Color = Color.Blue
    Public clrGray As Color = Color.Gray
    Public clrBlack As Color = Color.Black
    ''' <summary>
    ''' One colour for each State Mod 10; black is left to the blocks.
    ''' </summary>
    Public ColorArray() As Color = {clrWhite, clrYellow, clrRed, clrGreen, clrBlue, clrGray, _
        Color.Orange, Color.Cyan, Color.Magenta, Color.Pink}

    ''' <summary>
    ''' Remainder within 0 to N-1, also for a negative number: myMod(-1, 25) gives 24.
    ''' </summary>
    Public Function myMod(ByVal Num As Integer, ByVal N As Integer) As Integer
        myMod = ((Num Mod N) + N) Mod N
    End Function

    Public Function myMax(ByVal A As Integer, ByVal B As Integer) As Integer
        If A > B Then myMax = A Else myMax = B
    End Function

    Public Function myMin(ByVal A As Integer, ByVal B As Integer) As Integer
        If A < B Then myMin = A Else myMin = B
    End Function

    Public Sub AppQuit()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Sets up what the first cell needs, then makes the main window.
    ''' </summary>
    Public Sub Init_Program()
        clsStates.Number_States = 3
        Temp_Board = New clsBoard
        ' -1 tells a cell click to step through the states: the Cells window is not open.
        frmOptionsCells.intState = -1
        frmBoard_1 = New frmBoard
    End Sub

    Public Sub Main()
        Init_Program()
        Application.Run(frmBoard_1)
    End Sub

End Module
