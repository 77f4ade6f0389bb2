Partial Class frmOptionsDisplay
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ' Dispose of resources (Windows Form Designer requires this procedure).
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtHor_Cells_Shown As System.Windows.Forms.TextBox
    Friend WithEvents boxPixel As System.Windows.Forms.GroupBox
    Friend WithEvents lblHorCellsShown As System.Windows.Forms.Label
    Friend WithEvents lblVerCellsShown As System.Windows.Forms.Label
    Friend WithEvents txtVer_Cells_Shown As System.Windows.Forms.TextBox
    Friend WithEvents txtHor_Pixels As System.Windows.Forms.TextBox
    Friend WithEvents lblHorPixels As System.Windows.Forms.Label
    Friend WithEvents txtVer_Pixels As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents boxCellsShown As System.Windows.Forms.GroupBox
    Friend WithEvents lblVerPixels As System.Windows.Forms.Label
    Friend WithEvents cbxShowAllCells As System.Windows.Forms.CheckBox

    ' Windows Form Designer requires the following procedure.
    ' It can be modified using the Windows Form Designer.  Do not
    ' modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOptionsDisplay))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtHor_Cells_Shown = New System.Windows.Forms.TextBox
        Me.lblHorCellsShown = New System.Windows.Forms.Label
        Me.lblVerCellsShown = New System.Windows.Forms.Label
        Me.txtVer_Cells_Shown = New System.Windows.Forms.TextBox
        Me.lblVerPixels = New System.Windows.Forms.Label
        Me.txtVer_Pixels = New System.Windows.Forms.TextBox
        Me.lblHorPixels = New System.Windows.Forms.Label
        Me.txtHor_Pixels = New System.Windows.Forms.TextBox
        Me.boxCellsShown = New System.Windows.Forms.GroupBox
        Me.cbxShowAllCells = New System.Windows.Forms.CheckBox
        Me.boxPixel = New System.Windows.Forms.GroupBox
        Me.boxCellsShown.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = CType(resources.GetObject("btnOK.AccessibleDescription"), String)
        Me.btnOK.AccessibleName = CType(resources.GetObject("btnOK.AccessibleName"), String)
        Me.btnOK.Anchor = CType(resources.GetObject("btnOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.Dock = CType(resources.GetObject("btnOK.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOK.Enabled = CType(resources.GetObject("btnOK.Enabled"), Boolean)
        Me.btnOK.FlatStyle = CType(resources.GetObject("btnOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOK.Font = CType(resources.GetObject("btnOK.Font"), System.Drawing.Font)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = CType(resources.GetObject("btnOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.ImageIndex = CType(resources.GetObject("btnOK.ImageIndex"), Integer)
        Me.btnOK.ImeMode = CType(resources.GetObject("btnOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOK.Location = CType(resources.GetObject("btnOK.Location"), System.Drawing.Point)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = CType(resources.GetObject("btnOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOK.Size = CType(resources.GetObject("btnOK.Size"), System.Drawing.Size)
        Me.btnOK.TabIndex = CType(resources.GetObject("btnOK.TabIndex"), Integer)
        Me.btnOK.Text = resources.GetString("btnOK.Text")
        Me.btnOK.TextAlign = CType(resources.GetObject("btnOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.Visible = CType(resources.GetObject("btnOK.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = CType(resources.GetObject("btnCancel.AccessibleDescription"), String)
        Me.btnCancel.AccessibleName = CType(resources.GetObject("btnCancel.AccessibleName"), String)
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.FlatStyle = CType(resources.GetObject("btnCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCancel.Font = CType(resources.GetObject("btnCancel.Font"), System.Drawing.Font)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = CType(resources.GetObject("btnCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.ImageIndex = CType(resources.GetObject("btnCancel.ImageIndex"), Integer)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'txtHor_Cells_Shown
        '
        Me.txtHor_Cells_Shown.AccessibleDescription = CType(resources.GetObject("txtHor_Cells_Shown.AccessibleDescription"), String)
        Me.txtHor_Cells_Shown.AccessibleName = CType(resources.GetObject("txtHor_Cells_Shown.AccessibleName"), String)
        Me.txtHor_Cells_Shown.Anchor = CType(resources.GetObject("txtHor_Cells_Shown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHor_Cells_Shown.AutoSize = CType(resources.GetObject("txtHor_Cells_Shown.AutoSize"), Boolean)
        Me.txtHor_Cells_Shown.BackgroundImage = CType(resources.GetObject("txtHor_Cells_Shown.BackgroundImage"), System.Drawing.Image)
        Me.txtHor_Cells_Shown.Dock = CType(resources.GetObject("txtHor_Cells_Shown.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHor_Cells_Shown.Enabled = CType(resources.GetObject("txtHor_Cells_Shown.Enabled"), Boolean)
        Me.txtHor_Cells_Shown.Font = CType(resources.GetObject("txtHor_Cells_Shown.Font"), System.Drawing.Font)
        Me.txtHor_Cells_Shown.ImeMode = CType(resources.GetObject("txtHor_Cells_Shown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHor_Cells_Shown.Location = CType(resources.GetObject("txtHor_Cells_Shown.Location"), System.Drawing.Point)
        Me.txtHor_Cells_Shown.MaxLength = CType(resources.GetObject("txtHor_Cells_Shown.MaxLength"), Integer)
        Me.txtHor_Cells_Shown.Multiline = CType(resources.GetObject("txtHor_Cells_Shown.Multiline"), Boolean)
        Me.txtHor_Cells_Shown.Name = "txtHor_Cells_Shown"
        Me.txtHor_Cells_Shown.PasswordChar = CType(resources.GetObject("txtHor_Cells_Shown.PasswordChar"), Char)
        Me.txtHor_Cells_Shown.RightToLeft = CType(resources.GetObject("txtHor_Cells_Shown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHor_Cells_Shown.ScrollBars = CType(resources.GetObject("txtHor_Cells_Shown.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHor_Cells_Shown.Size = CType(resources.GetObject("txtHor_Cells_Shown.Size"), System.Drawing.Size)
        Me.txtHor_Cells_Shown.TabIndex = CType(resources.GetObject("txtHor_Cells_Shown.TabIndex"), Integer)
        Me.txtHor_Cells_Shown.Text = resources.GetString("txtHor_Cells_Shown.Text")
        Me.txtHor_Cells_Shown.TextAlign = CType(resources.GetObject("txtHor_Cells_Shown.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHor_Cells_Shown.Visible = CType(resources.GetObject("txtHor_Cells_Shown.Visible"), Boolean)
        Me.txtHor_Cells_Shown.WordWrap = CType(resources.GetObject("txtHor_Cells_Shown.WordWrap"), Boolean)
        '
        'lblHorCellsShown
        '
        Me.lblHorCellsShown.AccessibleDescription = CType(resources.GetObject("lblHorCellsShown.AccessibleDescription"), String)
        Me.lblHorCellsShown.AccessibleName = CType(resources.GetObject("lblHorCellsShown.AccessibleName"), String)
        Me.lblHorCellsShown.Anchor = CType(resources.GetObject("lblHorCellsShown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHorCellsShown.AutoSize = CType(resources.GetObject("lblHorCellsShown.AutoSize"), Boolean)
        Me.lblHorCellsShown.Dock = CType(resources.GetObject("lblHorCellsShown.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHorCellsShown.Enabled = CType(resources.GetObject("lblHorCellsShown.Enabled"), Boolean)
        Me.lblHorCellsShown.Font = CType(resources.GetObject("lblHorCellsShown.Font"), System.Drawing.Font)
        Me.lblHorCellsShown.Image = CType(resources.GetObject("lblHorCellsShown.Image"), System.Drawing.Image)
        Me.lblHorCellsShown.ImageAlign = CType(resources.GetObject("lblHorCellsShown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHorCellsShown.ImageIndex = CType(resources.GetObject("lblHorCellsShown.ImageIndex"), Integer)
        Me.lblHorCellsShown.ImeMode = CType(resources.GetObject("lblHorCellsShown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHorCellsShown.Location = CType(resources.GetObject("lblHorCellsShown.Location"), System.Drawing.Point)
        Me.lblHorCellsShown.Name = "lblHorCellsShown"
        Me.lblHorCellsShown.RightToLeft = CType(resources.GetObject("lblHorCellsShown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHorCellsShown.Size = CType(resources.GetObject("lblHorCellsShown.Size"), System.Drawing.Size)
        Me.lblHorCellsShown.TabIndex = CType(resources.GetObject("lblHorCellsShown.TabIndex"), Integer)
        Me.lblHorCellsShown.Text = resources.GetString("lblHorCellsShown.Text")
        Me.lblHorCellsShown.TextAlign = CType(resources.GetObject("lblHorCellsShown.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblHorCellsShown.Visible = CType(resources.GetObject("lblHorCellsShown.Visible"), Boolean)
        '
        'lblVerCellsShown
        '
        Me.lblVerCellsShown.AccessibleDescription = CType(resources.GetObject("lblVerCellsShown.AccessibleDescription"), String)
        Me.lblVerCellsShown.AccessibleName = CType(resources.GetObject("lblVerCellsShown.AccessibleName"), String)
        Me.lblVerCellsShown.Anchor = CType(resources.GetObject("lblVerCellsShown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVerCellsShown.AutoSize = CType(resources.GetObject("lblVerCellsShown.AutoSize"), Boolean)
        Me.lblVerCellsShown.Dock = CType(resources.GetObject("lblVerCellsShown.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVerCellsShown.Enabled = CType(resources.GetObject("lblVerCellsShown.Enabled"), Boolean)
        Me.lblVerCellsShown.Font = CType(resources.GetObject("lblVerCellsShown.Font"), System.Drawing.Font)
        Me.lblVerCellsShown.Image = CType(resources.GetObject("lblVerCellsShown.Image"), System.Drawing.Image)
        Me.lblVerCellsShown.ImageAlign = CType(resources.GetObject("lblVerCellsShown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVerCellsShown.ImageIndex = CType(resources.GetObject("lblVerCellsShown.ImageIndex"), Integer)
        Me.lblVerCellsShown.ImeMode = CType(resources.GetObject("lblVerCellsShown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVerCellsShown.Location = CType(resources.GetObject("lblVerCellsShown.Location"), System.Drawing.Point)
        Me.lblVerCellsShown.Name = "lblVerCellsShown"
        Me.lblVerCellsShown.RightToLeft = CType(resources.GetObject("lblVerCellsShown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVerCellsShown.Size = CType(resources.GetObject("lblVerCellsShown.Size"), System.Drawing.Size)
        Me.lblVerCellsShown.TabIndex = CType(resources.GetObject("lblVerCellsShown.TabIndex"), Integer)
        Me.lblVerCellsShown.Text = resources.GetString("lblVerCellsShown.Text")
        Me.lblVerCellsShown.TextAlign = CType(resources.GetObject("lblVerCellsShown.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblVerCellsShown.Visible = CType(resources.GetObject("lblVerCellsShown.Visible"), Boolean)
        '
        'txtVer_Cells_Shown
        '
        Me.txtVer_Cells_Shown.AccessibleDescription = CType(resources.GetObject("txtVer_Cells_Shown.AccessibleDescription"), String)
        Me.txtVer_Cells_Shown.AccessibleName = CType(resources.GetObject("txtVer_Cells_Shown.AccessibleName"), String)
        Me.txtVer_Cells_Shown.Anchor = CType(resources.GetObject("txtVer_Cells_Shown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtVer_Cells_Shown.AutoSize = CType(resources.GetObject("txtVer_Cells_Shown.AutoSize"), Boolean)
        Me.txtVer_Cells_Shown.BackgroundImage = CType(resources.GetObject("txtVer_Cells_Shown.BackgroundImage"), System.Drawing.Image)
        Me.txtVer_Cells_Shown.Dock = CType(resources.GetObject("txtVer_Cells_Shown.Dock"), System.Windows.Forms.DockStyle)
        Me.txtVer_Cells_Shown.Enabled = CType(resources.GetObject("txtVer_Cells_Shown.Enabled"), Boolean)
        Me.txtVer_Cells_Shown.Font = CType(resources.GetObject("txtVer_Cells_Shown.Font"), System.Drawing.Font)
        Me.txtVer_Cells_Shown.ImeMode = CType(resources.GetObject("txtVer_Cells_Shown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtVer_Cells_Shown.Location = CType(resources.GetObject("txtVer_Cells_Shown.Location"), System.Drawing.Point)
        Me.txtVer_Cells_Shown.MaxLength = CType(resources.GetObject("txtVer_Cells_Shown.MaxLength"), Integer)
        Me.txtVer_Cells_Shown.Multiline = CType(resources.GetObject("txtVer_Cells_Shown.Multiline"), Boolean)
        Me.txtVer_Cells_Shown.Name = "txtVer_Cells_Shown"
        Me.txtVer_Cells_Shown.PasswordChar = CType(resources.GetObject("txtVer_Cells_Shown.PasswordChar"), Char)
        Me.txtVer_Cells_Shown.RightToLeft = CType(resources.GetObject("txtVer_Cells_Shown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtVer_Cells_Shown.ScrollBars = CType(resources.GetObject("txtVer_Cells_Shown.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtVer_Cells_Shown.Size = CType(resources.GetObject("txtVer_Cells_Shown.Size"), System.Drawing.Size)
        Me.txtVer_Cells_Shown.TabIndex = CType(resources.GetObject("txtVer_Cells_Shown.TabIndex"), Integer)
        Me.txtVer_Cells_Shown.Text = resources.GetString("txtVer_Cells_Shown.Text")
        Me.txtVer_Cells_Shown.TextAlign = CType(resources.GetObject("txtVer_Cells_Shown.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtVer_Cells_Shown.Visible = CType(resources.GetObject("txtVer_Cells_Shown.Visible"), Boolean)
        Me.txtVer_Cells_Shown.WordWrap = CType(resources.GetObject("txtVer_Cells_Shown.WordWrap"), Boolean)
        '
        'lblVerPixels
        '
        Me.lblVerPixels.AccessibleDescription = CType(resources.GetObject("lblVerPixels.AccessibleDescription"), String)
        Me.lblVerPixels.AccessibleName = CType(resources.GetObject("lblVerPixels.AccessibleName"), String)
        Me.lblVerPixels.Anchor = CType(resources.GetObject("lblVerPixels.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVerPixels.AutoSize = CType(resources.GetObject("lblVerPixels.AutoSize"), Boolean)
        Me.lblVerPixels.Dock = CType(resources.GetObject("lblVerPixels.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVerPixels.Enabled = CType(resources.GetObject("lblVerPixels.Enabled"), Boolean)
        Me.lblVerPixels.Font = CType(resources.GetObject("lblVerPixels.Font"), System.Drawing.Font)
        Me.lblVerPixels.Image = CType(resources.GetObject("lblVerPixels.Image"), System.Drawing.Image)
        Me.lblVerPixels.ImageAlign = CType(resources.GetObject("lblVerPixels.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVerPixels.ImageIndex = CType(resources.GetObject("lblVerPixels.ImageIndex"), Integer)
        Me.lblVerPixels.ImeMode = CType(resources.GetObject("lblVerPixels.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVerPixels.Location = CType(resources.GetObject("lblVerPixels.Location"), System.Drawing.Point)
        Me.lblVerPixels.Name = "lblVerPixels"
        Me.lblVerPixels.RightToLeft = CType(resources.GetObject("lblVerPixels.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVerPixels.Size = CType(resources.GetObject("lblVerPixels.Size"), System.Drawing.Size)
        Me.lblVerPixels.TabIndex = CType(resources.GetObject("lblVerPixels.TabIndex"), Integer)
        Me.lblVerPixels.Text = resources.GetString("lblVerPixels.Text")
        Me.lblVerPixels.TextAlign = CType(resources.GetObject("lblVerPixels.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblVerPixels.Visible = CType(resources.GetObject("lblVerPixels.Visible"), Boolean)
        '
        'txtVer_Pixels
        '
        Me.txtVer_Pixels.AccessibleDescription = CType(resources.GetObject("txtVer_Pixels.AccessibleDescription"), String)
        Me.txtVer_Pixels.AccessibleName = CType(resources.GetObject("txtVer_Pixels.AccessibleName"), String)
        Me.txtVer_Pixels.Anchor = CType(resources.GetObject("txtVer_Pixels.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtVer_Pixels.AutoSize = CType(resources.GetObject("txtVer_Pixels.AutoSize"), Boolean)
        Me.txtVer_Pixels.BackgroundImage = CType(resources.GetObject("txtVer_Pixels.BackgroundImage"), System.Drawing.Image)
        Me.txtVer_Pixels.Dock = CType(resources.GetObject("txtVer_Pixels.Dock"), System.Windows.Forms.DockStyle)
        Me.txtVer_Pixels.Enabled = CType(resources.GetObject("txtVer_Pixels.Enabled"), Boolean)
        Me.txtVer_Pixels.Font = CType(resources.GetObject("txtVer_Pixels.Font"), System.Drawing.Font)
        Me.txtVer_Pixels.ImeMode = CType(resources.GetObject("txtVer_Pixels.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtVer_Pixels.Location = CType(resources.GetObject("txtVer_Pixels.Location"), System.Drawing.Point)
        Me.txtVer_Pixels.MaxLength = CType(resources.GetObject("txtVer_Pixels.MaxLength"), Integer)
        Me.txtVer_Pixels.Multiline = CType(resources.GetObject("txtVer_Pixels.Multiline"), Boolean)
        Me.txtVer_Pixels.Name = "txtVer_Pixels"
        Me.txtVer_Pixels.PasswordChar = CType(resources.GetObject("txtVer_Pixels.PasswordChar"), Char)
        Me.txtVer_Pixels.RightToLeft = CType(resources.GetObject("txtVer_Pixels.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtVer_Pixels.ScrollBars = CType(resources.GetObject("txtVer_Pixels.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtVer_Pixels.Size = CType(resources.GetObject("txtVer_Pixels.Size"), System.Drawing.Size)
        Me.txtVer_Pixels.TabIndex = CType(resources.GetObject("txtVer_Pixels.TabIndex"), Integer)
        Me.txtVer_Pixels.Text = resources.GetString("txtVer_Pixels.Text")
        Me.txtVer_Pixels.TextAlign = CType(resources.GetObject("txtVer_Pixels.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtVer_Pixels.Visible = CType(resources.GetObject("txtVer_Pixels.Visible"), Boolean)
        Me.txtVer_Pixels.WordWrap = CType(resources.GetObject("txtVer_Pixels.WordWrap"), Boolean)
        '
        'lblHorPixels
        '
        Me.lblHorPixels.AccessibleDescription = CType(resources.GetObject("lblHorPixels.AccessibleDescription"), String)
        Me.lblHorPixels.AccessibleName = CType(resources.GetObject("lblHorPixels.AccessibleName"), String)
        Me.lblHorPixels.Anchor = CType(resources.GetObject("lblHorPixels.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHorPixels.AutoSize = CType(resources.GetObject("lblHorPixels.AutoSize"), Boolean)
        Me.lblHorPixels.Dock = CType(resources.GetObject("lblHorPixels.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHorPixels.Enabled = CType(resources.GetObject("lblHorPixels.Enabled"), Boolean)
        Me.lblHorPixels.Font = CType(resources.GetObject("lblHorPixels.Font"), System.Drawing.Font)
        Me.lblHorPixels.Image = CType(resources.GetObject("lblHorPixels.Image"), System.Drawing.Image)
        Me.lblHorPixels.ImageAlign = CType(resources.GetObject("lblHorPixels.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHorPixels.ImageIndex = CType(resources.GetObject("lblHorPixels.ImageIndex"), Integer)
        Me.lblHorPixels.ImeMode = CType(resources.GetObject("lblHorPixels.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHorPixels.Location = CType(resources.GetObject("lblHorPixels.Location"), System.Drawing.Point)
        Me.lblHorPixels.Name = "lblHorPixels"
        Me.lblHorPixels.RightToLeft = CType(resources.GetObject("lblHorPixels.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHorPixels.Size = CType(resources.GetObject("lblHorPixels.Size"), System.Drawing.Size)
        Me.lblHorPixels.TabIndex = CType(resources.GetObject("lblHorPixels.TabIndex"), Integer)
        Me.lblHorPixels.Text = resources.GetString("lblHorPixels.Text")
        Me.lblHorPixels.TextAlign = CType(resources.GetObject("lblHorPixels.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblHorPixels.Visible = CType(resources.GetObject("lblHorPixels.Visible"), Boolean)
        '
        'txtHor_Pixels
        '
        Me.txtHor_Pixels.AccessibleDescription = CType(resources.GetObject("txtHor_Pixels.AccessibleDescription"), String)
        Me.txtHor_Pixels.AccessibleName = CType(resources.GetObject("txtHor_Pixels.AccessibleName"), String)
        Me.txtHor_Pixels.Anchor = CType(resources.GetObject("txtHor_Pixels.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHor_Pixels.AutoSize = CType(resources.GetObject("txtHor_Pixels.AutoSize"), Boolean)
        Me.txtHor_Pixels.BackgroundImage = CType(resources.GetObject("txtHor_Pixels.BackgroundImage"), System.Drawing.Image)
        Me.txtHor_Pixels.Dock = CType(resources.GetObject("txtHor_Pixels.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHor_Pixels.Enabled = CType(resources.GetObject("txtHor_Pixels.Enabled"), Boolean)
        Me.txtHor_Pixels.Font = CType(resources.GetObject("txtHor_Pixels.Font"), System.Drawing.Font)
        Me.txtHor_Pixels.ImeMode = CType(resources.GetObject("txtHor_Pixels.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHor_Pixels.Location = CType(resources.GetObject("txtHor_Pixels.Location"), System.Drawing.Point)
        Me.txtHor_Pixels.MaxLength = CType(resources.GetObject("txtHor_Pixels.MaxLength"), Integer)
        Me.txtHor_Pixels.Multiline = CType(resources.GetObject("txtHor_Pixels.Multiline"), Boolean)
        Me.txtHor_Pixels.Name = "txtHor_Pixels"
        Me.txtHor_Pixels.PasswordChar = CType(resources.GetObject("txtHor_Pixels.PasswordChar"), Char)
        Me.txtHor_Pixels.RightToLeft = CType(resources.GetObject("txtHor_Pixels.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHor_Pixels.ScrollBars = CType(resources.GetObject("txtHor_Pixels.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHor_Pixels.Size = CType(resources.GetObject("txtHor_Pixels.Size"), System.Drawing.Size)
        Me.txtHor_Pixels.TabIndex = CType(resources.GetObject("txtHor_Pixels.TabIndex"), Integer)
        Me.txtHor_Pixels.Text = resources.GetString("txtHor_Pixels.Text")
        Me.txtHor_Pixels.TextAlign = CType(resources.GetObject("txtHor_Pixels.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHor_Pixels.Visible = CType(resources.GetObject("txtHor_Pixels.Visible"), Boolean)
        Me.txtHor_Pixels.WordWrap = CType(resources.GetObject("txtHor_Pixels.WordWrap"), Boolean)
        '
        'boxCellsShown
        '
        Me.boxCellsShown.AccessibleDescription = CType(resources.GetObject("boxCellsShown.AccessibleDescription"), String)
        Me.boxCellsShown.AccessibleName = CType(resources.GetObject("boxCellsShown.AccessibleName"), String)
        Me.boxCellsShown.Anchor = CType(resources.GetObject("boxCellsShown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.boxCellsShown.BackgroundImage = CType(resources.GetObject("boxCellsShown.BackgroundImage"), System.Drawing.Image)
        Me.boxCellsShown.Controls.AddRange(New System.Windows.Forms.Control() {Me.cbxShowAllCells})
        Me.boxCellsShown.Dock = CType(resources.GetObject("boxCellsShown.Dock"), System.Windows.Forms.DockStyle)
        Me.boxCellsShown.Enabled = CType(resources.GetObject("boxCellsShown.Enabled"), Boolean)
        Me.boxCellsShown.Font = CType(resources.GetObject("boxCellsShown.Font"), System.Drawing.Font)
        Me.boxCellsShown.ImeMode = CType(resources.GetObject("boxCellsShown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.boxCellsShown.Location = CType(resources.GetObject("boxCellsShown.Location"), System.Drawing.Point)
        Me.boxCellsShown.Name = "boxCellsShown"
        Me.boxCellsShown.RightToLeft = CType(resources.GetObject("boxCellsShown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.boxCellsShown.Size = CType(resources.GetObject("boxCellsShown.Size"), System.Drawing.Size)
        Me.boxCellsShown.TabIndex = CType(resources.GetObject("boxCellsShown.TabIndex"), Integer)
        Me.boxCellsShown.TabStop = False
        Me.boxCellsShown.Text = resources.GetString("boxCellsShown.Text")
        Me.boxCellsShown.Visible = CType(resources.GetObject("boxCellsShown.Visible"), Boolean)
        '
        'cbxShowAllCells
        '
        Me.cbxShowAllCells.AccessibleDescription = CType(resources.GetObject("cbxShowAllCells.AccessibleDescription"), String)
        Me.cbxShowAllCells.AccessibleName = CType(resources.GetObject("cbxShowAllCells.AccessibleName"), String)
        Me.cbxShowAllCells.Anchor = CType(resources.GetObject("cbxShowAllCells.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbxShowAllCells.Appearance = CType(resources.GetObject("cbxShowAllCells.Appearance"), System.Windows.Forms.Appearance)
        Me.cbxShowAllCells.BackgroundImage = CType(resources.GetObject("cbxShowAllCells.BackgroundImage"), System.Drawing.Image)
        Me.cbxShowAllCells.CheckAlign = CType(resources.GetObject("cbxShowAllCells.CheckAlign"), System.Drawing.ContentAlignment)
        Me.cbxShowAllCells.Dock = CType(resources.GetObject("cbxShowAllCells.Dock"), System.Windows.Forms.DockStyle)
        Me.cbxShowAllCells.Enabled = CType(resources.GetObject("cbxShowAllCells.Enabled"), Boolean)
        Me.cbxShowAllCells.FlatStyle = CType(resources.GetObject("cbxShowAllCells.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cbxShowAllCells.Font = CType(resources.GetObject("cbxShowAllCells.Font"), System.Drawing.Font)
        Me.cbxShowAllCells.Image = CType(resources.GetObject("cbxShowAllCells.Image"), System.Drawing.Image)
        Me.cbxShowAllCells.ImageAlign = CType(resources.GetObject("cbxShowAllCells.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cbxShowAllCells.ImageIndex = CType(resources.GetObject("cbxShowAllCells.ImageIndex"), Integer)
        Me.cbxShowAllCells.ImeMode = CType(resources.GetObject("cbxShowAllCells.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbxShowAllCells.Location = CType(resources.GetObject("cbxShowAllCells.Location"), System.Drawing.Point)
        Me.cbxShowAllCells.Name = "cbxShowAllCells"
        Me.cbxShowAllCells.RightToLeft = CType(resources.GetObject("cbxShowAllCells.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbxShowAllCells.Size = CType(resources.GetObject("cbxShowAllCells.Size"), System.Drawing.Size)
        Me.cbxShowAllCells.TabIndex = CType(resources.GetObject("cbxShowAllCells.TabIndex"), Integer)
        Me.cbxShowAllCells.Text = resources.GetString("cbxShowAllCells.Text")
        Me.cbxShowAllCells.TextAlign = CType(resources.GetObject("cbxShowAllCells.TextAlign"), System.Drawing.ContentAlignment)
        Me.cbxShowAllCells.Visible = CType(resources.GetObject("cbxShowAllCells.Visible"), Boolean)
        '
        'boxPixel
        '
        Me.boxPixel.AccessibleDescription = CType(resources.GetObject("boxPixel.AccessibleDescription"), String)
        Me.boxPixel.AccessibleName = CType(resources.GetObject("boxPixel.AccessibleName"), String)
        Me.boxPixel.Anchor = CType(resources.GetObject("boxPixel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.boxPixel.BackgroundImage = CType(resources.GetObject("boxPixel.BackgroundImage"), System.Drawing.Image)
        Me.boxPixel.Dock = CType(resources.GetObject("boxPixel.Dock"), System.Windows.Forms.DockStyle)
        Me.boxPixel.Enabled = CType(resources.GetObject("boxPixel.Enabled"), Boolean)
        Me.boxPixel.Font = CType(resources.GetObject("boxPixel.Font"), System.Drawing.Font)
        Me.boxPixel.ImeMode = CType(resources.GetObject("boxPixel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.boxPixel.Location = CType(resources.GetObject("boxPixel.Location"), System.Drawing.Point)
        Me.boxPixel.Name = "boxPixel"
        Me.boxPixel.RightToLeft = CType(resources.GetObject("boxPixel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.boxPixel.Size = CType(resources.GetObject("boxPixel.Size"), System.Drawing.Size)
        Me.boxPixel.TabIndex = CType(resources.GetObject("boxPixel.TabIndex"), Integer)
        Me.boxPixel.TabStop = False
        Me.boxPixel.Text = resources.GetString("boxPixel.Text")
        Me.boxPixel.Visible = CType(resources.GetObject("boxPixel.Visible"), Boolean)
        '
        'frmOptionsDisplay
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblVerPixels, Me.txtVer_Pixels, Me.lblHorPixels, Me.txtHor_Pixels, Me.lblVerCellsShown, Me.txtVer_Cells_Shown, Me.lblHorCellsShown, Me.txtHor_Cells_Shown, Me.btnCancel, Me.btnOK, Me.boxCellsShown, Me.boxPixel})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmOptionsDisplay"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.boxCellsShown.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
