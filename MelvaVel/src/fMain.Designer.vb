Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.TabSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.PSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.PPropToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ExtractBodyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExtractHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchTabForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SwitchTabBackwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.TabSummaryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TextExtractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.TitleToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoneToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoBackwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoForwardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.RefreshToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.CustomizeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.StartMenuInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ExtractToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.STabFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.STabBFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.TabsummaryToolStripMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewTextToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.TitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SecurityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InternetOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BBack = New System.Windows.Forms.Button
        Me.BForward = New System.Windows.Forms.Button
        Me.BRefresh = New System.Windows.Forms.Button
        Me.BStop = New System.Windows.Forms.Button
        Me.BHome = New System.Windows.Forms.Button
        Me.lCaption = New System.Windows.Forms.Label
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.ltitle = New System.Windows.Forms.Label
        Me.lStatus = New System.Windows.Forms.Label
        Me.tstatus = New System.Windows.Forms.Timer(Me.components)
        Me.pprogress = New System.Windows.Forms.ProgressBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbAdd = New System.Windows.Forms.ComboBox
        Me.bGo = New System.Windows.Forms.Button
        Me.bFull = New System.Windows.Forms.Button
        Me.pcontrol = New System.Windows.Forms.Panel
        Me.bFull2 = New System.Windows.Forms.Button
        Me.bRemT = New System.Windows.Forms.Button
        Me.NewT = New System.Windows.Forms.Button
        Me.bf = New System.Windows.Forms.Button
        Me.thide = New System.Windows.Forms.Timer(Me.components)
        Me.bResize = New System.Windows.Forms.Button
        Me.tW = New System.Windows.Forms.TextBox
        Me.tH = New System.Windows.Forms.TextBox
        Me.cW = New System.Windows.Forms.TextBox
        Me.cH = New System.Windows.Forms.TextBox
        Me.tpanel = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bSec = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.bMax = New System.Windows.Forms.Button
        Me.bMin = New System.Windows.Forms.Button
        Me.lzone = New System.Windows.Forms.Label
        Me.tPaint = New System.Windows.Forms.Timer(Me.components)
        Me.bHis = New System.Windows.Forms.Button
        Me.TabImages = New System.Windows.Forms.ImageList(Me.components)
        Me.bHys = New System.Windows.Forms.Button
        Me.tmrStartup = New System.Windows.Forms.Timer(Me.components)
        Me.TabMenu.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.pcontrol.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.AllowDrop = True
        Me.TabC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabC.ContextMenuStrip = Me.TabMenu
        Me.TabC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabC.Location = New System.Drawing.Point(3, 123)
        Me.TabC.Multiline = True
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(6, 6)
        Me.TabC.SelectedIndex = 0
        Me.TabC.ShowToolTips = True
        Me.TabC.Size = New System.Drawing.Size(733, 441)
        Me.TabC.TabIndex = 0
        '
        'TabMenu
        '
        Me.TabMenu.BackColor = System.Drawing.Color.Honeydew
        Me.TabMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTabToolStripMenuItem, Me.CloseToolStripMenuItem, Me.ToolStripSeparator10, Me.TabSummaryToolStripMenuItem})
        Me.TabMenu.Name = "TabMenu"
        Me.TabMenu.ShowImageMargin = False
        Me.TabMenu.ShowItemToolTips = False
        Me.TabMenu.Size = New System.Drawing.Size(148, 76)
        '
        'NewTabToolStripMenuItem
        '
        Me.NewTabToolStripMenuItem.Name = "NewTabToolStripMenuItem"
        Me.NewTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewTabToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.NewTabToolStripMenuItem.Text = "New tab"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CloseToolStripMenuItem.Text = "Close tab"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(144, 6)
        '
        'TabSummaryToolStripMenuItem
        '
        Me.TabSummaryToolStripMenuItem.Name = "TabSummaryToolStripMenuItem"
        Me.TabSummaryToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.TabSummaryToolStripMenuItem.Text = "&Tab summary..."
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.Dock = System.Windows.Forms.DockStyle.None
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.ToolStripMenuItem10, Me.ToolStripMenuItem19, Me.ToolsToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MainMenu.Location = New System.Drawing.Point(-3, 24)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(275, 24)
        Me.MainMenu.TabIndex = 2
        Me.MainMenu.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem1, Me.OpenToolStripMenuItem1, Me.toolStripSeparator14, Me.SaveToolStripMenuItem1, Me.SaveAsToolStripMenuItem1, Me.toolStripSeparator15, Me.CloseTabToolStripMenuItem, Me.ToolStripSeparator20, Me.PSetupToolStripMenuItem, Me.PrintToolStripMenuItem1, Me.PrintPreviewToolStripMenuItem1, Me.toolStripSeparator16, Me.PPropToolStripMenuItem, Me.ToolStripMenuItem14, Me.ToolStripSeparator21, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(43, 20)
        Me.FileToolStripMenuItem1.Text = "&Page"
        '
        'NewToolStripMenuItem1
        '
        Me.NewToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.NewToolStripMenuItem1.Image = CType(resources.GetObject("NewToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem1.Name = "NewToolStripMenuItem1"
        Me.NewToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.NewToolStripMenuItem1.Text = "&New tab"
        '
        'OpenToolStripMenuItem1
        '
        Me.OpenToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.OpenToolStripMenuItem1.Image = CType(resources.GetObject("OpenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem1.Name = "OpenToolStripMenuItem1"
        Me.OpenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.OpenToolStripMenuItem1.Text = "&Open"
        '
        'toolStripSeparator14
        '
        Me.toolStripSeparator14.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator14.Name = "toolStripSeparator14"
        Me.toolStripSeparator14.Size = New System.Drawing.Size(169, 6)
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.SaveToolStripMenuItem1.Enabled = False
        Me.SaveToolStripMenuItem1.Image = CType(resources.GetObject("SaveToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.SaveToolStripMenuItem1.Text = "&Save"
        '
        'SaveAsToolStripMenuItem1
        '
        Me.SaveAsToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.SaveAsToolStripMenuItem1.Name = "SaveAsToolStripMenuItem1"
        Me.SaveAsToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.SaveAsToolStripMenuItem1.Text = "Save &As..."
        '
        'toolStripSeparator15
        '
        Me.toolStripSeparator15.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator15.Name = "toolStripSeparator15"
        Me.toolStripSeparator15.Size = New System.Drawing.Size(169, 6)
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.CloseTabToolStripMenuItem.Image = CType(resources.GetObject("CloseTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseTabToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CloseTabToolStripMenuItem.Text = "&Close tab"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(169, 6)
        '
        'PSetupToolStripMenuItem
        '
        Me.PSetupToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.PSetupToolStripMenuItem.Name = "PSetupToolStripMenuItem"
        Me.PSetupToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PSetupToolStripMenuItem.Text = "Page setup..."
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.PrintToolStripMenuItem1.Image = CType(resources.GetObject("PrintToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.PrintToolStripMenuItem1.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem1
        '
        Me.PrintPreviewToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.PrintPreviewToolStripMenuItem1.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem1.Name = "PrintPreviewToolStripMenuItem1"
        Me.PrintPreviewToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.PrintPreviewToolStripMenuItem1.Text = "Print Pre&view"
        '
        'toolStripSeparator16
        '
        Me.toolStripSeparator16.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator16.Name = "toolStripSeparator16"
        Me.toolStripSeparator16.Size = New System.Drawing.Size(169, 6)
        '
        'PPropToolStripMenuItem
        '
        Me.PPropToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.PPropToolStripMenuItem.Name = "PPropToolStripMenuItem"
        Me.PPropToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.PPropToolStripMenuItem.Text = "Page properties"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripMenuItem14.Text = "Page information"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(169, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(172, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.ToolStripSeparator28, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.ToolStripMenuItem16, Me.SelectAllToolStripMenuItem1, Me.toolStripSeparator18, Me.ExtractBodyToolStripMenuItem, Me.ExtractHTMLToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem15.Text = "Edit &URL"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(189, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.CutToolStripMenuItem1.Enabled = False
        Me.CutToolStripMenuItem1.Image = CType(resources.GetObject("CutToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.CutToolStripMenuItem1.Text = "Cu&t"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.CopyToolStripMenuItem1.Image = CType(resources.GetObject("CopyToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.CopyToolStripMenuItem1.Text = "&Copy"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem16.Text = "&Copy all"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select &All"
        '
        'toolStripSeparator18
        '
        Me.toolStripSeparator18.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator18.Name = "toolStripSeparator18"
        Me.toolStripSeparator18.Size = New System.Drawing.Size(189, 6)
        '
        'ExtractBodyToolStripMenuItem
        '
        Me.ExtractBodyToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ExtractBodyToolStripMenuItem.Name = "ExtractBodyToolStripMenuItem"
        Me.ExtractBodyToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ExtractBodyToolStripMenuItem.Text = "Extract body text"
        '
        'ExtractHTMLToolStripMenuItem
        '
        Me.ExtractHTMLToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ExtractHTMLToolStripMenuItem.Name = "ExtractHTMLToolStripMenuItem"
        Me.ExtractHTMLToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ExtractHTMLToolStripMenuItem.Text = "Extract HTML"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwitchTabForwardToolStripMenuItem, Me.SwitchTabBackwardToolStripMenuItem, Me.ToolStripSeparator17, Me.TabSummaryToolStripMenuItem1, Me.HistoryToolStripMenuItem1, Me.TextExtractToolStripMenuItem, Me.ToolStripSeparator22, Me.TitleToolStripMenuItem1, Me.ZoneToolStripMenuItem1, Me.ToolStripSeparator26, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem10.Text = "&View"
        '
        'SwitchTabForwardToolStripMenuItem
        '
        Me.SwitchTabForwardToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SwitchTabForwardToolStripMenuItem.Name = "SwitchTabForwardToolStripMenuItem"
        Me.SwitchTabForwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.SwitchTabForwardToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.SwitchTabForwardToolStripMenuItem.Text = "Switch tab forward"
        '
        'SwitchTabBackwardToolStripMenuItem
        '
        Me.SwitchTabBackwardToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SwitchTabBackwardToolStripMenuItem.Name = "SwitchTabBackwardToolStripMenuItem"
        Me.SwitchTabBackwardToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.SwitchTabBackwardToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.SwitchTabBackwardToolStripMenuItem.Text = "Switch tab backward"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(261, 6)
        '
        'TabSummaryToolStripMenuItem1
        '
        Me.TabSummaryToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.TabSummaryToolStripMenuItem1.Name = "TabSummaryToolStripMenuItem1"
        Me.TabSummaryToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.TabSummaryToolStripMenuItem1.Size = New System.Drawing.Size(264, 22)
        Me.TabSummaryToolStripMenuItem1.Text = "Tab summary..."
        '
        'HistoryToolStripMenuItem1
        '
        Me.HistoryToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.HistoryToolStripMenuItem1.Name = "HistoryToolStripMenuItem1"
        Me.HistoryToolStripMenuItem1.Size = New System.Drawing.Size(264, 22)
        Me.HistoryToolStripMenuItem1.Text = "History..."
        '
        'TextExtractToolStripMenuItem
        '
        Me.TextExtractToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.TextExtractToolStripMenuItem.Name = "TextExtractToolStripMenuItem"
        Me.TextExtractToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.TextExtractToolStripMenuItem.Text = "Body text..."
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(261, 6)
        '
        'TitleToolStripMenuItem1
        '
        Me.TitleToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.TitleToolStripMenuItem1.Name = "TitleToolStripMenuItem1"
        Me.TitleToolStripMenuItem1.Size = New System.Drawing.Size(264, 22)
        Me.TitleToolStripMenuItem1.Text = "Title"
        '
        'ZoneToolStripMenuItem1
        '
        Me.ZoneToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.ZoneToolStripMenuItem1.Name = "ZoneToolStripMenuItem1"
        Me.ZoneToolStripMenuItem1.Size = New System.Drawing.Size(264, 22)
        Me.ZoneToolStripMenuItem1.Text = "Zone"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(261, 6)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(264, 22)
        Me.ToolStripMenuItem21.Text = "&Security encription"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(264, 22)
        Me.ToolStripMenuItem22.Text = "&Full screen"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoBackwardToolStripMenuItem, Me.GoForwardToolStripMenuItem1, Me.ToolStripSeparator25, Me.RefreshToolStripMenuItem1, Me.StopToolStripMenuItem1, Me.HomeToolStripMenuItem1, Me.ToolStripSeparator24, Me.ToolStripMenuItem20})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(62, 20)
        Me.ToolStripMenuItem19.Text = "&Navigate"
        '
        'GoBackwardToolStripMenuItem
        '
        Me.GoBackwardToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.GoBackwardToolStripMenuItem.Name = "GoBackwardToolStripMenuItem"
        Me.GoBackwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.GoBackwardToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoBackwardToolStripMenuItem.Text = "Go backward"
        '
        'GoForwardToolStripMenuItem1
        '
        Me.GoForwardToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.GoForwardToolStripMenuItem1.Name = "GoForwardToolStripMenuItem1"
        Me.GoForwardToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.GoForwardToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.GoForwardToolStripMenuItem1.Text = "Go forward"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(191, 6)
        '
        'RefreshToolStripMenuItem1
        '
        Me.RefreshToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.RefreshToolStripMenuItem1.Name = "RefreshToolStripMenuItem1"
        Me.RefreshToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.RefreshToolStripMenuItem1.Text = "Refresh"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.ShortcutKeyDisplayString = "Esc"
        Me.StopToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'HomeToolStripMenuItem1
        '
        Me.HomeToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.HomeToolStripMenuItem1.Name = "HomeToolStripMenuItem1"
        Me.HomeToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.HomeToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.HomeToolStripMenuItem1.Text = "Home"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(191, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem20.Text = "&Navigate files..."
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripSeparator27, Me.CustomizeToolStripMenuItem1, Me.OptionsToolStripMenuItem1, Me.ToolStripSeparator23, Me.ToolStripMenuItem11, Me.StartMenuInternetToolStripMenuItem})
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem1.Text = "&Tools"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem12.Text = "Set as &homepage"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(178, 6)
        '
        'CustomizeToolStripMenuItem1
        '
        Me.CustomizeToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.CustomizeToolStripMenuItem1.Name = "CustomizeToolStripMenuItem1"
        Me.CustomizeToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.CustomizeToolStripMenuItem1.Text = "&Customize"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.OptionsToolStripMenuItem1.Text = "&Settings"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(178, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem11.Text = "&Internet options..."
        '
        'StartMenuInternetToolStripMenuItem
        '
        Me.StartMenuInternetToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.StartMenuInternetToolStripMenuItem.Name = "StartMenuInternetToolStripMenuItem"
        Me.StartMenuInternetToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.StartMenuInternetToolStripMenuItem.Text = "Start menu Internet"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.SearchToolStripMenuItem1, Me.ToolStripMenuItem13, Me.UpdateToolStripMenuItem, Me.toolStripSeparator19, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ContentsToolStripMenuItem.Text = "&Topics"
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.SearchToolStripMenuItem1.Text = "&Search"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(156, 22)
        Me.ToolStripMenuItem13.Text = "&What is new"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.UpdateToolStripMenuItem.Text = "&Check updates"
        '
        'toolStripSeparator19
        '
        Me.toolStripSeparator19.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator19.Name = "toolStripSeparator19"
        Me.toolStripSeparator19.Size = New System.Drawing.Size(153, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.AboutToolStripMenuItem1.Text = "&About..."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem1, Me.toolStripSeparator1, Me.ToolStripMenuItem2, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ToolStripSeparator13, Me.InfoToolStripMenuItem, Me.ToolStripMenuItem3, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.FileToolStripMenuItem.Text = "&Page"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.NewToolStripMenuItem.Text = "&New tab"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(174, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(174, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem1.Text = "&Close tab"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem2.Text = "Page Setup..."
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(174, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.InfoToolStripMenuItem.Text = "Information"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem3.Text = "&Properties"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.ToolStripMenuItem9, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.toolStripSeparator4, Me.ExtractToolStripMenuItem, Me.ToolStripMenuItem4})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.CutToolStripMenuItem.Enabled = False
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem9.Text = "&Copy all"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.PasteToolStripMenuItem.Enabled = False
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(189, 6)
        '
        'ExtractToolStripMenuItem
        '
        Me.ExtractToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ExtractToolStripMenuItem.Name = "ExtractToolStripMenuItem"
        Me.ExtractToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ExtractToolStripMenuItem.Text = "Show page &text..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem4.Text = "Show page &HTML..."
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.STabFToolStripMenuItem, Me.STabBFToolStripMenuItem, Me.ToolStripSeparator12, Me.TabsummaryToolStripMenu, Me.HistoryToolStripMenuItem, Me.ViewTextToolStripMenuItem1, Me.ToolStripSeparator11, Me.TitleToolStripMenuItem, Me.ZoneToolStripMenuItem, Me.ToolStripSeparator3, Me.SecurityToolStripMenuItem, Me.FullScreenToolStripMenuItem})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(41, 20)
        Me.ToolStripMenuItem5.Text = "&View"
        '
        'STabFToolStripMenuItem
        '
        Me.STabFToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.STabFToolStripMenuItem.Name = "STabFToolStripMenuItem"
        Me.STabFToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.STabFToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.STabFToolStripMenuItem.Text = "&Switch tab forward"
        '
        'STabBFToolStripMenuItem
        '
        Me.STabBFToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.STabBFToolStripMenuItem.Name = "STabBFToolStripMenuItem"
        Me.STabBFToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.STabBFToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.STabBFToolStripMenuItem.Text = "&Switch tab backward"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(261, 6)
        '
        'TabsummaryToolStripMenu
        '
        Me.TabsummaryToolStripMenu.BackColor = System.Drawing.Color.Honeydew
        Me.TabsummaryToolStripMenu.Name = "TabsummaryToolStripMenu"
        Me.TabsummaryToolStripMenu.Size = New System.Drawing.Size(264, 22)
        Me.TabsummaryToolStripMenu.Text = "&Tab summary..."
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.HistoryToolStripMenuItem.Text = "History..."
        '
        'ViewTextToolStripMenuItem1
        '
        Me.ViewTextToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.ViewTextToolStripMenuItem1.Name = "ViewTextToolStripMenuItem1"
        Me.ViewTextToolStripMenuItem1.Size = New System.Drawing.Size(264, 22)
        Me.ViewTextToolStripMenuItem1.Text = "&Body text..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(261, 6)
        '
        'TitleToolStripMenuItem
        '
        Me.TitleToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.TitleToolStripMenuItem.Name = "TitleToolStripMenuItem"
        Me.TitleToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.TitleToolStripMenuItem.Text = "Title"
        '
        'ZoneToolStripMenuItem
        '
        Me.ZoneToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.ZoneToolStripMenuItem.Name = "ZoneToolStripMenuItem"
        Me.ZoneToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.ZoneToolStripMenuItem.Text = "Zone"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(261, 6)
        '
        'SecurityToolStripMenuItem
        '
        Me.SecurityToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SecurityToolStripMenuItem.Name = "SecurityToolStripMenuItem"
        Me.SecurityToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.SecurityToolStripMenuItem.Text = "Securty encription"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full screen"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoBackToolStripMenuItem, Me.GoForwardToolStripMenuItem, Me.ToolStripSeparator9, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem, Me.HomeToolStripMenuItem, Me.ToolStripSeparator8, Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(62, 20)
        Me.ToolStripMenuItem7.Text = "&Navigate"
        '
        'GoBackToolStripMenuItem
        '
        Me.GoBackToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.GoBackToolStripMenuItem.Name = "GoBackToolStripMenuItem"
        Me.GoBackToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.GoBackToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoBackToolStripMenuItem.Text = "Go &Back"
        '
        'GoForwardToolStripMenuItem
        '
        Me.GoForwardToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.GoForwardToolStripMenuItem.Name = "GoForwardToolStripMenuItem"
        Me.GoForwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.GoForwardToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoForwardToolStripMenuItem.Text = "Go &Forward"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(191, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RefreshToolStripMenuItem.Text = "&Refresh"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.ShortcutKeyDisplayString = "Esc"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.StopToolStripMenuItem.Text = "&Stop"
        '
        'HomeToolStripMenuItem
        '
        Me.HomeToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.HomeToolStripMenuItem.Text = "&Home"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(191, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem8.Text = "&Open a file"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripSeparator7, Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.InternetOptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem6.Text = "Set as &home page"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.BackColor = System.Drawing.Color.Honeydew
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(174, 6)
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize..."
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.OptionsToolStripMenuItem.Text = "&Settings..."
        '
        'InternetOptionsToolStripMenuItem
        '
        Me.InternetOptionsToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.InternetOptionsToolStripMenuItem.Name = "InternetOptionsToolStripMenuItem"
        Me.InternetOptionsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.InternetOptionsToolStripMenuItem.Text = "&Internet Options..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.IndexToolStripMenuItem.Text = "&Topics"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.BackColor = System.Drawing.Color.Honeydew
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(142, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'BBack
        '
        Me.BBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBack.FlatAppearance.BorderSize = 0
        Me.BBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.BBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBack.Location = New System.Drawing.Point(3, 3)
        Me.BBack.Name = "BBack"
        Me.BBack.Size = New System.Drawing.Size(39, 37)
        Me.BBack.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.BBack, "Go back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt + Left]")
        Me.BBack.UseVisualStyleBackColor = True
        '
        'BForward
        '
        Me.BForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BForward.FlatAppearance.BorderSize = 0
        Me.BForward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.BForward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BForward.Location = New System.Drawing.Point(48, 3)
        Me.BForward.Name = "BForward"
        Me.BForward.Size = New System.Drawing.Size(39, 37)
        Me.BForward.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.BForward, "Go forward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt + Right]")
        Me.BForward.UseVisualStyleBackColor = True
        '
        'BRefresh
        '
        Me.BRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BRefresh.FlatAppearance.BorderSize = 0
        Me.BRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.BRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BRefresh.Location = New System.Drawing.Point(93, 3)
        Me.BRefresh.Name = "BRefresh"
        Me.BRefresh.Size = New System.Drawing.Size(39, 37)
        Me.BRefresh.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.BRefresh, "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F5]")
        Me.BRefresh.UseVisualStyleBackColor = True
        '
        'BStop
        '
        Me.BStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BStop.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BStop.FlatAppearance.BorderSize = 0
        Me.BStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.BStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BStop.Location = New System.Drawing.Point(138, 3)
        Me.BStop.Name = "BStop"
        Me.BStop.Size = New System.Drawing.Size(39, 37)
        Me.BStop.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.BStop, "Stop" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Esc]")
        Me.BStop.UseVisualStyleBackColor = True
        '
        'BHome
        '
        Me.BHome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BHome.FlatAppearance.BorderSize = 0
        Me.BHome.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.BHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BHome.Location = New System.Drawing.Point(183, 3)
        Me.BHome.Name = "BHome"
        Me.BHome.Size = New System.Drawing.Size(39, 37)
        Me.BHome.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.BHome, "Home" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]")
        Me.BHome.UseVisualStyleBackColor = True
        '
        'lCaption
        '
        Me.lCaption.AutoSize = True
        Me.lCaption.BackColor = System.Drawing.Color.Transparent
        Me.lCaption.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCaption.ForeColor = System.Drawing.Color.Black
        Me.lCaption.Location = New System.Drawing.Point(0, 6)
        Me.lCaption.Name = "lCaption"
        Me.lCaption.Size = New System.Drawing.Size(141, 18)
        Me.lCaption.TabIndex = 11
        Me.lCaption.Text = "Alrotro WebPlaza"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(350, 6)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 16
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(409, 6)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 15
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(456, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 14
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'OpenD
        '
        Me.OpenD.Filter = "Web pages (*.htm, *.mht, *.php)|*.htm; *.mht;*.php|All files (*.*)|*.*"
        '
        'ltitle
        '
        Me.ltitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ltitle.BackColor = System.Drawing.Color.Transparent
        Me.ltitle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ltitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ltitle.Location = New System.Drawing.Point(228, 4)
        Me.ltitle.Name = "ltitle"
        Me.ltitle.Size = New System.Drawing.Size(430, 35)
        Me.ltitle.TabIndex = 11
        Me.ltitle.Text = "WebPlaza"
        '
        'lStatus
        '
        Me.lStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(0, 565)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(636, 14)
        Me.lStatus.TabIndex = 21
        Me.lStatus.Text = "Ready"
        '
        'tstatus
        '
        Me.tstatus.Interval = 500
        '
        'pprogress
        '
        Me.pprogress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pprogress.Location = New System.Drawing.Point(531, 567)
        Me.pprogress.Name = "pprogress"
        Me.pprogress.Size = New System.Drawing.Size(100, 11)
        Me.pprogress.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pprogress.TabIndex = 22
        Me.pprogress.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Address : "
        '
        'cmbAdd
        '
        Me.cmbAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAdd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAdd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbAdd.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdd.FormattingEnabled = True
        Me.cmbAdd.Location = New System.Drawing.Point(57, 49)
        Me.cmbAdd.Name = "cmbAdd"
        Me.cmbAdd.Size = New System.Drawing.Size(650, 23)
        Me.cmbAdd.TabIndex = 24
        Me.ToolTip.SetToolTip(Me.cmbAdd, "Address bar")
        '
        'bGo
        '
        Me.bGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGo.Location = New System.Drawing.Point(709, 47)
        Me.bGo.Name = "bGo"
        Me.bGo.Size = New System.Drawing.Size(23, 23)
        Me.bGo.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.bGo, "Go")
        Me.bGo.UseVisualStyleBackColor = True
        '
        'bFull
        '
        Me.bFull.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFull.BackColor = System.Drawing.Color.Transparent
        Me.bFull.BackgroundImage = My.Resources.Resources.bFull
        Me.bFull.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bFull.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFull.FlatAppearance.BorderSize = 0
        Me.bFull.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bFull.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bFull.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bFull.Location = New System.Drawing.Point(644, 4)
        Me.bFull.Name = "bFull"
        Me.bFull.Size = New System.Drawing.Size(24, 23)
        Me.bFull.TabIndex = 26
        Me.bFull.TabStop = False
        Me.ToolTip.SetToolTip(Me.bFull, "Ful Sscreen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F11]")
        Me.bFull.UseVisualStyleBackColor = False
        '
        'pcontrol
        '
        Me.pcontrol.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcontrol.BackColor = System.Drawing.Color.Transparent
        Me.pcontrol.Controls.Add(Me.bFull2)
        Me.pcontrol.Controls.Add(Me.bRemT)
        Me.pcontrol.Controls.Add(Me.NewT)
        Me.pcontrol.Controls.Add(Me.ltitle)
        Me.pcontrol.Controls.Add(Me.BForward)
        Me.pcontrol.Controls.Add(Me.BRefresh)
        Me.pcontrol.Controls.Add(Me.cmbAdd)
        Me.pcontrol.Controls.Add(Me.BStop)
        Me.pcontrol.Controls.Add(Me.bGo)
        Me.pcontrol.Controls.Add(Me.BHome)
        Me.pcontrol.Controls.Add(Me.Label2)
        Me.pcontrol.Controls.Add(Me.BBack)
        Me.pcontrol.Location = New System.Drawing.Point(3, 47)
        Me.pcontrol.Name = "pcontrol"
        Me.pcontrol.Size = New System.Drawing.Size(734, 78)
        Me.pcontrol.TabIndex = 27
        '
        'bFull2
        '
        Me.bFull2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFull2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bFull2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFull2.FlatAppearance.BorderSize = 0
        Me.bFull2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.bFull2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bFull2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bFull2.Location = New System.Drawing.Point(673, 6)
        Me.bFull2.Name = "bFull2"
        Me.bFull2.Size = New System.Drawing.Size(18, 18)
        Me.bFull2.TabIndex = 30
        Me.ToolTip.SetToolTip(Me.bFull2, "Close Full Screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F11]")
        Me.bFull2.UseVisualStyleBackColor = True
        Me.bFull2.Visible = False
        '
        'bRemT
        '
        Me.bRemT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bRemT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bRemT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bRemT.FlatAppearance.BorderSize = 0
        Me.bRemT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.bRemT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bRemT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bRemT.Location = New System.Drawing.Point(673, 25)
        Me.bRemT.Name = "bRemT"
        Me.bRemT.Size = New System.Drawing.Size(18, 18)
        Me.bRemT.TabIndex = 29
        Me.ToolTip.SetToolTip(Me.bRemT, "Close tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl + W]")
        Me.bRemT.UseVisualStyleBackColor = True
        Me.bRemT.Visible = False
        '
        'NewT
        '
        Me.NewT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.NewT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NewT.FlatAppearance.BorderSize = 0
        Me.NewT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.NewT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.NewT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewT.Location = New System.Drawing.Point(694, 6)
        Me.NewT.Name = "NewT"
        Me.NewT.Size = New System.Drawing.Size(37, 37)
        Me.NewT.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.NewT, "New tab" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl + T]")
        Me.NewT.UseVisualStyleBackColor = True
        '
        'bf
        '
        Me.bf.Location = New System.Drawing.Point(502, 6)
        Me.bf.Name = "bf"
        Me.bf.Size = New System.Drawing.Size(40, 23)
        Me.bf.TabIndex = 28
        Me.bf.Text = "bb"
        Me.bf.UseVisualStyleBackColor = True
        Me.bf.Visible = False
        '
        'thide
        '
        Me.thide.Enabled = True
        '
        'bResize
        '
        Me.bResize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bResize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.bResize.FlatAppearance.BorderSize = 2
        Me.bResize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bResize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Green
        Me.bResize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bResize.Location = New System.Drawing.Point(727, 568)
        Me.bResize.Name = "bResize"
        Me.bResize.Size = New System.Drawing.Size(12, 11)
        Me.bResize.TabIndex = 29
        Me.bResize.TabStop = False
        Me.ToolTip.SetToolTip(Me.bResize, "Resize window")
        Me.bResize.UseVisualStyleBackColor = True
        '
        'tW
        '
        Me.tW.Location = New System.Drawing.Point(186, 1)
        Me.tW.Name = "tW"
        Me.tW.Size = New System.Drawing.Size(53, 20)
        Me.tW.TabIndex = 31
        Me.tW.Visible = False
        '
        'tH
        '
        Me.tH.Location = New System.Drawing.Point(245, 1)
        Me.tH.Name = "tH"
        Me.tH.Size = New System.Drawing.Size(41, 20)
        Me.tH.TabIndex = 30
        Me.tH.Visible = False
        '
        'cW
        '
        Me.cW.Location = New System.Drawing.Point(205, 9)
        Me.cW.Name = "cW"
        Me.cW.Size = New System.Drawing.Size(53, 20)
        Me.cW.TabIndex = 33
        Me.cW.Visible = False
        '
        'cH
        '
        Me.cH.Location = New System.Drawing.Point(264, 9)
        Me.cH.Name = "cH"
        Me.cH.Size = New System.Drawing.Size(41, 20)
        Me.cH.TabIndex = 32
        Me.cH.Visible = False
        '
        'tpanel
        '
        Me.tpanel.Interval = 500
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bSec
        '
        Me.bSec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSec.BackColor = System.Drawing.Color.Transparent
        Me.bSec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bSec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSec.FlatAppearance.BorderSize = 0
        Me.bSec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.bSec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bSec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bSec.Location = New System.Drawing.Point(716, 29)
        Me.bSec.Name = "bSec"
        Me.bSec.Size = New System.Drawing.Size(18, 18)
        Me.bSec.TabIndex = 35
        Me.ToolTip.SetToolTip(Me.bSec, "Security encription")
        Me.bSec.UseVisualStyleBackColor = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackColor = System.Drawing.Color.Transparent
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.FlatAppearance.BorderSize = 0
        Me.bclose.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bclose.Location = New System.Drawing.Point(713, 4)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(24, 23)
        Me.bclose.TabIndex = 37
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt + F4]")
        Me.bclose.UseVisualStyleBackColor = False
        '
        'bMax
        '
        Me.bMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMax.BackColor = System.Drawing.Color.Transparent
        Me.bMax.BackgroundImage = My.Resources.Resources.bMax
        Me.bMax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bMax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMax.FlatAppearance.BorderSize = 0
        Me.bMax.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bMax.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bMax.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bMax.Location = New System.Drawing.Point(690, 4)
        Me.bMax.Name = "bMax"
        Me.bMax.Size = New System.Drawing.Size(24, 23)
        Me.bMax.TabIndex = 38
        Me.bMax.TabStop = False
        Me.ToolTip.SetToolTip(Me.bMax, "Maximize")
        Me.bMax.UseVisualStyleBackColor = False
        '
        'bMin
        '
        Me.bMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMin.BackColor = System.Drawing.Color.Transparent
        Me.bMin.BackgroundImage = My.Resources.Resources.bMin_
        Me.bMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMin.FlatAppearance.BorderSize = 0
        Me.bMin.FlatAppearance.CheckedBackColor = System.Drawing.Color.Honeydew
        Me.bMin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bMin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.bMin.Location = New System.Drawing.Point(667, 4)
        Me.bMin.Name = "bMin"
        Me.bMin.Size = New System.Drawing.Size(24, 23)
        Me.bMin.TabIndex = 39
        Me.bMin.TabStop = False
        Me.ToolTip.SetToolTip(Me.bMin, "Minimize")
        Me.bMin.UseVisualStyleBackColor = False
        '
        'lzone
        '
        Me.lzone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lzone.BackColor = System.Drawing.Color.Transparent
        Me.lzone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lzone.Location = New System.Drawing.Point(635, 565)
        Me.lzone.Name = "lzone"
        Me.lzone.Size = New System.Drawing.Size(87, 14)
        Me.lzone.TabIndex = 34
        Me.lzone.Text = "Internet"
        '
        'bHis
        '
        Me.bHis.Location = New System.Drawing.Point(311, 7)
        Me.bHis.Name = "bHis"
        Me.bHis.Size = New System.Drawing.Size(46, 23)
        Me.bHis.TabIndex = 36
        Me.bHis.Text = "History"
        Me.bHis.UseVisualStyleBackColor = True
        Me.bHis.Visible = False
        '
        'TabImages
        '
        Me.TabImages.ImageStream = CType(resources.GetObject("TabImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TabImages.TransparentColor = System.Drawing.Color.Transparent
        Me.TabImages.Images.SetKeyName(0, "webPage.ico")
        '
        'bHys
        '
        Me.bHys.Location = New System.Drawing.Point(548, 7)
        Me.bHys.Name = "bHys"
        Me.bHys.Size = New System.Drawing.Size(40, 23)
        Me.bHys.TabIndex = 40
        Me.bHys.Text = "His"
        Me.bHys.UseVisualStyleBackColor = True
        Me.bHys.Visible = False
        '
        'tmrStartup
        '
        Me.tmrStartup.Interval = 1000
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BStop
        Me.ClientSize = New System.Drawing.Size(741, 580)
        Me.Controls.Add(Me.bHys)
        Me.Controls.Add(Me.bMin)
        Me.Controls.Add(Me.bMax)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.bSec)
        Me.Controls.Add(Me.bFull)
        Me.Controls.Add(Me.bHis)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.cW)
        Me.Controls.Add(Me.cH)
        Me.Controls.Add(Me.tW)
        Me.Controls.Add(Me.tH)
        Me.Controls.Add(Me.bf)
        Me.Controls.Add(Me.pcontrol)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.pprogress)
        Me.Controls.Add(Me.lCaption)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.lzone)
        Me.Controls.Add(Me.bResize)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alrotro WebPlaza"
        Me.TabMenu.ResumeLayout(False)
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.pcontrol.ResumeLayout(False)
        Me.pcontrol.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
