Option Strict On
Option Explicit On 
''' <summary>
''' Information dialog; the OK button only closes it.
''' </summary>
Public Class frmInfoAboutLordavan

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub


End Class
