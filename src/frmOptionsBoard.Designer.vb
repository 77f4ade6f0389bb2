Partial Public Class frmOptionsBoard
  Inherits System.Windows.Forms.Form

  Friend WithEvents txtHor_Cells As TextBox
  Friend WithEvents lblHorCells As Label
  Friend WithEvents lblVerCells As Label
  Friend WithEvents txtVer_Cells As TextBox
  Friend WithEvents btnDone As Button
  Friend WithEvents boxCells As GroupBox
  Friend WithEvents lblPercentBlocks As Label
  Friend WithEvents txtPercent_Blocks As TextBox
  Friend WithEvents cbxBlocks As ComboBox
  Friend WithEvents boxBlocks As GroupBox
  Friend WithEvents btnBlocksApply As Button
  Friend WithEvents btnNewBoard As Button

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
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptionsBoard))
    Me.btnNewBoard = New System.Windows.Forms.Button()
    Me.btnDone = New System.Windows.Forms.Button()
    Me.txtHor_Cells = New System.Windows.Forms.TextBox()
    Me.lblHorCells = New System.Windows.Forms.Label()
    Me.lblVerCells = New System.Windows.Forms.Label()
    Me.txtVer_Cells = New System.Windows.Forms.TextBox()
    Me.lblPercentBlocks = New System.Windows.Forms.Label()
    Me.txtPercent_Blocks = New System.Windows.Forms.TextBox()
    Me.boxCells = New System.Windows.Forms.GroupBox()
    Me.boxBlocks = New System.Windows.Forms.GroupBox()
    Me.btnBlocksApply = New System.Windows.Forms.Button()
    Me.cbxBlocks = New System.Windows.Forms.ComboBox()
    Me.boxBlocks.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnNewBoard
    '
    Me.btnNewBoard.AccessibleDescription = CType(resources.GetObject("btnNewBoard.AccessibleDescription"), String)
    Me.btnNewBoard.AccessibleName = CType(resources.GetObject("btnNewBoard.AccessibleName"), String)
    Me.btnNewBoard.Anchor = CType(resources.GetObject("btnNewBoard.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.btnNewBoard.BackgroundImage = CType(resources.GetObject("btnNewBoard.BackgroundImage"), System.Drawing.Image)
    Me.btnNewBoard.Dock = CType(resources.GetObject("btnNewBoard.Dock"), System.Windows.Forms.DockStyle)
    Me.btnNewBoard.Enabled = CType(resources.GetObject("btnNewBoard.Enabled"), Boolean)
    Me.btnNewBoard.FlatStyle = CType(resources.GetObject("btnNewBoard.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.btnNewBoard.Font = CType(resources.GetObject("btnNewBoard.Font"), System.Drawing.Font)
    Me.btnNewBoard.Image = CType(resources.GetObject("btnNewBoard.Image"), System.Drawing.Image)
    Me.btnNewBoard.ImageAlign = CType(resources.GetObject("btnNewBoard.ImageAlign"), System.Drawing.ContentAlignment)
    Me.btnNewBoard.ImageIndex = CType(resources.GetObject("btnNewBoard.ImageIndex"), Integer)
    Me.btnNewBoard.ImeMode = CType(resources.GetObject("btnNewBoard.ImeMode"), System.Windows.Forms.ImeMode)
    Me.btnNewBoard.Location = CType(resources.GetObject("btnNewBoard.Location"), System.Drawing.Point)
    Me.btnNewBoard.Name = "btnNewBoard"
    Me.btnNewBoard.RightToLeft = CType(resources.GetObject("btnNewBoard.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.btnNewBoard.Size = CType(resources.GetObject("btnNewBoard.Size"), System.Drawing.Size)
    Me.btnNewBoard.TabIndex = CType(resources.GetObject("btnNewBoard.TabIndex"), Integer)
    Me.btnNewBoard.Text = resources.GetString("btnNewBoard.Text")
    Me.btnNewBoard.TextAlign = CType(resources.GetObject("btnNewBoard.TextAlign"), System.Drawing.ContentAlignment)
    Me.btnNewBoard.Visible = CType(resources.GetObject("btnNewBoard.Visible"), Boolean)
    '
    'btnDone
    '
    Me.btnDone.AccessibleDescription = CType(resources.GetObject("btnDone.AccessibleDescription"), String)
    Me.btnDone.AccessibleName = CType(resources.GetObject("btnDone.AccessibleName"), String)
    Me.btnDone.Anchor = CType(resources.GetObject("btnDone.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.btnDone.BackgroundImage = CType(resources.GetObject("btnDone.BackgroundImage"), System.Drawing.Image)
    Me.btnDone.Dock = CType(resources.GetObject("btnDone.Dock"), System.Windows.Forms.DockStyle)
    Me.btnDone.Enabled = CType(resources.GetObject("btnDone.Enabled"), Boolean)
    Me.btnDone.FlatStyle = CType(resources.GetObject("btnDone.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.btnDone.Font = CType(resources.GetObject("btnDone.Font"), System.Drawing.Font)
    Me.btnDone.Image = CType(resources.GetObject("btnDone.Image"), System.Drawing.Image)
    Me.btnDone.ImageAlign = CType(resources.GetObject("btnDone.ImageAlign"), System.Drawing.ContentAlignment)
    Me.btnDone.ImageIndex = CType(resources.GetObject("btnDone.ImageIndex"), Integer)
    Me.btnDone.ImeMode = CType(resources.GetObject("btnDone.ImeMode"), System.Windows.Forms.ImeMode)
    Me.btnDone.Location = CType(resources.GetObject("btnDone.Location"), System.Drawing.Point)
    Me.btnDone.Name = "btnDone"
    Me.btnDone.RightToLeft = CType(resources.GetObject("btnDone.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.btnDone.Size = CType(resources.GetObject("btnDone.Size"), System.Drawing.Size)
    Me.btnDone.TabIndex = CType(resources.GetObject("btnDone.TabIndex"), Integer)
    Me.btnDone.Text = resources.GetString("btnDone.Text")
    Me.btnDone.TextAlign = CType(resources.GetObject("btnDone.TextAlign"), System.Drawing.ContentAlignment)
    Me.btnDone.Visible = CType(resources.GetObject("btnDone.Visible"), Boolean)
    '
    'txtHor_Cells
    '
    Me.txtHor_Cells.AccessibleDescription = CType(resources.GetObject("txtHor_Cells.AccessibleDescription"), String)
    Me.txtHor_Cells.AccessibleName = CType(resources.GetObject("txtHor_Cells.AccessibleName"), String)
    Me.txtHor_Cells.Anchor = CType(resources.GetObject("txtHor_Cells.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtHor_Cells.AutoSize = CType(resources.GetObject("txtHor_Cells.AutoSize"), Boolean)
    Me.txtHor_Cells.BackgroundImage = CType(resources.GetObject("txtHor_Cells.BackgroundImage"), System.Drawing.Image)
    Me.txtHor_Cells.Dock = CType(resources.GetObject("txtHor_Cells.Dock"), System.Windows.Forms.DockStyle)
    Me.txtHor_Cells.Enabled = CType(resources.GetObject("txtHor_Cells.Enabled"), Boolean)
    Me.txtHor_Cells.Font = CType(resources.GetObject("txtHor_Cells.Font"), System.Drawing.Font)
    Me.txtHor_Cells.ImeMode = CType(resources.GetObject("txtHor_Cells.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtHor_Cells.Location = CType(resources.GetObject("txtHor_Cells.Location"), System.Drawing.Point)
    Me.txtHor_Cells.MaxLength = CType(resources.GetObject("txtHor_Cells.MaxLength"), Integer)
    Me.txtHor_Cells.Multiline = CType(resources.GetObject("txtHor_Cells.Multiline"), Boolean)
    Me.txtHor_Cells.Name = "txtHor_Cells"
    Me.txtHor_Cells.PasswordChar = CType(resources.GetObject("txtHor_Cells.PasswordChar"), Char)
    Me.txtHor_Cells.RightToLeft = CType(resources.GetObject("txtHor_Cells.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtHor_Cells.ScrollBars = CType(resources.GetObject("txtHor_Cells.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtHor_Cells.Size = CType(resources.GetObject("txtHor_Cells.Size"), System.Drawing.Size)
    Me.txtHor_Cells.TabIndex = CType(resources.GetObject("txtHor_Cells.TabIndex"), Integer)
    Me.txtHor_Cells.Text = resources.GetString("txtHor_Cells.Text")
    Me.txtHor_Cells.TextAlign = CType(resources.GetObject("txtHor_Cells.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.txtHor_Cells.Visible = CType(resources.GetObject("txtHor_Cells.Visible"), Boolean)
    Me.txtHor_Cells.WordWrap = CType(resources.GetObject("txtHor_Cells.WordWrap"), Boolean)
    '
    'lblHorCells
    '
    Me.lblHorCells.AccessibleDescription = CType(resources.GetObject("lblHorCells.AccessibleDescription"), String)
    Me.lblHorCells.AccessibleName = CType(resources.GetObject("lblHorCells.AccessibleName"), String)
    Me.lblHorCells.Anchor = CType(resources.GetObject("lblHorCells.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblHorCells.AutoSize = CType(resources.GetObject("lblHorCells.AutoSize"), Boolean)
    Me.lblHorCells.Dock = CType(resources.GetObject("lblHorCells.Dock"), System.Windows.Forms.DockStyle)
    Me.lblHorCells.Enabled = CType(resources.GetObject("lblHorCells.Enabled"), Boolean)
    Me.lblHorCells.Font = CType(resources.GetObject("lblHorCells.Font"), System.Drawing.Font)
    Me.lblHorCells.Image = CType(resources.GetObject("lblHorCells.Image"), System.Drawing.Image)
    Me.lblHorCells.ImageAlign = CType(resources.GetObject("lblHorCells.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblHorCells.ImageIndex = CType(resources.GetObject("lblHorCells.ImageIndex"), Integer)
    Me.lblHorCells.ImeMode = CType(resources.GetObject("lblHorCells.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblHorCells.Location = CType(resources.GetObject("lblHorCells.Location"), System.Drawing.Point)
    Me.lblHorCells.Name = "lblHorCells"
    Me.lblHorCells.RightToLeft = CType(resources.GetObject("lblHorCells.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblHorCells.Size = CType(resources.GetObject("lblHorCells.Size"), System.Drawing.Size)
    Me.lblHorCells.TabIndex = CType(resources.GetObject("lblHorCells.TabIndex"), Integer)
    Me.lblHorCells.Text = resources.GetString("lblHorCells.Text")
    Me.lblHorCells.TextAlign = CType(resources.GetObject("lblHorCells.TextAlign"), System.Drawing.ContentAlignment)
    Me.lblHorCells.Visible = CType(resources.GetObject("lblHorCells.Visible"), Boolean)
    '
    'lblVerCells
    '
    Me.lblVerCells.AccessibleDescription = CType(resources.GetObject("lblVerCells.AccessibleDescription"), String)
    Me.lblVerCells.AccessibleName = CType(resources.GetObject("lblVerCells.AccessibleName"), String)
    Me.lblVerCells.Anchor = CType(resources.GetObject("lblVerCells.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblVerCells.AutoSize = CType(resources.GetObject("lblVerCells.AutoSize"), Boolean)
    Me.lblVerCells.Dock = CType(resources.GetObject("lblVerCells.Dock"), System.Windows.Forms.DockStyle)
    Me.lblVerCells.Enabled = CType(resources.GetObject("lblVerCells.Enabled"), Boolean)
    Me.lblVerCells.Font = CType(resources.GetObject("lblVerCells.Font"), System.Drawing.Font)
    Me.lblVerCells.Image = CType(resources.GetObject("lblVerCells.Image"), System.Drawing.Image)
    Me.lblVerCells.ImageAlign = CType(resources.GetObject("lblVerCells.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblVerCells.ImageIndex = CType(resources.GetObject("lblVerCells.ImageIndex"), Integer)
    Me.lblVerCells.ImeMode = CType(resources.GetObject("lblVerCells.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblVerCells.Location = CType(resources.GetObject("lblVerCells.Location"), System.Drawing.Point)
    Me.lblVerCells.Name = "lblVerCells"
    Me.lblVerCells.RightToLeft = CType(resources.GetObject("lblVerCells.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblVerCells.Size = CType(resources.GetObject("lblVerCells.Size"), System.Drawing.Size)
    Me.lblVerCells.TabIndex = CType(resources.GetObject("lblVerCells.TabIndex"), Integer)
    Me.lblVerCells.Text = resources.GetString("lblVerCells.Text")
    Me.lblVerCells.TextAlign = CType(resources.GetObject("lblVerCells.TextAlign"), System.Drawing.ContentAlignment)
    Me.lblVerCells.Visible = CType(resources.GetObject("lblVerCells.Visible"), Boolean)
    '
    'txtVer_Cells
    '
    Me.txtVer_Cells.AccessibleDescription = CType(resources.GetObject("txtVer_Cells.AccessibleDescription"), String)
    Me.txtVer_Cells.AccessibleName = CType(resources.GetObject("txtVer_Cells.AccessibleName"), String)
    Me.txtVer_Cells.Anchor = CType(resources.GetObject("txtVer_Cells.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtVer_Cells.AutoSize = CType(resources.GetObject("txtVer_Cells.AutoSize"), Boolean)
    Me.txtVer_Cells.BackgroundImage = CType(resources.GetObject("txtVer_Cells.BackgroundImage"), System.Drawing.Image)
    Me.txtVer_Cells.Dock = CType(resources.GetObject("txtVer_Cells.Dock"), System.Windows.Forms.DockStyle)
    Me.txtVer_Cells.Enabled = CType(resources.GetObject("txtVer_Cells.Enabled"), Boolean)
    Me.txtVer_Cells.Font = CType(resources.GetObject("txtVer_Cells.Font"), System.Drawing.Font)
    Me.txtVer_Cells.ImeMode = CType(resources.GetObject("txtVer_Cells.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtVer_Cells.Location = CType(resources.GetObject("txtVer_Cells.Location"), System.Drawing.Point)
    Me.txtVer_Cells.MaxLength = CType(resources.GetObject("txtVer_Cells.MaxLength"), Integer)
    Me.txtVer_Cells.Multiline = CType(resources.GetObject("txtVer_Cells.Multiline"), Boolean)
    Me.txtVer_Cells.Name = "txtVer_Cells"
    Me.txtVer_Cells.PasswordChar = CType(resources.GetObject("txtVer_Cells.PasswordChar"), Char)
    Me.txtVer_Cells.RightToLeft = CType(resources.GetObject("txtVer_Cells.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtVer_Cells.ScrollBars = CType(resources.GetObject("txtVer_Cells.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtVer_Cells.Size = CType(resources.GetObject("txtVer_Cells.Size"), System.Drawing.Size)
    Me.txtVer_Cells.TabIndex = CType(resources.GetObject("txtVer_Cells.TabIndex"), Integer)
    Me.txtVer_Cells.Text = resources.GetString("txtVer_Cells.Text")
    Me.txtVer_Cells.TextAlign = CType(resources.GetObject("txtVer_Cells.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.txtVer_Cells.Visible = CType(resources.GetObject("txtVer_Cells.Visible"), Boolean)
    Me.txtVer_Cells.WordWrap = CType(resources.GetObject("txtVer_Cells.WordWrap"), Boolean)
    '
    'lblPercentBlocks
    '
    Me.lblPercentBlocks.AccessibleDescription = CType(resources.GetObject("lblPercentBlocks.AccessibleDescription"), String)
    Me.lblPercentBlocks.AccessibleName = CType(resources.GetObject("lblPercentBlocks.AccessibleName"), String)
    Me.lblPercentBlocks.Anchor = CType(resources.GetObject("lblPercentBlocks.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.lblPercentBlocks.AutoSize = CType(resources.GetObject("lblPercentBlocks.AutoSize"), Boolean)
    Me.lblPercentBlocks.Dock = CType(resources.GetObject("lblPercentBlocks.Dock"), System.Windows.Forms.DockStyle)
    Me.lblPercentBlocks.Enabled = CType(resources.GetObject("lblPercentBlocks.Enabled"), Boolean)
    Me.lblPercentBlocks.Font = CType(resources.GetObject("lblPercentBlocks.Font"), System.Drawing.Font)
    Me.lblPercentBlocks.Image = CType(resources.GetObject("lblPercentBlocks.Image"), System.Drawing.Image)
    Me.lblPercentBlocks.ImageAlign = CType(resources.GetObject("lblPercentBlocks.ImageAlign"), System.Drawing.ContentAlignment)
    Me.lblPercentBlocks.ImageIndex = CType(resources.GetObject("lblPercentBlocks.ImageIndex"), Integer)
    Me.lblPercentBlocks.ImeMode = CType(resources.GetObject("lblPercentBlocks.ImeMode"), System.Windows.Forms.ImeMode)
    Me.lblPercentBlocks.Location = CType(resources.GetObject("lblPercentBlocks.Location"), System.Drawing.Point)
    Me.lblPercentBlocks.Name = "lblPercentBlocks"
    Me.lblPercentBlocks.RightToLeft = CType(resources.GetObject("lblPercentBlocks.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.lblPercentBlocks.Size = CType(resources.GetObject("lblPercentBlocks.Size"), System.Drawing.Size)
    Me.lblPercentBlocks.TabIndex = CType(resources.GetObject("lblPercentBlocks.TabIndex"), Integer)
    Me.lblPercentBlocks.Text = resources.GetString("lblPercentBlocks.Text")
    Me.lblPercentBlocks.TextAlign = CType(resources.GetObject("lblPercentBlocks.TextAlign"), System.Drawing.ContentAlignment)
    Me.lblPercentBlocks.Visible = CType(resources.GetObject("lblPercentBlocks.Visible"), Boolean)
    '
    'txtPercent_Blocks
    '
    Me.txtPercent_Blocks.AccessibleDescription = CType(resources.GetObject("txtPercent_Blocks.AccessibleDescription"), String)
    Me.txtPercent_Blocks.AccessibleName = CType(resources.GetObject("txtPercent_Blocks.AccessibleName"), String)
    Me.txtPercent_Blocks.Anchor = CType(resources.GetObject("txtPercent_Blocks.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.txtPercent_Blocks.AutoSize = CType(resources.GetObject("txtPercent_Blocks.AutoSize"), Boolean)
    Me.txtPercent_Blocks.BackgroundImage = CType(resources.GetObject("txtPercent_Blocks.BackgroundImage"), System.Drawing.Image)
    Me.txtPercent_Blocks.Dock = CType(resources.GetObject("txtPercent_Blocks.Dock"), System.Windows.Forms.DockStyle)
    Me.txtPercent_Blocks.Enabled = CType(resources.GetObject("txtPercent_Blocks.Enabled"), Boolean)
    Me.txtPercent_Blocks.Font = CType(resources.GetObject("txtPercent_Blocks.Font"), System.Drawing.Font)
    Me.txtPercent_Blocks.ImeMode = CType(resources.GetObject("txtPercent_Blocks.ImeMode"), System.Windows.Forms.ImeMode)
    Me.txtPercent_Blocks.Location = CType(resources.GetObject("txtPercent_Blocks.Location"), System.Drawing.Point)
    Me.txtPercent_Blocks.MaxLength = CType(resources.GetObject("txtPercent_Blocks.MaxLength"), Integer)
    Me.txtPercent_Blocks.Multiline = CType(resources.GetObject("txtPercent_Blocks.Multiline"), Boolean)
    Me.txtPercent_Blocks.Name = "txtPercent_Blocks"
    Me.txtPercent_Blocks.PasswordChar = CType(resources.GetObject("txtPercent_Blocks.PasswordChar"), Char)
    Me.txtPercent_Blocks.RightToLeft = CType(resources.GetObject("txtPercent_Blocks.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.txtPercent_Blocks.ScrollBars = CType(resources.GetObject("txtPercent_Blocks.ScrollBars"), System.Windows.Forms.ScrollBars)
    Me.txtPercent_Blocks.Size = CType(resources.GetObject("txtPercent_Blocks.Size"), System.Drawing.Size)
    Me.txtPercent_Blocks.TabIndex = CType(resources.GetObject("txtPercent_Blocks.TabIndex"), Integer)
    Me.txtPercent_Blocks.Text = resources.GetString("txtPercent_Blocks.Text")
    Me.txtPercent_Blocks.TextAlign = CType(resources.GetObject("txtPercent_Blocks.TextAlign"), System.Windows.Forms.HorizontalAlignment)
    Me.txtPercent_Blocks.Visible = CType(resources.GetObject("txtPercent_Blocks.Visible"), Boolean)
    Me.txtPercent_Blocks.WordWrap = CType(resources.GetObject("txtPercent_Blocks.WordWrap"), Boolean)
    '
    'boxCells
    '
    Me.boxCells.AccessibleDescription = CType(resources.GetObject("boxCells.AccessibleDescription"), String)
    Me.boxCells.AccessibleName = CType(resources.GetObject("boxCells.AccessibleName"), String)
    Me.boxCells.Anchor = CType(resources.GetObject("boxCells.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.boxCells.BackgroundImage = CType(resources.GetObject("boxCells.BackgroundImage"), System.Drawing.Image)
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
    'boxBlocks
    '
    Me.boxBlocks.AccessibleDescription = CType(resources.GetObject("boxBlocks.AccessibleDescription"), String)
    Me.boxBlocks.AccessibleName = CType(resources.GetObject("boxBlocks.AccessibleName"), String)
    Me.boxBlocks.Anchor = CType(resources.GetObject("boxBlocks.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.boxBlocks.BackgroundImage = CType(resources.GetObject("boxBlocks.BackgroundImage"), System.Drawing.Image)
    Me.boxBlocks.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnBlocksApply, Me.cbxBlocks, Me.lblPercentBlocks, Me.txtPercent_Blocks})
    Me.boxBlocks.Dock = CType(resources.GetObject("boxBlocks.Dock"), System.Windows.Forms.DockStyle)
    Me.boxBlocks.Enabled = CType(resources.GetObject("boxBlocks.Enabled"), Boolean)
    Me.boxBlocks.Font = CType(resources.GetObject("boxBlocks.Font"), System.Drawing.Font)
    Me.boxBlocks.ImeMode = CType(resources.GetObject("boxBlocks.ImeMode"), System.Windows.Forms.ImeMode)
    Me.boxBlocks.Location = CType(resources.GetObject("boxBlocks.Location"), System.Drawing.Point)
    Me.boxBlocks.Name = "boxBlocks"
    Me.boxBlocks.RightToLeft = CType(resources.GetObject("boxBlocks.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.boxBlocks.Size = CType(resources.GetObject("boxBlocks.Size"), System.Drawing.Size)
    Me.boxBlocks.TabIndex = CType(resources.GetObject("boxBlocks.TabIndex"), Integer)
    Me.boxBlocks.TabStop = False
    Me.boxBlocks.Text = resources.GetString("boxBlocks.Text")
    Me.boxBlocks.Visible = CType(resources.GetObject("boxBlocks.Visible"), Boolean)
    '
    'btnBlocksApply
    '
    Me.btnBlocksApply.AccessibleDescription = CType(resources.GetObject("btnBlocksApply.AccessibleDescription"), String)
    Me.btnBlocksApply.AccessibleName = CType(resources.GetObject("btnBlocksApply.AccessibleName"), String)
    Me.btnBlocksApply.Anchor = CType(resources.GetObject("btnBlocksApply.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.btnBlocksApply.BackgroundImage = CType(resources.GetObject("btnBlocksApply.BackgroundImage"), System.Drawing.Image)
    Me.btnBlocksApply.Dock = CType(resources.GetObject("btnBlocksApply.Dock"), System.Windows.Forms.DockStyle)
    Me.btnBlocksApply.Enabled = CType(resources.GetObject("btnBlocksApply.Enabled"), Boolean)
    Me.btnBlocksApply.FlatStyle = CType(resources.GetObject("btnBlocksApply.FlatStyle"), System.Windows.Forms.FlatStyle)
    Me.btnBlocksApply.Font = CType(resources.GetObject("btnBlocksApply.Font"), System.Drawing.Font)
    Me.btnBlocksApply.Image = CType(resources.GetObject("btnBlocksApply.Image"), System.Drawing.Image)
    Me.btnBlocksApply.ImageAlign = CType(resources.GetObject("btnBlocksApply.ImageAlign"), System.Drawing.ContentAlignment)
    Me.btnBlocksApply.ImageIndex = CType(resources.GetObject("btnBlocksApply.ImageIndex"), Integer)
    Me.btnBlocksApply.ImeMode = CType(resources.GetObject("btnBlocksApply.ImeMode"), System.Windows.Forms.ImeMode)
    Me.btnBlocksApply.Location = CType(resources.GetObject("btnBlocksApply.Location"), System.Drawing.Point)
    Me.btnBlocksApply.Name = "btnBlocksApply"
    Me.btnBlocksApply.RightToLeft = CType(resources.GetObject("btnBlocksApply.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.btnBlocksApply.Size = CType(resources.GetObject("btnBlocksApply.Size"), System.Drawing.Size)
    Me.btnBlocksApply.TabIndex = CType(resources.GetObject("btnBlocksApply.TabIndex"), Integer)
    Me.btnBlocksApply.Text = resources.GetString("btnBlocksApply.Text")
    Me.btnBlocksApply.TextAlign = CType(resources.GetObject("btnBlocksApply.TextAlign"), System.Drawing.ContentAlignment)
    Me.btnBlocksApply.Visible = CType(resources.GetObject("btnBlocksApply.Visible"), Boolean)
    '
    'cbxBlocks
    '
    Me.cbxBlocks.AccessibleDescription = CType(resources.GetObject("cbxBlocks.AccessibleDescription"), String)
    Me.cbxBlocks.AccessibleName = CType(resources.GetObject("cbxBlocks.AccessibleName"), String)
    Me.cbxBlocks.Anchor = CType(resources.GetObject("cbxBlocks.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.cbxBlocks.BackgroundImage = CType(resources.GetObject("cbxBlocks.BackgroundImage"), System.Drawing.Image)
    Me.cbxBlocks.DisplayMember = "(Blocks)"
    Me.cbxBlocks.Dock = CType(resources.GetObject("cbxBlocks.Dock"), System.Windows.Forms.DockStyle)
    Me.cbxBlocks.Enabled = CType(resources.GetObject("cbxBlocks.Enabled"), Boolean)
    Me.cbxBlocks.Font = CType(resources.GetObject("cbxBlocks.Font"), System.Drawing.Font)
    Me.cbxBlocks.ImeMode = CType(resources.GetObject("cbxBlocks.ImeMode"), System.Windows.Forms.ImeMode)
    Me.cbxBlocks.IntegralHeight = CType(resources.GetObject("cbxBlocks.IntegralHeight"), Boolean)
    Me.cbxBlocks.ItemHeight = CType(resources.GetObject("cbxBlocks.ItemHeight"), Integer)
    Me.cbxBlocks.Items.AddRange(New Object() {resources.GetString("cbxBlocks.Items.Items"), resources.GetString("cbxBlocks.Items.Items1"), resources.GetString("cbxBlocks.Items.Items2"), resources.GetString("cbxBlocks.Items.Items3"), resources.GetString("cbxBlocks.Items.Items4"), resources.GetString("cbxBlocks.Items.Items5"), resources.GetString("cbxBlocks.Items.Items6")})
    Me.cbxBlocks.Location = CType(resources.GetObject("cbxBlocks.Location"), System.Drawing.Point)
    Me.cbxBlocks.MaxDropDownItems = CType(resources.GetObject("cbxBlocks.MaxDropDownItems"), Integer)
    Me.cbxBlocks.MaxLength = CType(resources.GetObject("cbxBlocks.MaxLength"), Integer)
    Me.cbxBlocks.Name = "cbxBlocks"
    Me.cbxBlocks.RightToLeft = CType(resources.GetObject("cbxBlocks.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.cbxBlocks.Size = CType(resources.GetObject("cbxBlocks.Size"), System.Drawing.Size)
    Me.cbxBlocks.TabIndex = CType(resources.GetObject("cbxBlocks.TabIndex"), Integer)
    Me.cbxBlocks.Text = resources.GetString("cbxBlocks.Text")
    Me.cbxBlocks.Visible = CType(resources.GetObject("cbxBlocks.Visible"), Boolean)
    '
    'frmOptionsBoard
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
    Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblVerCells, Me.txtVer_Cells, Me.lblHorCells, Me.txtHor_Cells, Me.btnDone, Me.btnNewBoard, Me.boxCells, Me.boxBlocks})
    Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.KeyPreview = True
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "frmOptionsBoard"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
    Me.boxBlocks.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

End Class
