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

    Public Function BlockCount() As Integer
        For Each c As clsCell In frmBoard_1.Board1.Board
            BlockCount += c.Block
        Next
    End Function

    Public Function Cell(ByVal h As Integer, ByVal v As Integer) As clsCell
        Return frmBoard_1.Board1.Board(h, v)
    End Function
End Module

''' <summary>
''' A test that ends the program it started.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes each window as its close box does, so that its Closed handler runs (Mono's
        ' Application.Exit skips them); the main window's last, which ends the program.
        For Each f As Form In New ArrayList(Application.OpenForms)
            If f IsNot frmBoard_1 Then f.Close()
        Next
        If frmBoard_1 IsNot Nothing AndAlso Not frmBoard_1.IsDisposed Then frmBoard_1.Close()
    End Sub
End Class
