Partial Class frmBoard
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuF_AllWindows As System.Windows.Forms.MenuItem
    Friend WithEvents mnuO_Display As System.Windows.Forms.MenuItem
    Friend WithEvents mnuO_Time As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCells As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents sdlgFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuBoard As System.Windows.Forms.MainMenu
    Friend WithEvents mnuBoard As System.Windows.Forms.MenuItem
    Friend WithEvents mnuC_Cells As System.Windows.Forms.MenuItem
    Friend WithEvents mnuC_States As System.Windows.Forms.MenuItem
    Friend WithEvents mnuB_Redraw As System.Windows.Forms.MenuItem
    Friend WithEvents mnuB_NewBoard As System.Windows.Forms.MenuItem
    Friend WithEvents mnuI_License As System.Windows.Forms.MenuItem
    Friend WithEvents mnuI_A_Author As System.Windows.Forms.MenuItem
    Friend WithEvents mnuI_A_Lordavan As System.Windows.Forms.MenuItem
    Friend WithEvents mnuB_Board As System.Windows.Forms.MenuItem
    Friend WithEvents mnuI_A_Program As System.Windows.Forms.MenuItem
    Friend WithEvents mnuI_About As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mnsB_SEP1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuF_Quit As System.Windows.Forms.MenuItem

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBoard))
        Me.MenuBoard = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuF_AllWindows = New System.Windows.Forms.MenuItem
        Me.mnuF_Quit = New System.Windows.Forms.MenuItem
        Me.mnuBoard = New System.Windows.Forms.MenuItem
        Me.mnuB_Board = New System.Windows.Forms.MenuItem
        Me.mnuB_NewBoard = New System.Windows.Forms.MenuItem
        Me.mnsB_SEP1 = New System.Windows.Forms.MenuItem
        Me.mnuB_Redraw = New System.Windows.Forms.MenuItem
        Me.mnuCells = New System.Windows.Forms.MenuItem
        Me.mnuC_Cells = New System.Windows.Forms.MenuItem
        Me.mnuC_States = New System.Windows.Forms.MenuItem
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.mnuO_Time = New System.Windows.Forms.MenuItem
        Me.mnuO_Display = New System.Windows.Forms.MenuItem
        Me.mnuInfo = New System.Windows.Forms.MenuItem
        Me.mnuI_About = New System.Windows.Forms.MenuItem
        Me.mnuI_A_Program = New System.Windows.Forms.MenuItem
        Me.mnuI_A_Lordavan = New System.Windows.Forms.MenuItem
        Me.mnuI_A_Author = New System.Windows.Forms.MenuItem
        Me.mnuI_License = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.sdlgFile = New System.Windows.Forms.SaveFileDialog
        '
        'MenuBoard
        '
        Me.MenuBoard.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuBoard, Me.mnuCells, Me.mnuOptions, Me.mnuInfo})
        Me.MenuBoard.RightToLeft = CType(resources.GetObject("MenuBoard.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFile
        '
        Me.mnuFile.Enabled = CType(resources.GetObject("mnuFile.Enabled"), Boolean)
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuF_AllWindows, Me.mnuF_Quit})
        Me.mnuFile.Shortcut = CType(resources.GetObject("mnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFile.ShowShortcut = CType(resources.GetObject("mnuFile.ShowShortcut"), Boolean)
        Me.mnuFile.Text = resources.GetString("mnuFile.Text")
        Me.mnuFile.Visible = CType(resources.GetObject("mnuFile.Visible"), Boolean)
        '
        'mnuF_AllWindows
        '
        Me.mnuF_AllWindows.Enabled = CType(resources.GetObject("mnuF_AllWindows.Enabled"), Boolean)
        Me.mnuF_AllWindows.Index = 0
        Me.mnuF_AllWindows.Shortcut = CType(resources.GetObject("mnuF_AllWindows.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuF_AllWindows.ShowShortcut = CType(resources.GetObject("mnuF_AllWindows.ShowShortcut"), Boolean)
        Me.mnuF_AllWindows.Text = resources.GetString("mnuF_AllWindows.Text")
        Me.mnuF_AllWindows.Visible = CType(resources.GetObject("mnuF_AllWindows.Visible"), Boolean)
        '
        'mnuF_Quit
        '
        Me.mnuF_Quit.Enabled = CType(resources.GetObject("mnuF_Quit.Enabled"), Boolean)
        Me.mnuF_Quit.Index = 1
        Me.mnuF_Quit.Shortcut = CType(resources.GetObject("mnuF_Quit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuF_Quit.ShowShortcut = CType(resources.GetObject("mnuF_Quit.ShowShortcut"), Boolean)
        Me.mnuF_Quit.Text = resources.GetString("mnuF_Quit.Text")
        Me.mnuF_Quit.Visible = CType(resources.GetObject("mnuF_Quit.Visible"), Boolean)
        '
        'mnuBoard
        '
        Me.mnuBoard.Enabled = CType(resources.GetObject("mnuBoard.Enabled"), Boolean)
        Me.mnuBoard.Index = 1
        Me.mnuBoard.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuB_Board, Me.mnuB_NewBoard, Me.mnsB_SEP1, Me.mnuB_Redraw})
        Me.mnuBoard.Shortcut = CType(resources.GetObject("mnuBoard.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuBoard.ShowShortcut = CType(resources.GetObject("mnuBoard.ShowShortcut"), Boolean)
        Me.mnuBoard.Text = resources.GetString("mnuBoard.Text")
        Me.mnuBoard.Visible = CType(resources.GetObject("mnuBoard.Visible"), Boolean)
        '
        'mnuB_Board
        '
        Me.mnuB_Board.Enabled = CType(resources.GetObject("mnuB_Board.Enabled"), Boolean)
        Me.mnuB_Board.Index = 0
        Me.mnuB_Board.Shortcut = CType(resources.GetObject("mnuB_Board.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuB_Board.ShowShortcut = CType(resources.GetObject("mnuB_Board.ShowShortcut"), Boolean)
        Me.mnuB_Board.Text = resources.GetString("mnuB_Board.Text")
        Me.mnuB_Board.Visible = CType(resources.GetObject("mnuB_Board.Visible"), Boolean)
        '
        'mnuB_NewBoard
        '
        Me.mnuB_NewBoard.Enabled = CType(resources.GetObject("mnuB_NewBoard.Enabled"), Boolean)
        Me.mnuB_NewBoard.Index = 1
        Me.mnuB_NewBoard.Shortcut = CType(resources.GetObject("mnuB_NewBoard.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuB_NewBoard.ShowShortcut = CType(resources.GetObject("mnuB_NewBoard.ShowShortcut"), Boolean)
        Me.mnuB_NewBoard.Text = resources.GetString("mnuB_NewBoard.Text")
        Me.mnuB_NewBoard.Visible = CType(resources.GetObject("mnuB_NewBoard.Visible"), Boolean)
        '
        'mnsB_SEP1
        '
        Me.mnsB_SEP1.Enabled = CType(resources.GetObject("mnsB_SEP1.Enabled"), Boolean)
        Me.mnsB_SEP1.Index = 2
        Me.mnsB_SEP1.Shortcut = CType(resources.GetObject("mnsB_SEP1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnsB_SEP1.ShowShortcut = CType(resources.GetObject("mnsB_SEP1.ShowShortcut"), Boolean)
        Me.mnsB_SEP1.Text = resources.GetString("mnsB_SEP1.Text")
        Me.mnsB_SEP1.Visible = CType(resources.GetObject("mnsB_SEP1.Visible"), Boolean)
        '
        'mnuB_Redraw
        '
        Me.mnuB_Redraw.Enabled = CType(resources.GetObject("mnuB_Redraw.Enabled"), Boolean)
        Me.mnuB_Redraw.Index = 3
        Me.mnuB_Redraw.Shortcut = CType(resources.GetObject("mnuB_Redraw.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuB_Redraw.ShowShortcut = CType(resources.GetObject("mnuB_Redraw.ShowShortcut"), Boolean)
        Me.mnuB_Redraw.Text = resources.GetString("mnuB_Redraw.Text")
        Me.mnuB_Redraw.Visible = CType(resources.GetObject("mnuB_Redraw.Visible"), Boolean)
        '
        'mnuCells
        '
        Me.mnuCells.Enabled = CType(resources.GetObject("mnuCells.Enabled"), Boolean)
        Me.mnuCells.Index = 2
        Me.mnuCells.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuC_Cells, Me.mnuC_States})
        Me.mnuCells.Shortcut = CType(resources.GetObject("mnuCells.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuCells.ShowShortcut = CType(resources.GetObject("mnuCells.ShowShortcut"), Boolean)
        Me.mnuCells.Text = resources.GetString("mnuCells.Text")
        Me.mnuCells.Visible = CType(resources.GetObject("mnuCells.Visible"), Boolean)
        '
        'mnuC_Cells
        '
        Me.mnuC_Cells.Enabled = CType(resources.GetObject("mnuC_Cells.Enabled"), Boolean)
        Me.mnuC_Cells.Index = 0
        Me.mnuC_Cells.Shortcut = CType(resources.GetObject("mnuC_Cells.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuC_Cells.ShowShortcut = CType(resources.GetObject("mnuC_Cells.ShowShortcut"), Boolean)
        Me.mnuC_Cells.Text = resources.GetString("mnuC_Cells.Text")
        Me.mnuC_Cells.Visible = CType(resources.GetObject("mnuC_Cells.Visible"), Boolean)
        '
        'mnuC_States
        '
        Me.mnuC_States.Enabled = CType(resources.GetObject("mnuC_States.Enabled"), Boolean)
        Me.mnuC_States.Index = 1
        Me.mnuC_States.Shortcut = CType(resources.GetObject("mnuC_States.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuC_States.ShowShortcut = CType(resources.GetObject("mnuC_States.ShowShortcut"), Boolean)
        Me.mnuC_States.Text = resources.GetString("mnuC_States.Text")
        Me.mnuC_States.Visible = CType(resources.GetObject("mnuC_States.Visible"), Boolean)
        '
        'mnuOptions
        '
        Me.mnuOptions.Enabled = CType(resources.GetObject("mnuOptions.Enabled"), Boolean)
        Me.mnuOptions.Index = 3
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuO_Time, Me.mnuO_Display})
        Me.mnuOptions.Shortcut = CType(resources.GetObject("mnuOptions.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuOptions.ShowShortcut = CType(resources.GetObject("mnuOptions.ShowShortcut"), Boolean)
        Me.mnuOptions.Text = resources.GetString("mnuOptions.Text")
        Me.mnuOptions.Visible = CType(resources.GetObject("mnuOptions.Visible"), Boolean)
        '
        'mnuO_Time
        '
        Me.mnuO_Time.Enabled = CType(resources.GetObject("mnuO_Time.Enabled"), Boolean)
        Me.mnuO_Time.Index = 0
        Me.mnuO_Time.Shortcut = CType(resources.GetObject("mnuO_Time.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuO_Time.ShowShortcut = CType(resources.GetObject("mnuO_Time.ShowShortcut"), Boolean)
        Me.mnuO_Time.Text = resources.GetString("mnuO_Time.Text")
        Me.mnuO_Time.Visible = CType(resources.GetObject("mnuO_Time.Visible"), Boolean)
        '
        'mnuO_Display
        '
        Me.mnuO_Display.Enabled = CType(resources.GetObject("mnuO_Display.Enabled"), Boolean)
        Me.mnuO_Display.Index = 1
        Me.mnuO_Display.Shortcut = CType(resources.GetObject("mnuO_Display.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuO_Display.ShowShortcut = CType(resources.GetObject("mnuO_Display.ShowShortcut"), Boolean)
        Me.mnuO_Display.Text = resources.GetString("mnuO_Display.Text")
        Me.mnuO_Display.Visible = CType(resources.GetObject("mnuO_Display.Visible"), Boolean)
        '
        'mnuInfo
        '
        Me.mnuInfo.Enabled = CType(resources.GetObject("mnuInfo.Enabled"), Boolean)
        Me.mnuInfo.Index = 4
        Me.mnuInfo.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuI_About, Me.mnuI_License, Me.MenuItem1})
        Me.mnuInfo.Shortcut = CType(resources.GetObject("mnuInfo.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuInfo.ShowShortcut = CType(resources.GetObject("mnuInfo.ShowShortcut"), Boolean)
        Me.mnuInfo.Text = resources.GetString("mnuInfo.Text")
        Me.mnuInfo.Visible = CType(resources.GetObject("mnuInfo.Visible"), Boolean)
        '
        'mnuI_About
        '
        Me.mnuI_About.Enabled = CType(resources.GetObject("mnuI_About.Enabled"), Boolean)
        Me.mnuI_About.Index = 0
        Me.mnuI_About.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuI_A_Program, Me.mnuI_A_Lordavan, Me.mnuI_A_Author})
        Me.mnuI_About.Shortcut = CType(resources.GetObject("mnuI_About.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuI_About.ShowShortcut = CType(resources.GetObject("mnuI_About.ShowShortcut"), Boolean)
        Me.mnuI_About.Text = resources.GetString("mnuI_About.Text")
        Me.mnuI_About.Visible = CType(resources.GetObject("mnuI_About.Visible"), Boolean)
        '
        'mnuI_A_Program
        '
        Me.mnuI_A_Program.Enabled = CType(resources.GetObject("mnuI_A_Program.Enabled"), Boolean)
        Me.mnuI_A_Program.Index = 0
        Me.mnuI_A_Program.Shortcut = CType(resources.GetObject("mnuI_A_Program.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuI_A_Program.ShowShortcut = CType(resources.GetObject("mnuI_A_Program.ShowShortcut"), Boolean)
        Me.mnuI_A_Program.Text = resources.GetString("mnuI_A_Program.Text")
        Me.mnuI_A_Program.Visible = CType(resources.GetObject("mnuI_A_Program.Visible"), Boolean)
        '
        'mnuI_A_Lordavan
        '
        Me.mnuI_A_Lordavan.Enabled = CType(resources.GetObject("mnuI_A_Lordavan.Enabled"), Boolean)
        Me.mnuI_A_Lordavan.Index = 1
        Me.mnuI_A_Lordavan.Shortcut = CType(resources.GetObject("mnuI_A_Lordavan.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuI_A_Lordavan.ShowShortcut = CType(resources.GetObject("mnuI_A_Lordavan.ShowShortcut"), Boolean)
        Me.mnuI_A_Lordavan.Text = resources.GetString("mnuI_A_Lordavan.Text")
        Me.mnuI_A_Lordavan.Visible = CType(resources.GetObject("mnuI_A_Lordavan.Visible"), Boolean)
        '
        'mnuI_A_Author
        '
        Me.mnuI_A_Author.Enabled = CType(resources.GetObject("mnuI_A_Author.Enabled"), Boolean)
        Me.mnuI_A_Author.Index = 2
        Me.mnuI_A_Author.Shortcut = CType(resources.GetObject("mnuI_A_Author.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuI_A_Author.ShowShortcut = CType(resources.GetObject("mnuI_A_Author.ShowShortcut"), Boolean)
        Me.mnuI_A_Author.Text = resources.GetString("mnuI_A_Author.Text")
        Me.mnuI_A_Author.Visible = CType(resources.GetObject("mnuI_A_Author.Visible"), Boolean)
        '
        'mnuI_License
        '
        Me.mnuI_License.Enabled = CType(resources.GetObject("mnuI_License.Enabled"), Boolean)
        Me.mnuI_License.Index = 1
        Me.mnuI_License.Shortcut = CType(resources.GetObject("mnuI_License.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuI_License.ShowShortcut = CType(resources.GetObject("mnuI_License.ShowShortcut"), Boolean)
        Me.mnuI_License.Text = resources.GetString("mnuI_License.Text")
        Me.mnuI_License.Visible = CType(resources.GetObject("mnuI_License.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'sdlgFile
        '
        Me.sdlgFile.Filter = resources.GetString("sdlgFile.Filter")
        Me.sdlgFile.InitialDirectory = "c:\"
        Me.sdlgFile.Title = resources.GetString("sdlgFile.Title")
        '
        'frmBoard
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MenuBoard
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmBoard"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)

    End Sub
End Class
