Option Strict On
Option Explicit On 
''' <summary>
''' Dialog that points to the author's website; OK closes it.
''' </summary>
Public Class frmInfoAboutAuthor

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
