Option Strict On
Option Explicit On 
Partial Class frmInfoAboutProgram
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblComments As System.Windows.Forms.Label
    Friend WithEvents picLordavan As System.Windows.Forms.PictureBox
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents picProgram As System.Windows.Forms.PictureBox
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.picProgram = New System.Windows.Forms.PictureBox()
        Me.picLordavan = New System.Windows.Forms.PictureBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblAuthor = New System.Windows.Forms.Label()
        Me.lblCopyRight = New System.Windows.Forms.Label()
        Me.lblComments = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'picProgram and picLordavan: blank placeholder pictures in one place; a click swaps them
        '
        Me.picProgram.BackColor = System.Drawing.Color.White
        Me.picProgram.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picProgram.Location = New System.Drawing.Point(8, 8)
        Me.picProgram.Name = "picProgram"
        Me.picProgram.Size = New System.Drawing.Size(64, 64)
        Me.picProgram.TabIndex = 0
        Me.picProgram.TabStop = False
        Me.picLordavan.BackColor = System.Drawing.Color.Gray
        Me.picLordavan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLordavan.Location = New System.Drawing.Point(8, 8)
        Me.picLordavan.Name = "picLordavan"
        Me.picLordavan.Size = New System.Drawing.Size(64, 64)
        Me.picLordavan.TabIndex = 1
        Me.picLordavan.TabStop = False
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(80, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(152, 16)
        Me.lblName.TabIndex = 2
        Me.lblName.Text = "Cellular Automaton"
        '
        'lblAuthor
        '
        Me.lblAuthor.Location = New System.Drawing.Point(80, 24)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(152, 16)
        Me.lblAuthor.TabIndex = 3
        Me.lblAuthor.Text = "By Sam Doe"
        '
        'lblCopyRight
        '
        Me.lblCopyRight.Location = New System.Drawing.Point(80, 40)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(152, 16)
        Me.lblCopyRight.TabIndex = 4
        Me.lblCopyRight.Text = "Copyright notice"
        '
        'lblComments
        '
        Me.lblComments.Location = New System.Drawing.Point(80, 56)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(216, 32)
        Me.lblComments.TabIndex = 5
        Me.lblComments.Text = "Each cell's next state comes from its state and its neighbours' sum."
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(240, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(56, 24)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'frmInfoAboutProgram
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(304, 96)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOK, Me.lblComments, Me.lblCopyRight, Me.lblAuthor, Me.lblName, Me.picLordavan, Me.picProgram})
        Me.Name = "frmInfoAboutProgram"
        Me.Text = "About Program"
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
