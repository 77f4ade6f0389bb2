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
    Friend WithEvents lblLabel1 As System.Windows.Forms.Label
    Friend WithEvents lblLabel2 As System.Windows.Forms.Label
    Friend WithEvents lblEMailAddress As System.Windows.Forms.Label
    Friend WithEvents picLordavan As System.Windows.Forms.PictureBox
    Friend WithEvents lblWebPage As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picLordavan = New System.Windows.Forms.PictureBox()
        Me.lblLabel1 = New System.Windows.Forms.Label()
        Me.lblLabel2 = New System.Windows.Forms.Label()
        Me.lblWebPage = New System.Windows.Forms.Label()
        Me.lblEMailAddress = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'picLordavan (a blank placeholder picture)
        '
        Me.picLordavan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLordavan.Location = New System.Drawing.Point(8, 8)
        Me.picLordavan.Name = "picLordavan"
        Me.picLordavan.Size = New System.Drawing.Size(64, 64)
        Me.picLordavan.TabIndex = 0
        Me.picLordavan.TabStop = False
        '
        'lblLabel1
        '
        Me.lblLabel1.Location = New System.Drawing.Point(80, 8)
        Me.lblLabel1.Name = "lblLabel1"
        Me.lblLabel1.Size = New System.Drawing.Size(152, 32)
        Me.lblLabel1.TabIndex = 1
        Me.lblLabel1.Text = "To find out about the publisher you can visit:"
        '
        'lblLabel2
        '
        Me.lblLabel2.Location = New System.Drawing.Point(80, 56)
        Me.lblLabel2.Name = "lblLabel2"
        Me.lblLabel2.Size = New System.Drawing.Size(152, 16)
        Me.lblLabel2.TabIndex = 2
        Me.lblLabel2.Text = "or write to:"
        '
        'lblWebPage
        '
        Me.lblWebPage.Location = New System.Drawing.Point(80, 40)
        Me.lblWebPage.Name = "lblWebPage"
        Me.lblWebPage.Size = New System.Drawing.Size(216, 16)
        Me.lblWebPage.TabIndex = 3
        Me.lblWebPage.Text = "www.publisher-site.example"
        '
        'lblEMailAddress
        '
        Me.lblEMailAddress.Location = New System.Drawing.Point(80, 72)
        Me.lblEMailAddress.Name = "lblEMailAddress"
        Me.lblEMailAddress.Size = New System.Drawing.Size(216, 16)
        Me.lblEMailAddress.TabIndex = 4
        Me.lblEMailAddress.Text = "info@publisher-site.example"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(56, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'frmInfoAboutLordavan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(304, 96)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOK, Me.lblEMailAddress, Me.lblWebPage, Me.lblLabel2, Me.lblLabel1, Me.picLordavan})
        Me.Name = "frmInfoAboutLordavan"
        Me.Text = "About Lordavan"
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
