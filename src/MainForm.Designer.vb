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
        Me._replaceContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me._replacePmMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._replaceTcMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._replaceMlbMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me._findPmMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findTcMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findAdMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findAlMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findMlbMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._findAcMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.FooterPanel = New System.Windows.Forms.Panel()
        Me._progressStatusLabel = New System.Windows.Forms.Label()
        Me._stopButton = New System.Windows.Forms.Button()
        Me._processingPanel = New System.Windows.Forms.Panel()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.MarginPanel = New System.Windows.Forms.Panel()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.ListPanel = New System.Windows.Forms.Panel()
        Me.GridPanel = New System.Windows.Forms.Panel()
        Me.ScrollPanel = New System.Windows.Forms.Panel()
        Me._processStatusLabel = New System.Windows.Forms.Label()
        Me.BodyPanel = New System.Windows.Forms.Panel()
        Me.LoadWorker = New System.ComponentModel.BackgroundWorker()
        Me.SaveWorker = New System.ComponentModel.BackgroundWorker()
        Me._exitPanel = New System.Windows.Forms.Panel()
        Me.FilterPanel = New System.Windows.Forms.Panel()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.ResultsPanel = New System.Windows.Forms.Panel()
        Me.NavigationPanel = New System.Windows.Forms.Panel()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me._exitCancelButton = New System.Windows.Forms.Button()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ButtonPanel = New System.Windows.Forms.Panel()
        Me._exitCloseLabel = New System.Windows.Forms.Label()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.ListingPanel = New System.Windows.Forms.Panel()
        Me._mainTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me._mainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me._fileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._addFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._addFolderMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._fileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me._exitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._toolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._convertMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._helpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._helpLinkMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._activateMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._helpSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me._aboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me._secondaryTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me._filesPanel = New System.Windows.Forms.Panel()
        Me._label3Caption = New System.Windows.Forms.Label()
        Me._thirdTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.lblFiles = New System.Windows.Forms.Label()
        Me._addFilesButton = New System.Windows.Forms.Button()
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
        Me._processPanel = New System.Windows.Forms.Panel()
        Me.EditorPanel = New System.Windows.Forms.Panel()
        Me.InspectorPanel = New System.Windows.Forms.Panel()
        Me.LogPanel = New System.Windows.Forms.Panel()
        Me.ColumnPanel = New System.Windows.Forms.Panel()
        Me.RowPanel = New System.Windows.Forms.Panel()
        Me.CellPanel = New System.Windows.Forms.Panel()
        Me.VersionLabel = New System.Windows.Forms.Label()
        Me.DividerPanel = New System.Windows.Forms.Panel()
        Me._datedFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me._sameFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me._cancelButton = New System.Windows.Forms.Button()
        Me._targetFolderButton = New System.Windows.Forms.Button()
        Me._processButton = New System.Windows.Forms.Button()
        Me._targetFolderTextBox = New System.Windows.Forms.TextBox()
        Me._targetFolderCheckBox = New System.Windows.Forms.CheckBox()
        Me._searchDirPanel = New System.Windows.Forms.Panel()
        Me._showSerCheckBox = New System.Windows.Forms.CheckBox()
        Me._optionsGroupBox = New System.Windows.Forms.GroupBox()
        Me._loadOnlyComboBox = New System.Windows.Forms.ComboBox()
        Me._loadOnlyCheckBox = New System.Windows.Forms.CheckBox()
        Me._changeFolderButton = New System.Windows.Forms.Button()
        Me._nativeDirectoryRadio = New System.Windows.Forms.RadioButton()
        Me._allDirectoriesRadio = New System.Windows.Forms.RadioButton()
        Me.Panel82Host = New System.Windows.Forms.Panel()
        Me._selectedDirLabel = New System.Windows.Forms.Label()
        Me._label64Caption = New System.Windows.Forms.Label()
        Me._allFilesCheckBox = New System.Windows.Forms.CheckBox()
        Me._wordFilesCheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel10Host = New System.Windows.Forms.Panel()
        Me.Panel14Host = New System.Windows.Forms.Panel()
        Me.Panel27Host = New System.Windows.Forms.Panel()
        Me.Panel79Host = New System.Windows.Forms.Panel()
        Me.Panel80Host = New System.Windows.Forms.Panel()
        Me.Panel81Host = New System.Windows.Forms.Panel()
        Me._cancelSearchButton = New System.Windows.Forms.Button()
        Me._loadFilesButton = New System.Windows.Forms.Button()
        Me.Panel83Host = New System.Windows.Forms.Panel()
        Me._label63Caption = New System.Windows.Forms.Label()
        Me._filesContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me._deleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panelOtp = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.label8 = New System.Windows.Forms.Label()
        Me._replaceContextMenu.SuspendLayout()
        Me._findContextMenu.SuspendLayout()
        Me._processingPanel.SuspendLayout()
        Me._exitPanel.SuspendLayout()
        Me.ListingPanel.SuspendLayout()
        Me._mainTableLayout.SuspendLayout()
        Me._mainMenuStrip.SuspendLayout()
        Me._secondaryTableLayout.SuspendLayout()
        Me._filesPanel.SuspendLayout()
        Me._thirdTableLayout.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me._processPanel.SuspendLayout()
        Me._searchDirPanel.SuspendLayout()
        Me._optionsGroupBox.SuspendLayout()
        Me._filesContextMenu.SuspendLayout()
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
        Me._replaceContextMenu.Font = New System.Drawing.Font(StringTable.Text165(), 9.0!)
        Me._replaceContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._replacePmMenuItem, Me._replaceTcMenuItem, Me._replaceMlbMenuItem})
        Me._replaceContextMenu.Name = StringTable.Text166()
        Me._replaceContextMenu.ShowImageMargin = False
        Me._replaceContextMenu.Size = New System.Drawing.Size(150, 70)
        Me._replacePmMenuItem.Name = StringTable.Text167()
        Me._replacePmMenuItem.Size = New System.Drawing.Size(149, 22)
        Me._replacePmMenuItem.Text = StringTable.Text168()
        Me._replaceTcMenuItem.Name = StringTable.Text169()
        Me._replaceTcMenuItem.Size = New System.Drawing.Size(149, 22)
        Me._replaceTcMenuItem.Text = StringTable.Text170()
        Me._replaceMlbMenuItem.Name = StringTable.Text171()
        Me._replaceMlbMenuItem.Size = New System.Drawing.Size(149, 22)
        Me._replaceMlbMenuItem.Text = StringTable.Text172()
        Me._findContextMenu.Font = New System.Drawing.Font(StringTable.Text165(), 8.25!)
        Me._findContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._findPmMenuItem, Me._findTcMenuItem, Me._findAdMenuItem, Me._findAlMenuItem, Me._findMlbMenuItem, Me._findAcMenuItem})
        Me._findContextMenu.Name = StringTable.Text166()
        Me._findContextMenu.ShowImageMargin = False
        Me._findContextMenu.Size = New System.Drawing.Size(147, 136)
        Me._findPmMenuItem.Name = StringTable.Text173()
        Me._findPmMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findPmMenuItem.Text = StringTable.Text168()
        Me._findTcMenuItem.Name = StringTable.Text174()
        Me._findTcMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findTcMenuItem.Text = StringTable.Text170()
        Me._findAdMenuItem.Name = StringTable.Text175()
        Me._findAdMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findAdMenuItem.Text = StringTable.Text176()
        Me._findAlMenuItem.Name = StringTable.Text177()
        Me._findAlMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findAlMenuItem.Text = StringTable.Text178()
        Me._findMlbMenuItem.Name = StringTable.Text179()
        Me._findMlbMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findMlbMenuItem.Text = StringTable.Text172()
        Me._findAcMenuItem.Name = StringTable.Text180()
        Me._findAcMenuItem.Size = New System.Drawing.Size(146, 22)
        Me._findAcMenuItem.Text = StringTable.Text181()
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
        Me._progressStatusLabel.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._progressStatusLabel.ForeColor = System.Drawing.Color.Indigo
        Me._progressStatusLabel.Location = New System.Drawing.Point(10, 36)
        Me._progressStatusLabel.Name = StringTable.Text186()
        Me._progressStatusLabel.Size = New System.Drawing.Size(232, 35)
        Me._progressStatusLabel.TabIndex = 30
        Me._progressStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._stopButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me._stopButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightCyan
        Me._stopButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._stopButton.Font = New System.Drawing.Font(StringTable.Text5(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stopButton.ForeColor = System.Drawing.Color.Indigo
        Me._stopButton.Location = New System.Drawing.Point(4, 80)
        Me._stopButton.Name = StringTable.Text187()
        Me._stopButton.Size = New System.Drawing.Size(246, 31)
        Me._stopButton.TabIndex = 13
        Me._stopButton.Text = StringTable.Text188()
        Me._stopButton.UseVisualStyleBackColor = True
        Me._processingPanel.BackColor = System.Drawing.Color.Azure
        Me._processingPanel.Controls.Add(Me.HintLabel)
        Me._processingPanel.Controls.Add(Me.MarginPanel)
        Me._processingPanel.Controls.Add(Me._progressStatusLabel)
        Me._processingPanel.Controls.Add(Me._stopButton)
        Me._processingPanel.Controls.Add(Me.DetailPanel)
        Me._processingPanel.Controls.Add(Me.ListPanel)
        Me._processingPanel.Controls.Add(Me.GridPanel)
        Me._processingPanel.Controls.Add(Me.ScrollPanel)
        Me._processingPanel.Controls.Add(Me._processStatusLabel)
        Me._processingPanel.Controls.Add(Me.BodyPanel)
        Me._processingPanel.Location = New System.Drawing.Point(56, 131)
        Me._processingPanel.Name = StringTable.Text189()
        Me._processingPanel.Size = New System.Drawing.Size(255, 116)
        Me._processingPanel.TabIndex = 75
        Me._processingPanel.Visible = False
        Me.HintLabel.Image = UiImages.InfoImage()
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
        Me._processStatusLabel.AutoSize = True
        Me._processStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me._processStatusLabel.Font = New System.Drawing.Font(StringTable.Text195(), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._processStatusLabel.ForeColor = System.Drawing.Color.Indigo
        Me._processStatusLabel.Location = New System.Drawing.Point(5, 7)
        Me._processStatusLabel.Name = StringTable.Text196()
        Me._processStatusLabel.Size = New System.Drawing.Size(96, 16)
        Me._processStatusLabel.TabIndex = 23
        Me._processStatusLabel.Text = StringTable.Text197()
        Me.BodyPanel.Location = New System.Drawing.Point(-9, 30)
        Me.BodyPanel.Name = StringTable.Text198()
        Me.BodyPanel.Size = New System.Drawing.Size(455, 1)
        Me.BodyPanel.TabIndex = 22
        Me._exitPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me._exitPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._exitPanel.Controls.Add(Me.FilterPanel)
        Me._exitPanel.Controls.Add(Me.SearchPanel)
        Me._exitPanel.Controls.Add(Me.ResultsPanel)
        Me._exitPanel.Controls.Add(Me.NavigationPanel)
        Me._exitPanel.Controls.Add(Me.NoteLabel)
        Me._exitPanel.Controls.Add(Me.ProgressPanel)
        Me._exitPanel.Controls.Add(Me._exitCancelButton)
        Me._exitPanel.Controls.Add(Me.ConfirmButton)
        Me._exitPanel.Controls.Add(Me.ButtonPanel)
        Me._exitPanel.Controls.Add(Me._exitCloseLabel)
        Me._exitPanel.Controls.Add(Me.CountLabel)
        Me._exitPanel.Location = New System.Drawing.Point(128, 131)
        Me._exitPanel.Name = StringTable.Text199()
        Me._exitPanel.Size = New System.Drawing.Size(337, 135)
        Me._exitPanel.TabIndex = 114
        Me._exitPanel.Visible = False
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
        Me._exitCancelButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me._exitCancelButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me._exitCancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._exitCancelButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._exitCancelButton.ForeColor = System.Drawing.Color.Indigo
        Me._exitCancelButton.Location = New System.Drawing.Point(169, 95)
        Me._exitCancelButton.Name = StringTable.Text208()
        Me._exitCancelButton.Size = New System.Drawing.Size(58, 22)
        Me._exitCancelButton.TabIndex = 30
        Me._exitCancelButton.Text = StringTable.Text209()
        Me._exitCancelButton.UseVisualStyleBackColor = True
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
        Me._exitCloseLabel.BackColor = System.Drawing.Color.Transparent
        Me._exitCloseLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me._exitCloseLabel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me._exitCloseLabel.Image = CType(resources.GetObject(StringTable.Text213()), System.Drawing.Image)
        Me._exitCloseLabel.Location = New System.Drawing.Point(291, 4)
        Me._exitCloseLabel.Name = StringTable.Text214()
        Me._exitCloseLabel.Size = New System.Drawing.Size(38, 30)
        Me._exitCloseLabel.TabIndex = 17
        Me.CountLabel.AutoSize = True
        Me.CountLabel.Font = New System.Drawing.Font(StringTable.Text204(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.ForeColor = System.Drawing.Color.Indigo
        Me.CountLabel.Location = New System.Drawing.Point(33, 7)
        Me.CountLabel.Name = StringTable.Text215()
        Me.CountLabel.Size = New System.Drawing.Size(50, 27)
        Me.CountLabel.TabIndex = 4
        Me.CountLabel.Text = StringTable.Text216()
        Me.ListingPanel.Controls.Add(Me._processingPanel)
        Me.ListingPanel.Controls.Add(Me._exitPanel)
        Me.ListingPanel.Controls.Add(Me._mainTableLayout)
        Me.ListingPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListingPanel.Location = New System.Drawing.Point(1, 1)
        Me.ListingPanel.Name = StringTable.Text217()
        Me.ListingPanel.Size = New System.Drawing.Size(709, 450)
        Me.ListingPanel.TabIndex = 116
        Me._mainTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me._mainTableLayout.ColumnCount = 1
        Me._mainTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me._mainTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me._mainTableLayout.Controls.Add(Me._mainMenuStrip, 0, 0)
        Me._mainTableLayout.Controls.Add(Me._secondaryTableLayout, 0, 1)
        Me._mainTableLayout.Controls.Add(Me.StatusStrip1, 0, 3)
        Me._mainTableLayout.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me._mainTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me._mainTableLayout.Location = New System.Drawing.Point(0, 0)
        Me._mainTableLayout.Name = StringTable.Text218()
        Me._mainTableLayout.RowCount = 4
        Me._mainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me._mainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.83106!))
        Me._mainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.16894!))
        Me._mainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me._mainTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me._mainTableLayout.Size = New System.Drawing.Size(709, 450)
        Me._mainTableLayout.TabIndex = 115
        Me._mainMenuStrip.BackColor = System.Drawing.Color.Transparent
        Me._mainMenuStrip.Font = New System.Drawing.Font(StringTable.Text165(), 9.0!)
        Me._mainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._fileMenuItem, Me._toolsMenuItem, Me._helpMenuItem})
        Me._mainMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me._mainMenuStrip.Location = New System.Drawing.Point(1, 1)
        Me._mainMenuStrip.Name = StringTable.Text219()
        Me._mainMenuStrip.Size = New System.Drawing.Size(707, 22)
        Me._mainMenuStrip.TabIndex = 5
        Me._mainMenuStrip.Text = StringTable.Text220()
        Me._fileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._addFilesMenuItem, Me._addFolderMenuItem, Me._fileSeparator, Me._exitMenuItem})
        Me._fileMenuItem.Name = StringTable.Text221()
        Me._fileMenuItem.Size = New System.Drawing.Size(37, 18)
        Me._fileMenuItem.Text = StringTable.Text222()
        Me._addFilesMenuItem.Image = UiImages.AddFilesImage()
        Me._addFilesMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._addFilesMenuItem.Name = StringTable.Text223()
        Me._addFilesMenuItem.Size = New System.Drawing.Size(187, 22)
        Me._addFilesMenuItem.Text = StringTable.Text224()
        Me._addFolderMenuItem.Name = StringTable.Text225()
        Me._addFolderMenuItem.Size = New System.Drawing.Size(187, 22)
        Me._addFolderMenuItem.Text = StringTable.Text226()
        Me._fileSeparator.Name = StringTable.Text227()
        Me._fileSeparator.Size = New System.Drawing.Size(184, 6)
        Me._exitMenuItem.Name = StringTable.Text228()
        Me._exitMenuItem.Size = New System.Drawing.Size(187, 22)
        Me._exitMenuItem.Text = StringTable.Text216()
        Me._toolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._convertMenuItem})
        Me._toolsMenuItem.Name = StringTable.Text229()
        Me._toolsMenuItem.Size = New System.Drawing.Size(46, 18)
        Me._toolsMenuItem.Text = StringTable.Text230()
        Me._convertMenuItem.Name = StringTable.Text231()
        Me._convertMenuItem.Size = New System.Drawing.Size(161, 22)
        Me._convertMenuItem.Text = StringTable.Text232()
        Me._helpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me._helpLinkMenuItem, Me._activateMenuItem, Me._helpSeparator, Me._aboutMenuItem})
        Me._helpMenuItem.Name = StringTable.Text233()
        Me._helpMenuItem.Size = New System.Drawing.Size(44, 18)
        Me._helpMenuItem.Text = StringTable.Text234()
        Me._helpLinkMenuItem.Name = StringTable.Text235()
        Me._helpLinkMenuItem.Size = New System.Drawing.Size(117, 22)
        Me._helpLinkMenuItem.Text = StringTable.Text234()
        Me._activateMenuItem.Name = StringTable.Text236()
        Me._activateMenuItem.Size = New System.Drawing.Size(117, 22)
        Me._activateMenuItem.Text = StringTable.Text237()
        Me._helpSeparator.Name = StringTable.Text238()
        Me._helpSeparator.Size = New System.Drawing.Size(114, 6)
        Me._aboutMenuItem.Name = StringTable.Text239()
        Me._aboutMenuItem.Size = New System.Drawing.Size(117, 22)
        Me._aboutMenuItem.Text = StringTable.Text34()
        Me._secondaryTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me._secondaryTableLayout.ColumnCount = 2
        Me._secondaryTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me._secondaryTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 238.0!))
        Me._secondaryTableLayout.Controls.Add(Me._filesPanel, 0, 0)
        Me._secondaryTableLayout.Controls.Add(Me._thirdTableLayout, 1, 1)
        Me._secondaryTableLayout.Controls.Add(Me.lstFiles, 0, 1)
        Me._secondaryTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me._secondaryTableLayout.Location = New System.Drawing.Point(4, 27)
        Me._secondaryTableLayout.Name = StringTable.Text240()
        Me._secondaryTableLayout.RowCount = 2
        Me._secondaryTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.461538!))
        Me._secondaryTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.53846!))
        Me._secondaryTableLayout.Size = New System.Drawing.Size(701, 339)
        Me._secondaryTableLayout.TabIndex = 0
        Me._filesPanel.BackColor = System.Drawing.Color.Transparent
        Me._secondaryTableLayout.SetColumnSpan(Me._filesPanel, 2)
        Me._filesPanel.Controls.Add(Me._label3Caption)
        Me._filesPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me._filesPanel.Location = New System.Drawing.Point(1, 1)
        Me._filesPanel.Margin = New System.Windows.Forms.Padding(0)
        Me._filesPanel.Name = StringTable.Text241()
        Me._filesPanel.Size = New System.Drawing.Size(699, 28)
        Me._filesPanel.TabIndex = 45
        Me._label3Caption.BackColor = System.Drawing.Color.Azure
        Me._label3Caption.Dock = System.Windows.Forms.DockStyle.Fill
        Me._label3Caption.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label3Caption.ForeColor = System.Drawing.Color.Indigo
        Me._label3Caption.Location = New System.Drawing.Point(0, 0)
        Me._label3Caption.Name = StringTable.Text183()
        Me._label3Caption.Size = New System.Drawing.Size(699, 28)
        Me._label3Caption.TabIndex = 71
        Me._label3Caption.Text = StringTable.Text242()
        Me._label3Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._thirdTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Single
        Me._thirdTableLayout.ColumnCount = 1
        Me._thirdTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me._thirdTableLayout.Controls.Add(Me.lblFiles, 0, 5)
        Me._thirdTableLayout.Controls.Add(Me._addFilesButton, 0, 0)
        Me._thirdTableLayout.Controls.Add(Me.cmdAddFolder, 0, 1)
        Me._thirdTableLayout.Controls.Add(Me.cmdRemoveSelected, 0, 2)
        Me._thirdTableLayout.Controls.Add(Me.cmdClearFileList, 0, 3)
        Me._thirdTableLayout.Controls.Add(Me.Panel31, 0, 4)
        Me._thirdTableLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me._thirdTableLayout.Location = New System.Drawing.Point(465, 33)
        Me._thirdTableLayout.Name = StringTable.Text243()
        Me._thirdTableLayout.RowCount = 6
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me._thirdTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me._thirdTableLayout.Size = New System.Drawing.Size(232, 302)
        Me._thirdTableLayout.TabIndex = 72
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
        Me._addFilesButton.BackColor = System.Drawing.Color.LightSeaGreen
        Me._addFilesButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me._addFilesButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me._addFilesButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me._addFilesButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._addFilesButton.Font = New System.Drawing.Font(StringTable.Text204(), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._addFilesButton.ForeColor = System.Drawing.Color.GhostWhite
        Me._addFilesButton.Image = UiImages.AddFilesImage()
        Me._addFilesButton.Location = New System.Drawing.Point(4, 4)
        Me._addFilesButton.Name = StringTable.Text245()
        Me._addFilesButton.Size = New System.Drawing.Size(224, 47)
        Me._addFilesButton.TabIndex = 35
        Me._addFilesButton.Text = StringTable.Text246()
        Me._addFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me._addFilesButton.UseVisualStyleBackColor = False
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
        Me.cmdRemoveSelected.Image = UiImages.RemoveImage()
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
        Me.cmdClearFileList.Image = UiImages.ClearImage()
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
        Me.btnOpenFolder.Image = UiImages.FolderImage()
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
        Me._processPanel.BackColor = System.Drawing.Color.Azure
        Me._processPanel.Controls.Add(Me.EditorPanel)
        Me._processPanel.Controls.Add(Me.InspectorPanel)
        Me._processPanel.Controls.Add(Me.LogPanel)
        Me._processPanel.Controls.Add(Me.ColumnPanel)
        Me._processPanel.Controls.Add(Me.RowPanel)
        Me._processPanel.Controls.Add(Me.CellPanel)
        Me._processPanel.Controls.Add(Me.VersionLabel)
        Me._processPanel.Controls.Add(Me.DividerPanel)
        Me._processPanel.Controls.Add(Me._datedFolderCheckBox)
        Me._processPanel.Controls.Add(Me._sameFolderCheckBox)
        Me._processPanel.Controls.Add(Me._cancelButton)
        Me._processPanel.Controls.Add(Me._targetFolderButton)
        Me._processPanel.Controls.Add(Me._processButton)
        Me._processPanel.Controls.Add(Me._targetFolderTextBox)
        Me._processPanel.Controls.Add(Me._targetFolderCheckBox)
        Me._processPanel.Location = New System.Drawing.Point(89, 83)
        Me._processPanel.Name = StringTable.Text273()
        Me._processPanel.Size = New System.Drawing.Size(377, 200)
        Me._processPanel.TabIndex = 117
        Me._processPanel.Visible = False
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
        Me._datedFolderCheckBox.AutoSize = True
        Me._datedFolderCheckBox.Checked = True
        Me._datedFolderCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me._datedFolderCheckBox.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._datedFolderCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me._datedFolderCheckBox.Location = New System.Drawing.Point(47, 86)
        Me._datedFolderCheckBox.Name = StringTable.Text283()
        Me._datedFolderCheckBox.Size = New System.Drawing.Size(321, 17)
        Me._datedFolderCheckBox.TabIndex = 19
        Me._datedFolderCheckBox.Text = StringTable.Text284()
        Me._datedFolderCheckBox.UseVisualStyleBackColor = True
        Me._sameFolderCheckBox.AutoSize = True
        Me._sameFolderCheckBox.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._sameFolderCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me._sameFolderCheckBox.Location = New System.Drawing.Point(28, 118)
        Me._sameFolderCheckBox.Name = StringTable.Text285()
        Me._sameFolderCheckBox.Size = New System.Drawing.Size(225, 18)
        Me._sameFolderCheckBox.TabIndex = 17
        Me._sameFolderCheckBox.Text = StringTable.Text286()
        Me._sameFolderCheckBox.UseVisualStyleBackColor = True
        Me._cancelButton.BackColor = System.Drawing.Color.Transparent
        Me._cancelButton.Font = New System.Drawing.Font(StringTable.Text204(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cancelButton.ForeColor = System.Drawing.Color.SlateBlue
        Me._cancelButton.Location = New System.Drawing.Point(207, 148)
        Me._cancelButton.Name = StringTable.Text287()
        Me._cancelButton.Size = New System.Drawing.Size(146, 41)
        Me._cancelButton.TabIndex = 13
        Me._cancelButton.Text = StringTable.Text288()
        Me._cancelButton.UseVisualStyleBackColor = False
        Me._targetFolderButton.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._targetFolderButton.ForeColor = System.Drawing.Color.Indigo
        Me._targetFolderButton.Location = New System.Drawing.Point(304, 57)
        Me._targetFolderButton.Name = StringTable.Text289()
        Me._targetFolderButton.Size = New System.Drawing.Size(58, 23)
        Me._targetFolderButton.TabIndex = 16
        Me._targetFolderButton.Text = StringTable.Text290()
        Me._targetFolderButton.UseVisualStyleBackColor = True
        Me._processButton.BackColor = System.Drawing.Color.LightSeaGreen
        Me._processButton.Font = New System.Drawing.Font(StringTable.Text165(), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._processButton.ForeColor = System.Drawing.Color.White
        Me._processButton.Location = New System.Drawing.Point(28, 148)
        Me._processButton.Name = StringTable.Text291()
        Me._processButton.Size = New System.Drawing.Size(175, 41)
        Me._processButton.TabIndex = 13
        Me._processButton.Text = StringTable.Text292()
        Me._processButton.UseVisualStyleBackColor = False
        Me._targetFolderTextBox.Font = New System.Drawing.Font(StringTable.Text5(), 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._targetFolderTextBox.Location = New System.Drawing.Point(47, 60)
        Me._targetFolderTextBox.Name = StringTable.Text293()
        Me._targetFolderTextBox.ReadOnly = True
        Me._targetFolderTextBox.Size = New System.Drawing.Size(255, 18)
        Me._targetFolderTextBox.TabIndex = 15
        Me._targetFolderCheckBox.AutoSize = True
        Me._targetFolderCheckBox.Checked = True
        Me._targetFolderCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me._targetFolderCheckBox.Font = New System.Drawing.Font(StringTable.Text5(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._targetFolderCheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me._targetFolderCheckBox.Location = New System.Drawing.Point(28, 37)
        Me._targetFolderCheckBox.Name = StringTable.Text294()
        Me._targetFolderCheckBox.Size = New System.Drawing.Size(257, 18)
        Me._targetFolderCheckBox.TabIndex = 12
        Me._targetFolderCheckBox.Text = StringTable.Text295()
        Me._targetFolderCheckBox.UseVisualStyleBackColor = True
        Me._searchDirPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me._searchDirPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._searchDirPanel.Controls.Add(Me._showSerCheckBox)
        Me._searchDirPanel.Controls.Add(Me._optionsGroupBox)
        Me._searchDirPanel.Controls.Add(Me._changeFolderButton)
        Me._searchDirPanel.Controls.Add(Me._nativeDirectoryRadio)
        Me._searchDirPanel.Controls.Add(Me._allDirectoriesRadio)
        Me._searchDirPanel.Controls.Add(Me.Panel82Host)
        Me._searchDirPanel.Controls.Add(Me._selectedDirLabel)
        Me._searchDirPanel.Controls.Add(Me._label64Caption)
        Me._searchDirPanel.Controls.Add(Me._allFilesCheckBox)
        Me._searchDirPanel.Controls.Add(Me._wordFilesCheckBox)
        Me._searchDirPanel.Controls.Add(Me.Panel10Host)
        Me._searchDirPanel.Controls.Add(Me.Panel14Host)
        Me._searchDirPanel.Controls.Add(Me.Panel27Host)
        Me._searchDirPanel.Controls.Add(Me.Panel79Host)
        Me._searchDirPanel.Controls.Add(Me.Panel80Host)
        Me._searchDirPanel.Controls.Add(Me.Panel81Host)
        Me._searchDirPanel.Controls.Add(Me._cancelSearchButton)
        Me._searchDirPanel.Controls.Add(Me._loadFilesButton)
        Me._searchDirPanel.Controls.Add(Me.Panel83Host)
        Me._searchDirPanel.Controls.Add(Me._label63Caption)
        Me._searchDirPanel.Location = New System.Drawing.Point(103, 58)
        Me._searchDirPanel.Name = StringTable.Text296()
        Me._searchDirPanel.Size = New System.Drawing.Size(361, 289)
        Me._searchDirPanel.TabIndex = 118
        Me._searchDirPanel.Visible = False
        Me._showSerCheckBox.Checked = True
        Me._showSerCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me._showSerCheckBox.ForeColor = System.Drawing.Color.Maroon
        Me._showSerCheckBox.Location = New System.Drawing.Point(149, 190)
        Me._showSerCheckBox.Name = StringTable.Text297()
        Me._showSerCheckBox.Size = New System.Drawing.Size(195, 33)
        Me._showSerCheckBox.TabIndex = 85
        Me._showSerCheckBox.Text = StringTable.Text298()
        Me._showSerCheckBox.UseMnemonic = False
        Me._showSerCheckBox.UseVisualStyleBackColor = True
        Me._optionsGroupBox.Controls.Add(Me._loadOnlyComboBox)
        Me._optionsGroupBox.Controls.Add(Me._loadOnlyCheckBox)
        Me._optionsGroupBox.Font = New System.Drawing.Font(StringTable.Text204(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optionsGroupBox.ForeColor = System.Drawing.Color.Maroon
        Me._optionsGroupBox.Location = New System.Drawing.Point(11, 160)
        Me._optionsGroupBox.Name = StringTable.Text299()
        Me._optionsGroupBox.Size = New System.Drawing.Size(110, 59)
        Me._optionsGroupBox.TabIndex = 84
        Me._optionsGroupBox.TabStop = False
        Me._loadOnlyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._loadOnlyComboBox.Enabled = False
        Me._loadOnlyComboBox.FormattingEnabled = True
        Me._loadOnlyComboBox.Items.AddRange(New Object() {StringTable.Text300(), StringTable.Text301(), StringTable.Text302(), StringTable.Text303()})
        Me._loadOnlyComboBox.Location = New System.Drawing.Point(5, 26)
        Me._loadOnlyComboBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._loadOnlyComboBox.Name = StringTable.Text304()
        Me._loadOnlyComboBox.Size = New System.Drawing.Size(97, 24)
        Me._loadOnlyComboBox.TabIndex = 2
        Me._loadOnlyCheckBox.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._loadOnlyCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me._loadOnlyCheckBox.Location = New System.Drawing.Point(6, -10)
        Me._loadOnlyCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._loadOnlyCheckBox.Name = StringTable.Text305()
        Me._loadOnlyCheckBox.Size = New System.Drawing.Size(100, 36)
        Me._loadOnlyCheckBox.TabIndex = 80
        Me._loadOnlyCheckBox.Text = StringTable.Text306()
        Me._loadOnlyCheckBox.UseVisualStyleBackColor = True
        Me._changeFolderButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._changeFolderButton.ForeColor = System.Drawing.Color.Maroon
        Me._changeFolderButton.Location = New System.Drawing.Point(183, 39)
        Me._changeFolderButton.Name = StringTable.Text307()
        Me._changeFolderButton.Size = New System.Drawing.Size(167, 22)
        Me._changeFolderButton.TabIndex = 83
        Me._changeFolderButton.Text = StringTable.Text308()
        Me._changeFolderButton.UseVisualStyleBackColor = True
        Me._nativeDirectoryRadio.AutoSize = True
        Me._nativeDirectoryRadio.Font = New System.Drawing.Font(StringTable.Text204(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nativeDirectoryRadio.ForeColor = System.Drawing.Color.Indigo
        Me._nativeDirectoryRadio.Location = New System.Drawing.Point(159, 230)
        Me._nativeDirectoryRadio.Name = StringTable.Text309()
        Me._nativeDirectoryRadio.Size = New System.Drawing.Size(150, 22)
        Me._nativeDirectoryRadio.TabIndex = 82
        Me._nativeDirectoryRadio.Text = StringTable.Text310()
        Me._nativeDirectoryRadio.UseVisualStyleBackColor = True
        Me._allDirectoriesRadio.AutoSize = True
        Me._allDirectoriesRadio.Checked = True
        Me._allDirectoriesRadio.Font = New System.Drawing.Font(StringTable.Text204(), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._allDirectoriesRadio.ForeColor = System.Drawing.Color.Indigo
        Me._allDirectoriesRadio.Location = New System.Drawing.Point(18, 230)
        Me._allDirectoriesRadio.Name = StringTable.Text311()
        Me._allDirectoriesRadio.Size = New System.Drawing.Size(133, 22)
        Me._allDirectoriesRadio.TabIndex = 82
        Me._allDirectoriesRadio.TabStop = True
        Me._allDirectoriesRadio.Text = StringTable.Text312()
        Me._allDirectoriesRadio.UseVisualStyleBackColor = True
        Me.Panel82Host.BackColor = System.Drawing.Color.Lavender
        Me.Panel82Host.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82Host.Location = New System.Drawing.Point(15, 227)
        Me.Panel82Host.Name = StringTable.Text313()
        Me.Panel82Host.Size = New System.Drawing.Size(335, 1)
        Me.Panel82Host.TabIndex = 81
        Me._selectedDirLabel.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._selectedDirLabel.ForeColor = System.Drawing.Color.Maroon
        Me._selectedDirLabel.Location = New System.Drawing.Point(15, 64)
        Me._selectedDirLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._selectedDirLabel.Name = StringTable.Text314()
        Me._selectedDirLabel.Size = New System.Drawing.Size(335, 31)
        Me._selectedDirLabel.TabIndex = 80
        Me._selectedDirLabel.Text = StringTable.Text315()
        Me._label64Caption.AutoSize = True
        Me._label64Caption.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label64Caption.ForeColor = System.Drawing.Color.Maroon
        Me._label64Caption.Location = New System.Drawing.Point(15, 42)
        Me._label64Caption.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._label64Caption.Name = StringTable.Text316()
        Me._label64Caption.Size = New System.Drawing.Size(146, 13)
        Me._label64Caption.TabIndex = 80
        Me._label64Caption.Text = StringTable.Text317()
        Me._allFilesCheckBox.Checked = True
        Me._allFilesCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me._allFilesCheckBox.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._allFilesCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me._allFilesCheckBox.Location = New System.Drawing.Point(16, 102)
        Me._allFilesCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._allFilesCheckBox.Name = StringTable.Text318()
        Me._allFilesCheckBox.Size = New System.Drawing.Size(135, 22)
        Me._allFilesCheckBox.TabIndex = 79
        Me._allFilesCheckBox.Text = StringTable.Text319()
        Me._allFilesCheckBox.UseVisualStyleBackColor = True
        Me._wordFilesCheckBox.Font = New System.Drawing.Font(StringTable.Text204(), 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._wordFilesCheckBox.ForeColor = System.Drawing.Color.Indigo
        Me._wordFilesCheckBox.Location = New System.Drawing.Point(16, 128)
        Me._wordFilesCheckBox.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me._wordFilesCheckBox.Name = StringTable.Text320()
        Me._wordFilesCheckBox.Size = New System.Drawing.Size(332, 22)
        Me._wordFilesCheckBox.TabIndex = 79
        Me._wordFilesCheckBox.Text = StringTable.Text321()
        Me._wordFilesCheckBox.UseVisualStyleBackColor = True
        Me.Panel10Host.BackColor = System.Drawing.Color.Lavender
        Me.Panel10Host.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10Host.Location = New System.Drawing.Point(15, 98)
        Me.Panel10Host.Name = StringTable.Text322()
        Me.Panel10Host.Size = New System.Drawing.Size(335, 1)
        Me.Panel10Host.TabIndex = 78
        Me.Panel14Host.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel14Host.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14Host.Location = New System.Drawing.Point(3, 285)
        Me.Panel14Host.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel14Host.Name = StringTable.Text323()
        Me.Panel14Host.Size = New System.Drawing.Size(353, 2)
        Me.Panel14Host.TabIndex = 75
        Me.Panel27Host.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel27Host.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel27Host.Location = New System.Drawing.Point(0, 2)
        Me.Panel27Host.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel27Host.Name = StringTable.Text324()
        Me.Panel27Host.Size = New System.Drawing.Size(3, 285)
        Me.Panel27Host.TabIndex = 74
        Me.Panel79Host.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel79Host.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel79Host.Location = New System.Drawing.Point(356, 2)
        Me.Panel79Host.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel79Host.Name = StringTable.Text325()
        Me.Panel79Host.Size = New System.Drawing.Size(3, 285)
        Me.Panel79Host.TabIndex = 73
        Me.Panel80Host.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel80Host.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel80Host.Location = New System.Drawing.Point(0, 0)
        Me.Panel80Host.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel80Host.Name = StringTable.Text326()
        Me.Panel80Host.Size = New System.Drawing.Size(359, 2)
        Me.Panel80Host.TabIndex = 72
        Me.Panel81Host.BackColor = System.Drawing.Color.Lavender
        Me.Panel81Host.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81Host.Location = New System.Drawing.Point(15, 254)
        Me.Panel81Host.Name = StringTable.Text327()
        Me.Panel81Host.Size = New System.Drawing.Size(335, 1)
        Me.Panel81Host.TabIndex = 31
        Me._cancelSearchButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cancelSearchButton.ForeColor = System.Drawing.Color.Maroon
        Me._cancelSearchButton.Location = New System.Drawing.Point(176, 259)
        Me._cancelSearchButton.Name = StringTable.Text328()
        Me._cancelSearchButton.Size = New System.Drawing.Size(107, 22)
        Me._cancelSearchButton.TabIndex = 30
        Me._cancelSearchButton.Text = StringTable.Text288()
        Me._cancelSearchButton.UseVisualStyleBackColor = True
        Me._loadFilesButton.Font = New System.Drawing.Font(StringTable.Text195(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._loadFilesButton.ForeColor = System.Drawing.Color.Maroon
        Me._loadFilesButton.Location = New System.Drawing.Point(70, 259)
        Me._loadFilesButton.Name = StringTable.Text329()
        Me._loadFilesButton.Size = New System.Drawing.Size(100, 22)
        Me._loadFilesButton.TabIndex = 29
        Me._loadFilesButton.Text = StringTable.Text330()
        Me._loadFilesButton.UseVisualStyleBackColor = True
        Me.Panel83Host.BackColor = System.Drawing.Color.Lavender
        Me.Panel83Host.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83Host.Location = New System.Drawing.Point(15, 36)
        Me.Panel83Host.Name = StringTable.Text331()
        Me.Panel83Host.Size = New System.Drawing.Size(335, 1)
        Me.Panel83Host.TabIndex = 5
        Me._label63Caption.AutoSize = True
        Me._label63Caption.Font = New System.Drawing.Font(StringTable.Text204(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._label63Caption.ForeColor = System.Drawing.Color.Maroon
        Me._label63Caption.Location = New System.Drawing.Point(11, 7)
        Me._label63Caption.Name = StringTable.Text332()
        Me._label63Caption.Size = New System.Drawing.Size(203, 27)
        Me._label63Caption.TabIndex = 4
        Me._label63Caption.Text = StringTable.Text333()
        Me._label63Caption.UseMnemonic = False
        Me._filesContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._deleteMenuItem})
        Me._filesContextMenu.Name = StringTable.Text334()
        Me._filesContextMenu.Size = New System.Drawing.Size(108, 26)
        Me._deleteMenuItem.Name = StringTable.Text335()
        Me._deleteMenuItem.Size = New System.Drawing.Size(107, 22)
        Me._deleteMenuItem.Text = StringTable.Text101()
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
        Me.Controls.Add(Me._processPanel)
        Me.Controls.Add(Me.FooterPanel)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.SidebarPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.Controls.Add(Me.ListingPanel)
        Me.Controls.Add(Me._searchDirPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.Text5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringTable.Text336()), System.Drawing.Icon)
        Me.Name = StringTable.Text337()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.Text338()
        Me._replaceContextMenu.ResumeLayout(False)
        Me._findContextMenu.ResumeLayout(False)
        Me._processingPanel.ResumeLayout(False)
        Me._processingPanel.PerformLayout()
        Me._exitPanel.ResumeLayout(False)
        Me._exitPanel.PerformLayout()
        Me.ListingPanel.ResumeLayout(False)
        Me._mainTableLayout.ResumeLayout(False)
        Me._mainTableLayout.PerformLayout()
        Me._mainMenuStrip.ResumeLayout(False)
        Me._mainMenuStrip.PerformLayout()
        Me._secondaryTableLayout.ResumeLayout(False)
        Me._filesPanel.ResumeLayout(False)
        Me._thirdTableLayout.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me._processPanel.ResumeLayout(False)
        Me._processPanel.PerformLayout()
        Me._searchDirPanel.ResumeLayout(False)
        Me._searchDirPanel.PerformLayout()
        Me._optionsGroupBox.ResumeLayout(False)
        Me._filesContextMenu.ResumeLayout(False)
        Me.panelOtp.ResumeLayout(False)
        Me.panelOtp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
