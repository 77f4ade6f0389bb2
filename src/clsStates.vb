''' <summary>
''' Holds a rule table indexed by cell state and neighbour sum, sized from the shared Number_States.
''' Setting Number_States clamps it to 2..100, closes any open states options form, and replaces the
''' global clsStates_1 with a fresh table, so earlier entries are lost.
''' </summary>
Public Class clsStates

    Public States(,) As Integer

    Public Const Max_Number_States As Integer = 100
    Public Const Min_Number_States As Integer = 2

    Private Shared Private_Number_States As Integer
    Public Shared Property Number_States() As Integer
        Get
            Number_States = Private_Number_States
        End Get
        Set(ByVal Value As Integer)
            If Value > Max_Number_States Then
                Private_Number_States = Max_Number_States
            ElseIf Value < Min_Number_States Then
                Private_Number_States = Min_Number_States
            Else
                Private_Number_States = Int(Value)
            End If
            If IsNothing(frmOptionsStates_1) = False Then frmOptionsStates_1.Close()
            ' Built after the assignment so its size follows the new count; 3 states give a 3 by
            ' 17 table.
            clsStates_1 = New clsStates()
        End Set
    End Property

    Public Sub Validate_States()
        Dim i, j As Integer
        For i = 0 To Number_States - 1
            ' 8*(Number_States-1) is the largest sum of eight neighbours at the top state, e.g. 16
            ' for 3 states.
            For j = 0 To 8 * (Number_States - 1)
                If States(i, j) > Number_States - 1 Then
                    States(i, j) = Number_States - 1
                ElseIf States(i, j) < 0 Then
                    States(i, j) = 0
                End If
            Next
        Next
    End Sub

    Sub New()
        'same as the other initialization's
        ReDim States(-1, -1)
        ReDim States(Number_States - 1, 8 * (Number_States - 1))
        Validate_States()
    End Sub


End Class
