''' <summary>
''' Form whose Apply button overwrites the shared transition table in [Global].clsStates_1 according
''' to the preset chosen in cbxStates. Each row is a cell's current state and each column a
''' neighbour sum; the stored value is the next state. Random and Sum fill every row for the current
''' state count and then call Validate_States. Life first forces two states, then writes the 2×9
''' table directly.
''' </summary>
Public Class frmSpecialStates
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim i, j, Temp As Integer

        ' If the selected text matches none of the three labels, nothing changes.
        If cbxStates.SelectedItem = "() Random" Then
            For i = 0 To clsStates.Number_States - 1
                ' Columns run from 0 to the largest possible sum over eight neighbours, e.g. 3
                ' states give 0..16.
                For j = 0 To (clsStates.Number_States - 1) * 8
                    ' Truncating the scaled fraction gives a state from 0 to Number_States - 1.
                    Temp = Int(clsStates.Number_States * RandNum.NextDouble)
                    [Global].clsStates_1.States(i, j) = Temp
                Next
            Next
            [Global].clsStates_1.Validate_States()
        ElseIf cbxStates.SelectedItem = "() Sum" Then
            For i = 0 To clsStates.Number_States - 1
                For j = 0 To (clsStates.Number_States - 1) * 8
                    ' The result ignores i, so the next state depends only on the sum.
                    Temp = myMod(j, clsStates.Number_States)
                    [Global].clsStates_1.States(i, j) = Temp
                Next
            Next
            [Global].clsStates_1.Validate_States()
        ElseIf cbxStates.SelectedItem = "(2) Life" Then
            ' The board is rebuilt only when the state count actually changes.
            If clsStates.Number_States <> 2 Then
                clsStates.Number_States = 2
                [Global].frmBoard_1.Init_Board(-10, -10)
            End If

            ' These are Conway's rules: a dead cell is born at sum 3, and a live cell survives at
            ' sum 2 or 3.
            [Global].clsStates_1.States(0, 0) = 0
            [Global].clsStates_1.States(0, 1) = 0
            [Global].clsStates_1.States(0, 2) = 0
            [Global].clsStates_1.States(0, 3) = 1
            [Global].clsStates_1.States(0, 4) = 0
            [Global].clsStates_1.States(0, 5) = 0
            [Global].clsStates_1.States(0, 6) = 0
            [Global].clsStates_1.States(0, 7) = 0
            [Global].clsStates_1.States(0, 8) = 0

            [Global].clsStates_1.States(1, 0) = 0
            [Global].clsStates_1.States(1, 1) = 0
            [Global].clsStates_1.States(1, 2) = 1
            [Global].clsStates_1.States(1, 3) = 1
            [Global].clsStates_1.States(1, 4) = 0
            [Global].clsStates_1.States(1, 5) = 0
            [Global].clsStates_1.States(1, 6) = 0
            [Global].clsStates_1.States(1, 7) = 0
            [Global].clsStates_1.States(1, 8) = 0
        End If
    End Sub

    Private Sub frmSpecialStates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
