Partial Class frmSpecialStates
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

    Friend WithEvents lblNote1 As System.Windows.Forms.Label
    Friend WithEvents cbxStates As System.Windows.Forms.ComboBox
    Friend WithEvents lblNote2 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSpecialStates))
        Me.cbxStates = New System.Windows.Forms.ComboBox
        Me.lblNote1 = New System.Windows.Forms.Label
        Me.lblNote2 = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cbxStates
        '
        Me.cbxStates.Items.AddRange(New Object() {"() Random", "() Sum", "(2) Life"})
        Me.cbxStates.Location = New System.Drawing.Point(8, 8)
        Me.cbxStates.Name = "cbxStates"
        Me.cbxStates.Size = New System.Drawing.Size(96, 21)
        Me.cbxStates.TabIndex = 0
        Me.cbxStates.Text = "(None)"
        '
        'lblNote1
        '
        Me.lblNote1.Location = New System.Drawing.Point(8, 40)
        Me.lblNote1.Name = "lblNote1"
        Me.lblNote1.Size = New System.Drawing.Size(144, 16)
        Me.lblNote1.TabIndex = 1
        Me.lblNote1.Text = "(*):* is the number of states. "
        '
        'lblNote2
        '
        Me.lblNote2.Location = New System.Drawing.Point(8, 56)
        Me.lblNote2.Name = "lblNote2"
        Me.lblNote2.Size = New System.Drawing.Size(152, 16)
        Me.lblNote2.TabIndex = 2
        Me.lblNote2.Text = "(): Doesn't change the states"
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(112, 8)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(48, 24)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "Apply"
        '
        'frmSpecialStates
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(168, 78)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnApply, Me.lblNote2, Me.lblNote1, Me.cbxStates})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSpecialStates"
        Me.Text = "Special States"
        Me.ResumeLayout(False)

    End Sub

End Class
