<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsTime
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblTimeSteps As System.Windows.Forms.Label
    Friend WithEvents lblDisplayTimeSteps As System.Windows.Forms.Label
    Friend WithEvents txtTimeSteps As System.Windows.Forms.TextBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents cbxShowEach As System.Windows.Forms.CheckBox
    Friend WithEvents lblTimePassed As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptionsTime))
        Me.lblTimeSteps = New System.Windows.Forms.Label
        Me.txtTimeSteps = New System.Windows.Forms.TextBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.cbxShowEach = New System.Windows.Forms.CheckBox
        Me.lblTimePassed = New System.Windows.Forms.Label
        Me.lblDisplayTimeSteps = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTimeSteps
        '
        Me.lblTimeSteps.Location = New System.Drawing.Point(60, 12)
        Me.lblTimeSteps.Name = "lblTimeSteps"
        Me.lblTimeSteps.Size = New System.Drawing.Size(64, 16)
        Me.lblTimeSteps.TabIndex = 0
        Me.lblTimeSteps.Text = "Time Steps"
        '
        'txtTimeSteps
        '
        Me.txtTimeSteps.Location = New System.Drawing.Point(8, 8)
        Me.txtTimeSteps.Name = "txtTimeSteps"
        Me.txtTimeSteps.Size = New System.Drawing.Size(48, 20)
        Me.txtTimeSteps.TabIndex = 1
        Me.txtTimeSteps.Text = "0"
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(128, 8)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(48, 24)
        Me.btnGo.TabIndex = 2
        Me.btnGo.Text = "Go"
        '
        'cbxShowEach
        '
        Me.cbxShowEach.Location = New System.Drawing.Point(152, 40)
        Me.cbxShowEach.Name = "cbxShowEach"
        Me.cbxShowEach.Size = New System.Drawing.Size(140, 16)
        Me.cbxShowEach.TabIndex = 3
        Me.cbxShowEach.Text = "Show Each Time Step"
        '
        'lblTimePassed
        '
        Me.lblTimePassed.Location = New System.Drawing.Point(8, 32)
        Me.lblTimePassed.Name = "lblTimePassed"
        Me.lblTimePassed.Size = New System.Drawing.Size(108, 16)
        Me.lblTimePassed.TabIndex = 4
        Me.lblTimePassed.Text = "Time Steps Passed:"
        '
        'lblDisplayTimeSteps
        '
        Me.lblDisplayTimeSteps.Location = New System.Drawing.Point(8, 52)
        Me.lblDisplayTimeSteps.Name = "lblDisplayTimeSteps"
        Me.lblDisplayTimeSteps.Size = New System.Drawing.Size(112, 16)
        Me.lblDisplayTimeSteps.TabIndex = 5
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(128, 48)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(48, 24)
        Me.btnReset.TabIndex = 6
        Me.btnReset.Text = "Reset"
        '
        'frmOptionsTime
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(184, 78)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnReset, Me.lblDisplayTimeSteps, Me.lblTimePassed, Me.cbxShowEach, Me.btnGo, Me.txtTimeSteps, Me.lblTimeSteps})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOptionsTime"
        Me.Text = "Time Options"
        Me.ResumeLayout(False)

    End Sub

End Class
