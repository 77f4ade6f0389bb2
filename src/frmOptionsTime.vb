''' <summary>
''' Runs the board simulation for a chosen number of time steps and shows the running count. The
''' settings and the count are Shared, so they persist between openings of this form. Go clamps the
''' requested steps, steps and redraws the board, then re-reads the count.
''' </summary>
Public Class frmOptionsTime
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Const Max_Time_Steps As Integer = 10000

    Public Shared intTimeSteps As Integer
    Public Shared bolShowEach As Boolean
    Public Shared Time_Steps_Passed As Integer

    Private Sub frmOptionsTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtTimeSteps.Text = Str(intTimeSteps)
        cbxShowEach.ThreeState = False
        cbxShowEach.Checked = bolShowEach
        ' The box is hidden, so bolShowEach keeps its existing value when Go copies it back.
        cbxShowEach.Visible = False
        lblDisplayTimeSteps.Text = Str(Time_Steps_Passed)

    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click

        Dim intTempTimeSteps As Integer
        intTempTimeSteps = Val(txtTimeSteps.Text)

        ' Clamps to 1..Max_Time_Steps. Blank or non-numeric input gives Val 0 and becomes 1, and
        ' 25000 becomes 10000.
        If intTempTimeSteps < 1 Then
            intTimeSteps = 1
        ElseIf intTempTimeSteps > Max_Time_Steps Then
            intTimeSteps = Max_Time_Steps
        Else
            intTimeSteps = intTempTimeSteps
        End If

        bolShowEach = cbxShowEach.Checked

        frmBoard_1.Board1.Time_Step(intTimeSteps, bolShowEach)
        frmBoard_1.Board1.DrawBoard()

        lblDisplayTimeSteps.Text = Str(Time_Steps_Passed)

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        ' Only the counter is zeroed; the board is left unchanged.
        Time_Steps_Passed = 0
        lblDisplayTimeSteps.Text = Str(Time_Steps_Passed)

    End Sub

End Class
