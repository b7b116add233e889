<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MealleriKiyaslaExplorer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents ToolStripContainer As System.Windows.Forms.ToolStripContainer
    Friend WithEvents TreeNodeImageList As System.Windows.Forms.ImageList
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyAll_R2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAll_R2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainerL As System.Windows.Forms.SplitContainer
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MealleriKiyaslaExplorer))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Lbl_1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TreeNodeImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyAll_L2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyAll_R2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAll_L2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAll_R2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SorunGidermeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConProb = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripContainer = New System.Windows.Forms.ToolStripContainer()
        Me.SplitContainerL = New System.Windows.Forms.SplitContainer()
        Me.LeftTabControl = New System.Windows.Forms.TabControl()
        Me.LTabPage1 = New System.Windows.Forms.TabPage()
        Me.LeftWebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.CopyAll_L = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.Print_L = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainerR = New System.Windows.Forms.SplitContainer()
        Me.TabControlC = New System.Windows.Forms.TabControl()
        Me.CenterTab0 = New System.Windows.Forms.TabPage()
        Me.TreeViewC = New System.Windows.Forms.TreeView()
        Me.ToolStripCTabSearch = New System.Windows.Forms.ToolStrip()
        Me.SearchBox = New System.Windows.Forms.ToolStripTextBox()
        Me.btnSearchAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.tsReset = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsOnceki = New System.Windows.Forms.ToolStripButton()
        Me.tsSonraki = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrderByChanger = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OrderByQuran = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderByABC = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterTab1 = New System.Windows.Forms.TabPage()
        Me.TreeViewTasavvuf = New System.Windows.Forms.TreeView()
        Me.RightTabControl = New System.Windows.Forms.TabControl()
        Me.RTabPage1 = New System.Windows.Forms.TabPage()
        Me.RightWebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.CopyAll_R = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.Print_R = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.RTabPage2 = New System.Windows.Forms.TabPage()
        Me.WebBrowserTodaysVerse = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.btnFacebook = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.btn_Hme = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnIhtar = New System.Windows.Forms.ToolStripButton()
        Me.btn_FAQ = New System.Windows.Forms.ToolStripButton()
        Me.btn_RSS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btn_ContactUs = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.VersionCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.RTabPage3 = New System.Windows.Forms.TabPage()
        Me.TOPToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.LWebBrowser1SagMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TS_Search = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_SelAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_CopyAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.YazdırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_FS_20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_FS_16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_FS_12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_FS_10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_FS_8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.RWebBrowser1SagMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TS_Search2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_SelAll2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_Copy2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TS_CopyAll2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.TS_Print2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStripContainer.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.ContentPanel.SuspendLayout()
        Me.ToolStripContainer.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer.SuspendLayout()
        Me.SplitContainerL.Panel1.SuspendLayout()
        Me.SplitContainerL.Panel2.SuspendLayout()
        Me.SplitContainerL.SuspendLayout()
        Me.LeftTabControl.SuspendLayout()
        Me.LTabPage1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainerR.Panel1.SuspendLayout()
        Me.SplitContainerR.Panel2.SuspendLayout()
        Me.SplitContainerR.SuspendLayout()
        Me.TabControlC.SuspendLayout()
        Me.CenterTab0.SuspendLayout()
        Me.ToolStripCTabSearch.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.CenterTab1.SuspendLayout()
        Me.RightTabControl.SuspendLayout()
        Me.RTabPage1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.RTabPage2.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.TOPToolStrip.SuspendLayout()
        Me.LWebBrowser1SagMenu.SuspendLayout()
        Me.RWebBrowser1SagMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.Lbl_1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip.TabIndex = 6
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'Lbl_1
        '
        Me.Lbl_1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Lbl_1.Name = "Lbl_1"
        Me.Lbl_1.Size = New System.Drawing.Size(123, 17)
        Me.Lbl_1.Text = "www.quran-compare.example"
        '
        'TreeNodeImageList
        '
        Me.TreeNodeImageList.ImageStream = CType(resources.GetObject("TreeNodeImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TreeNodeImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.TreeNodeImageList.Images.SetKeyName(0, "ClosedFolder")
        Me.TreeNodeImageList.Images.SetKeyName(1, "OpenFolder")
        '
        'MenuStrip
        '
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.SorunGidermeToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripSeparator3})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.FileToolStripMenuItem.Text = "&Dosya"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenToolStripMenuItem.Text = "Aç"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(168, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveToolStripMenuItem.Text = "&Kaydet"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.CopyAll_L2, Me.CopyAll_R2, Me.ToolStripSeparator5, Me.SelectAll_L2, Me.SelectAll_R2})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.EditToolStripMenuItem.Text = "Düz&en"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(262, 6)
        '
        'CopyAll_L2
        '
        Me.CopyAll_L2.Image = CType(resources.GetObject("CopyAll_L2.Image"), System.Drawing.Image)
        Me.CopyAll_L2.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyAll_L2.Name = "CopyAll_L2"
        Me.CopyAll_L2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyAll_L2.Size = New System.Drawing.Size(265, 22)
        Me.CopyAll_L2.Text = "Sol Panel &Kopyala"
        '
        'CopyAll_R2
        '
        Me.CopyAll_R2.Image = CType(resources.GetObject("CopyAll_R2.Image"), System.Drawing.Image)
        Me.CopyAll_R2.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyAll_R2.Name = "CopyAll_R2"
        Me.CopyAll_R2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.CopyAll_R2.Size = New System.Drawing.Size(265, 22)
        Me.CopyAll_R2.Text = "&Sağ Panel Kopyala"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(262, 6)
        '
        'SelectAll_L2
        '
        Me.SelectAll_L2.Name = "SelectAll_L2"
        Me.SelectAll_L2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAll_L2.Size = New System.Drawing.Size(265, 22)
        Me.SelectAll_L2.Text = "Sol Panel &Tümünü Seç"
        '
        'SelectAll_R2
        '
        Me.SelectAll_R2.Name = "SelectAll_R2"
        Me.SelectAll_R2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.SelectAll_R2.Size = New System.Drawing.Size(265, 22)
        Me.SelectAll_R2.Text = "Sağ &Panel Tümünü Seç"
        '
        'SorunGidermeToolStripMenuItem
        '
        Me.SorunGidermeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuConProb})
        Me.SorunGidermeToolStripMenuItem.Name = "SorunGidermeToolStripMenuItem"
        Me.SorunGidermeToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.SorunGidermeToolStripMenuItem.Text = "Sorun Giderme"
        '
        'mnuConProb
        '
        Me.mnuConProb.Name = "mnuConProb"
        Me.mnuConProb.Size = New System.Drawing.Size(203, 22)
        Me.mnuConProb.Text = "Bağlantı Problemleri"
        '
        'ToolStripContainer
        '
        '
        'ToolStripContainer.BottomToolStripPanel
        '
        Me.ToolStripContainer.BottomToolStripPanel.Controls.Add(Me.StatusStrip)
        '
        'ToolStripContainer.ContentPanel
        '
        Me.ToolStripContainer.ContentPanel.Controls.Add(Me.SplitContainerL)
        Me.ToolStripContainer.ContentPanel.Size = New System.Drawing.Size(1016, 320)
        Me.ToolStripContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer.Name = "ToolStripContainer"
        Me.ToolStripContainer.Size = New System.Drawing.Size(1016, 366)
        Me.ToolStripContainer.TabIndex = 7
        Me.ToolStripContainer.Text = "ToolStripContainer1"
        '
        'ToolStripContainer.TopToolStripPanel
        '
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.MenuStrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.TOPToolStrip)
        '
        'SplitContainerL
        '
        Me.SplitContainerL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerL.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerL.Name = "SplitContainerL"
        '
        'SplitContainerL.Panel1
        '
        Me.SplitContainerL.Panel1.Controls.Add(Me.LeftTabControl)
        '
        'SplitContainerL.Panel2
        '
        Me.SplitContainerL.Panel2.Controls.Add(Me.SplitContainerR)
        Me.SplitContainerL.Size = New System.Drawing.Size(1016, 320)
        Me.SplitContainerL.SplitterDistance = 338
        Me.SplitContainerL.TabIndex = 0
        Me.SplitContainerL.Text = "SplitContainer1"
        '
        'LeftTabControl
        '
        Me.LeftTabControl.Controls.Add(Me.LTabPage1)
        Me.LeftTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftTabControl.Location = New System.Drawing.Point(0, 0)
        Me.LeftTabControl.Name = "LeftTabControl"
        Me.LeftTabControl.SelectedIndex = 0
        Me.LeftTabControl.Size = New System.Drawing.Size(338, 320)
        Me.LeftTabControl.TabIndex = 2
        '
        'LTabPage1
        '
        Me.LTabPage1.Controls.Add(Me.LeftWebBrowser1)
        Me.LTabPage1.Controls.Add(Me.ToolStrip1)
        Me.LTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.LTabPage1.Name = "LTabPage1"
        Me.LTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.LTabPage1.Size = New System.Drawing.Size(330, 294)
        Me.LTabPage1.TabIndex = 0
        Me.LTabPage1.Text = "Allah'ın Daveti"
        Me.LTabPage1.UseVisualStyleBackColor = True
        '
        'LeftWebBrowser1
        '
        Me.LeftWebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LeftWebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.LeftWebBrowser1.Location = New System.Drawing.Point(3, 34)
        Me.LeftWebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.LeftWebBrowser1.Name = "LeftWebBrowser1"
        Me.LeftWebBrowser1.Size = New System.Drawing.Size(324, 257)
        Me.LeftWebBrowser1.TabIndex = 2
        Me.LeftWebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyAll_L, Me.ToolStripSeparator28, Me.Print_L, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(324, 31)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'CopyAll_L
        '
        Me.CopyAll_L.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyAll_L.Image = CType(resources.GetObject("CopyAll_L.Image"), System.Drawing.Image)
        Me.CopyAll_L.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyAll_L.Name = "CopyAll_L"
        Me.CopyAll_L.Size = New System.Drawing.Size(28, 28)
        Me.CopyAll_L.Text = "Sayfayı Kopyala (sol panel)"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(6, 31)
        '
        'Print_L
        '
        Me.Print_L.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_L.Image = CType(resources.GetObject("Print_L.Image"), System.Drawing.Image)
        Me.Print_L.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print_L.Name = "Print_L"
        Me.Print_L.Size = New System.Drawing.Size(28, 28)
        Me.Print_L.Text = "Sol Paneli Yazdır"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 28)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'SplitContainerR
        '
        Me.SplitContainerR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerR.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerR.Name = "SplitContainerR"
        '
        'SplitContainerR.Panel1
        '
        Me.SplitContainerR.Panel1.Controls.Add(Me.TabControlC)
        '
        'SplitContainerR.Panel2
        '
        Me.SplitContainerR.Panel2.Controls.Add(Me.RightTabControl)
        Me.SplitContainerR.Size = New System.Drawing.Size(674, 320)
        Me.SplitContainerR.SplitterDistance = 321
        Me.SplitContainerR.TabIndex = 0
        '
        'TabControlC
        '
        Me.TabControlC.Controls.Add(Me.CenterTab0)
        Me.TabControlC.Controls.Add(Me.CenterTab1)
        Me.TabControlC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlC.Location = New System.Drawing.Point(0, 0)
        Me.TabControlC.Name = "TabControlC"
        Me.TabControlC.SelectedIndex = 0
        Me.TabControlC.Size = New System.Drawing.Size(321, 320)
        Me.TabControlC.TabIndex = 2
        '
        'CenterTab0
        '
        Me.CenterTab0.Controls.Add(Me.TreeViewC)
        Me.CenterTab0.Controls.Add(Me.ToolStripCTabSearch)
        Me.CenterTab0.Controls.Add(Me.ToolStrip3)
        Me.CenterTab0.Location = New System.Drawing.Point(4, 22)
        Me.CenterTab0.Name = "CenterTab0"
        Me.CenterTab0.Padding = New System.Windows.Forms.Padding(3)
        Me.CenterTab0.Size = New System.Drawing.Size(313, 294)
        Me.CenterTab0.TabIndex = 1
        Me.CenterTab0.Text = "Kuran Meali"
        Me.CenterTab0.UseVisualStyleBackColor = True
        '
        'TreeViewC
        '
        Me.TreeViewC.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TreeViewC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewC.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TreeViewC.Location = New System.Drawing.Point(3, 65)
        Me.TreeViewC.Name = "TreeViewC"
        Me.TreeViewC.Size = New System.Drawing.Size(307, 226)
        Me.TreeViewC.TabIndex = 6
        '
        'ToolStripCTabSearch
        '
        Me.ToolStripCTabSearch.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStripCTabSearch.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStripCTabSearch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchBox, Me.btnSearchAll})
        Me.ToolStripCTabSearch.Location = New System.Drawing.Point(3, 34)
        Me.ToolStripCTabSearch.Name = "ToolStripCTabSearch"
        Me.ToolStripCTabSearch.Size = New System.Drawing.Size(307, 31)
        Me.ToolStripCTabSearch.TabIndex = 5
        Me.ToolStripCTabSearch.Text = "ToolStrip5"
        '
        'SearchBox
        '
        Me.SearchBox.AutoCompleteCustomSource.AddRange(New String() {"hidayet", "takva", "resul", "nebi", "ahdallahi"})
        Me.SearchBox.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.SearchBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBox.ForeColor = System.Drawing.SystemColors.MenuText
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Size = New System.Drawing.Size(100, 31)
        Me.SearchBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'btnSearchAll
        '
        Me.btnSearchAll.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.btnSearchAll.Image = CType(resources.GetObject("btnSearchAll.Image"), System.Drawing.Image)
        Me.btnSearchAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearchAll.Name = "btnSearchAll"
        Me.btnSearchAll.Size = New System.Drawing.Size(65, 28)
        Me.btnSearchAll.Text = "ARA"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsReset, Me.ToolStripSeparator14, Me.tsSave, Me.ToolStripSeparator15, Me.tsOnceki, Me.tsSonraki, Me.ToolStripSeparator8, Me.OrderByChanger})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(307, 31)
        Me.ToolStrip3.TabIndex = 1
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'tsReset
        '
        Me.tsReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsReset.Image = My.Resources.B24Home
        Me.tsReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReset.Name = "tsReset"
        Me.tsReset.Size = New System.Drawing.Size(28, 28)
        Me.tsReset.Text = "Ana Menüye Dön"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 31)
        '
        'tsSave
        '
        Me.tsSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsSave.Image = CType(resources.GetObject("tsSave.Image"), System.Drawing.Image)
        Me.tsSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSave.Name = "tsSave"
        Me.tsSave.Size = New System.Drawing.Size(28, 28)
        Me.tsSave.Text = "Dosyayı Kopyala"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 31)
        '
        'tsOnceki
        '
        Me.tsOnceki.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsOnceki.Enabled = False
        Me.tsOnceki.Image = CType(resources.GetObject("tsOnceki.Image"), System.Drawing.Image)
        Me.tsOnceki.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsOnceki.Name = "tsOnceki"
        Me.tsOnceki.Size = New System.Drawing.Size(28, 28)
        Me.tsOnceki.Text = "Önceki"
        Me.tsOnceki.ToolTipText = "Önceki"
        '
        'tsSonraki
        '
        Me.tsSonraki.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsSonraki.Enabled = False
        Me.tsSonraki.Image = CType(resources.GetObject("tsSonraki.Image"), System.Drawing.Image)
        Me.tsSonraki.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSonraki.Name = "tsSonraki"
        Me.tsSonraki.Size = New System.Drawing.Size(28, 28)
        Me.tsSonraki.Text = "Sonraki"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 31)
        '
        'OrderByChanger
        '
        Me.OrderByChanger.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OrderByChanger.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrderByQuran, Me.OrderByABC})
        Me.OrderByChanger.Image = My.Resources.B24UpDown
        Me.OrderByChanger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OrderByChanger.Name = "OrderByChanger"
        Me.OrderByChanger.Size = New System.Drawing.Size(37, 28)
        Me.OrderByChanger.Text = "Alfabetik Sırala"
        '
        'OrderByQuran
        '
        Me.OrderByQuran.Checked = True
        Me.OrderByQuran.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OrderByQuran.Image = My.Resources.Shorting19
        Me.OrderByQuran.Name = "OrderByQuran"
        Me.OrderByQuran.Size = New System.Drawing.Size(232, 22)
        Me.OrderByQuran.Text = "Kur'an Sıralamasına Göre Sırala"
        '
        'OrderByABC
        '
        Me.OrderByABC.Image = My.Resources.ShortingAZ
        Me.OrderByABC.Name = "OrderByABC"
        Me.OrderByABC.Size = New System.Drawing.Size(232, 22)
        Me.OrderByABC.Text = "Alfabetik Sırala"
        '
        'CenterTab1
        '
        Me.CenterTab1.Controls.Add(Me.TreeViewTasavvuf)
        Me.CenterTab1.Location = New System.Drawing.Point(4, 22)
        Me.CenterTab1.Name = "CenterTab1"
        Me.CenterTab1.Size = New System.Drawing.Size(313, 294)
        Me.CenterTab1.TabIndex = 0
        Me.CenterTab1.Text = "Kur'an'daki İslâm"
        Me.CenterTab1.UseVisualStyleBackColor = True
        '
        'TreeViewTasavvuf
        '
        Me.TreeViewTasavvuf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewTasavvuf.Location = New System.Drawing.Point(0, 0)
        Me.TreeViewTasavvuf.Name = "TreeViewTasavvuf"
        Me.TreeViewTasavvuf.Size = New System.Drawing.Size(313, 294)
        Me.TreeViewTasavvuf.TabIndex = 2
        '
        'RightTabControl
        '
        Me.RightTabControl.Controls.Add(Me.RTabPage1)
        Me.RightTabControl.Controls.Add(Me.RTabPage2)
        Me.RightTabControl.Controls.Add(Me.RTabPage3)
        Me.RightTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightTabControl.Location = New System.Drawing.Point(0, 0)
        Me.RightTabControl.Name = "RightTabControl"
        Me.RightTabControl.SelectedIndex = 0
        Me.RightTabControl.Size = New System.Drawing.Size(349, 320)
        Me.RightTabControl.TabIndex = 2
        '
        'RTabPage1
        '
        Me.RTabPage1.Controls.Add(Me.RightWebBrowser1)
        Me.RTabPage1.Controls.Add(Me.ToolStrip2)
        Me.RTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.RTabPage1.Name = "RTabPage1"
        Me.RTabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.RTabPage1.Size = New System.Drawing.Size(341, 294)
        Me.RTabPage1.TabIndex = 0
        Me.RTabPage1.Text = "Hidayet Gizleniyor"
        Me.RTabPage1.UseVisualStyleBackColor = True
        '
        'RightWebBrowser1
        '
        Me.RightWebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RightWebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.RightWebBrowser1.Location = New System.Drawing.Point(3, 34)
        Me.RightWebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.RightWebBrowser1.Name = "RightWebBrowser1"
        Me.RightWebBrowser1.Size = New System.Drawing.Size(335, 257)
        Me.RightWebBrowser1.TabIndex = 2
        Me.RightWebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyAll_R, Me.ToolStripSeparator30, Me.Print_R, Me.ToolStripSeparator9})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(335, 31)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'CopyAll_R
        '
        Me.CopyAll_R.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyAll_R.Image = CType(resources.GetObject("CopyAll_R.Image"), System.Drawing.Image)
        Me.CopyAll_R.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyAll_R.Name = "CopyAll_R"
        Me.CopyAll_R.Size = New System.Drawing.Size(28, 28)
        Me.CopyAll_R.Text = "Sayfayı Kopyala (sağ panel)"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 31)
        '
        'Print_R
        '
        Me.Print_R.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_R.Image = CType(resources.GetObject("Print_R.Image"), System.Drawing.Image)
        Me.Print_R.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print_R.Name = "Print_R"
        Me.Print_R.Size = New System.Drawing.Size(28, 28)
        Me.Print_R.Text = "Sağ Paneli Yazdır"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 31)
        '
        'RTabPage2
        '
        Me.RTabPage2.Controls.Add(Me.WebBrowserTodaysVerse)
        Me.RTabPage2.Controls.Add(Me.ToolStrip4)
        Me.RTabPage2.Location = New System.Drawing.Point(4, 22)
        Me.RTabPage2.Name = "RTabPage2"
        Me.RTabPage2.Size = New System.Drawing.Size(341, 294)
        Me.RTabPage2.TabIndex = 1
        Me.RTabPage2.Text = "Online Menüler"
        Me.RTabPage2.UseVisualStyleBackColor = True
        '
        'WebBrowserTodaysVerse
        '
        Me.WebBrowserTodaysVerse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowserTodaysVerse.Location = New System.Drawing.Point(0, 31)
        Me.WebBrowserTodaysVerse.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserTodaysVerse.Name = "WebBrowserTodaysVerse"
        Me.WebBrowserTodaysVerse.Size = New System.Drawing.Size(341, 263)
        Me.WebBrowserTodaysVerse.TabIndex = 2
        '
        'ToolStrip4
        '
        Me.ToolStrip4.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFacebook, Me.ToolStripSeparator10, Me.btn_Hme, Me.ToolStripSeparator13, Me.btnIhtar, Me.btn_FAQ, Me.btn_RSS, Me.ToolStripSeparator6, Me.btn_ContactUs, Me.ToolStripSeparator11, Me.VersionCheck, Me.ToolStripSeparator12, Me.ToolStripLabel1})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(341, 31)
        Me.ToolStrip4.TabIndex = 1
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'btnFacebook
        '
        Me.btnFacebook.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFacebook.Image = My.Resources.B24facebook
        Me.btnFacebook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFacebook.Name = "btnFacebook"
        Me.btnFacebook.Size = New System.Drawing.Size(28, 28)
        Me.btnFacebook.Text = "Facebook da QuranCompare"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 31)
        '
        'btn_Hme
        '
        Me.btn_Hme.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Hme.Image = My.Resources.B24Home
        Me.btn_Hme.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Hme.Name = "btn_Hme"
        Me.btn_Hme.Size = New System.Drawing.Size(28, 28)
        Me.btn_Hme.Text = "Web sitesine git"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 31)
        '
        'btnIhtar
        '
        Me.btnIhtar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnIhtar.Image = My.Resources.B24Abort
        Me.btnIhtar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnIhtar.Name = "btnIhtar"
        Me.btnIhtar.Size = New System.Drawing.Size(28, 28)
        Me.btnIhtar.Text = "İhtarlar"
        '
        'btn_FAQ
        '
        Me.btn_FAQ.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_FAQ.Image = My.Resources.B24Help
        Me.btn_FAQ.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_FAQ.Name = "btn_FAQ"
        Me.btn_FAQ.Size = New System.Drawing.Size(28, 28)
        Me.btn_FAQ.Text = "Sıkça Sorulan Sorular"
        Me.btn_FAQ.Visible = False
        '
        'btn_RSS
        '
        Me.btn_RSS.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_RSS.Image = My.Resources.B24RSS
        Me.btn_RSS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_RSS.Name = "btn_RSS"
        Me.btn_RSS.Size = New System.Drawing.Size(28, 28)
        Me.btn_RSS.Text = "Son Güncellemeler"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 31)
        '
        'btn_ContactUs
        '
        Me.btn_ContactUs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_ContactUs.Image = My.Resources.B24Email
        Me.btn_ContactUs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ContactUs.Name = "btn_ContactUs"
        Me.btn_ContactUs.Size = New System.Drawing.Size(28, 28)
        Me.btn_ContactUs.Text = "contact@quran-compare.example"
        Me.btn_ContactUs.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 31)
        '
        'VersionCheck
        '
        Me.VersionCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VersionCheck.Image = My.Resources.B24Senkron
        Me.VersionCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VersionCheck.Name = "VersionCheck"
        Me.VersionCheck.Size = New System.Drawing.Size(28, 28)
        Me.VersionCheck.Text = "Versiyon Kontrolü Yap"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(92, 13)
        Me.ToolStripLabel1.Text = "Versiyon 2.1 Beta"
        '
        'RTabPage3
        '
        Me.RTabPage3.Location = New System.Drawing.Point(4, 22)
        Me.RTabPage3.Name = "RTabPage3"
        Me.RTabPage3.Size = New System.Drawing.Size(341, 294)
        Me.RTabPage3.TabIndex = 2
        Me.RTabPage3.Text = "(+)"
        Me.RTabPage3.UseVisualStyleBackColor = True
        '
        'TOPToolStrip
        '
        Me.TOPToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.TOPToolStrip.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.TOPToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2})
        Me.TOPToolStrip.Location = New System.Drawing.Point(3, 24)
        Me.TOPToolStrip.Name = "TOPToolStrip"
        Me.TOPToolStrip.Size = New System.Drawing.Size(64, 55)
        Me.TOPToolStrip.TabIndex = 1
        Me.TOPToolStrip.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.ListView
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'LWebBrowser1SagMenu
        '
        Me.LWebBrowser1SagMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_Search, Me.ToolStripSeparator16, Me.TS_SelAll, Me.ToolStripSeparator24, Me.TS_Copy, Me.TS_CopyAll, Me.ToolStripSeparator22, Me.TS_Print, Me.ToolStripSeparator29, Me.YazdırToolStripMenuItem, Me.ToolStripSeparator23})
        Me.LWebBrowser1SagMenu.Name = "WebBrowser1Menu"
        Me.LWebBrowser1SagMenu.Size = New System.Drawing.Size(164, 166)
        '
        'TS_Search
        '
        Me.TS_Search.Image = My.Resources.A16Search
        Me.TS_Search.Name = "TS_Search"
        Me.TS_Search.Size = New System.Drawing.Size(163, 22)
        Me.TS_Search.Text = "Ara"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(160, 6)
        '
        'TS_SelAll
        '
        Me.TS_SelAll.Name = "TS_SelAll"
        Me.TS_SelAll.Size = New System.Drawing.Size(163, 22)
        Me.TS_SelAll.Text = "Tümünü seç"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(160, 6)
        '
        'TS_Copy
        '
        Me.TS_Copy.Image = CType(resources.GetObject("TS_Copy.Image"), System.Drawing.Image)
        Me.TS_Copy.Name = "TS_Copy"
        Me.TS_Copy.Size = New System.Drawing.Size(163, 22)
        Me.TS_Copy.Text = "Kopyala"
        '
        'TS_CopyAll
        '
        Me.TS_CopyAll.Image = My.Resources.CutAll
        Me.TS_CopyAll.Name = "TS_CopyAll"
        Me.TS_CopyAll.Size = New System.Drawing.Size(163, 22)
        Me.TS_CopyAll.Text = "Tümünü kopyala"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(160, 6)
        '
        'TS_Print
        '
        Me.TS_Print.Image = CType(resources.GetObject("TS_Print.Image"), System.Drawing.Image)
        Me.TS_Print.Name = "TS_Print"
        Me.TS_Print.Size = New System.Drawing.Size(163, 22)
        Me.TS_Print.Text = "Yazdır"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(160, 6)
        '
        'YazdırToolStripMenuItem
        '
        Me.YazdırToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_FS_20, Me.TS_FS_16, Me.TS_FS_12, Me.TS_FS_10, Me.TS_FS_8})
        Me.YazdırToolStripMenuItem.Name = "YazdırToolStripMenuItem"
        Me.YazdırToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.YazdırToolStripMenuItem.Text = "Yazı Boyutu"
        '
        'TS_FS_20
        '
        Me.TS_FS_20.Name = "TS_FS_20"
        Me.TS_FS_20.Size = New System.Drawing.Size(168, 22)
        Me.TS_FS_20.Text = "En büyük (20  pt)"
        '
        'TS_FS_16
        '
        Me.TS_FS_16.Name = "TS_FS_16"
        Me.TS_FS_16.Size = New System.Drawing.Size(168, 22)
        Me.TS_FS_16.Text = "Büyük (16 pt)"
        '
        'TS_FS_12
        '
        Me.TS_FS_12.Checked = True
        Me.TS_FS_12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TS_FS_12.Name = "TS_FS_12"
        Me.TS_FS_12.Size = New System.Drawing.Size(168, 22)
        Me.TS_FS_12.Text = "Orta (12 pt)"
        '
        'TS_FS_10
        '
        Me.TS_FS_10.Name = "TS_FS_10"
        Me.TS_FS_10.Size = New System.Drawing.Size(168, 22)
        Me.TS_FS_10.Text = "Küçük (10 pt)"
        '
        'TS_FS_8
        '
        Me.TS_FS_8.Name = "TS_FS_8"
        Me.TS_FS_8.Size = New System.Drawing.Size(168, 22)
        Me.TS_FS_8.Text = "En küçük (8 pt)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(160, 6)
        '
        'RWebBrowser1SagMenu
        '
        Me.RWebBrowser1SagMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TS_Search2, Me.ToolStripSeparator17, Me.TS_SelAll2, Me.ToolStripSeparator18, Me.TS_Copy2, Me.TS_CopyAll2, Me.ToolStripSeparator20, Me.TS_Print2, Me.ToolStripSeparator7})
        Me.RWebBrowser1SagMenu.Name = "WebBrowser1Menu"
        Me.RWebBrowser1SagMenu.Size = New System.Drawing.Size(164, 138)
        '
        'TS_Search2
        '
        Me.TS_Search2.Image = My.Resources.A16Search
        Me.TS_Search2.Name = "TS_Search2"
        Me.TS_Search2.Size = New System.Drawing.Size(163, 22)
        Me.TS_Search2.Text = "Ara"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(160, 6)
        '
        'TS_SelAll2
        '
        Me.TS_SelAll2.Name = "TS_SelAll2"
        Me.TS_SelAll2.Size = New System.Drawing.Size(163, 22)
        Me.TS_SelAll2.Text = "Tümünü seç"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(160, 6)
        '
        'TS_Copy2
        '
        Me.TS_Copy2.Image = CType(resources.GetObject("TS_Copy2.Image"), System.Drawing.Image)
        Me.TS_Copy2.Name = "TS_Copy2"
        Me.TS_Copy2.Size = New System.Drawing.Size(163, 22)
        Me.TS_Copy2.Text = "Kopyala"
        '
        'TS_CopyAll2
        '
        Me.TS_CopyAll2.Image = My.Resources.CutAll
        Me.TS_CopyAll2.Name = "TS_CopyAll2"
        Me.TS_CopyAll2.Size = New System.Drawing.Size(163, 22)
        Me.TS_CopyAll2.Text = "Tümünü kopyala"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(160, 6)
        '
        'TS_Print2
        '
        Me.TS_Print2.Image = CType(resources.GetObject("TS_Print2.Image"), System.Drawing.Image)
        Me.TS_Print2.Name = "TS_Print2"
        Me.TS_Print2.Size = New System.Drawing.Size(163, 22)
        Me.TS_Print2.Text = "Yazdır"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(160, 6)
        '
        'MealleriKiyaslaExplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 366)
        Me.Controls.Add(Me.ToolStripContainer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "MealleriKiyaslaExplorer"
        Me.Text = "Türkçe Kur'an Meallerini Kıyasla v2.1 Beta"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStripContainer.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer.ResumeLayout(False)
        Me.ToolStripContainer.PerformLayout()
        Me.SplitContainerL.Panel1.ResumeLayout(False)
        Me.SplitContainerL.Panel2.ResumeLayout(False)
        Me.SplitContainerL.ResumeLayout(False)
        Me.LeftTabControl.ResumeLayout(False)
        Me.LTabPage1.ResumeLayout(False)
        Me.LTabPage1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainerR.Panel1.ResumeLayout(False)
        Me.SplitContainerR.Panel2.ResumeLayout(False)
        Me.SplitContainerR.ResumeLayout(False)
        Me.TabControlC.ResumeLayout(False)
        Me.CenterTab0.ResumeLayout(False)
        Me.CenterTab0.PerformLayout()
        Me.ToolStripCTabSearch.ResumeLayout(False)
        Me.ToolStripCTabSearch.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.CenterTab1.ResumeLayout(False)
        Me.RightTabControl.ResumeLayout(False)
        Me.RTabPage1.ResumeLayout(False)
        Me.RTabPage1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.RTabPage2.ResumeLayout(False)
        Me.RTabPage2.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.TOPToolStrip.ResumeLayout(False)
        Me.TOPToolStrip.PerformLayout()
        Me.LWebBrowser1SagMenu.ResumeLayout(False)
        Me.RWebBrowser1SagMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerR As System.Windows.Forms.SplitContainer
    Friend WithEvents LeftTabControl As System.Windows.Forms.TabControl
    Friend WithEvents LTabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControlC As System.Windows.Forms.TabControl
    Friend WithEvents CenterTab1 As System.Windows.Forms.TabPage
    Friend WithEvents CenterTab0 As System.Windows.Forms.TabPage
    Friend WithEvents TreeViewTasavvuf As System.Windows.Forms.TreeView
    Friend WithEvents LeftWebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Print_L As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsOnceki As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSonraki As System.Windows.Forms.ToolStripButton
    Friend WithEvents TreeViewC As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripCTabSearch As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSearchAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents LWebBrowser1SagMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TS_Search As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_SelAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_CopyAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents YazdırToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_FS_20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_FS_16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_FS_12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_FS_10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_FS_8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RWebBrowser1SagMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TS_Search2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_SelAll2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_Copy2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TS_CopyAll2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TS_Print2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CopyAll_L As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RightTabControl As System.Windows.Forms.TabControl
    Friend WithEvents RTabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents RightWebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents CopyAll_R As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Print_R As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyAll_L2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAll_L2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Lbl_1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RTabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents OrderByChanger As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OrderByQuran As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrderByABC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WebBrowserTodaysVerse As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnFacebook As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn_Hme As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VersionCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnIhtar As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_FAQ As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_ContactUs As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_RSS As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SorunGidermeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConProb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOPToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RTabPage3 As System.Windows.Forms.TabPage
End Class
