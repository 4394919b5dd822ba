Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
            ' Mono's NotifyIcon does not join the component list it is given
            NotifyIcon1.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnGo = New System.Windows.Forms.Button()
        Me.ts = New System.Windows.Forms.ToolStrip()
        Me.tsBtnHome = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnFavorites = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsMnuAddFavorites = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuManualAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportExportFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuAutoLoadFavorites = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnBack = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnForward = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.AskToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaiduToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrawlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DuckDuckGoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaceBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoogleDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LycosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayboyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftpediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SourceCodeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddTabToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshAllTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllTabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrintSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.WorkOffLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnDeleteText = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuPasteOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuPasteClipboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuPasteCustom = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsBtnSelectionNone = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.SourceCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuMedium = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuLargestText = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuLargeText = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuMediumText = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuSmallText = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuSelection = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuBold = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuItalics = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuUnderline = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMnuLeftRightNavigate = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecurytiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSearchHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CookiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProprietiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmdDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyvazaHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu = New System.Windows.Forms.MenuStrip()
        Me.ShopCyvazaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.webBrowse = New System.Windows.Forms.WebBrowser()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeninnewTabtoolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLinkInNewTab2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpeninNewWIndowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddToFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.SourceCodeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProprietiesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAsImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveImageAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoFowrardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.CustomTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.imlTabIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.sb = New System.Windows.Forms.StatusStrip()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.sbStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sbProgress = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.sbLoading = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sbDocType = New System.Windows.Forms.ToolStripStatusLabel()
        Me.sbEncryption = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FavIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.FavList = New System.Windows.Forms.ImageList(Me.components)
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Search = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.ToolStripContainer2 = New System.Windows.Forms.ToolStripContainer()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinimizeToTrayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ts.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.mnu.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.sb.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStripContainer2.ContentPanel.SuspendLayout()
        Me.ToolStripContainer2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnGo
        '
        Me.btnGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGo.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnGo.FlatAppearance.BorderColor = System.Drawing.Color.Lavender
        Me.btnGo.FlatAppearance.BorderSize = 2
        Me.btnGo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.Location = New System.Drawing.Point(1578, 30)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(45, 23)
        Me.btnGo.TabIndex = 3
        Me.btnGo.Text = "Go"
        Me.btnGo.UseVisualStyleBackColor = False
        Me.btnGo.Visible = False
        '
        'ts
        '
        Me.ts.AutoSize = False
        Me.ts.BackColor = System.Drawing.Color.Transparent
        Me.ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ts.GripMargin = New System.Windows.Forms.Padding(1)
        Me.ts.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBtnHome, Me.tsBtnFavorites, Me.tsBtnBack, Me.tsBtnForward, Me.ToolStripButton2, Me.ComboBox1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripDropDownButton2, Me.ToolStripDropDownButton1, Me.ToolStripButton5})
        Me.ts.Location = New System.Drawing.Point(0, 0)
        Me.ts.Name = "ts"
        Me.ts.Padding = New System.Windows.Forms.Padding(1)
        Me.ts.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ts.Size = New System.Drawing.Size(1008, 30)
        Me.ts.Stretch = True
        Me.ts.TabIndex = 9
        '
        'tsBtnHome
        '
        Me.tsBtnHome.AutoSize = False
        Me.tsBtnHome.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsBtnHome.Image = CType(resources.GetObject("tsBtnHome.Image"), System.Drawing.Image)
        Me.tsBtnHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnHome.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.tsBtnHome.Name = "tsBtnHome"
        Me.tsBtnHome.Size = New System.Drawing.Size(23, 24)
        Me.tsBtnHome.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.tsBtnHome.ToolTipText = "Home"
        '
        'tsBtnFavorites
        '
        Me.tsBtnFavorites.AutoSize = False
        Me.tsBtnFavorites.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuAddFavorites, Me.tsMnuRemove, Me.tsMnuManualAdd, Me.ImportExportFavoritesToolStripMenuItem, Me.tsMnuAutoLoadFavorites, Me.ToolStripMenuItem3, Me.ToolStripMenuItem1})
        Me.tsBtnFavorites.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsBtnFavorites.Image = CType(resources.GetObject("tsBtnFavorites.Image"), System.Drawing.Image)
        Me.tsBtnFavorites.ImageTransparentColor = System.Drawing.Color.Plum
        Me.tsBtnFavorites.Margin = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.tsBtnFavorites.Name = "tsBtnFavorites"
        Me.tsBtnFavorites.ShowDropDownArrow = False
        Me.tsBtnFavorites.Size = New System.Drawing.Size(32, 24)
        Me.tsBtnFavorites.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.tsBtnFavorites.ToolTipText = "Favorites"
        '
        'tsMnuAddFavorites
        '
        Me.tsMnuAddFavorites.Image = CType(resources.GetObject("tsMnuAddFavorites.Image"), System.Drawing.Image)
        Me.tsMnuAddFavorites.Name = "tsMnuAddFavorites"
        Me.tsMnuAddFavorites.Size = New System.Drawing.Size(181, 22)
        Me.tsMnuAddFavorites.Text = "Add to Favorites"
        '
        'tsMnuRemove
        '
        Me.tsMnuRemove.Image = CType(resources.GetObject("tsMnuRemove.Image"), System.Drawing.Image)
        Me.tsMnuRemove.Name = "tsMnuRemove"
        Me.tsMnuRemove.Size = New System.Drawing.Size(181, 22)
        Me.tsMnuRemove.Text = "Edit Favorites"
        '
        'tsMnuManualAdd
        '
        Me.tsMnuManualAdd.Name = "tsMnuManualAdd"
        Me.tsMnuManualAdd.Size = New System.Drawing.Size(181, 22)
        Me.tsMnuManualAdd.Text = "Add Custom Favorite"
        '
        'ImportExportFavoritesToolStripMenuItem
        '
        Me.ImportExportFavoritesToolStripMenuItem.Image = CType(resources.GetObject("ImportExportFavoritesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportExportFavoritesToolStripMenuItem.Name = "ImportExportFavoritesToolStripMenuItem"
        Me.ImportExportFavoritesToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ImportExportFavoritesToolStripMenuItem.Text = "Import Favorites"
        '
        'tsMnuAutoLoadFavorites
        '
        Me.tsMnuAutoLoadFavorites.Checked = True
        Me.tsMnuAutoLoadFavorites.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuAutoLoadFavorites.Name = "tsMnuAutoLoadFavorites"
        Me.tsMnuAutoLoadFavorites.Size = New System.Drawing.Size(181, 22)
        Me.tsMnuAutoLoadFavorites.Text = "Load Favorites at Start"
        Me.tsMnuAutoLoadFavorites.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(178, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(178, 6)
        '
        'tsBtnBack
        '
        Me.tsBtnBack.AutoSize = False
        Me.tsBtnBack.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsBtnBack.Image = CType(resources.GetObject("tsBtnBack.Image"), System.Drawing.Image)
        Me.tsBtnBack.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tsBtnBack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnBack.Margin = New System.Windows.Forms.Padding(0)
        Me.tsBtnBack.Name = "tsBtnBack"
        Me.tsBtnBack.Size = New System.Drawing.Size(23, 24)
        Me.tsBtnBack.ToolTipText = "Back"
        '
        'tsBtnForward
        '
        Me.tsBtnForward.AutoSize = False
        Me.tsBtnForward.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsBtnForward.Image = CType(resources.GetObject("tsBtnForward.Image"), System.Drawing.Image)
        Me.tsBtnForward.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsBtnForward.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsBtnForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnForward.Margin = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.tsBtnForward.Name = "tsBtnForward"
        Me.tsBtnForward.Size = New System.Drawing.Size(23, 24)
        Me.tsBtnForward.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.tsBtnForward.ToolTipText = "Forward"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = False
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.logonave
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton2.Text = "Favicon"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.AutoSize = False
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1.MaxDropDownItems = 20
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(477, 24)
        Me.ComboBox1.ToolTipText = "Enter  address"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.AutoSize = False
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton3.Text = "Go to address"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.AutoSize = False
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 24)
        Me.ToolStripButton4.Text = "Refresh  (F5)"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.AutoSize = False
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AskToolStripMenuItem1, Me.BaiduToolStripMenuItem1, Me.BingToolStripMenuItem, Me.CnetToolStripMenuItem, Me.CrawlerToolStripMenuItem, Me.DuckDuckGoToolStripMenuItem, Me.FaceBookToolStripMenuItem, Me.GoogleDefaultToolStripMenuItem, Me.LycosToolStripMenuItem, Me.PlayboyToolStripMenuItem1, Me.SoftpediaToolStripMenuItem, Me.TwitterToolStripMenuItem1, Me.YahooToolStripMenuItem1, Me.YouTubeToolStripMenuItem1, Me.WikipediaToolStripMenuItem1})
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Margin = New System.Windows.Forms.Padding(210, 0, 5, 0)
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(40, 24)
        Me.ToolStripDropDownButton2.Text = "Search"
        '
        'AskToolStripMenuItem1
        '
        Me.AskToolStripMenuItem1.CheckOnClick = True
        Me.AskToolStripMenuItem1.Image = CType(resources.GetObject("AskToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AskToolStripMenuItem1.Name = "AskToolStripMenuItem1"
        Me.AskToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.AskToolStripMenuItem1.Text = "Ask"
        '
        'BaiduToolStripMenuItem1
        '
        Me.BaiduToolStripMenuItem1.Image = CType(resources.GetObject("BaiduToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BaiduToolStripMenuItem1.Name = "BaiduToolStripMenuItem1"
        Me.BaiduToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.BaiduToolStripMenuItem1.Text = "Baidu"
        '
        'BingToolStripMenuItem
        '
        Me.BingToolStripMenuItem.Image = CType(resources.GetObject("BingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BingToolStripMenuItem.Name = "BingToolStripMenuItem"
        Me.BingToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.BingToolStripMenuItem.Text = "Bing"
        '
        'CnetToolStripMenuItem
        '
        Me.CnetToolStripMenuItem.Image = CType(resources.GetObject("CnetToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CnetToolStripMenuItem.Name = "CnetToolStripMenuItem"
        Me.CnetToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CnetToolStripMenuItem.Text = "Cnet"
        '
        'CrawlerToolStripMenuItem
        '
        Me.CrawlerToolStripMenuItem.Image = CType(resources.GetObject("CrawlerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CrawlerToolStripMenuItem.Name = "CrawlerToolStripMenuItem"
        Me.CrawlerToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.CrawlerToolStripMenuItem.Text = "Crawler"
        '
        'DuckDuckGoToolStripMenuItem
        '
        Me.DuckDuckGoToolStripMenuItem.Image = CType(resources.GetObject("DuckDuckGoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DuckDuckGoToolStripMenuItem.Name = "DuckDuckGoToolStripMenuItem"
        Me.DuckDuckGoToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.DuckDuckGoToolStripMenuItem.Text = "DuckDuckGo"
        '
        'FaceBookToolStripMenuItem
        '
        Me.FaceBookToolStripMenuItem.Image = CType(resources.GetObject("FaceBookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FaceBookToolStripMenuItem.Name = "FaceBookToolStripMenuItem"
        Me.FaceBookToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.FaceBookToolStripMenuItem.Text = "Facebook"
        '
        'GoogleDefaultToolStripMenuItem
        '
        Me.GoogleDefaultToolStripMenuItem.Checked = True
        Me.GoogleDefaultToolStripMenuItem.CheckOnClick = True
        Me.GoogleDefaultToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GoogleDefaultToolStripMenuItem.Image = CType(resources.GetObject("GoogleDefaultToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoogleDefaultToolStripMenuItem.Name = "GoogleDefaultToolStripMenuItem"
        Me.GoogleDefaultToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.GoogleDefaultToolStripMenuItem.Text = "Google (Default)"
        '
        'LycosToolStripMenuItem
        '
        Me.LycosToolStripMenuItem.Image = CType(resources.GetObject("LycosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LycosToolStripMenuItem.Name = "LycosToolStripMenuItem"
        Me.LycosToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.LycosToolStripMenuItem.Text = "Lycos"
        '
        'PlayboyToolStripMenuItem1
        '
        Me.PlayboyToolStripMenuItem1.Image = CType(resources.GetObject("PlayboyToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PlayboyToolStripMenuItem1.Name = "PlayboyToolStripMenuItem1"
        Me.PlayboyToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.PlayboyToolStripMenuItem1.Text = "Playboy"
        '
        'SoftpediaToolStripMenuItem
        '
        Me.SoftpediaToolStripMenuItem.Image = CType(resources.GetObject("SoftpediaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SoftpediaToolStripMenuItem.Name = "SoftpediaToolStripMenuItem"
        Me.SoftpediaToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SoftpediaToolStripMenuItem.Text = "Softpedia"
        '
        'TwitterToolStripMenuItem1
        '
        Me.TwitterToolStripMenuItem1.Image = CType(resources.GetObject("TwitterToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem1.Name = "TwitterToolStripMenuItem1"
        Me.TwitterToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.TwitterToolStripMenuItem1.Text = "Twitter"
        '
        'YahooToolStripMenuItem1
        '
        Me.YahooToolStripMenuItem1.Image = CType(resources.GetObject("YahooToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.YahooToolStripMenuItem1.Name = "YahooToolStripMenuItem1"
        Me.YahooToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.YahooToolStripMenuItem1.Text = "Yahoo"
        '
        'YouTubeToolStripMenuItem1
        '
        Me.YouTubeToolStripMenuItem1.Image = CType(resources.GetObject("YouTubeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.YouTubeToolStripMenuItem1.Name = "YouTubeToolStripMenuItem1"
        Me.YouTubeToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.YouTubeToolStripMenuItem1.Text = "You Tube"
        '
        'WikipediaToolStripMenuItem1
        '
        Me.WikipediaToolStripMenuItem1.Image = CType(resources.GetObject("WikipediaToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.WikipediaToolStripMenuItem1.Name = "WikipediaToolStripMenuItem1"
        Me.WikipediaToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.WikipediaToolStripMenuItem1.Text = "Wikipedia"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AutoSize = False
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsToolStripMenuItem, Me.HistoryToolStripMenuItem1, Me.FullScreenToolStripMenuItem1, Me.FindToolStripMenuItem1, Me.SourceCodeToolStripMenuItem2, Me.PrintToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Margin = New System.Windows.Forms.Padding(9, 0, 0, 0)
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ShowDropDownArrow = False
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(30, 24)
        Me.ToolStripDropDownButton1.Text = "Tools"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Image = CType(resources.GetObject("ToolsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ToolsToolStripMenuItem.Text = "Settings"
        '
        'HistoryToolStripMenuItem1
        '
        Me.HistoryToolStripMenuItem1.Image = CType(resources.GetObject("HistoryToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HistoryToolStripMenuItem1.Name = "HistoryToolStripMenuItem1"
        Me.HistoryToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HistoryToolStripMenuItem1.Text = "History"
        '
        'FullScreenToolStripMenuItem1
        '
        Me.FullScreenToolStripMenuItem1.CheckOnClick = True
        Me.FullScreenToolStripMenuItem1.Image = CType(resources.GetObject("FullScreenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FullScreenToolStripMenuItem1.Name = "FullScreenToolStripMenuItem1"
        Me.FullScreenToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FullScreenToolStripMenuItem1.Text = "Full Screen"
        '
        'FindToolStripMenuItem1
        '
        Me.FindToolStripMenuItem1.Image = CType(resources.GetObject("FindToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FindToolStripMenuItem1.Name = "FindToolStripMenuItem1"
        Me.FindToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FindToolStripMenuItem1.Text = "Find"
        '
        'SourceCodeToolStripMenuItem2
        '
        Me.SourceCodeToolStripMenuItem2.Image = CType(resources.GetObject("SourceCodeToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.SourceCodeToolStripMenuItem2.Name = "SourceCodeToolStripMenuItem2"
        Me.SourceCodeToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.SourceCodeToolStripMenuItem2.Text = "Source Code"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Enabled = False
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HelpToolStripMenuItem.Visible = False
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.AutoSize = False
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.add2
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(27, 30)
        Me.ToolStripButton5.Text = "Add Tab"
        Me.ToolStripButton5.Visible = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTabToolStripMenuItem2, Me.CloseTabToolStripMenuItem, Me.ToolStripSeparator22, Me.RefreshTabToolStripMenuItem, Me.RefreshAllTabsToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(162, 98)
        '
        'AddTabToolStripMenuItem2
        '
        Me.AddTabToolStripMenuItem2.Image = CType(resources.GetObject("AddTabToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.AddTabToolStripMenuItem2.Name = "AddTabToolStripMenuItem2"
        Me.AddTabToolStripMenuItem2.Size = New System.Drawing.Size(161, 22)
        Me.AddTabToolStripMenuItem2.Text = "Add Tab"
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.Image = CType(resources.GetObject("CloseTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CloseTabToolStripMenuItem.Text = "Close Tab"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(158, 6)
        '
        'RefreshTabToolStripMenuItem
        '
        Me.RefreshTabToolStripMenuItem.Name = "RefreshTabToolStripMenuItem"
        Me.RefreshTabToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.RefreshTabToolStripMenuItem.Text = "Refresh Tab"
        '
        'RefreshAllTabsToolStripMenuItem
        '
        Me.RefreshAllTabsToolStripMenuItem.Name = "RefreshAllTabsToolStripMenuItem"
        Me.RefreshAllTabsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.RefreshAllTabsToolStripMenuItem.Text = "Refresh All Tabs"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.ToolStripSeparator8, Me.AddTabToolStripMenuItem, Me.RemoveTabToolStripMenuItem, Me.CloseAllTabsToolStripMenuItem, Me.ToolStripSeparator9, Me.mnuOpen, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrint, Me.mnuPrintPreview, Me.mnuPrintSetup, Me.ToolStripSeparator6, Me.WorkOffLineToolStripMenuItem, Me.MinimizeToTrayToolStripMenuItem, Me.RestartToolStripMenuItem, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "File"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Image = CType(resources.GetObject("NewWindowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NewWindowToolStripMenuItem.Text = "New Window"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(171, 6)
        '
        'AddTabToolStripMenuItem
        '
        Me.AddTabToolStripMenuItem.Image = CType(resources.GetObject("AddTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddTabToolStripMenuItem.Name = "AddTabToolStripMenuItem"
        Me.AddTabToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.AddTabToolStripMenuItem.Text = "Add Tab"
        '
        'RemoveTabToolStripMenuItem
        '
        Me.RemoveTabToolStripMenuItem.Image = CType(resources.GetObject("RemoveTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveTabToolStripMenuItem.Name = "RemoveTabToolStripMenuItem"
        Me.RemoveTabToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RemoveTabToolStripMenuItem.Text = "CloseTab"
        '
        'CloseAllTabsToolStripMenuItem
        '
        Me.CloseAllTabsToolStripMenuItem.Image = CType(resources.GetObject("CloseAllTabsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseAllTabsToolStripMenuItem.Name = "CloseAllTabsToolStripMenuItem"
        Me.CloseAllTabsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CloseAllTabsToolStripMenuItem.Text = "Close All Tabs"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(171, 6)
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = My.Resources.Resources.Folder
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(174, 22)
        Me.mnuOpen.Text = "Open"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSaveAs.Size = New System.Drawing.Size(174, 22)
        Me.mnuSaveAs.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(174, 22)
        Me.mnuPrint.Text = "Print"
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.Size = New System.Drawing.Size(174, 22)
        Me.mnuPrintPreview.Text = "Print Preview"
        '
        'mnuPrintSetup
        '
        Me.mnuPrintSetup.Name = "mnuPrintSetup"
        Me.mnuPrintSetup.Size = New System.Drawing.Size(174, 22)
        Me.mnuPrintSetup.Text = "Page Setup"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        'WorkOffLineToolStripMenuItem
        '
        Me.WorkOffLineToolStripMenuItem.CheckOnClick = True
        Me.WorkOffLineToolStripMenuItem.Enabled = False
        Me.WorkOffLineToolStripMenuItem.Name = "WorkOffLineToolStripMenuItem"
        Me.WorkOffLineToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.WorkOffLineToolStripMenuItem.Text = "Work OffLine"
        Me.WorkOffLineToolStripMenuItem.Visible = False
        '
        'MinimizeToTrayToolStripMenuItem
        '
        Me.MinimizeToTrayToolStripMenuItem.Image = My.Resources.Resources.minimize_box_blue
        Me.MinimizeToTrayToolStripMenuItem.Name = "MinimizeToTrayToolStripMenuItem"
        Me.MinimizeToTrayToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MinimizeToTrayToolStripMenuItem.Text = "Minimize to Tray"
        '
        'RestartToolStripMenuItem
        '
        Me.RestartToolStripMenuItem.Image = CType(resources.GetObject("RestartToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestartToolStripMenuItem.Name = "RestartToolStripMenuItem"
        Me.RestartToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RestartToolStripMenuItem.Text = "Restart Nave"
        '
        'mnuExit
        '
        Me.mnuExit.Image = CType(resources.GetObject("mnuExit.Image"), System.Drawing.Image)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(174, 22)
        Me.mnuExit.Text = "Exit"
        '
        'tsEdit
        '
        Me.tsEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsCut, Me.tsCopy, Me.ToolStripMenuItem4, Me.tsBtnDeleteText, Me.ToolStripMenuItem5, Me.tsPaste, Me.tsMnuPasteOptions, Me.ToolStripSeparator3, Me.tsSelectAll, Me.tsBtnSelectionNone, Me.ToolStripSeparator4, Me.FindToolStripMenuItem, Me.ToolStripSeparator18, Me.SourceCodeToolStripMenuItem})
        Me.tsEdit.Name = "tsEdit"
        Me.tsEdit.Size = New System.Drawing.Size(37, 20)
        Me.tsEdit.Text = "Edit"
        '
        'tsCut
        '
        Me.tsCut.Image = CType(resources.GetObject("tsCut.Image"), System.Drawing.Image)
        Me.tsCut.Name = "tsCut"
        Me.tsCut.Size = New System.Drawing.Size(180, 22)
        Me.tsCut.Text = "Cut"
        '
        'tsCopy
        '
        Me.tsCopy.Image = My.Resources.Resources.copy_16
        Me.tsCopy.Name = "tsCopy"
        Me.tsCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsCopy.Size = New System.Drawing.Size(180, 22)
        Me.tsCopy.Text = "Copy"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(177, 6)
        '
        'tsBtnDeleteText
        '
        Me.tsBtnDeleteText.Name = "tsBtnDeleteText"
        Me.tsBtnDeleteText.Size = New System.Drawing.Size(180, 22)
        Me.tsBtnDeleteText.Text = "Delete - Selected Text"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(177, 6)
        '
        'tsPaste
        '
        Me.tsPaste.Image = My.Resources.Resources.paste_16
        Me.tsPaste.Name = "tsPaste"
        Me.tsPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsPaste.Size = New System.Drawing.Size(180, 22)
        Me.tsPaste.Text = "Paste"
        '
        'tsMnuPasteOptions
        '
        Me.tsMnuPasteOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuPasteClipboard, Me.tsMnuPasteCustom})
        Me.tsMnuPasteOptions.Name = "tsMnuPasteOptions"
        Me.tsMnuPasteOptions.Size = New System.Drawing.Size(180, 22)
        Me.tsMnuPasteOptions.Text = "Paste Options"
        '
        'tsMnuPasteClipboard
        '
        Me.tsMnuPasteClipboard.Checked = True
        Me.tsMnuPasteClipboard.CheckOnClick = True
        Me.tsMnuPasteClipboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuPasteClipboard.Name = "tsMnuPasteClipboard"
        Me.tsMnuPasteClipboard.Size = New System.Drawing.Size(144, 22)
        Me.tsMnuPasteClipboard.Text = "From Clipboard"
        '
        'tsMnuPasteCustom
        '
        Me.tsMnuPasteCustom.CheckOnClick = True
        Me.tsMnuPasteCustom.Name = "tsMnuPasteCustom"
        Me.tsMnuPasteCustom.Size = New System.Drawing.Size(144, 22)
        Me.tsMnuPasteCustom.Text = "My Own Text"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(177, 6)
        '
        'tsSelectAll
        '
        Me.tsSelectAll.Name = "tsSelectAll"
        Me.tsSelectAll.Size = New System.Drawing.Size(180, 22)
        Me.tsSelectAll.Text = "Select All"
        '
        'tsBtnSelectionNone
        '
        Me.tsBtnSelectionNone.Name = "tsBtnSelectionNone"
        Me.tsBtnSelectionNone.Size = New System.Drawing.Size(180, 22)
        Me.tsBtnSelectionNone.Text = "Select None"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(177, 6)
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Image = CType(resources.GetObject("FindToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FindToolStripMenuItem.Text = "Find          "
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(177, 6)
        '
        'SourceCodeToolStripMenuItem
        '
        Me.SourceCodeToolStripMenuItem.Image = CType(resources.GetObject("SourceCodeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SourceCodeToolStripMenuItem.Name = "SourceCodeToolStripMenuItem"
        Me.SourceCodeToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SourceCodeToolStripMenuItem.Text = "Source Code"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuMedium, Me.tsMnuSelection, Me.StopToolStripMenuItem, Me.ZoomToolStripMenuItem, Me.FullScreenToolStripMenuItem})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(42, 20)
        Me.mnuView.Text = "View"
        '
        'tsMnuMedium
        '
        Me.tsMnuMedium.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuLargestText, Me.tsMnuLargeText, Me.tsMnuMediumText, Me.tsMnuSmallText})
        Me.tsMnuMedium.Image = CType(resources.GetObject("tsMnuMedium.Image"), System.Drawing.Image)
        Me.tsMnuMedium.Name = "tsMnuMedium"
        Me.tsMnuMedium.Size = New System.Drawing.Size(171, 22)
        Me.tsMnuMedium.Text = "Text Size"
        '
        'tsMnuLargestText
        '
        Me.tsMnuLargestText.CheckOnClick = True
        Me.tsMnuLargestText.Name = "tsMnuLargestText"
        Me.tsMnuLargestText.Size = New System.Drawing.Size(111, 22)
        Me.tsMnuLargestText.Text = "Largest"
        '
        'tsMnuLargeText
        '
        Me.tsMnuLargeText.CheckOnClick = True
        Me.tsMnuLargeText.Name = "tsMnuLargeText"
        Me.tsMnuLargeText.Size = New System.Drawing.Size(111, 22)
        Me.tsMnuLargeText.Text = "Large"
        '
        'tsMnuMediumText
        '
        Me.tsMnuMediumText.Checked = True
        Me.tsMnuMediumText.CheckOnClick = True
        Me.tsMnuMediumText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuMediumText.Name = "tsMnuMediumText"
        Me.tsMnuMediumText.Size = New System.Drawing.Size(111, 22)
        Me.tsMnuMediumText.Text = "Medium"
        '
        'tsMnuSmallText
        '
        Me.tsMnuSmallText.CheckOnClick = True
        Me.tsMnuSmallText.Name = "tsMnuSmallText"
        Me.tsMnuSmallText.Size = New System.Drawing.Size(111, 22)
        Me.tsMnuSmallText.Text = "Small"
        '
        'tsMnuSelection
        '
        Me.tsMnuSelection.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuBold, Me.tsMnuItalics, Me.tsMnuUnderline})
        Me.tsMnuSelection.Name = "tsMnuSelection"
        Me.tsMnuSelection.Size = New System.Drawing.Size(171, 22)
        Me.tsMnuSelection.Text = "Current Selection To"
        '
        'tsMnuBold
        '
        Me.tsMnuBold.Name = "tsMnuBold"
        Me.tsMnuBold.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuBold.Text = "Bold"
        '
        'tsMnuItalics
        '
        Me.tsMnuItalics.Name = "tsMnuItalics"
        Me.tsMnuItalics.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuItalics.Text = "Italics"
        '
        'tsMnuUnderline
        '
        Me.tsMnuUnderline.Name = "tsMnuUnderline"
        Me.tsMnuUnderline.Size = New System.Drawing.Size(119, 22)
        Me.tsMnuUnderline.Text = "Underline"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Image = CType(resources.GetObject("StopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14})
        Me.ZoomToolStripMenuItem.Image = CType(resources.GetObject("ZoomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ZoomToolStripMenuItem.Text = "Zoom"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem6.Text = "+10%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem7.Text = "+50%"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem8.Text = "+70%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem9.Text = "+90%"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem10.Text = "=100%"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem11.Text = "-90%"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem12.Text = "-70%"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem13.Text = "-50%"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem14.Text = "-10%"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.CheckOnClick = True
        Me.FullScreenToolStripMenuItem.Image = CType(resources.GetObject("FullScreenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full screen"
        '
        'tsMnuOptions
        '
        Me.tsMnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsMnuLeftRightNavigate, Me.SettingsToolStripMenuItem, Me.SecurytiToolStripMenuItem, Me.ToolStripSeparator23, Me.HistoryToolStripMenuItem, Me.HistoryViewToolStripMenuItem, Me.DeleteHistoryToolStripMenuItem, Me.DeleteSearchHistoryToolStripMenuItem, Me.ToolStripSeparator2, Me.CookiesToolStripMenuItem, Me.ProprietiesToolStripMenuItem, Me.ToolStripSeparator17, Me.cmdDefault})
        Me.tsMnuOptions.Name = "tsMnuOptions"
        Me.tsMnuOptions.Size = New System.Drawing.Size(55, 20)
        Me.tsMnuOptions.Text = "Options"
        '
        'tsMnuLeftRightNavigate
        '
        Me.tsMnuLeftRightNavigate.AutoToolTip = True
        Me.tsMnuLeftRightNavigate.Checked = True
        Me.tsMnuLeftRightNavigate.CheckOnClick = True
        Me.tsMnuLeftRightNavigate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsMnuLeftRightNavigate.Name = "tsMnuLeftRightNavigate"
        Me.tsMnuLeftRightNavigate.Size = New System.Drawing.Size(230, 22)
        Me.tsMnuLeftRightNavigate.Text = "Enable Left/Right Keys Navigate"
        Me.tsMnuLeftRightNavigate.Visible = False
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SecurytiToolStripMenuItem
        '
        Me.SecurytiToolStripMenuItem.Image = CType(resources.GetObject("SecurytiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SecurytiToolStripMenuItem.Name = "SecurytiToolStripMenuItem"
        Me.SecurytiToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.SecurytiToolStripMenuItem.Text = "Security"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(227, 6)
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Image = CType(resources.GetObject("HistoryToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.HistoryToolStripMenuItem.Text = "History Folder"
        '
        'HistoryViewToolStripMenuItem
        '
        Me.HistoryViewToolStripMenuItem.Name = "HistoryViewToolStripMenuItem"
        Me.HistoryViewToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.HistoryViewToolStripMenuItem.Text = "History View"
        '
        'DeleteHistoryToolStripMenuItem
        '
        Me.DeleteHistoryToolStripMenuItem.Name = "DeleteHistoryToolStripMenuItem"
        Me.DeleteHistoryToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DeleteHistoryToolStripMenuItem.Text = "Delete Browser History"
        '
        'DeleteSearchHistoryToolStripMenuItem
        '
        Me.DeleteSearchHistoryToolStripMenuItem.Name = "DeleteSearchHistoryToolStripMenuItem"
        Me.DeleteSearchHistoryToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DeleteSearchHistoryToolStripMenuItem.Text = "Delete Search History"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(227, 6)
        '
        'CookiesToolStripMenuItem
        '
        Me.CookiesToolStripMenuItem.Image = My.Resources.Resources.cookies
        Me.CookiesToolStripMenuItem.Name = "CookiesToolStripMenuItem"
        Me.CookiesToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.CookiesToolStripMenuItem.Text = "Cookies"
        '
        'ProprietiesToolStripMenuItem
        '
        Me.ProprietiesToolStripMenuItem.Name = "ProprietiesToolStripMenuItem"
        Me.ProprietiesToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.ProprietiesToolStripMenuItem.Text = "Properties"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(227, 6)
        '
        'cmdDefault
        '
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(230, 22)
        Me.cmdDefault.Text = "Default Browser"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CyvazaHelpToolStripMenuItem, Me.IndexToolStripMenuItem, Me.CheckForUpdateToolStripMenuItem, Me.OnlineHelpToolStripMenuItem, Me.ToolStripSeparator11, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(41, 20)
        Me.mnuHelp.Text = "Help"
        '
        'CyvazaHelpToolStripMenuItem
        '
        Me.CyvazaHelpToolStripMenuItem.Enabled = False
        Me.CyvazaHelpToolStripMenuItem.Image = CType(resources.GetObject("CyvazaHelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CyvazaHelpToolStripMenuItem.Name = "CyvazaHelpToolStripMenuItem"
        Me.CyvazaHelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.CyvazaHelpToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CyvazaHelpToolStripMenuItem.Text = "Cyvaza Help"
        Me.CyvazaHelpToolStripMenuItem.Visible = False
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.IndexToolStripMenuItem.Text = "Nave Cyvaza Home Page"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for update Version"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "Online Help"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(196, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.BackColor = System.Drawing.SystemColors.Control
        Me.mnuAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(199, 22)
        Me.mnuAbout.Text = "About"
        '
        'mnu
        '
        Me.mnu.BackColor = System.Drawing.Color.Transparent
        Me.mnu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.tsEdit, Me.mnuView, Me.tsMnuOptions, Me.mnuHelp, Me.ShopCyvazaToolStripMenuItem})
        Me.mnu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.mnu.Location = New System.Drawing.Point(0, 0)
        Me.mnu.Name = "mnu"
        Me.mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnu.Size = New System.Drawing.Size(1008, 24)
        Me.mnu.TabIndex = 6
        '
        'ShopCyvazaToolStripMenuItem
        '
        Me.ShopCyvazaToolStripMenuItem.Image = CType(resources.GetObject("ShopCyvazaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShopCyvazaToolStripMenuItem.Name = "ShopCyvazaToolStripMenuItem"
        Me.ShopCyvazaToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.ShopCyvazaToolStripMenuItem.Text = "Shop Cyvaza"
        '
        'pic
        '
        Me.pic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic.Location = New System.Drawing.Point(1578, 30)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(29, 20)
        Me.pic.TabIndex = 7
        Me.pic.TabStop = False
        Me.pic.Visible = False
        '
        'webBrowse
        '
        Me.webBrowse.ContextMenuStrip = Me.ContextMenuStrip1
        Me.webBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webBrowse.IsWebBrowserContextMenuEnabled = False
        Me.webBrowse.Location = New System.Drawing.Point(3, 3)
        Me.webBrowse.Margin = New System.Windows.Forms.Padding(2)
        Me.webBrowse.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowse.Name = "webBrowse"
        Me.webBrowse.ScriptErrorsSuppressed = True
        Me.webBrowse.Size = New System.Drawing.Size(380, 212)
        Me.webBrowse.TabIndex = 2
        Me.webBrowse.Url = New System.Uri("", System.UriKind.Relative)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.AllowDrop = True
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.ContextMenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenLinkToolStripMenuItem, Me.OpeninnewTabtoolStripMenuItem, Me.OpenLinkInNewTab2ToolStripMenuItem, Me.OpeninNewWIndowToolStripMenuItem, Me.ToolStripSeparator12, Me.AddToFavoritesToolStripMenuItem, Me.ToolStripSeparator13, Me.SourceCodeToolStripMenuItem1, Me.ProprietiesToolStripMenuItem1, Me.ToolStripSeparator15, Me.SaveAsImageToolStripMenuItem, Me.SaveImageAsToolStripMenuItem1, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator16, Me.RefreshToolStripMenuItem, Me.StopToolStripMenuItem1, Me.GoBackToolStripMenuItem, Me.GoFowrardToolStripMenuItem, Me.ToolStripSeparator14, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.CutToolStripMenuItem, Me.PrintToolStripMenuItem1, Me.SelectAllToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(367, 452)
        '
        'OpenLinkToolStripMenuItem
        '
        Me.OpenLinkToolStripMenuItem.Name = "OpenLinkToolStripMenuItem"
        Me.OpenLinkToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.OpenLinkToolStripMenuItem.Text = "Open link"
        '
        'OpeninnewTabtoolStripMenuItem
        '
        Me.OpeninnewTabtoolStripMenuItem.Name = "OpeninnewTabtoolStripMenuItem"
        Me.OpeninnewTabtoolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.OpeninnewTabtoolStripMenuItem.Text = "Open link in new Tab                                Mbutton"
        '
        'OpenLinkInNewTab2ToolStripMenuItem
        '
        Me.OpenLinkInNewTab2ToolStripMenuItem.Name = "OpenLinkInNewTab2ToolStripMenuItem"
        Me.OpenLinkInNewTab2ToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.OpenLinkInNewTab2ToolStripMenuItem.Text = "Open link in new Tab                                Mbutton"
        '
        'OpeninNewWIndowToolStripMenuItem
        '
        Me.OpeninNewWIndowToolStripMenuItem.Name = "OpeninNewWIndowToolStripMenuItem"
        Me.OpeninNewWIndowToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.OpeninNewWIndowToolStripMenuItem.Text = "Open link in new window"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(363, 6)
        '
        'AddToFavoritesToolStripMenuItem
        '
        Me.AddToFavoritesToolStripMenuItem.Image = CType(resources.GetObject("AddToFavoritesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddToFavoritesToolStripMenuItem.Name = "AddToFavoritesToolStripMenuItem"
        Me.AddToFavoritesToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.AddToFavoritesToolStripMenuItem.Text = "Add to Favorites"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(363, 6)
        '
        'SourceCodeToolStripMenuItem1
        '
        Me.SourceCodeToolStripMenuItem1.Image = CType(resources.GetObject("SourceCodeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SourceCodeToolStripMenuItem1.Name = "SourceCodeToolStripMenuItem1"
        Me.SourceCodeToolStripMenuItem1.Size = New System.Drawing.Size(366, 22)
        Me.SourceCodeToolStripMenuItem1.Text = "Source Code"
        '
        'ProprietiesToolStripMenuItem1
        '
        Me.ProprietiesToolStripMenuItem1.Name = "ProprietiesToolStripMenuItem1"
        Me.ProprietiesToolStripMenuItem1.Size = New System.Drawing.Size(366, 22)
        Me.ProprietiesToolStripMenuItem1.Text = "Properties"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(363, 6)
        '
        'SaveAsImageToolStripMenuItem
        '
        Me.SaveAsImageToolStripMenuItem.Enabled = False
        Me.SaveAsImageToolStripMenuItem.Name = "SaveAsImageToolStripMenuItem"
        Me.SaveAsImageToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.SaveAsImageToolStripMenuItem.Text = "Save As Image"
        Me.SaveAsImageToolStripMenuItem.Visible = False
        '
        'SaveImageAsToolStripMenuItem1
        '
        Me.SaveImageAsToolStripMenuItem1.Image = CType(resources.GetObject("SaveImageAsToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SaveImageAsToolStripMenuItem1.Name = "SaveImageAsToolStripMenuItem1"
        Me.SaveImageAsToolStripMenuItem1.Size = New System.Drawing.Size(366, 22)
        Me.SaveImageAsToolStripMenuItem1.Text = "Save All Image "
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Image = CType(resources.GetObject("SaveAsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As Page "
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(363, 6)
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Image = CType(resources.GetObject("RefreshToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh "
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.Image = CType(resources.GetObject("StopToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.Size = New System.Drawing.Size(366, 22)
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'GoBackToolStripMenuItem
        '
        Me.GoBackToolStripMenuItem.Image = CType(resources.GetObject("GoBackToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoBackToolStripMenuItem.Name = "GoBackToolStripMenuItem"
        Me.GoBackToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.GoBackToolStripMenuItem.Text = "Go Back"
        '
        'GoFowrardToolStripMenuItem
        '
        Me.GoFowrardToolStripMenuItem.Image = CType(resources.GetObject("GoFowrardToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoFowrardToolStripMenuItem.Name = "GoFowrardToolStripMenuItem"
        Me.GoFowrardToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.GoFowrardToolStripMenuItem.Text = "Go Fowrard"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(363, 6)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.copy_16
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.CopyToolStripMenuItem.Text = "Copy  "
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.paste_16
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.PasteToolStripMenuItem.Text = "Paste   "
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Image = CType(resources.GetObject("PrintToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(366, 22)
        Me.PrintToolStripMenuItem1.Text = "Print    "
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'TabControl1
        '
        Me.TabControl1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.DisplayStyle = System.Windows.Forms.TabStyle.Chrome
        Me.TabControl1.DisplayStyleProvider.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.TabControl1.DisplayStyleProvider.BorderColorHot = System.Drawing.SystemColors.ControlDark
        Me.TabControl1.DisplayStyleProvider.BorderColorSelected = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.TabControl1.DisplayStyleProvider.CloserColor = System.Drawing.Color.DarkGray
        Me.TabControl1.DisplayStyleProvider.CloserColorActive = System.Drawing.Color.White
        Me.TabControl1.DisplayStyleProvider.FocusTrack = False
        Me.TabControl1.DisplayStyleProvider.HotTrack = True
        Me.TabControl1.DisplayStyleProvider.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TabControl1.DisplayStyleProvider.Opacity = 1.0!
        Me.TabControl1.DisplayStyleProvider.Overlap = 16
        Me.TabControl1.DisplayStyleProvider.Padding = New System.Drawing.Point(7, 5)
        Me.TabControl1.DisplayStyleProvider.Radius = 16
        Me.TabControl1.DisplayStyleProvider.ShowTabCloser = True
        Me.TabControl1.DisplayStyleProvider.TextColor = System.Drawing.SystemColors.ControlText
        Me.TabControl1.DisplayStyleProvider.TextColorDisabled = System.Drawing.SystemColors.ControlDark
        Me.TabControl1.DisplayStyleProvider.TextColorSelected = System.Drawing.SystemColors.ControlText
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ImageList = Me.imlTabIcon
        Me.TabControl1.ItemSize = New System.Drawing.Size(250, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(394, 247)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 18
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.webBrowse)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(386, 218)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Loading .."
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'imlTabIcon
        '
        Me.imlTabIcon.ImageStream = CType(resources.GetObject("imlTabIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlTabIcon.TransparentColor = System.Drawing.Color.Transparent
        Me.imlTabIcon.Images.SetKeyName(0, "logonave1.ico")
        Me.imlTabIcon.Images.SetKeyName(1, "preloader5.gif")
        '
        'sb
        '
        Me.sb.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.sb.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.sb.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.sb.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton3, Me.sbStatus, Me.sbProgress, Me.ToolStripProgressBar1, Me.sbLoading, Me.ToolStripStatusLabel2, Me.sbDocType, Me.sbEncryption})
        Me.sb.Location = New System.Drawing.Point(0, 540)
        Me.sb.Name = "sb"
        Me.sb.Size = New System.Drawing.Size(1008, 22)
        Me.sb.TabIndex = 19
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton3.Image = My.Resources.Resources.preloader6
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.ShowDropDownArrow = False
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(20, 20)
        Me.ToolStripDropDownButton3.Text = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Visible = False
        '
        'sbStatus
        '
        Me.sbStatus.AutoSize = False
        Me.sbStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.sbStatus.Name = "sbStatus"
        Me.sbStatus.Size = New System.Drawing.Size(350, 17)
        Me.sbStatus.Text = "Status :                                                             "
        Me.sbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sbProgress
        '
        Me.sbProgress.AutoSize = False
        Me.sbProgress.Name = "sbProgress"
        Me.sbProgress.Size = New System.Drawing.Size(70, 17)
        Me.sbProgress.Text = "   "
        Me.sbProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.AutoSize = False
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(177, 16)
        Me.ToolStripProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'sbLoading
        '
        Me.sbLoading.AutoSize = False
        Me.sbLoading.Name = "sbLoading"
        Me.sbLoading.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(150, 17)
        Me.ToolStripStatusLabel2.Text = "         "
        '
        'sbDocType
        '
        Me.sbDocType.AutoSize = False
        Me.sbDocType.Name = "sbDocType"
        Me.sbDocType.Size = New System.Drawing.Size(150, 17)
        Me.sbDocType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sbEncryption
        '
        Me.sbEncryption.AutoSize = False
        Me.sbEncryption.Name = "sbEncryption"
        Me.sbEncryption.Size = New System.Drawing.Size(170, 17)
        Me.sbEncryption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FavIcons
        '
        Me.FavIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.FavIcons.ImageSize = New System.Drawing.Size(16, 16)
        Me.FavIcons.TransparentColor = System.Drawing.Color.Transparent
        '
        'FavList
        '
        Me.FavList.ImageStream = CType(resources.GetObject("FavList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FavList.TransparentColor = System.Drawing.Color.Transparent
        Me.FavList.Images.SetKeyName(0, "bookmark.ico")
        Me.FavList.Images.SetKeyName(1, "folder.ico")
        Me.FavList.Images.SetKeyName(2, "folder_favorites.ico")
        Me.FavList.Images.SetKeyName(3, "launch.ico")
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(535, 257)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(254, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Add Tab")
        Me.ToolTip1.IsBalloon = True
        '
        'Search
        '
        Me.Search.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Search.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        '
        '
        '
        Me.Search.Border.Class = "TextBoxBorder"
        Me.Search.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Search.Location = New System.Drawing.Point(689, 4)
        Me.Search.Name = "Search"
        Me.Search.Size = New System.Drawing.Size(196, 22)
        Me.Search.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Search, "Enter text to search :")
        Me.Search.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Search.WatermarkImage = My.Resources.Resources.sea
        Me.Search.WatermarkText = "     Search .."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(394, 247)
        Me.Panel1.TabIndex = 25
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Search)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ts)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1008, 30)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(1008, 30)
        Me.ToolStripContainer1.TabIndex = 26
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer2
        '
        '
        'ToolStripContainer2.ContentPanel
        '
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.Panel1)
        Me.ToolStripContainer2.ContentPanel.Size = New System.Drawing.Size(394, 247)
        Me.ToolStripContainer2.Location = New System.Drawing.Point(3, 54)
        Me.ToolStripContainer2.Name = "ToolStripContainer2"
        Me.ToolStripContainer2.Size = New System.Drawing.Size(394, 272)
        Me.ToolStripContainer2.TabIndex = 28
        Me.ToolStripContainer2.Text = "ToolStripContainer2"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip3
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Nave Cyvaza"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.MinimizeToTrayToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(167, 70)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'MinimizeToTrayToolStripMenuItem1
        '
        Me.MinimizeToTrayToolStripMenuItem1.Image = My.Resources.Resources.minimize_box_blue
        Me.MinimizeToTrayToolStripMenuItem1.Name = "MinimizeToTrayToolStripMenuItem1"
        Me.MinimizeToTrayToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.MinimizeToTrayToolStripMenuItem1.Text = "Minimize To Tray"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 520)
        Me.Label1.MaximumSize = New System.Drawing.Size(500, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 20)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "          "
        Me.Label1.UseCompatibleTextRendering = True
        Me.Label1.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.ClientSize = New System.Drawing.Size(1008, 562)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStripContainer2)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.sb)
        Me.Controls.Add(Me.pic)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.mnu)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "FormLocation", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = My.MySettings.Default.FormLocation
        Me.MainMenuStrip = Me.mnu
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = ""
        Me.ts.ResumeLayout(False)
        Me.ts.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.mnu.ResumeLayout(False)
        Me.mnu.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.sb.ResumeLayout(False)
        Me.sb.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStripContainer2.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer2.ResumeLayout(False)
        Me.ToolStripContainer2.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
