Option Strict On
Option Explicit On 
Public Class frmInfoAboutProgram

    ''' <summary>
    ''' Shared, so it shows which picture was last shown in any instance: 1 for picProgram, 0 for
    ''' picLordavan.
    ''' </summary>
    Public Shared PictNum As Integer

    Public Sub Show_Lordavan_Pict()
        picProgram.Hide()
        picLordavan.Show()
        PictNum = 0
    End Sub
    Public Sub Show_Program_Pict()
        picProgram.Show()
        picLordavan.Hide()
        PictNum = 1
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        PictNum = 1
        Show_Program_Pict()

    End Sub

    Private Sub picProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picProgram.Click
        Show_Lordavan_Pict()


    End Sub

    ''' <summary>
    ''' Switches back to the program picture, then opens frmSpecialStates after closing any earlier
    ''' one, so only one stays open.
    ''' </summary>
    Private Sub picLordavan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLordavan.Click
        Show_Program_Pict()
        If IsNothing(frmSpecialStates_1) = False Then frmSpecialStates_1.Close()

        frmSpecialStates_1 = New frmSpecialStates()
        frmSpecialStates_1.Show()
    End Sub

    Private Sub frmInfoAboutProgram_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()

    End Sub
End Class
