''' <summary>
''' Form with two ways to dismiss it, which differ in whether the form instance survives.
''' </summary>
Public Class frmInfoLicense

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub lblLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLicense.Click
        ' Hiding leaves the form instance usable, so it can be shown again later.
        Me.Hide()
    End Sub

    Private Sub frmInfoLicense_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Unlike hiding, closing a form shown modelessly also disposes it, so it cannot be shown
        ' again.
        Me.Close()
    End Sub
End Class
