Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its own start (Init_Program) and shows the main window, as Sub Main
''' does; Click raises a control's Click as a mouse click does.
''' </summary>
Public Module Start
    Public Function StartProgram() As frmBoard
        Init_Program()
        frmBoard_1.Show()
        Return frmBoard_1
    End Function

    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Public Function Cell(ByVal h As Integer, ByVal v As Integer) As clsCell
        Return frmBoard_1.Board1.Board(h, v)
    End Function
End Module
