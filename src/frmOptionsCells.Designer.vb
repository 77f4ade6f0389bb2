<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionsCells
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptionsCells))
        Me.lblPercentColor = New System.Windows.Forms.Label
        Me.txtPercent = New System.Windows.Forms.TextBox
        Me.boxCells = New System.Windows.Forms.GroupBox
        Me.cbxStates = New System.Windows.Forms.ComboBox
        Me.boxPatterns = New System.Windows.Forms.GroupBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.cbxPattern = New System.Windows.Forms.ComboBox
        Me.boxNumStates = New System.Windows.Forms.GroupBox
        Me.txtNumStates = New System.Windows.Forms.TextBox
        Me.btnChangeStates = New System.Windows.Forms.Button
        Me.boxCells.SuspendLayout()
        Me.boxPatterns.SuspendLayout()
        Me.boxNumStates.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPercentColor
        '
        Me.lblPercentColor.AccessibleDescription = CType(resources.GetObject("lblPercentColor.AccessibleDescription"), String)
        Me.lblPercentColor.AccessibleName = CType(resources.GetObject("lblPercentColor.AccessibleName"), String)
        Me.lblPercentColor.Anchor = CType(resources.GetObject("lblPercentColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPercentColor.AutoSize = CType(resources.GetObject("lblPercentColor.AutoSize"), Boolean)
        Me.lblPercentColor.Dock = CType(resources.GetObject("lblPercentColor.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPercentColor.Enabled = CType(resources.GetObject("lblPercentColor.Enabled"), Boolean)
        Me.lblPercentColor.Font = CType(resources.GetObject("lblPercentColor.Font"), System.Drawing.Font)
        Me.lblPercentColor.Image = CType(resources.GetObject("lblPercentColor.Image"), System.Drawing.Image)
        Me.lblPercentColor.ImageAlign = CType(resources.GetObject("lblPercentColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPercentColor.ImageIndex = CType(resources.GetObject("lblPercentColor.ImageIndex"), Integer)
        Me.lblPercentColor.ImeMode = CType(resources.GetObject("lblPercentColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPercentColor.Location = CType(resources.GetObject("lblPercentColor.Location"), System.Drawing.Point)
        Me.lblPercentColor.Name = "lblPercentColor"
        Me.lblPercentColor.RightToLeft = CType(resources.GetObject("lblPercentColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPercentColor.Size = CType(resources.GetObject("lblPercentColor.Size"), System.Drawing.Size)
        Me.lblPercentColor.TabIndex = CType(resources.GetObject("lblPercentColor.TabIndex"), Integer)
        Me.lblPercentColor.Text = resources.GetString("lblPercentColor.Text")
        Me.lblPercentColor.TextAlign = CType(resources.GetObject("lblPercentColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblPercentColor.Visible = CType(resources.GetObject("lblPercentColor.Visible"), Boolean)
        '
        'txtPercent
        '
        Me.txtPercent.AccessibleDescription = CType(resources.GetObject("txtPercent.AccessibleDescription"), String)
        Me.txtPercent.AccessibleName = CType(resources.GetObject("txtPercent.AccessibleName"), String)
        Me.txtPercent.Anchor = CType(resources.GetObject("txtPercent.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPercent.AutoSize = CType(resources.GetObject("txtPercent.AutoSize"), Boolean)
        Me.txtPercent.BackgroundImage = CType(resources.GetObject("txtPercent.BackgroundImage"), System.Drawing.Image)
        Me.txtPercent.Dock = CType(resources.GetObject("txtPercent.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPercent.Enabled = CType(resources.GetObject("txtPercent.Enabled"), Boolean)
        Me.txtPercent.Font = CType(resources.GetObject("txtPercent.Font"), System.Drawing.Font)
        Me.txtPercent.ImeMode = CType(resources.GetObject("txtPercent.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPercent.Location = CType(resources.GetObject("txtPercent.Location"), System.Drawing.Point)
        Me.txtPercent.MaxLength = CType(resources.GetObject("txtPercent.MaxLength"), Integer)
        Me.txtPercent.Multiline = CType(resources.GetObject("txtPercent.Multiline"), Boolean)
        Me.txtPercent.Name = "txtPercent"
        Me.txtPercent.PasswordChar = CType(resources.GetObject("txtPercent.PasswordChar"), Char)
        Me.txtPercent.RightToLeft = CType(resources.GetObject("txtPercent.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPercent.ScrollBars = CType(resources.GetObject("txtPercent.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPercent.Size = CType(resources.GetObject("txtPercent.Size"), System.Drawing.Size)
        Me.txtPercent.TabIndex = CType(resources.GetObject("txtPercent.TabIndex"), Integer)
        Me.txtPercent.Text = resources.GetString("txtPercent.Text")
        Me.txtPercent.TextAlign = CType(resources.GetObject("txtPercent.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPercent.Visible = CType(resources.GetObject("txtPercent.Visible"), Boolean)
        Me.txtPercent.WordWrap = CType(resources.GetObject("txtPercent.WordWrap"), Boolean)
        '
        'boxCells
        '
        Me.boxCells.AccessibleDescription = CType(resources.GetObject("boxCells.AccessibleDescription"), String)
        Me.boxCells.AccessibleName = CType(resources.GetObject("boxCells.AccessibleName"), String)
        Me.boxCells.Anchor = CType(resources.GetObject("boxCells.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.boxCells.BackgroundImage = CType(resources.GetObject("boxCells.BackgroundImage"), System.Drawing.Image)
        Me.boxCells.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbxStates})
        Me.boxCells.Dock = CType(resources.GetObject("boxCells.Dock"), System.Windows.Forms.DockStyle)
        Me.boxCells.Enabled = CType(resources.GetObject("boxCells.Enabled"), Boolean)
        Me.boxCells.Font = CType(resources.GetObject("boxCells.Font"), System.Drawing.Font)
        Me.boxCells.ImeMode = CType(resources.GetObject("boxCells.ImeMode"), System.Windows.Forms.ImeMode)
        Me.boxCells.Location = CType(resources.GetObject("boxCells.Location"), System.Drawing.Point)
        Me.boxCells.Name = "boxCells"
        Me.boxCells.RightToLeft = CType(resources.GetObject("boxCells.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.boxCells.Size = CType(resources.GetObject("boxCells.Size"), System.Drawing.Size)
        Me.boxCells.TabIndex = CType(resources.GetObject("boxCells.TabIndex"), Integer)
        Me.boxCells.TabStop = False
        Me.boxCells.Text = resources.GetString("boxCells.Text")
        Me.boxCells.Visible = CType(resources.GetObject("boxCells.Visible"), Boolean)
        '
        'cbxStates
        '
        Me.cbxStates.AccessibleDescription = CType(resources.GetObject("cbxStates.AccessibleDescription"), String)
        Me.cbxStates.AccessibleName = CType(resources.GetObject("cbxStates.AccessibleName"), String)
        Me.cbxStates.Anchor = CType(resources.GetObject("cbxStates.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbxStates.BackgroundImage = CType(resources.GetObject("cbxStates.BackgroundImage"), System.Drawing.Image)
        Me.cbxStates.Dock = CType(resources.GetObject("cbxStates.Dock"), System.Windows.Forms.DockStyle)
        Me.cbxStates.Enabled = CType(resources.GetObject("cbxStates.Enabled"), Boolean)
        Me.cbxStates.Font = CType(resources.GetObject("cbxStates.Font"), System.Drawing.Font)
        Me.cbxStates.ImeMode = CType(resources.GetObject("cbxStates.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbxStates.IntegralHeight = CType(resources.GetObject("cbxStates.IntegralHeight"), Boolean)
        Me.cbxStates.ItemHeight = CType(resources.GetObject("cbxStates.ItemHeight"), Integer)
        Me.cbxStates.Location = CType(resources.GetObject("cbxStates.Location"), System.Drawing.Point)
        Me.cbxStates.MaxDropDownItems = CType(resources.GetObject("cbxStates.MaxDropDownItems"), Integer)
        Me.cbxStates.MaxLength = CType(resources.GetObject("cbxStates.MaxLength"), Integer)
        Me.cbxStates.Name = "cbxStates"
        Me.cbxStates.RightToLeft = CType(resources.GetObject("cbxStates.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbxStates.Size = CType(resources.GetObject("cbxStates.Size"), System.Drawing.Size)
        Me.cbxStates.TabIndex = CType(resources.GetObject("cbxStates.TabIndex"), Integer)
        Me.cbxStates.Text = resources.GetString("cbxStates.Text")
        Me.cbxStates.Visible = CType(resources.GetObject("cbxStates.Visible"), Boolean)
        '
        'boxPatterns
        '
        Me.boxPatterns.AccessibleDescription = CType(resources.GetObject("boxPatterns.AccessibleDescription"), String)
        Me.boxPatterns.AccessibleName = CType(resources.GetObject("boxPatterns.AccessibleName"), String)
        Me.boxPatterns.Anchor = CType(resources.GetObject("boxPatterns.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.boxPatterns.BackgroundImage = CType(resources.GetObject("boxPatterns.BackgroundImage"), System.Drawing.Image)
        Me.boxPatterns.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPercentColor, Me.txtPercent})
        Me.boxPatterns.Dock = CType(resources.GetObject("boxPatterns.Dock"), System.Windows.Forms.DockStyle)
        Me.boxPatterns.Enabled = CType(resources.GetObject("boxPatterns.Enabled"), Boolean)
        Me.boxPatterns.Font = CType(resources.GetObject("boxPatterns.Font"), System.Drawing.Font)
        Me.boxPatterns.ImeMode = CType(resources.GetObject("boxPatterns.ImeMode"), System.Windows.Forms.ImeMode)
        Me.boxPatterns.Location = CType(resources.GetObject("boxPatterns.Location"), System.Drawing.Point)
        Me.boxPatterns.Name = "boxPatterns"
        Me.boxPatterns.RightToLeft = CType(resources.GetObject("boxPatterns.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.boxPatterns.Size = CType(resources.GetObject("boxPatterns.Size"), System.Drawing.Size)
        Me.boxPatterns.TabIndex = CType(resources.GetObject("boxPatterns.TabIndex"), Integer)
        Me.boxPatterns.TabStop = False
        Me.boxPatterns.Text = resources.GetString("boxPatterns.Text")
        Me.boxPatterns.Visible = CType(resources.GetObject("boxPatterns.Visible"), Boolean)
        '
        'btnApply
        '
        Me.btnApply.AccessibleDescription = CType(resources.GetObject("btnApply.AccessibleDescription"), String)
        Me.btnApply.AccessibleName = CType(resources.GetObject("btnApply.AccessibleName"), String)
        Me.btnApply.Anchor = CType(resources.GetObject("btnApply.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnApply.BackgroundImage = CType(resources.GetObject("btnApply.BackgroundImage"), System.Drawing.Image)
        Me.btnApply.Dock = CType(resources.GetObject("btnApply.Dock"), System.Windows.Forms.DockStyle)
        Me.btnApply.Enabled = CType(resources.GetObject("btnApply.Enabled"), Boolean)
        Me.btnApply.FlatStyle = CType(resources.GetObject("btnApply.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnApply.Font = CType(resources.GetObject("btnApply.Font"), System.Drawing.Font)
        Me.btnApply.Image = CType(resources.GetObject("btnApply.Image"), System.Drawing.Image)
        Me.btnApply.ImageAlign = CType(resources.GetObject("btnApply.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnApply.ImageIndex = CType(resources.GetObject("btnApply.ImageIndex"), Integer)
        Me.btnApply.ImeMode = CType(resources.GetObject("btnApply.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnApply.Location = CType(resources.GetObject("btnApply.Location"), System.Drawing.Point)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.RightToLeft = CType(resources.GetObject("btnApply.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnApply.Size = CType(resources.GetObject("btnApply.Size"), System.Drawing.Size)
        Me.btnApply.TabIndex = CType(resources.GetObject("btnApply.TabIndex"), Integer)
        Me.btnApply.Text = resources.GetString("btnApply.Text")
        Me.btnApply.TextAlign = CType(resources.GetObject("btnApply.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnApply.Visible = CType(resources.GetObject("btnApply.Visible"), Boolean)
        '
        'cbxPattern
        '
        Me.cbxPattern.AccessibleDescription = CType(resources.GetObject("cbxPattern.AccessibleDescription"), String)
        Me.cbxPattern.AccessibleName = CType(resources.GetObject("cbxPattern.AccessibleName"), String)
        Me.cbxPattern.Anchor = CType(resources.GetObject("cbxPattern.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbxPattern.BackgroundImage = CType(resources.GetObject("cbxPattern.BackgroundImage"), System.Drawing.Image)
        Me.cbxPattern.DisplayMember = "(Blocks)"
        Me.cbxPattern.Dock = CType(resources.GetObject("cbxPattern.Dock"), System.Windows.Forms.DockStyle)
        Me.cbxPattern.Enabled = CType(resources.GetObject("cbxPattern.Enabled"), Boolean)
        Me.cbxPattern.Font = CType(resources.GetObject("cbxPattern.Font"), System.Drawing.Font)
        Me.cbxPattern.ImeMode = CType(resources.GetObject("cbxPattern.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbxPattern.IntegralHeight = CType(resources.GetObject("cbxPattern.IntegralHeight"), Boolean)
        Me.cbxPattern.ItemHeight = CType(resources.GetObject("cbxPattern.ItemHeight"), Integer)
        Me.cbxPattern.Items.AddRange(New Object() {resources.GetString("cbxPattern.Items.Items"), resources.GetString("cbxPattern.Items.Items1"), resources.GetString("cbxPattern.Items.Items2")})
        Me.cbxPattern.Location = CType(resources.GetObject("cbxPattern.Location"), System.Drawing.Point)
        Me.cbxPattern.MaxDropDownItems = CType(resources.GetObject("cbxPattern.MaxDropDownItems"), Integer)
        Me.cbxPattern.MaxLength = CType(resources.GetObject("cbxPattern.MaxLength"), Integer)
        Me.cbxPattern.Name = "cbxPattern"
        Me.cbxPattern.RightToLeft = CType(resources.GetObject("cbxPattern.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbxPattern.Size = CType(resources.GetObject("cbxPattern.Size"), System.Drawing.Size)
        Me.cbxPattern.TabIndex = CType(resources.GetObject("cbxPattern.TabIndex"), Integer)
        Me.cbxPattern.Text = resources.GetString("cbxPattern.Text")
        Me.cbxPattern.Visible = CType(resources.GetObject("cbxPattern.Visible"), Boolean)
        '
        'boxNumStates
        '
        Me.boxNumStates.AccessibleDescription = CType(resources.GetObject("boxNumStates.AccessibleDescription"), String)
        Me.boxNumStates.AccessibleName = CType(resources.GetObject("boxNumStates.AccessibleName"), String)
        Me.boxNumStates.Anchor = CType(resources.GetObject("boxNumStates.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.boxNumStates.BackgroundImage = CType(resources.GetObject("boxNumStates.BackgroundImage"), System.Drawing.Image)
        Me.boxNumStates.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtNumStates, Me.btnChangeStates})
        Me.boxNumStates.Dock = CType(resources.GetObject("boxNumStates.Dock"), System.Windows.Forms.DockStyle)
        Me.boxNumStates.Enabled = CType(resources.GetObject("boxNumStates.Enabled"), Boolean)
        Me.boxNumStates.Font = CType(resources.GetObject("boxNumStates.Font"), System.Drawing.Font)
        Me.boxNumStates.ImeMode = CType(resources.GetObject("boxNumStates.ImeMode"), System.Windows.Forms.ImeMode)
        Me.boxNumStates.Location = CType(resources.GetObject("boxNumStates.Location"), System.Drawing.Point)
        Me.boxNumStates.Name = "boxNumStates"
        Me.boxNumStates.RightToLeft = CType(resources.GetObject("boxNumStates.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.boxNumStates.Size = CType(resources.GetObject("boxNumStates.Size"), System.Drawing.Size)
        Me.boxNumStates.TabIndex = CType(resources.GetObject("boxNumStates.TabIndex"), Integer)
        Me.boxNumStates.TabStop = False
        Me.boxNumStates.Text = resources.GetString("boxNumStates.Text")
        Me.boxNumStates.Visible = CType(resources.GetObject("boxNumStates.Visible"), Boolean)
        '
        'txtNumStates
        '
        Me.txtNumStates.AccessibleDescription = CType(resources.GetObject("txtNumStates.AccessibleDescription"), String)
        Me.txtNumStates.AccessibleName = CType(resources.GetObject("txtNumStates.AccessibleName"), String)
        Me.txtNumStates.Anchor = CType(resources.GetObject("txtNumStates.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNumStates.AutoSize = CType(resources.GetObject("txtNumStates.AutoSize"), Boolean)
        Me.txtNumStates.BackgroundImage = CType(resources.GetObject("txtNumStates.BackgroundImage"), System.Drawing.Image)
        Me.txtNumStates.Dock = CType(resources.GetObject("txtNumStates.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNumStates.Enabled = CType(resources.GetObject("txtNumStates.Enabled"), Boolean)
        Me.txtNumStates.Font = CType(resources.GetObject("txtNumStates.Font"), System.Drawing.Font)
        Me.txtNumStates.ImeMode = CType(resources.GetObject("txtNumStates.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNumStates.Location = CType(resources.GetObject("txtNumStates.Location"), System.Drawing.Point)
        Me.txtNumStates.MaxLength = CType(resources.GetObject("txtNumStates.MaxLength"), Integer)
        Me.txtNumStates.Multiline = CType(resources.GetObject("txtNumStates.Multiline"), Boolean)
        Me.txtNumStates.Name = "txtNumStates"
        Me.txtNumStates.PasswordChar = CType(resources.GetObject("txtNumStates.PasswordChar"), Char)
        Me.txtNumStates.RightToLeft = CType(resources.GetObject("txtNumStates.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNumStates.ScrollBars = CType(resources.GetObject("txtNumStates.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNumStates.Size = CType(resources.GetObject("txtNumStates.Size"), System.Drawing.Size)
        Me.txtNumStates.TabIndex = CType(resources.GetObject("txtNumStates.TabIndex"), Integer)
        Me.txtNumStates.Text = resources.GetString("txtNumStates.Text")
        Me.txtNumStates.TextAlign = CType(resources.GetObject("txtNumStates.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtNumStates.Visible = CType(resources.GetObject("txtNumStates.Visible"), Boolean)
        Me.txtNumStates.WordWrap = CType(resources.GetObject("txtNumStates.WordWrap"), Boolean)
        '
        'btnChangeStates
        '
        Me.btnChangeStates.AccessibleDescription = CType(resources.GetObject("btnChangeStates.AccessibleDescription"), String)
        Me.btnChangeStates.AccessibleName = CType(resources.GetObject("btnChangeStates.AccessibleName"), String)
        Me.btnChangeStates.Anchor = CType(resources.GetObject("btnChangeStates.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnChangeStates.BackgroundImage = CType(resources.GetObject("btnChangeStates.BackgroundImage"), System.Drawing.Image)
        Me.btnChangeStates.Dock = CType(resources.GetObject("btnChangeStates.Dock"), System.Windows.Forms.DockStyle)
        Me.btnChangeStates.Enabled = CType(resources.GetObject("btnChangeStates.Enabled"), Boolean)
        Me.btnChangeStates.FlatStyle = CType(resources.GetObject("btnChangeStates.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnChangeStates.Font = CType(resources.GetObject("btnChangeStates.Font"), System.Drawing.Font)
        Me.btnChangeStates.Image = CType(resources.GetObject("btnChangeStates.Image"), System.Drawing.Image)
        Me.btnChangeStates.ImageAlign = CType(resources.GetObject("btnChangeStates.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnChangeStates.ImageIndex = CType(resources.GetObject("btnChangeStates.ImageIndex"), Integer)
        Me.btnChangeStates.ImeMode = CType(resources.GetObject("btnChangeStates.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnChangeStates.Location = CType(resources.GetObject("btnChangeStates.Location"), System.Drawing.Point)
        Me.btnChangeStates.Name = "btnChangeStates"
        Me.btnChangeStates.RightToLeft = CType(resources.GetObject("btnChangeStates.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnChangeStates.Size = CType(resources.GetObject("btnChangeStates.Size"), System.Drawing.Size)
        Me.btnChangeStates.TabIndex = CType(resources.GetObject("btnChangeStates.TabIndex"), Integer)
        Me.btnChangeStates.Text = resources.GetString("btnChangeStates.Text")
        Me.btnChangeStates.TextAlign = CType(resources.GetObject("btnChangeStates.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnChangeStates.Visible = CType(resources.GetObject("btnChangeStates.Visible"), Boolean)
        '
        'frmOptionsCells
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScale = False
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.boxNumStates, Me.boxCells, Me.btnApply, Me.cbxPattern, Me.boxPatterns})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmOptionsCells"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.boxCells.ResumeLayout(False)
        Me.boxPatterns.ResumeLayout(False)
        Me.boxNumStates.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents boxCells As System.Windows.Forms.GroupBox
    Friend WithEvents boxNumStates As System.Windows.Forms.GroupBox
    Friend WithEvents lblPercentColor As System.Windows.Forms.Label
    Friend WithEvents txtPercent As System.Windows.Forms.TextBox
    Friend WithEvents btnChangeStates As System.Windows.Forms.Button
    Friend WithEvents cbxStates As System.Windows.Forms.ComboBox
    Friend WithEvents boxPatterns As System.Windows.Forms.GroupBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents txtNumStates As System.Windows.Forms.TextBox
    Friend WithEvents cbxPattern As System.Windows.Forms.ComboBox
End Class
