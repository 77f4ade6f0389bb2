<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsStates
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

    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbxCurrentState As System.Windows.Forms.ComboBox
    Friend WithEvents lblCurrentState As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptionsStates))
        Me.lblCurrentState = New System.Windows.Forms.Label
        Me.cbxCurrentState = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCurrentState
        '
        Me.lblCurrentState.Location = New System.Drawing.Point(8, 12)
        Me.lblCurrentState.Name = "lblCurrentState"
        Me.lblCurrentState.Size = New System.Drawing.Size(76, 20)
        Me.lblCurrentState.TabIndex = 0
        Me.lblCurrentState.Text = "Current State:"
        '
        'cbxCurrentState
        '
        Me.cbxCurrentState.Location = New System.Drawing.Point(88, 8)
        Me.cbxCurrentState.Name = "cbxCurrentState"
        Me.cbxCurrentState.Size = New System.Drawing.Size(80, 21)
        Me.cbxCurrentState.TabIndex = 1
        Me.cbxCurrentState.Text = "(None)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Next State:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(80, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Sum of Surrounding States:"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(176, 8)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(48, 20)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'frmOptionsStates
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(232, 266)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSave, Me.Label2, Me.Label1, Me.cbxCurrentState, Me.lblCurrentState})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 20)
        Me.Name = "frmOptionsStates"
        Me.Text = "States Options"
        Me.ResumeLayout(False)

    End Sub

End Class
