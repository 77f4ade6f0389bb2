Option Strict On
Option Explicit On 
Partial Class frmInfoAboutLordavan
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblLable1 As System.Windows.Forms.Label
    Friend WithEvents lblLabel2 As System.Windows.Forms.Label
    Friend WithEvents lblEMailAddress As System.Windows.Forms.Label
    Friend WithEvents picLordavan As System.Windows.Forms.PictureBox
    Friend WithEvents lblWebPage As System.Windows.Forms.Label
#End Region

End Class
