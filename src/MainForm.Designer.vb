Imports System.ComponentModel
Imports App.Text

Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
   
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.SidebarPanel = New System.Windows.Forms.Panel()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorPicker = New System.Windows.Forms.ColorDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ItemContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.PreviewPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.MarginPanel = New System.Windows.Forms.Panel()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.ListPanel = New System.Windows.Forms.Panel()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ScrollPanel = New System.Windows.Forms.Panel()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.BodyPanel = New System.Windows.Forms.Panel()
        Me.LoadWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveWorker = New System.ComponentModel.BackgroundWorker()
        Me.ThumbnailPanel = New System.Windows.Forms.Panel()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.ResultsPanel = New System.Windows.Forms.Panel()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.ListingPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuStrip31 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel44 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel47 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblFiles = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.cmdAddFolder = New System.Windows.Forms.Button()
        Me.cmdRemoveSelected = New System.Windows.Forms.Button()
        Me.cmdClearFileList = New System.Windows.Forms.Button()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.btnOpenFolder = New System.Windows.Forms.Button()
        Me.lstFiles = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnFolderOption = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.optDocx = New System.Windows.Forms.RadioButton()
        Me.optDoc = New System.Windows.Forms.RadioButton()
        Me.TreePanel = New System.Windows.Forms.Panel()
        Me.EditorPanel = New System.Windows.Forms.Panel()
        Me.InspectorPanel = New System.Windows.Forms.Panel()
        Me.LogPanel = New System.Windows.Forms.Panel()
        Me.ColumnPanel = New System.Windows.Forms.Panel()
        Me.RowPanel = New System.Windows.Forms.Panel()
        Me.CellPanel = New System.Windows.Forms.Panel()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.DividerPanel = New System.Windows.Forms.Panel()
        Me.EnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShowHiddenCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button02 = New System.Windows.Forms.Button()
        Me.Button03 = New System.Windows.Forms.Button()
        Me.Button04 = New System.Windows.Forms.Button()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.CheckBox06 = New System.Windows.Forms.CheckBox()
        Me.Panel07 = New System.Windows.Forms.Panel()
        Me.CheckBox08 = New System.Windows.Forms.CheckBox()
        Me.GroupBox09 = New System.Windows.Forms.GroupBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.rightClick = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.btnDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.panelOtp = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me.ItemContextMenu.SuspendLayout()
        Me.TreeContextMenu.SuspendLayout()
        Me.PreviewPanel.SuspendLayout()
        Me.ThumbnailPanel.SuspendLayout()
        Me.ListingPanel.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.MenuStrip31.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TreePanel.SuspendLayout()
        Me.Panel07.SuspendLayout()
        Me.GroupBox09.SuspendLayout()
        Me.rightClick.SuspendLayout()
        Me.panelOtp.SuspendLayout()
        Me.SuspendLayout()
        Me.SidebarPanel.BackColor = System.Drawing.Color.White
        Me.SidebarPanel.Location = New System.Drawing.Point(749, 565)
        Me.SidebarPanel.Name = StringTable.Text163()
        Me.SidebarPanel.Size = New System.Drawing.Size(1, 22)
        Me.SidebarPanel.TabIndex = 5
        Me.SidebarPanel.Visible = False
        Me.OpenFileDialog.Multiselect = True
        Me.OpenFileDialog.Title = StringTable.Text164()
        Me.RefreshTimer.Interval = 3000
        Me.ItemContextMenu.Font = New System.Drawing.Font(StringTable.Text165(), 9.0!)
        Me.ItemContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.EditMenuItem, Me.ViewMenuItem})
        Me.ItemContextMenu.Name = StringTable.Text166()
        Me.ItemContextMenu.ShowImageMargin = False
        Me.ItemContextMenu.Size = New System.Drawing.Size(150, 70)
        Me.FileMenuItem.Name = StringTable.Text167()
        Me.FileMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.FileMenuItem.Text = StringTable.Text168()
        Me.EditMenuItem.Name = StringTable.Text169()
        Me.EditMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.EditMenuItem.Text = StringTable.Text170()
        Me.ViewMenuItem.Name = StringTable.Text171()
        Me.ViewMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ViewMenuItem.Text = StringTable.Text172()
        Me.TreeContextMenu.Font = New System.Drawing.Font(StringTable.Text165(), 8.25!)
        Me.TreeContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportMenuItem, Me.ImportMenuItem, Me.SaveMenuItem, Me.OpenMenuItem, Me.CloseMenuItem, Me.ExitMenuItem})
        Me.TreeContextMenu.Name = StringTable.Text166()
        Me.TreeContextMenu.ShowImageMargin = False
        Me.TreeContextMenu.Size = New System.Drawing.Size(147, 136)
        Me.ExportMenuItem.Name = StringTable.Text173()
        Me.ExportMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExportMenuItem.Text = StringTable.Text168()
        Me.ImportMenuItem.Name = StringTable.Text174()
        Me.ImportMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ImportMenuItem.Text = StringTable.Text170()
        Me.SaveMenuItem.Name = StringTable.Text175()
        Me.SaveMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveMenuItem.Text = StringTable.Text176()
        Me.OpenMenuItem.Name = StringTable.Text177()
        Me.OpenMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.OpenMenuItem.Text = StringTable.Text178()
        Me.CloseMenuItem.Name = StringTable.Text179()
        Me.CloseMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CloseMenuItem.Text = StringTable.Text172()
        Me.ExitMenuItem.Name = StringTable.Text180()
        Me.ExitMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitMenuItem.Text = StringTable.Text181()
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Location = New System.Drawing.Point(1146, 7)
        Me.InfoLabel.Name = StringTable.Text182()
        Me.InfoLabel.Size = New System.Drawing.Size(44, 13)
        Me.InfoLabel.TabIndex = 44
        Me.InfoLabel.Text = StringTable.Text183()
        Me.InfoLabel.Visible = False
        Me.HeaderPanel.BackColor = System.Drawing.Color.Indigo
        Me.HeaderPanel.Location = New System.Drawing.Point(-1, -11)
        Me.HeaderPanel.Name = StringTable.Text184()
        Me.HeaderPanel.Size = New System.Drawing.Size(2, 607)
        Me.HeaderPanel.TabIndex = 45
        Me.ToolbarPanel.BackColor = System.Drawing.Color.White
        Me.ToolbarPanel.Location = New System.Drawing.Point(72, 565)
        Me.ToolbarPanel.Name = StringTable.Text0()
        Me.ToolbarPanel.Size = New System.Drawing.Size(1, 22)
        Me.ToolbarPanel.TabIndex = 4
        Me.ToolbarPanel.Visible = False
        Me.FooterPanel.BackColor = System.Drawing.Color.Indigo
        Me.FooterPanel.Location = New System.Drawing.Point(0, 0)
        Me.FooterPanel.Name = StringTable.Text185()
        Me.FooterPanel.Size = New System.Drawing.Size(978, 1)
        Me.FooterPanel.TabIndex = 70
        Me.StatusLabel.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.ForeColor = System.Drawing.Color.Indigo
        Me.StatusLabel.Location = New System.Drawing.Point(10, 36)
        Me.StatusLabel.Name = StringTable.Text186()
        Me.StatusLabel.Size = New System.Drawing.Size(232, 35)
        Me.StatusLabel.TabIndex = 30
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActionButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.ActionButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me.ActionButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton.Font = New System.Drawing.Font(StringTable.Text5(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton.ForeColor = System.Drawing.Color.Indigo
        Me.ActionButton.Location = New System.Drawing.Point(4, 80)
        Me.ActionButton.Name = StringTable.Text187()
        Me.ActionButton.Size = New System.Drawing.Size(246, 31)
        Me.ActionButton.TabIndex = 13
        Me.ActionButton.Text = StringTable.Text188()
        Me.ActionButton.UseVisualStyleBackColor = True
        Me.PreviewPanel.BackColor = System.Drawing.Color.Azure
        Me.PreviewPanel.Controls.Add(Me.HintLabel)
        Me.PreviewPanel.Controls.Add(Me.MarginPanel)
        Me.PreviewPanel.Controls.Add(Me.StatusLabel)
        Me.PreviewPanel.Controls.Add(Me.ActionButton)
        Me.PreviewPanel.Controls.Add(Me.DetailPanel)
        Me.PreviewPanel.Controls.Add(Me.ListPanel)
        Me.PreviewPanel.Controls.Add(Me.GridPanel)
        Me.PreviewPanel.Controls.Add(Me.ScrollPanel)
        Me.PreviewPanel.Controls.Add(Me.CaptionLabel)
        Me.PreviewPanel.Controls.Add(Me.BodyPanel)
        Me.PreviewPanel.Location = New System.Drawing.Point(56, 131)
        Me.PreviewPanel.Name = StringTable.Text189()
        Me.PreviewPanel.Size = New System.Drawing.Size(255, 116)
        Me.PreviewPanel.TabIndex = 75
        Me.PreviewPanel.Visible = False
        Me.HintLabel.Image = CType(UiImages.InfoImage(), System.Drawing.Image)
        Me.HintLabel.Location = New System.Drawing.Point(211, 4)
        Me.HintLabel.Name = StringTable.Text190()
        Me.HintLabel.Size = New System.Drawing.Size(40, 31)
        Me.HintLabel.TabIndex = 73
        Me.MarginPanel.Location = New System.Drawing.Point(-87, 76)
        Me.MarginPanel.Name = StringTable.Text12()
        Me.MarginPanel.Size = New System.Drawing.Size(455, 1)
        Me.MarginPanel.TabIndex = 72
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DetailPanel.Location = New System.Drawing.Point(2, 0)
        Me.DetailPanel.Name = StringTable.Text191()
        Me.DetailPanel.Size = New System.Drawing.Size(251, 2)
        Me.DetailPanel.TabIndex = 71
        Me.ListPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListPanel.Location = New System.Drawing.Point(2, 114)
        Me.ListPanel.Name = StringTable.Text192()
        Me.ListPanel.Size = New System.Drawing.Size(251, 2)
        Me.ListPanel.TabIndex = 70
        Me.GridPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.GridPanel.Location = New System.Drawing.Point(253, 0)
        Me.GridPanel.Name = StringTable.Text193()
        Me.GridPanel.Size = New System.Drawing.Size(2, 116)
        Me.GridPanel.TabIndex = 66
        Me.ScrollPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ScrollPanel.Location = New System.Drawing.Point(0, 0)
        Me.ScrollPanel.Name = StringTable.Text194()
        Me.ScrollPanel.Size = New System.Drawing.Size(2, 116)
        Me.ScrollPanel.TabIndex = 65
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.BackColor = System.Drawing.Color.Transparent
        Me.CaptionLabel.Font = New System.Drawing.Font(StringTable.Text195(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.ForeColor = System.Drawing.Color.Indigo
        Me.CaptionLabel.Location = New System.Drawing.Point(5, 7)
        Me.CaptionLabel.Name = StringTable.Text196()
        Me.CaptionLabel.Size = New System.Drawing.Size(96, 16)
        Me.CaptionLabel.TabIndex = 23
        Me.CaptionLabel.Text = StringTable.Text197()
        Me.BodyPanel.Location = New System.Drawing.Point(-9, 30)
        Me.BodyPanel.Name = StringTable.Text198()
        Me.BodyPanel.Size = New System.Drawing.Size(455, 1)
        Me.BodyPanel.TabIndex = 22
        Me.ThumbnailPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ThumbnailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPanel.Controls.Add(Me.FilterPanel)
        Me.ThumbnailPanel.Controls.Add(Me.SearchPanel)
        Me.ThumbnailPanel.Controls.Add(Me.ResultsPanel)
        Me.ThumbnailPanel.Controls.Add(Me.NavigationPanel)
        Me.ThumbnailPanel.Controls.Add(Me.NoteLabel)
        Me.ThumbnailPanel.Controls.Add(Me.ProgressPanel)
        Me.ThumbnailPanel.Controls.Add(Me.CancelButton)
        Me.ThumbnailPanel.Controls.Add(Me.ConfirmButton)
        Me.ThumbnailPanel.Controls.Add(Me.ButtonPanel)
        Me.ThumbnailPanel.Controls.Add(Me.TitleLabel)
        Me.ThumbnailPanel.Controls.Add(Me.CountLabel)
        Me.ThumbnailPanel.Location = New System.Drawing.Point(128, 131)
        Me.ThumbnailPanel.Name = StringTable.Text199()
        Me.ThumbnailPanel.Size = New System.Drawing.Size(337, 135)
        Me.ThumbnailPanel.TabIndex = 114
        Me.ThumbnailPanel.Visible = False
        Me.FilterPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterPanel.Location = New System.Drawing.Point(3, 0)
        Me.FilterPanel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.FilterPanel.Name = StringTable.Text200()
        Me.FilterPanel.Size = New System.Drawing.Size(329, 2)
        Me.FilterPanel.TabIndex = 72
        Me.SearchPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SearchPanel.Location = New System.Drawing.Point(3, 131)
        Me.SearchPanel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.SearchPanel.Name = StringTable.Text201()
        Me.SearchPanel.Size = New System.Drawing.Size(329, 2)
        Me.SearchPanel.TabIndex = 71
        Me.ResultsPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.ResultsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ResultsPanel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ResultsPanel.Name = StringTable.Text202()
        Me.ResultsPanel.Size = New System.Drawing.Size(3, 133)
        Me.ResultsPanel.TabIndex = 68
        Me.NavigationPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.NavigationPanel.Location = New System.Drawing.Point(332, 0)
        Me.NavigationPanel.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NavigationPanel.Name = StringTable.Text203()
        Me.NavigationPanel.Size = New System.Drawing.Size(3, 133)
        Me.NavigationPanel.TabIndex = 67
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Font = New System.Drawing.Font(StringTable.Text204(), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Indigo
        Me.NoteLabel.Location = New System.Drawing.Point(34, 51)
        Me.NoteLabel.Name = StringTable.Text205()
        Me.NoteLabel.Size = New System.Drawing.Size(153, 20)
        Me.NoteLabel.TabIndex = 32
        Me.NoteLabel.Text = StringTable.Text206()
        Me.ProgressPanel.BackColor = System.Drawing.Color.Lavender
        Me.ProgressPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProgressPanel.Location = New System.Drawing.Point(30, 85)
        Me.ProgressPanel.Name = StringTable.Text207()
        Me.ProgressPanel.Size = New System.Drawing.Size(288, 1)
        Me.ProgressPanel.TabIndex = 31
        Me.CancelButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.CancelButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.ForeColor = System.Drawing.Color.Indigo
        Me.CancelButton.Location = New System.Drawing.Point(169, 95)
        Me.CancelButton.Name = StringTable.Text208()
        Me.CancelButton.Size = New System.Drawing.Size(58, 22)
        Me.CancelButton.TabIndex = 30
        Me.CancelButton.Text = StringTable.Text209()
        Me.CancelButton.UseVisualStyleBackColor = True
        Me.ConfirmButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.ConfirmButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.ConfirmButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConfirmButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConfirmButton.ForeColor = System.Drawing.Color.Indigo
        Me.ConfirmButton.Location = New System.Drawing.Point(96, 95)
        Me.ConfirmButton.Name = StringTable.Text210()
        Me.ConfirmButton.Size = New System.Drawing.Size(71, 22)
        Me.ConfirmButton.TabIndex = 29
        Me.ConfirmButton.Text = StringTable.Text211()
        Me.ConfirmButton.UseVisualStyleBackColor = True
        Me.ButtonPanel.BackColor = System.Drawing.Color.Lavender
        Me.ButtonPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ButtonPanel.Location = New System.Drawing.Point(35, 36)
        Me.ButtonPanel.Name = StringTable.Text212()
        Me.ButtonPanel.Size = New System.Drawing.Size(288, 1)
        Me.ButtonPanel.TabIndex = 5
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TitleLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TitleLabel.Image = CType(resources.GetObject(StringTable.Text213()), System.Drawing.Image)
        Me.TitleLabel.Location = New System.Drawing.Point(291, 4)
        Me.TitleLabel.Name = StringTable.Text214()
        Me.TitleLabel.Size = New System.Drawing.Size(38, 30)
        Me.TitleLabel.TabIndex = 17
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New System.Drawing.Font(StringTable.Text204(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.Indigo
        Me.CountLabel.Location = New System.Drawing.Point(33, 7)
        Me.CountLabel.Name = StringTable.Text215()
        Me.CountLabel.Size = New System.Drawing.Size(50, 27)
        Me.CountLabel.TabIndex = 4
        Me.CountLabel.Text = StringTable.Text216()
        Me.ListingPanel.Controls.Add(Me.PreviewPanel)
        Me.ListingPanel.Controls.Add(Me.ThumbnailPanel)
        Me.ListingPanel.Controls.Add(Me.TableLayoutPanel30)
        Me.ListingPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListingPanel.Location = New System.Drawing.Point(1, 1)
        Me.ListingPanel.Name = StringTable.Text217()
        Me.ListingPanel.Size = New System.Drawing.Size(709, 450)
        Me.ListingPanel.TabIndex = 116
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.MenuStrip31, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel44, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.StatusStrip1, 0, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel30.Name = StringTable.Text218()
        Me.TableLayoutPanel30.RowCount = 4
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.83106!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.16894!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(709, 450)
        Me.TableLayoutPanel30.TabIndex = 115
        Me.MenuStrip31.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip31.Font = New System.Drawing.Font(StringTable.Text165(), 9.0!)
        Me.MenuStrip31.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem32, Me.ToolStripMenuItem37, Me.ToolStripMenuItem39})
        Me.MenuStrip31.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip31.Location = New System.Drawing.Point(1, 1)
        Me.MenuStrip31.Name = StringTable.Text219()
        Me.MenuStrip31.Size = New System.Drawing.Size(707, 22)
        Me.MenuStrip31.TabIndex = 5
        Me.MenuStrip31.Text = StringTable.Text220()
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripSeparator35, Me.ToolStripMenuItem36})
        Me.ToolStripMenuItem32.Name = StringTable.Text221()
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(37, 18)
        Me.ToolStripMenuItem32.Text = StringTable.Text222()
        Me.ToolStripMenuItem33.Image = CType(UiImages.AddFilesImage(), System.Drawing.Image)
        Me.ToolStripMenuItem33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripMenuItem33.Name = StringTable.Text223()
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem33.Text = StringTable.Text224()
        Me.ToolStripMenuItem34.Name = StringTable.Text225()
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem34.Text = StringTable.Text226()
        Me.ToolStripSeparator35.Name = StringTable.Text227()
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(184, 6)
        Me.ToolStripMenuItem36.Name = StringTable.Text228()
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(187, 22)
        Me.ToolStripMenuItem36.Text = StringTable.Text216()
        Me.ToolStripMenuItem37.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem38})
        Me.ToolStripMenuItem37.Name = StringTable.Text229()
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(46, 18)
        Me.ToolStripMenuItem37.Text = StringTable.Text230()
        Me.ToolStripMenuItem38.Name = StringTable.Text231()
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem38.Text = StringTable.Text232()
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripSeparator42, Me.ToolStripMenuItem43})
        Me.ToolStripMenuItem39.Name = StringTable.Text233()
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(44, 18)
        Me.ToolStripMenuItem39.Text = StringTable.Text234()
        Me.ToolStripMenuItem40.Name = StringTable.Text235()
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem40.Text = StringTable.Text234()
        Me.ToolStripMenuItem41.Name = StringTable.Text236()
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem41.Text = StringTable.Text237()
        Me.ToolStripSeparator42.Name = StringTable.Text238()
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(114, 6)
        Me.ToolStripMenuItem43.Name = StringTable.Text239()
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem43.Text = StringTable.Text34()
        Me.TableLayoutPanel44.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel44.ColumnCount = 2
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 238.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.Panel45, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.TableLayoutPanel47, 1, 1)
        Me.TableLayoutPanel44.Controls.Add(Me.lstFiles, 0, 1)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(4, 27)
        Me.TableLayoutPanel44.Name = StringTable.Text240()
        Me.TableLayoutPanel44.RowCount = 2
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.461538!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.53846!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(701, 339)
        Me.TableLayoutPanel44.TabIndex = 0
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel44.SetColumnSpan(Me.Panel45, 2)
        Me.Panel45.Controls.Add(Me.Label46)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel45.Location = New System.Drawing.Point(1, 1)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = StringTable.Text241()
        Me.Panel45.Size = New System.Drawing.Size(699, 28)
        Me.Panel45.TabIndex = 45
        Me.Label46.BackColor = System.Drawing.Color.Azure
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Indigo
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = StringTable.Text183()
        Me.Label46.Size = New System.Drawing.Size(699, 28)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = StringTable.Text242()
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me.TableLayoutPanel47.ColumnCount = 1
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.lblFiles, 0, 5)
        Me.TableLayoutPanel47.Controls.Add(Me.Button48, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.cmdAddFolder, 0, 1)
        Me.TableLayoutPanel47.Controls.Add(Me.cmdRemoveSelected, 0, 2)
        Me.TableLayoutPanel47.Controls.Add(Me.cmdClearFileList, 0, 3)
        Me.TableLayoutPanel47.Controls.Add(Me.Panel31, 0, 4)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(465, 33)
        Me.TableLayoutPanel47.Name = StringTable.Text243()
        Me.TableLayoutPanel47.RowCount = 6
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(232, 302)
        Me.TableLayoutPanel47.TabIndex = 72
        Me.lblFiles.BackColor = System.Drawing.Color.Transparent
        Me.lblFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFiles.Font = New System.Drawing.Font(StringTable.Text204(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiles.ForeColor = System.Drawing.Color.Indigo
        Me.lblFiles.Location = New System.Drawing.Point(4, 271)
        Me.lblFiles.Name = StringTable.Text244()
        Me.lblFiles.Size = New System.Drawing.Size(224, 30)
        Me.lblFiles.TabIndex = 42
        Me.lblFiles.Text = StringTable.Text71()
        Me.lblFiles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Button48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button48.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.Button48.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button48.Font = New System.Drawing.Font(StringTable.Text204(), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.GhostWhite
        Me.Button48.Image = CType(UiImages.AddFilesImage(), System.Drawing.Image)
        Me.Button48.Location = New System.Drawing.Point(4, 4)
        Me.Button48.Name = StringTable.Text245()
        Me.Button48.Size = New System.Drawing.Size(224, 47)
        Me.Button48.TabIndex = 35
        Me.Button48.Text = StringTable.Text246()
        Me.Button48.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button48.UseVisualStyleBackColor = False
        Me.cmdAddFolder.BackColor = System.Drawing.Color.Transparent
        Me.cmdAddFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAddFolder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.cmdAddFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdAddFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAddFolder.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddFolder.ForeColor = System.Drawing.Color.Indigo
        Me.cmdAddFolder.Image = CType(resources.GetObject(StringTable.Text247()), System.Drawing.Image)
        Me.cmdAddFolder.Location = New System.Drawing.Point(4, 58)
        Me.cmdAddFolder.Name = StringTable.Text248()
        Me.cmdAddFolder.Size = New System.Drawing.Size(224, 47)
        Me.cmdAddFolder.TabIndex = 36
        Me.cmdAddFolder.Text = StringTable.Text249()
        Me.cmdAddFolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAddFolder.UseVisualStyleBackColor = False
        Me.cmdRemoveSelected.BackColor = System.Drawing.Color.Transparent
        Me.cmdRemoveSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdRemoveSelected.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.cmdRemoveSelected.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdRemoveSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdRemoveSelected.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveSelected.ForeColor = System.Drawing.Color.Indigo
        Me.cmdRemoveSelected.Image = CType(UiImages.RemoveImage(), System.Drawing.Image)
        Me.cmdRemoveSelected.Location = New System.Drawing.Point(4, 112)
        Me.cmdRemoveSelected.Name = StringTable.Text250()
        Me.cmdRemoveSelected.Size = New System.Drawing.Size(224, 47)
        Me.cmdRemoveSelected.TabIndex = 37
        Me.cmdRemoveSelected.Text = StringTable.Text251()
        Me.cmdRemoveSelected.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdRemoveSelected.UseVisualStyleBackColor = False
        Me.cmdClearFileList.BackColor = System.Drawing.Color.Transparent
        Me.cmdClearFileList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdClearFileList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.cmdClearFileList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cmdClearFileList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClearFileList.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearFileList.ForeColor = System.Drawing.Color.Indigo
        Me.cmdClearFileList.Image = CType(UiImages.ClearImage(), System.Drawing.Image)
        Me.cmdClearFileList.Location = New System.Drawing.Point(4, 166)
        Me.cmdClearFileList.Name = StringTable.Text252()
        Me.cmdClearFileList.Size = New System.Drawing.Size(224, 47)
        Me.cmdClearFileList.TabIndex = 38
        Me.cmdClearFileList.Text = StringTable.Text253()
        Me.cmdClearFileList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClearFileList.UseVisualStyleBackColor = False
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.Controls.Add(Me.btnOpenFolder)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(3, 219)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel31.Name = StringTable.Text254()
        Me.Panel31.Size = New System.Drawing.Size(226, 49)
        Me.Panel31.TabIndex = 41
        Me.btnOpenFolder.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpenFolder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnOpenFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnOpenFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenFolder.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenFolder.ForeColor = System.Drawing.Color.Indigo
        Me.btnOpenFolder.Image = CType(UiImages.FolderImage(), System.Drawing.Image)
        Me.btnOpenFolder.Location = New System.Drawing.Point(0, 0)
        Me.btnOpenFolder.Name = StringTable.Text255()
        Me.btnOpenFolder.Size = New System.Drawing.Size(226, 49)
        Me.btnOpenFolder.TabIndex = 39
        Me.btnOpenFolder.Text = StringTable.Text256()
        Me.btnOpenFolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOpenFolder.UseVisualStyleBackColor = False
        Me.lstFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lstFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFiles.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFiles.FullRowSelect = True
        Me.lstFiles.GridLines = True
        Me.lstFiles.HideSelection = False
        Me.lstFiles.Location = New System.Drawing.Point(1, 30)
        Me.lstFiles.Margin = New System.Windows.Forms.Padding(0)
        Me.lstFiles.Name = StringTable.Text257()
        Me.lstFiles.Size = New System.Drawing.Size(460, 308)
        Me.lstFiles.TabIndex = 71
        Me.lstFiles.UseCompatibleStateImageBehavior = False
        Me.lstFiles.View = System.Windows.Forms.View.Details
        Me.ColumnHeader4.Text = StringTable.Text258()
        Me.ColumnHeader4.Width = 177
        Me.ColumnHeader6.Text = StringTable.Text259()
        Me.ColumnHeader6.Width = 0
        Me.ColumnHeader7.Text = StringTable.Text260()
        Me.ColumnHeader7.Width = 155
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(1, 428)
        Me.StatusStrip1.Name = StringTable.Text261()
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(707, 21)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = StringTable.Text261()
        Me.ToolStripStatusLabel1.Name = StringTable.Text262()
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(39, 16)
        Me.ToolStripStatusLabel1.Text = StringTable.Text260()
        Me.ToolStripStatusLabel2.Name = StringTable.Text263()
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 16)
        Me.ToolStripStatusLabel2.Text = StringTable.Text158()
        Me.lblStatus.Name = StringTable.Text264()
        Me.lblStatus.Size = New System.Drawing.Size(29, 16)
        Me.lblStatus.Text = StringTable.Text72()
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.49929!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.50071!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnFolderOption, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 373)
        Me.TableLayoutPanel1.Name = StringTable.Text17()
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(701, 51)
        Me.TableLayoutPanel1.TabIndex = 6
        Me.btnFolderOption.BackColor = System.Drawing.Color.LightSeaGreen
        Me.btnFolderOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFolderOption.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.btnFolderOption.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.btnFolderOption.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFolderOption.Font = New System.Drawing.Font(StringTable.Text204(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFolderOption.ForeColor = System.Drawing.Color.GhostWhite
        Me.btnFolderOption.Image = CType(resources.GetObject(StringTable.Text265()), System.Drawing.Image)
        Me.btnFolderOption.Location = New System.Drawing.Point(357, 3)
        Me.btnFolderOption.Name = StringTable.Text266()
        Me.btnFolderOption.Size = New System.Drawing.Size(341, 45)
        Me.btnFolderOption.TabIndex = 40
        Me.btnFolderOption.Text = StringTable.Text267()
        Me.btnFolderOption.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFolderOption.UseMnemonic = False
        Me.btnFolderOption.UseVisualStyleBackColor = False
        Me.Panel5.Controls.Add(Me.optDocx)
        Me.Panel5.Controls.Add(Me.optDoc)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = StringTable.Text268()
        Me.Panel5.Size = New System.Drawing.Size(348, 45)
        Me.Panel5.TabIndex = 41
        Me.optDocx.AutoSize = True
        Me.optDocx.Checked = True
        Me.optDocx.Dock = System.Windows.Forms.DockStyle.Right
        Me.optDocx.Location = New System.Drawing.Point(-4, 0)
        Me.optDocx.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.optDocx.Name = StringTable.Text269()
        Me.optDocx.Padding = New System.Windows.Forms.Padding(10)
        Me.optDocx.Size = New System.Drawing.Size(181, 45)
        Me.optDocx.TabIndex = 1
        Me.optDocx.TabStop = True
        Me.optDocx.Text = StringTable.Text270()
        Me.optDocx.UseVisualStyleBackColor = True
        Me.optDoc.AutoSize = True
        Me.optDoc.Dock = System.Windows.Forms.DockStyle.Right
        Me.optDoc.Location = New System.Drawing.Point(177, 0)
        Me.optDoc.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.optDoc.Name = StringTable.Text271()
        Me.optDoc.Padding = New System.Windows.Forms.Padding(10)
        Me.optDoc.Size = New System.Drawing.Size(171, 45)
        Me.optDoc.TabIndex = 0
        Me.optDoc.Text = StringTable.Text272()
        Me.optDoc.UseVisualStyleBackColor = True
        Me.TreePanel.BackColor = System.Drawing.Color.Azure
        Me.TreePanel.Controls.Add(Me.EditorPanel)
        Me.TreePanel.Controls.Add(Me.InspectorPanel)
        Me.TreePanel.Controls.Add(Me.LogPanel)
        Me.TreePanel.Controls.Add(Me.ColumnPanel)
        Me.TreePanel.Controls.Add(Me.RowPanel)
        Me.TreePanel.Controls.Add(Me.CellPanel)
        Me.TreePanel.Controls.Add(Me.VersionLabel)
        Me.TreePanel.Controls.Add(Me.DividerPanel)
        Me.TreePanel.Controls.Add(Me.EnableCheckBox)
        Me.TreePanel.Controls.Add(Me.ShowHiddenCheckBox)
        Me.TreePanel.Controls.Add(Me.Button02)
        Me.TreePanel.Controls.Add(Me.Button03)
        Me.TreePanel.Controls.Add(Me.Button04)
        Me.TreePanel.Controls.Add(Me.TextBox05)
        Me.TreePanel.Controls.Add(Me.CheckBox06)
        Me.TreePanel.Location = New System.Drawing.Point(89, 83)
        Me.TreePanel.Name = StringTable.Text273()
        Me.TreePanel.Size = New System.Drawing.Size(377, 200)
        Me.TreePanel.TabIndex = 117
        Me.TreePanel.Visible = False
        Me.EditorPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EditorPanel.Location = New System.Drawing.Point(-7, 141)
        Me.EditorPanel.Name = StringTable.Text274()
        Me.EditorPanel.Size = New System.Drawing.Size(390, 1)
        Me.EditorPanel.TabIndex = 72
        Me.InspectorPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.InspectorPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.InspectorPanel.Location = New System.Drawing.Point(3, 0)
        Me.InspectorPanel.Name = StringTable.Text275()
        Me.InspectorPanel.Size = New System.Drawing.Size(371, 3)
        Me.InspectorPanel.TabIndex = 71
        Me.LogPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LogPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LogPanel.Location = New System.Drawing.Point(3, 197)
        Me.LogPanel.Name = StringTable.Text276()
        Me.LogPanel.Size = New System.Drawing.Size(371, 3)
        Me.LogPanel.TabIndex = 70
        Me.ColumnPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ColumnPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.ColumnPanel.Location = New System.Drawing.Point(374, 0)
        Me.ColumnPanel.Name = StringTable.Text277()
        Me.ColumnPanel.Size = New System.Drawing.Size(3, 200)
        Me.ColumnPanel.TabIndex = 66
        Me.RowPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RowPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.RowPanel.Location = New System.Drawing.Point(0, 0)
        Me.RowPanel.Name = StringTable.Text278()
        Me.RowPanel.Size = New System.Drawing.Size(3, 200)
        Me.RowPanel.TabIndex = 65
        Me.CellPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CellPanel.Location = New System.Drawing.Point(-8, 109)
        Me.CellPanel.Name = StringTable.Text279()
        Me.CellPanel.Size = New System.Drawing.Size(390, 1)
        Me.CellPanel.TabIndex = 24
        Me.VersionLabel.AutoSize = True
        Me.VersionLabel.BackColor = System.Drawing.Color.Transparent
        Me.VersionLabel.Font = New System.Drawing.Font(StringTable.Text204(), 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLabel.ForeColor = System.Drawing.Color.Indigo
        Me.VersionLabel.Location = New System.Drawing.Point(110, 3)
        Me.VersionLabel.Name = StringTable.Text280()
        Me.VersionLabel.Size = New System.Drawing.Size(172, 24)
        Me.VersionLabel.TabIndex = 23
        Me.VersionLabel.Text = StringTable.Text281()
        Me.DividerPanel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.DividerPanel.Location = New System.Drawing.Point(-8, 30)
        Me.DividerPanel.Name = StringTable.Text282()
        Me.DividerPanel.Size = New System.Drawing.Size(390, 2)
        Me.DividerPanel.TabIndex = 22
        Me.EnableCheckBox.AutoSize = True
        Me.EnableCheckBox.Checked = True
        Me.EnableCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableCheckBox.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnableCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.EnableCheckBox.Location = New System.Drawing.Point(47, 86)
        Me.EnableCheckBox.Name = StringTable.Text283()
        Me.EnableCheckBox.Size = New System.Drawing.Size(321, 17)
        Me.EnableCheckBox.TabIndex = 19
        Me.EnableCheckBox.Text = StringTable.Text284()
        Me.EnableCheckBox.UseVisualStyleBackColor = True
        Me.ShowHiddenCheckBox.AutoSize = True
        Me.ShowHiddenCheckBox.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowHiddenCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.ShowHiddenCheckBox.Location = New System.Drawing.Point(28, 118)
        Me.ShowHiddenCheckBox.Name = StringTable.Text285()
        Me.ShowHiddenCheckBox.Size = New System.Drawing.Size(225, 18)
        Me.ShowHiddenCheckBox.TabIndex = 17
        Me.ShowHiddenCheckBox.Text = StringTable.Text286()
        Me.ShowHiddenCheckBox.UseVisualStyleBackColor = True
        Me.Button02.BackColor = System.Drawing.Color.Transparent
        Me.Button02.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button02.ForeColor = System.Drawing.Color.SlateBlue
        Me.Button02.Location = New System.Drawing.Point(207, 148)
        Me.Button02.Name = StringTable.Text287()
        Me.Button02.Size = New System.Drawing.Size(146, 41)
        Me.Button02.TabIndex = 13
        Me.Button02.Text = StringTable.Text288()
        Me.Button02.UseVisualStyleBackColor = False
        Me.Button03.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button03.ForeColor = System.Drawing.Color.Indigo
        Me.Button03.Location = New System.Drawing.Point(304, 57)
        Me.Button03.Name = StringTable.Text289()
        Me.Button03.Size = New System.Drawing.Size(58, 23)
        Me.Button03.TabIndex = 16
        Me.Button03.Text = StringTable.Text290()
        Me.Button03.UseVisualStyleBackColor = True
        Me.Button04.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Button04.Font = New System.Drawing.Font(StringTable.Text165(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button04.ForeColor = System.Drawing.Color.White
        Me.Button04.Location = New System.Drawing.Point(28, 148)
        Me.Button04.Name = StringTable.Text291()
        Me.Button04.Size = New System.Drawing.Size(175, 41)
        Me.Button04.TabIndex = 13
        Me.Button04.Text = StringTable.Text292()
        Me.Button04.UseVisualStyleBackColor = False
        Me.TextBox05.Font = New System.Drawing.Font(StringTable.Text5(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox05.Location = New System.Drawing.Point(47, 60)
        Me.TextBox05.Name = StringTable.Text293()
        Me.TextBox05.ReadOnly = True
        Me.TextBox05.Size = New System.Drawing.Size(255, 18)
        Me.TextBox05.TabIndex = 15
        Me.CheckBox06.AutoSize = True
        Me.CheckBox06.Checked = True
        Me.CheckBox06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox06.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox06.ForeColor = System.Drawing.Color.DarkBlue
        Me.CheckBox06.Location = New System.Drawing.Point(28, 37)
        Me.CheckBox06.Name = StringTable.Text294()
        Me.CheckBox06.Size = New System.Drawing.Size(257, 18)
        Me.CheckBox06.TabIndex = 12
        Me.CheckBox06.Text = StringTable.Text295()
        Me.CheckBox06.UseVisualStyleBackColor = True
        Me.Panel07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel07.Controls.Add(Me.CheckBox08)
        Me.Panel07.Controls.Add(Me.GroupBox09)
        Me.Panel07.Controls.Add(Me.Button12)
        Me.Panel07.Controls.Add(Me.RadioButton13)
        Me.Panel07.Controls.Add(Me.RadioButton14)
        Me.Panel07.Controls.Add(Me.Panel15)
        Me.Panel07.Controls.Add(Me.Label16)
        Me.Panel07.Controls.Add(Me.Label17)
        Me.Panel07.Controls.Add(Me.CheckBox18)
        Me.Panel07.Controls.Add(Me.CheckBox19)
        Me.Panel07.Controls.Add(Me.Panel20)
        Me.Panel07.Controls.Add(Me.Panel21)
        Me.Panel07.Controls.Add(Me.Panel22)
        Me.Panel07.Controls.Add(Me.Panel23)
        Me.Panel07.Controls.Add(Me.Panel24)
        Me.Panel07.Controls.Add(Me.Panel25)
        Me.Panel07.Controls.Add(Me.Button26)
        Me.Panel07.Controls.Add(Me.Button27)
        Me.Panel07.Controls.Add(Me.Panel28)
        Me.Panel07.Controls.Add(Me.Label29)
        Me.Panel07.Location = New System.Drawing.Point(103, 58)
        Me.Panel07.Name = StringTable.Text296()
        Me.Panel07.Size = New System.Drawing.Size(361, 289)
        Me.Panel07.TabIndex = 118
        Me.Panel07.Visible = False
        Me.CheckBox08.Checked = True
        Me.CheckBox08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox08.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox08.Location = New System.Drawing.Point(149, 190)
        Me.CheckBox08.Name = StringTable.Text297()
        Me.CheckBox08.Size = New System.Drawing.Size(195, 33)
        Me.CheckBox08.TabIndex = 85
        Me.CheckBox08.Text = StringTable.Text298()
        Me.CheckBox08.UseMnemonic = False
        Me.CheckBox08.UseVisualStyleBackColor = True
        Me.GroupBox09.Controls.Add(Me.ComboBox10)
        Me.GroupBox09.Controls.Add(Me.CheckBox11)
        Me.GroupBox09.Font = New System.Drawing.Font(StringTable.Text204(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox09.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox09.Location = New System.Drawing.Point(11, 160)
        Me.GroupBox09.Name = StringTable.Text299()
        Me.GroupBox09.Size = New System.Drawing.Size(110, 59)
        Me.GroupBox09.TabIndex = 84
        Me.GroupBox09.TabStop = False
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Enabled = False
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {StringTable.Text300(), StringTable.Text301(), StringTable.Text302(), StringTable.Text303()})
        Me.ComboBox10.Location = New System.Drawing.Point(5, 26)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ComboBox10.Name = StringTable.Text304()
        Me.ComboBox10.Size = New System.Drawing.Size(97, 24)
        Me.ComboBox10.TabIndex = 2
        Me.CheckBox11.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox11.Location = New System.Drawing.Point(6, -10)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CheckBox11.Name = StringTable.Text305()
        Me.CheckBox11.Size = New System.Drawing.Size(100, 36)
        Me.CheckBox11.TabIndex = 80
        Me.CheckBox11.Text = StringTable.Text306()
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.Button12.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Maroon
        Me.Button12.Location = New System.Drawing.Point(183, 39)
        Me.Button12.Name = StringTable.Text307()
        Me.Button12.Size = New System.Drawing.Size(167, 22)
        Me.Button12.TabIndex = 83
        Me.Button12.Text = StringTable.Text308()
        Me.Button12.UseVisualStyleBackColor = True
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Font = New System.Drawing.Font(StringTable.Text204(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.Color.Indigo
        Me.RadioButton13.Location = New System.Drawing.Point(159, 230)
        Me.RadioButton13.Name = StringTable.Text309()
        Me.RadioButton13.Size = New System.Drawing.Size(150, 22)
        Me.RadioButton13.TabIndex = 82
        Me.RadioButton13.Text = StringTable.Text310()
        Me.RadioButton13.UseVisualStyleBackColor = True
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Checked = True
        Me.RadioButton14.Font = New System.Drawing.Font(StringTable.Text204(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.Color.Indigo
        Me.RadioButton14.Location = New System.Drawing.Point(18, 230)
        Me.RadioButton14.Name = StringTable.Text311()
        Me.RadioButton14.Size = New System.Drawing.Size(133, 22)
        Me.RadioButton14.TabIndex = 82
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = StringTable.Text312()
        Me.RadioButton14.UseVisualStyleBackColor = True
        Me.Panel15.BackColor = System.Drawing.Color.Lavender
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(15, 227)
        Me.Panel15.Name = StringTable.Text313()
        Me.Panel15.Size = New System.Drawing.Size(335, 1)
        Me.Panel15.TabIndex = 81
        Me.Label16.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Location = New System.Drawing.Point(15, 64)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = StringTable.Text314()
        Me.Label16.Size = New System.Drawing.Size(335, 31)
        Me.Label16.TabIndex = 80
        Me.Label16.Text = StringTable.Text315()
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.Location = New System.Drawing.Point(15, 42)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = StringTable.Text316()
        Me.Label17.Size = New System.Drawing.Size(146, 13)
        Me.Label17.TabIndex = 80
        Me.Label17.Text = StringTable.Text317()
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox18.Location = New System.Drawing.Point(16, 102)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CheckBox18.Name = StringTable.Text318()
        Me.CheckBox18.Size = New System.Drawing.Size(135, 22)
        Me.CheckBox18.TabIndex = 79
        Me.CheckBox18.Text = StringTable.Text319()
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox19.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.Indigo
        Me.CheckBox19.Location = New System.Drawing.Point(16, 128)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CheckBox19.Name = StringTable.Text320()
        Me.CheckBox19.Size = New System.Drawing.Size(332, 22)
        Me.CheckBox19.TabIndex = 79
        Me.CheckBox19.Text = StringTable.Text321()
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.Panel20.BackColor = System.Drawing.Color.Lavender
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(15, 98)
        Me.Panel20.Name = StringTable.Text322()
        Me.Panel20.Size = New System.Drawing.Size(335, 1)
        Me.Panel20.TabIndex = 78
        Me.Panel21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel21.Location = New System.Drawing.Point(3, 285)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel21.Name = StringTable.Text323()
        Me.Panel21.Size = New System.Drawing.Size(353, 2)
        Me.Panel21.TabIndex = 75
        Me.Panel22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel22.Location = New System.Drawing.Point(0, 2)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel22.Name = StringTable.Text324()
        Me.Panel22.Size = New System.Drawing.Size(3, 285)
        Me.Panel22.TabIndex = 74
        Me.Panel23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel23.Location = New System.Drawing.Point(356, 2)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel23.Name = StringTable.Text325()
        Me.Panel23.Size = New System.Drawing.Size(3, 285)
        Me.Panel23.TabIndex = 73
        Me.Panel24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel24.Name = StringTable.Text326()
        Me.Panel24.Size = New System.Drawing.Size(359, 2)
        Me.Panel24.TabIndex = 72
        Me.Panel25.BackColor = System.Drawing.Color.Lavender
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(15, 254)
        Me.Panel25.Name = StringTable.Text327()
        Me.Panel25.Size = New System.Drawing.Size(335, 1)
        Me.Panel25.TabIndex = 31
        Me.Button26.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Maroon
        Me.Button26.Location = New System.Drawing.Point(176, 259)
        Me.Button26.Name = StringTable.Text328()
        Me.Button26.Size = New System.Drawing.Size(107, 22)
        Me.Button26.TabIndex = 30
        Me.Button26.Text = StringTable.Text288()
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button27.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Maroon
        Me.Button27.Location = New System.Drawing.Point(70, 259)
        Me.Button27.Name = StringTable.Text329()
        Me.Button27.Size = New System.Drawing.Size(100, 22)
        Me.Button27.TabIndex = 29
        Me.Button27.Text = StringTable.Text330()
        Me.Button27.UseVisualStyleBackColor = True
        Me.Panel28.BackColor = System.Drawing.Color.Lavender
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(15, 36)
        Me.Panel28.Name = StringTable.Text331()
        Me.Panel28.Size = New System.Drawing.Size(335, 1)
        Me.Panel28.TabIndex = 5
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font(StringTable.Text204(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.Location = New System.Drawing.Point(11, 7)
        Me.Label29.Name = StringTable.Text332()
        Me.Label29.Size = New System.Drawing.Size(203, 27)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = StringTable.Text333()
        Me.Label29.UseMnemonic = False
        Me.rightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDelete})
        Me.rightClick.Name = StringTable.Text334()
        Me.rightClick.Size = New System.Drawing.Size(108, 26)
        Me.btnDelete.Name = StringTable.Text335()
        Me.btnDelete.Size = New System.Drawing.Size(107, 22)
        Me.btnDelete.Text = StringTable.Text101()
        Me.panelOtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelOtp.Controls.Add(Me.Label1)
        Me.panelOtp.Controls.Add(Me.label8)
        Me.panelOtp.Location = New System.Drawing.Point(268, 202)
        Me.panelOtp.Name = StringTable.Text52()
        Me.panelOtp.Size = New System.Drawing.Size(175, 48)
        Me.panelOtp.TabIndex = 119
        Me.panelOtp.Visible = False
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(50, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = StringTable.Text13()
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = StringTable.Text54()
        Me.label8.BackColor = System.Drawing.Color.White
        Me.label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label8.Image = CType(resources.GetObject(StringTable.Text55()), System.Drawing.Image)
        Me.label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label8.Location = New System.Drawing.Point(3, 3)
        Me.label8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.label8.Name = StringTable.Text10()
        Me.label8.Size = New System.Drawing.Size(40, 39)
        Me.label8.TabIndex = 59
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(711, 452)
        Me.Controls.Add(Me.panelOtp)
        Me.Controls.Add(Me.TreePanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.SidebarPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.Controls.Add(Me.ListingPanel)
        Me.Controls.Add(Me.Panel07)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringTable.Text336()), System.Drawing.Icon)
        Me.Name = StringTable.Text337()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.Text338()
        Me.ItemContextMenu.ResumeLayout(False)
        Me.TreeContextMenu.ResumeLayout(False)
        Me.PreviewPanel.ResumeLayout(False)
        Me.PreviewPanel.PerformLayout()
        Me.ThumbnailPanel.ResumeLayout(False)
        Me.ThumbnailPanel.PerformLayout()
        Me.ListingPanel.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.MenuStrip31.ResumeLayout(False)
        Me.MenuStrip31.PerformLayout()
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TreePanel.ResumeLayout(False)
        Me.TreePanel.PerformLayout()
        Me.Panel07.ResumeLayout(False)
        Me.Panel07.PerformLayout()
        Me.GroupBox09.ResumeLayout(False)
        Me.rightClick.ResumeLayout(False)
        Me.panelOtp.ResumeLayout(False)
        Me.panelOtp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
