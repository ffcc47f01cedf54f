Imports Dbi.WinControl.ExplorerBar

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleted Items", 1, 1)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drafts", 2, 2)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unread Mail", 4, 4)
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hold", 4, 4)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inbox (2)", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Junk Mail [1]", 5, 5)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Outbox", 6, 6)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sent Items", 7, 7)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search Folders", 8, 8)
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mailbox - John Doe", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Archive Folders", 9, 9)
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft Office Online", -2, -2)
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shortcuts", -2, -2, New System.Windows.Forms.TreeNode() {TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleted Items", 1, 1)
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Drafts", 2, 2)
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Unread Mail", 4, 4)
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hold", 4, 4)
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Inbox (2)", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Junk Mail [1]", 5, 5)
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Outbox", 6, 6)
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sent Items", 7, 7)
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Search Folders", 8, 8)
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mailbox - John Doe", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22})
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Archive Folders", 9, 9)
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Notes - JohnDoe@abc.com")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Notes-Archives")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("My Notes", New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode26})
        Dim DbiExplorerItem9 As Dbi.WinControl.ExplorerBar.dbiExplorerItem = New Dbi.WinControl.ExplorerBar.dbiExplorerItem()
        Dim DbiExplorerItem10 As Dbi.WinControl.ExplorerBar.dbiExplorerItem = New Dbi.WinControl.ExplorerBar.dbiExplorerItem()
        Dim DbiExplorerItem11 As Dbi.WinControl.ExplorerBar.dbiExplorerItem = New Dbi.WinControl.ExplorerBar.dbiExplorerItem()
        Label2 = New System.Windows.Forms.Label()
        TabControl1 = New System.Windows.Forms.TabControl()
        TabPage1 = New System.Windows.Forms.TabPage()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        DbiExplorerBarIntroOL = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        DbiExplorerListCalendar = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        DbiExplorerListContacts = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        Label23 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        RadioButton8 = New System.Windows.Forms.RadioButton()
        RadioButton9 = New System.Windows.Forms.RadioButton()
        RadioButton10 = New System.Windows.Forms.RadioButton()
        RadioButton6 = New System.Windows.Forms.RadioButton()
        RadioButton7 = New System.Windows.Forms.RadioButton()
        RadioButton5 = New System.Windows.Forms.RadioButton()
        RadioButton4 = New System.Windows.Forms.RadioButton()
        DbiExplorerListTasks = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        Label22 = New System.Windows.Forms.Label()
        RadioButton18 = New System.Windows.Forms.RadioButton()
        RadioButton19 = New System.Windows.Forms.RadioButton()
        RadioButton20 = New System.Windows.Forms.RadioButton()
        Label17 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        RadioButton11 = New System.Windows.Forms.RadioButton()
        RadioButton12 = New System.Windows.Forms.RadioButton()
        RadioButton13 = New System.Windows.Forms.RadioButton()
        RadioButton14 = New System.Windows.Forms.RadioButton()
        RadioButton15 = New System.Windows.Forms.RadioButton()
        RadioButton16 = New System.Windows.Forms.RadioButton()
        RadioButton17 = New System.Windows.Forms.RadioButton()
        DbiExplorerListShortcuts = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        TreeView2 = New System.Windows.Forms.TreeView()
        DbiExplorerListFolders = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        TreeView3 = New System.Windows.Forms.TreeView()
        DbiExplorerList14 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerList15 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerList16 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerList17 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerList18 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerListMail = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        TreeView1 = New System.Windows.Forms.TreeView()
        DbiExplorerListNotes = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        TreeView4 = New System.Windows.Forms.TreeView()
        imageListOutlook365 = New System.Windows.Forms.ImageList(components)
        imageListOutlook36516 = New System.Windows.Forms.ImageList(components)
        DbiExplorerBarIntroCP = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        DbiExplorerList3 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        DbiExplorerList4 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        ImageListControlPanelS = New System.Windows.Forms.ImageList(components)
        TabPage2 = New System.Windows.Forms.TabPage()
        PropertyGridExplorerBar = New System.Windows.Forms.PropertyGrid()
        DbiExplorerBarStyles = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        Label34 = New System.Windows.Forms.Label()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        optExpSidebar = New System.Windows.Forms.RadioButton()
        optExplNav = New System.Windows.Forms.RadioButton()
        optExplTool = New System.Windows.Forms.RadioButton()
        optExpOlice = New System.Windows.Forms.RadioButton()
        optExpBlue = New System.Windows.Forms.RadioButton()
        TabPage3 = New System.Windows.Forms.TabPage()
        Label6 = New System.Windows.Forms.Label()
        DbiExplorerBarFrames = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        DbiExplorerList1 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        Label7 = New System.Windows.Forms.Label()
        ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Button1 = New System.Windows.Forms.Button()
        ComboBox1 = New System.Windows.Forms.ComboBox()
        Label5 = New System.Windows.Forms.Label()
        TextBox1 = New System.Windows.Forms.TextBox()
        Label4 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DbiExplorerList2 = New Dbi.WinControl.ExplorerBar.dbiExplorerList()
        CheckBox2 = New System.Windows.Forms.CheckBox()
        CheckBox1 = New System.Windows.Forms.CheckBox()
        RadioButton3 = New System.Windows.Forms.RadioButton()
        RadioButton2 = New System.Windows.Forms.RadioButton()
        Label9 = New System.Windows.Forms.Label()
        RadioButton1 = New System.Windows.Forms.RadioButton()
        ImageListFrames = New System.Windows.Forms.ImageList(components)
        TabPage4 = New System.Windows.Forms.TabPage()
        Label38 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        PictureBoxDragMe = New System.Windows.Forms.PictureBox()
        ListBox1 = New System.Windows.Forms.ListBox()
        Label8 = New System.Windows.Forms.Label()
        DbiExplorerBarMCDO = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        ImageListMCDO = New System.Windows.Forms.ImageList(components)
        TabPage5 = New System.Windows.Forms.TabPage()
        Label49 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        PictureBox4 = New System.Windows.Forms.PictureBox()
        PictureBox3 = New System.Windows.Forms.PictureBox()
        PictureBox2 = New System.Windows.Forms.PictureBox()
        DbiExplorerBarMasking = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        picPiece4 = New System.Windows.Forms.PictureBox()
        picPiece3 = New System.Windows.Forms.PictureBox()
        picPiece2 = New System.Windows.Forms.PictureBox()
        picPiece1 = New System.Windows.Forms.PictureBox()
        picBot = New System.Windows.Forms.PictureBox()
        picTop = New System.Windows.Forms.PictureBox()
        ImageListOL20 = New System.Windows.Forms.ImageList(components)
        ImageListOL24 = New System.Windows.Forms.ImageList(components)
        ImageListOL26 = New System.Windows.Forms.ImageList(components)
        ImageListControlPanelL = New System.Windows.Forms.ImageList(components)
        btnClose = New System.Windows.Forms.Button()
        btnFeatures = New System.Windows.Forms.Button()
        imgItemsSmall = New System.Windows.Forms.ImageList(components)
        imgItemsLarge = New System.Windows.Forms.ImageList(components)
        imgListLarge = New System.Windows.Forms.ImageList(components)
        imgListSmall = New System.Windows.Forms.ImageList(components)
        imgEmpty = New System.Windows.Forms.ImageList(components)
        ImageListMask = New System.Windows.Forms.ImageList(components)
        ToolTipOL = New System.Windows.Forms.ToolTip(components)
        Label35 = New System.Windows.Forms.Label()
        ListBox2 = New System.Windows.Forms.ListBox()
        Label36 = New System.Windows.Forms.Label()
        DbiExplorerBar1 = New Dbi.WinControl.ExplorerBar.dbiExplorerBar()
        PictureBox1 = New System.Windows.Forms.PictureBox()
        Label50 = New System.Windows.Forms.Label()
        PictureBox5 = New System.Windows.Forms.PictureBox()
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        DbiExplorerBarIntroOL.SuspendLayout()
        DbiExplorerListCalendar.SuspendLayout()
        DbiExplorerListContacts.SuspendLayout()
        DbiExplorerListTasks.SuspendLayout()
        DbiExplorerListShortcuts.SuspendLayout()
        DbiExplorerListFolders.SuspendLayout()
        DbiExplorerListMail.SuspendLayout()
        DbiExplorerListNotes.SuspendLayout()
        DbiExplorerBarIntroCP.SuspendLayout()
        TabPage2.SuspendLayout()
        GroupBox1.SuspendLayout()
        TabPage3.SuspendLayout()
        DbiExplorerBarFrames.SuspendLayout()
        DbiExplorerList1.SuspendLayout()
        DbiExplorerList2.SuspendLayout()
        TabPage4.SuspendLayout()
        CType(PictureBoxDragMe, System.ComponentModel.ISupportInitialize).BeginInit()
        TabPage5.SuspendLayout()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picPiece4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picPiece3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picPiece2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picPiece1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picBot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(380, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(628, 118)
        Label2.TabIndex = 8
        Label2.Text = resources.GetString("Label2.Text")
        '
        'TabControl1
        '
        TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Location = New System.Drawing.Point(10, 122)
        TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(989, 558)
        TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        TabPage1.Controls.Add(Label13)
        TabPage1.Controls.Add(Label12)
        TabPage1.Controls.Add(Me.DbiExplorerBarIntroOL)
        TabPage1.Controls.Add(Me.DbiExplorerBarIntroCP)
        TabPage1.Location = New System.Drawing.Point(4, 27)
        TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage1.Size = New System.Drawing.Size(981, 527)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Introduction"
        TabPage1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(786, 123)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(151, 114)
        Label13.TabIndex = 3
        Label13.Text = "dbiExplorerBar in Navigation Style simulating the Microsoft Outlook TM navigation" &
    " bar."
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(275, 123)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(165, 107)
        Label12.TabIndex = 2
        Label12.Text = "dbiExplorerBar in Explorer Style simulating the Microsoft Control Panel explorer" &
    "."
        '
        'DbiExplorerBarIntroOL
        '
        Me.DbiExplorerBarIntroOL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.DbiExplorerBarIntroOL.ArrowAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiExplorerBarIntroOL.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ArrowStyle = Dbi.WinControl.ExplorerBar.enumArrowStyle.Flat
        Me.DbiExplorerBarIntroOL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.BorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBarIntroOL.BorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListCalendar)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListContacts)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListTasks)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListShortcuts)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListFolders)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerList14)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerList15)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerList16)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerList17)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerList18)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListMail)
        Me.DbiExplorerBarIntroOL.Controls.Add(Me.DbiExplorerListNotes)
        Me.DbiExplorerBarIntroOL.ControlType = Dbi.WinControl.ExplorerBar.enumControlType.ExplorerPJ
        Me.DbiExplorerBarIntroOL.FixedBars = 0
        Me.DbiExplorerBarIntroOL.ItemBackColor = System.Drawing.SystemColors.Control
        Me.DbiExplorerBarIntroOL.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.ItemBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ItemBorderColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(106, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ItemBorderColorSelect = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ItemFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        Me.DbiExplorerBarIntroOL.ItemFontOver = New System.Drawing.Font("Lucida Sans", 9.0!)
        Me.DbiExplorerBarIntroOL.ItemForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiExplorerBarIntroOL.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.ItemImages = Me.imageListOutlook365
        Me.DbiExplorerBarIntroOL.ItemSmallImages = Me.imageListOutlook36516
        Me.DbiExplorerBarIntroOL.ItemTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiExplorerBarIntroOL.ListBackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListBackColorOverTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListBackColorSelect = System.Drawing.Color.Lavender
        Me.DbiExplorerBarIntroOL.ListBackColorSelectTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListBackColorTo = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListBorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListBorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBarIntroOL.ListFillType = Dbi.enumFillType.Solid
        Me.DbiExplorerBarIntroOL.ListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarIntroOL.ListFontOver = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DbiExplorerBarIntroOL.ListForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListForeColorOver = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListForeColorSelect = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiExplorerBarIntroOL.ListHeight = 28
        Me.DbiExplorerBarIntroOL.ListImageOffset = New System.Drawing.Point(2, 0)
        Me.DbiExplorerBarIntroOL.ListImages = Me.imageListOutlook365
        Me.DbiExplorerBarIntroOL.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.Lists.AddRange(New Dbi.WinControl.ExplorerBar.dbiExplorerList() {Me.DbiExplorerListMail, Me.DbiExplorerListCalendar, Me.DbiExplorerListContacts, Me.DbiExplorerListTasks, Me.DbiExplorerListNotes, Me.DbiExplorerListShortcuts, Me.DbiExplorerListFolders})
        Me.DbiExplorerBarIntroOL.ListSmallImages = Me.imageListOutlook36516
        Me.DbiExplorerBarIntroOL.Location = New System.Drawing.Point(486, 8)
        Me.DbiExplorerBarIntroOL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarIntroOL.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroOL.Name = "DbiExplorerBarIntroOL"
        Me.DbiExplorerBarIntroOL.NavButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.DbiExplorerBarIntroOL.NavButtonBackColorTo = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.NavButtonBorderColor = System.Drawing.SystemColors.ControlDark
        Me.DbiExplorerBarIntroOL.NavButtonBorderType = Dbi.enumBorderType.Button
        Me.DbiExplorerBarIntroOL.NavButtonSize = 17
        Me.DbiExplorerBarIntroOL.Size = New System.Drawing.Size(244, 505)
        Me.DbiExplorerBarIntroOL.SplitterBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.SplitterBackColorTo = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarIntroOL.SplitterBarHeight = 2
        Me.DbiExplorerBarIntroOL.SplitterBarLocked = True
        Me.DbiExplorerBarIntroOL.TabIndex = 1
        '
        'DbiExplorerListCalendar
        '
        Me.DbiExplorerListCalendar.AutoScroll = True
        Me.DbiExplorerListCalendar.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListCalendar.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListCalendar.Controls.Add(MonthCalendar1)
        Me.DbiExplorerListCalendar.Controls.Add(Label18)
        Me.DbiExplorerListCalendar.Controls.Add(Label19)
        Me.DbiExplorerListCalendar.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListCalendar.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListCalendar.ImageIndex = 1
        Me.DbiExplorerListCalendar.ImageSmallIndex = 1
        Me.DbiExplorerListCalendar.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListCalendar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListCalendar.Name = "DbiExplorerListCalendar"
        Me.DbiExplorerListCalendar.Panel = True
        Me.DbiExplorerListCalendar.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListCalendar.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListCalendar.TabIndex = 2
        Me.DbiExplorerListCalendar.Title = "Calendar"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.CalendarDimensions = New System.Drawing.Size(1, 2)
        Me.MonthCalendar1.Location = New System.Drawing.Point(8, 9)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 22
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label18.Location = New System.Drawing.Point(19, 443)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(110, 13)
        Label18.TabIndex = 21
        Label18.Text = "Share My Calendar..."
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label19.Location = New System.Drawing.Point(19, 412)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(137, 13)
        Label19.TabIndex = 20
        Label19.Text = "Open a Shared Calendar..."
        '
        'DbiExplorerListContacts
        '
        Me.DbiExplorerListContacts.AutoScroll = True
        Me.DbiExplorerListContacts.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListContacts.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListContacts.Controls.Add(Label23)
        Me.DbiExplorerListContacts.Controls.Add(Label16)
        Me.DbiExplorerListContacts.Controls.Add(Label15)
        Me.DbiExplorerListContacts.Controls.Add(Label14)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton8)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton9)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton10)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton6)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton7)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton5)
        Me.DbiExplorerListContacts.Controls.Add(RadioButton4)
        Me.DbiExplorerListContacts.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListContacts.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListContacts.ImageIndex = 2
        Me.DbiExplorerListContacts.ImageSmallIndex = 2
        Me.DbiExplorerListContacts.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListContacts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListContacts.Name = "DbiExplorerListContacts"
        Me.DbiExplorerListContacts.Panel = True
        Me.DbiExplorerListContacts.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListContacts.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListContacts.TabIndex = 3
        Me.DbiExplorerListContacts.Title = "Contacts"
        '
        'Label23
        '
        Label23.BackColor = System.Drawing.Color.LightSkyBlue
        Label23.Location = New System.Drawing.Point(5, 235)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(232, 3)
        Label23.TabIndex = 34
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label16.Location = New System.Drawing.Point(18, 320)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(93, 13)
        Label16.TabIndex = 19
        Label16.Text = "Customize View..."
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label15.Location = New System.Drawing.Point(18, 298)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(110, 13)
        Label15.TabIndex = 18
        Label15.Text = "Share My Contacts..."
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label14.Location = New System.Drawing.Point(18, 275)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(128, 13)
        Label14.TabIndex = 17
        Label14.Text = "Open Shared Contacts..."
        '
        'RadioButton8
        '
        RadioButton8.AutoSize = True
        RadioButton8.Location = New System.Drawing.Point(21, 174)
        RadioButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton8.Name = "RadioButton8"
        RadioButton8.Size = New System.Drawing.Size(108, 17)
        RadioButton8.TabIndex = 16
        RadioButton8.Text = "By Follow-up Flag"
        RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        RadioButton9.AutoSize = True
        RadioButton9.Location = New System.Drawing.Point(21, 147)
        RadioButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton9.Name = "RadioButton9"
        RadioButton9.Size = New System.Drawing.Size(81, 17)
        RadioButton9.TabIndex = 15
        RadioButton9.Text = "By Location"
        RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        RadioButton10.AutoSize = True
        RadioButton10.Location = New System.Drawing.Point(21, 118)
        RadioButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton10.Name = "RadioButton10"
        RadioButton10.Size = New System.Drawing.Size(84, 17)
        RadioButton10.TabIndex = 14
        RadioButton10.Text = "By Company"
        RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        RadioButton6.AutoSize = True
        RadioButton6.Location = New System.Drawing.Point(21, 91)
        RadioButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton6.Name = "RadioButton6"
        RadioButton6.Size = New System.Drawing.Size(82, 17)
        RadioButton6.TabIndex = 13
        RadioButton6.Text = "By Category"
        RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        RadioButton7.AutoSize = True
        RadioButton7.Location = New System.Drawing.Point(21, 63)
        RadioButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton7.Name = "RadioButton7"
        RadioButton7.Size = New System.Drawing.Size(75, 17)
        RadioButton7.TabIndex = 12
        RadioButton7.Text = "Phone List"
        RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        RadioButton5.AutoSize = True
        RadioButton5.Location = New System.Drawing.Point(21, 36)
        RadioButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton5.Name = "RadioButton5"
        RadioButton5.Size = New System.Drawing.Size(135, 17)
        RadioButton5.TabIndex = 11
        RadioButton5.Text = "Detailed Address Cards"
        RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        RadioButton4.AutoSize = True
        RadioButton4.Checked = True
        RadioButton4.Location = New System.Drawing.Point(21, 9)
        RadioButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton4.Name = "RadioButton4"
        RadioButton4.Size = New System.Drawing.Size(93, 17)
        RadioButton4.TabIndex = 10
        RadioButton4.TabStop = True
        RadioButton4.Text = "Address Cards"
        RadioButton4.UseVisualStyleBackColor = True
        '
        'DbiExplorerListTasks
        '
        Me.DbiExplorerListTasks.AutoScroll = True
        Me.DbiExplorerListTasks.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListTasks.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListTasks.Controls.Add(Label22)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton18)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton19)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton20)
        Me.DbiExplorerListTasks.Controls.Add(Label17)
        Me.DbiExplorerListTasks.Controls.Add(Label20)
        Me.DbiExplorerListTasks.Controls.Add(Label21)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton11)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton12)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton13)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton14)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton15)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton16)
        Me.DbiExplorerListTasks.Controls.Add(RadioButton17)
        Me.DbiExplorerListTasks.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListTasks.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListTasks.ImageIndex = 3
        Me.DbiExplorerListTasks.ImageSmallIndex = 3
        Me.DbiExplorerListTasks.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListTasks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListTasks.Name = "DbiExplorerListTasks"
        Me.DbiExplorerListTasks.Panel = True
        Me.DbiExplorerListTasks.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListTasks.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListTasks.TabIndex = 5
        Me.DbiExplorerListTasks.Title = "Tasks"
        '
        'Label22
        '
        Label22.BackColor = System.Drawing.Color.LightSkyBlue
        Label22.Location = New System.Drawing.Point(5, 280)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(232, 3)
        Label22.TabIndex = 33
        '
        'RadioButton18
        '
        RadioButton18.AutoSize = True
        RadioButton18.Location = New System.Drawing.Point(17, 248)
        RadioButton18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton18.Name = "RadioButton18"
        RadioButton18.Size = New System.Drawing.Size(79, 17)
        RadioButton18.TabIndex = 32
        RadioButton18.Text = "Assignment"
        RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        RadioButton19.AutoSize = True
        RadioButton19.Location = New System.Drawing.Point(17, 222)
        RadioButton19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton19.Name = "RadioButton19"
        RadioButton19.Size = New System.Drawing.Size(82, 17)
        RadioButton19.TabIndex = 31
        RadioButton19.Text = "By Category"
        RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        RadioButton20.AutoSize = True
        RadioButton20.Location = New System.Drawing.Point(17, 195)
        RadioButton20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton20.Name = "RadioButton20"
        RadioButton20.Size = New System.Drawing.Size(98, 17)
        RadioButton20.TabIndex = 30
        RadioButton20.Text = "Overdue Tasks"
        RadioButton20.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label17.Location = New System.Drawing.Point(22, 339)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(93, 13)
        Label17.TabIndex = 29
        Label17.Text = "Customize View..."
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label20.Location = New System.Drawing.Point(22, 315)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(94, 13)
        Label20.TabIndex = 28
        Label20.Text = "Share My Tasks..."
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label21.Location = New System.Drawing.Point(22, 292)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(112, 13)
        Label21.TabIndex = 27
        Label21.Text = "Open Shared Tasks..."
        '
        'RadioButton11
        '
        RadioButton11.AutoSize = True
        RadioButton11.Location = New System.Drawing.Point(17, 168)
        RadioButton11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton11.Name = "RadioButton11"
        RadioButton11.Size = New System.Drawing.Size(79, 17)
        RadioButton11.TabIndex = 26
        RadioButton11.Text = "Assignment"
        RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        RadioButton12.AutoSize = True
        RadioButton12.Location = New System.Drawing.Point(17, 141)
        RadioButton12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton12.Name = "RadioButton12"
        RadioButton12.Size = New System.Drawing.Size(82, 17)
        RadioButton12.TabIndex = 25
        RadioButton12.Text = "By Category"
        RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        RadioButton13.AutoSize = True
        RadioButton13.Location = New System.Drawing.Point(17, 116)
        RadioButton13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton13.Name = "RadioButton13"
        RadioButton13.Size = New System.Drawing.Size(98, 17)
        RadioButton13.TabIndex = 24
        RadioButton13.Text = "Overdue Tasks"
        RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        RadioButton14.AutoSize = True
        RadioButton14.Location = New System.Drawing.Point(17, 89)
        RadioButton14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton14.Name = "RadioButton14"
        RadioButton14.Size = New System.Drawing.Size(108, 17)
        RadioButton14.TabIndex = 23
        RadioButton14.Text = "Next Seven Days"
        RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        RadioButton15.AutoSize = True
        RadioButton15.Location = New System.Drawing.Point(17, 63)
        RadioButton15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton15.Name = "RadioButton15"
        RadioButton15.Size = New System.Drawing.Size(87, 17)
        RadioButton15.TabIndex = 22
        RadioButton15.Text = "Active Tasks"
        RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        RadioButton16.AutoSize = True
        RadioButton16.Location = New System.Drawing.Point(17, 36)
        RadioButton16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton16.Name = "RadioButton16"
        RadioButton16.Size = New System.Drawing.Size(83, 17)
        RadioButton16.TabIndex = 21
        RadioButton16.Text = "Detailed List"
        RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        RadioButton17.AutoSize = True
        RadioButton17.Checked = True
        RadioButton17.Location = New System.Drawing.Point(17, 9)
        RadioButton17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton17.Name = "RadioButton17"
        RadioButton17.Size = New System.Drawing.Size(75, 17)
        RadioButton17.TabIndex = 20
        RadioButton17.TabStop = True
        RadioButton17.Text = "Simple List"
        RadioButton17.UseVisualStyleBackColor = True
        '
        'DbiExplorerListShortcuts
        '
        Me.DbiExplorerListShortcuts.AutoScroll = True
        Me.DbiExplorerListShortcuts.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListShortcuts.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListShortcuts.Controls.Add(Label28)
        Me.DbiExplorerListShortcuts.Controls.Add(Label29)
        Me.DbiExplorerListShortcuts.Controls.Add(Label30)
        Me.DbiExplorerListShortcuts.Controls.Add(TreeView2)
        Me.DbiExplorerListShortcuts.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListShortcuts.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListShortcuts.ImageIndex = 5
        Me.DbiExplorerListShortcuts.ImageSmallIndex = 5
        Me.DbiExplorerListShortcuts.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListShortcuts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListShortcuts.Name = "DbiExplorerListShortcuts"
        Me.DbiExplorerListShortcuts.Panel = True
        Me.DbiExplorerListShortcuts.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListShortcuts.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListShortcuts.TabIndex = 8
        Me.DbiExplorerListShortcuts.Title = "Folder List"
        '
        'Label28
        '
        Label28.BackColor = System.Drawing.Color.LightSkyBlue
        Label28.Location = New System.Drawing.Point(8, 242)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(228, 3)
        Label28.TabIndex = 46
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label29.Location = New System.Drawing.Point(25, 273)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(126, 13)
        Label29.TabIndex = 45
        Label29.Text = "Data File Management..."
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label30.Location = New System.Drawing.Point(25, 249)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(76, 13)
        Label30.TabIndex = 44
        Label30.Text = "Folder Sizes..."
        '
        'TreeView2
        '
        TreeView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TreeView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        TreeView2.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeView2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        TreeView2.ItemHeight = 18
        TreeView2.Location = New System.Drawing.Point(3, 0)
        TreeView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TreeView2.Name = "TreeView2"
        TreeNode1.ImageIndex = 1
        TreeNode1.Name = "Node0"
        TreeNode1.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode1.SelectedImageIndex = 1
        TreeNode1.Text = "Deleted Items"
        TreeNode2.ImageIndex = 2
        TreeNode2.Name = "Node1"
        TreeNode2.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode2.SelectedImageIndex = 2
        TreeNode2.Text = "Drafts"
        TreeNode3.ImageIndex = 4
        TreeNode3.Name = "Node2"
        TreeNode3.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode3.SelectedImageIndex = 4
        TreeNode3.Text = "Unread Mail"
        TreeNode4.ImageIndex = 4
        TreeNode4.Name = "Node3"
        TreeNode4.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode4.SelectedImageIndex = 4
        TreeNode4.Text = "Hold"
        TreeNode5.ImageIndex = 3
        TreeNode5.Name = "Node1"
        TreeNode5.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode5.SelectedImageIndex = 3
        TreeNode5.Text = "Inbox (2)"
        TreeNode6.ImageIndex = 5
        TreeNode6.Name = "Node2"
        TreeNode6.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode6.SelectedImageIndex = 5
        TreeNode6.Text = "Junk Mail [1]"
        TreeNode7.ImageIndex = 6
        TreeNode7.Name = "Node3"
        TreeNode7.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode7.SelectedImageIndex = 6
        TreeNode7.Text = "Outbox"
        TreeNode8.ImageIndex = 7
        TreeNode8.Name = "Node4"
        TreeNode8.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode8.SelectedImageIndex = 7
        TreeNode8.Text = "Sent Items"
        TreeNode9.ImageIndex = 8
        TreeNode9.Name = "Node5"
        TreeNode9.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode9.SelectedImageIndex = 8
        TreeNode9.Text = "Search Folders"
        TreeNode10.ImageIndex = 0
        TreeNode10.Name = "Node0"
        TreeNode10.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode10.SelectedImageIndex = 0
        TreeNode10.Text = "Mailbox - John Doe"
        TreeNode11.ImageIndex = 9
        TreeNode11.Name = "Node6"
        TreeNode11.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode11.SelectedImageIndex = 9
        TreeNode11.Text = "Archive Folders"
        TreeView2.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11})
        TreeView2.ShowLines = False
        TreeView2.ShowPlusMinus = False
        TreeView2.ShowRootLines = False
        TreeView2.Size = New System.Drawing.Size(3285, 3756)
        TreeView2.TabIndex = 2
        '
        'DbiExplorerListFolders
        '
        Me.DbiExplorerListFolders.AutoScroll = True
        Me.DbiExplorerListFolders.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListFolders.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListFolders.Controls.Add(Label31)
        Me.DbiExplorerListFolders.Controls.Add(Label32)
        Me.DbiExplorerListFolders.Controls.Add(Label33)
        Me.DbiExplorerListFolders.Controls.Add(TreeView3)
        Me.DbiExplorerListFolders.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListFolders.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListFolders.ImageIndex = 6
        Me.DbiExplorerListFolders.ImageSmallIndex = 6
        Me.DbiExplorerListFolders.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListFolders.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListFolders.Name = "DbiExplorerListFolders"
        Me.DbiExplorerListFolders.Panel = True
        Me.DbiExplorerListFolders.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListFolders.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListFolders.TabIndex = 9
        Me.DbiExplorerListFolders.Title = "Shortcuts"
        '
        'Label31
        '
        Label31.BackColor = System.Drawing.Color.LightSkyBlue
        Label31.Location = New System.Drawing.Point(2, 96)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(238, 3)
        Label31.TabIndex = 50
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label32.Location = New System.Drawing.Point(27, 127)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(106, 13)
        Label32.TabIndex = 49
        Label32.Text = "Add New Shortcut..."
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.FlatStyle = System.Windows.Forms.FlatStyle.System
        Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label33.Location = New System.Drawing.Point(27, 104)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(94, 13)
        Label33.TabIndex = 48
        Label33.Text = "Add New Group..."
        '
        'TreeView3
        '
        TreeView3.BorderStyle = System.Windows.Forms.BorderStyle.None
        TreeView3.Font = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeView3.ItemHeight = 18
        TreeView3.Location = New System.Drawing.Point(6, 8)
        TreeView3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TreeView3.Name = "TreeView3"
        TreeNode12.ImageIndex = -2
        TreeNode12.Name = "Node0"
        TreeNode12.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode12.SelectedImageIndex = -2
        TreeNode12.Text = "Microsoft Office Online"
        TreeNode13.ImageIndex = -2
        TreeNode13.Name = "Node0"
        TreeNode13.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode13.SelectedImageIndex = -2
        TreeNode13.Text = "Shortcuts"
        TreeView3.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode13})
        TreeView3.ShowLines = False
        TreeView3.ShowPlusMinus = False
        TreeView3.ShowRootLines = False
        TreeView3.Size = New System.Drawing.Size(210, 71)
        TreeView3.TabIndex = 47
        '
        'DbiExplorerList14
        '
        Me.DbiExplorerList14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerList14.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList14.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList14.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList14.ImageIndex = 2
        Me.DbiExplorerList14.ImageSmallIndex = 2
        Me.DbiExplorerList14.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList14.Name = "DbiExplorerList14"
        Me.DbiExplorerList14.Panel = True
        Me.DbiExplorerList14.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList14.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerList14.TabIndex = 13
        Me.DbiExplorerList14.Title = "Contacts"
        '
        'DbiExplorerList15
        '
        Me.DbiExplorerList15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerList15.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList15.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList15.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList15.ImageIndex = 3
        Me.DbiExplorerList15.ImageSmallIndex = 3
        Me.DbiExplorerList15.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList15.Name = "DbiExplorerList15"
        Me.DbiExplorerList15.Panel = True
        Me.DbiExplorerList15.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList15.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerList15.TabIndex = 14
        Me.DbiExplorerList15.Title = "Tasks"
        '
        'DbiExplorerList16
        '
        Me.DbiExplorerList16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerList16.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList16.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList16.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList16.ImageIndex = 4
        Me.DbiExplorerList16.ImageSmallIndex = 4
        Me.DbiExplorerList16.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList16.Name = "DbiExplorerList16"
        Me.DbiExplorerList16.Panel = True
        Me.DbiExplorerList16.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList16.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerList16.TabIndex = 15
        Me.DbiExplorerList16.Title = "Notes"
        '
        'DbiExplorerList17
        '
        Me.DbiExplorerList17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerList17.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList17.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList17.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList17.ImageIndex = 5
        Me.DbiExplorerList17.ImageSmallIndex = 5
        Me.DbiExplorerList17.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList17.Name = "DbiExplorerList17"
        Me.DbiExplorerList17.Panel = True
        Me.DbiExplorerList17.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList17.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerList17.TabIndex = 16
        Me.DbiExplorerList17.Title = "Folder List"
        '
        'DbiExplorerList18
        '
        Me.DbiExplorerList18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerList18.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList18.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList18.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList18.ImageIndex = 6
        Me.DbiExplorerList18.ImageSmallIndex = 6
        Me.DbiExplorerList18.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList18.Name = "DbiExplorerList18"
        Me.DbiExplorerList18.Panel = True
        Me.DbiExplorerList18.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList18.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerList18.TabIndex = 17
        Me.DbiExplorerList18.Title = "Shortcuts"
        '
        'DbiExplorerListMail
        '
        Me.DbiExplorerListMail.AutoScroll = True
        Me.DbiExplorerListMail.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListMail.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListMail.Controls.Add(TreeView1)
        Me.DbiExplorerListMail.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListMail.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListMail.ImageIndex = 7
        Me.DbiExplorerListMail.ImageSmallIndex = 7
        Me.DbiExplorerListMail.Location = New System.Drawing.Point(1, 1)
        Me.DbiExplorerListMail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerListMail.Name = "DbiExplorerListMail"
        Me.DbiExplorerListMail.Panel = True
        Me.DbiExplorerListMail.Size = New System.Drawing.Size(242, 473)
        Me.DbiExplorerListMail.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListMail.TabIndex = 1
        Me.DbiExplorerListMail.Title = "Mail"
        '
        'TreeView1
        '
        TreeView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        TreeView1.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        TreeView1.ItemHeight = 18
        TreeView1.Location = New System.Drawing.Point(2, 2)
        TreeView1.Margin = New System.Windows.Forms.Padding(10)
        TreeView1.Name = "TreeView1"
        TreeNode14.ImageIndex = 1
        TreeNode14.Name = "Node0"
        TreeNode14.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode14.SelectedImageIndex = 1
        TreeNode14.Text = "Deleted Items"
        TreeNode15.ImageIndex = 2
        TreeNode15.Name = "Node1"
        TreeNode15.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode15.SelectedImageIndex = 2
        TreeNode15.Text = "Drafts"
        TreeNode16.ImageIndex = 4
        TreeNode16.Name = "Node2"
        TreeNode16.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode16.SelectedImageIndex = 4
        TreeNode16.Text = "Unread Mail"
        TreeNode17.ImageIndex = 4
        TreeNode17.Name = "Node3"
        TreeNode17.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode17.SelectedImageIndex = 4
        TreeNode17.Text = "Hold"
        TreeNode18.ImageIndex = 3
        TreeNode18.Name = "Node1"
        TreeNode18.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode18.SelectedImageIndex = 3
        TreeNode18.Text = "Inbox (2)"
        TreeNode19.ImageIndex = 5
        TreeNode19.Name = "Node2"
        TreeNode19.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode19.SelectedImageIndex = 5
        TreeNode19.Text = "Junk Mail [1]"
        TreeNode20.ImageIndex = 6
        TreeNode20.Name = "Node3"
        TreeNode20.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode20.SelectedImageIndex = 6
        TreeNode20.Text = "Outbox"
        TreeNode21.ImageIndex = 7
        TreeNode21.Name = "Node4"
        TreeNode21.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode21.SelectedImageIndex = 7
        TreeNode21.Text = "Sent Items"
        TreeNode22.ImageIndex = 8
        TreeNode22.Name = "Node5"
        TreeNode22.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode22.SelectedImageIndex = 8
        TreeNode22.Text = "Search Folders"
        TreeNode23.ImageIndex = 0
        TreeNode23.Name = "Node0"
        TreeNode23.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode23.SelectedImageIndex = 0
        TreeNode23.Text = "Mailbox - John Doe"
        TreeNode24.ImageIndex = 9
        TreeNode24.Name = "Node6"
        TreeNode24.NodeFont = New System.Drawing.Font("Lucida Sans", 9.0!)
        TreeNode24.SelectedImageIndex = 9
        TreeNode24.Text = "Archive Folders"
        TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24})
        TreeView1.ShowLines = False
        TreeView1.ShowPlusMinus = False
        TreeView1.ShowRootLines = False
        TreeView1.Size = New System.Drawing.Size(237, 470)
        TreeView1.TabIndex = 1
        '
        'DbiExplorerListNotes
        '
        Me.DbiExplorerListNotes.AutoScroll = True
        Me.DbiExplorerListNotes.BackColor = System.Drawing.Color.White
        Me.DbiExplorerListNotes.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerListNotes.Controls.Add(TreeView4)
        Me.DbiExplorerListNotes.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerListNotes.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerListNotes.ImageIndex = 4
        Me.DbiExplorerListNotes.ImageSmallIndex = 4
        Me.DbiExplorerListNotes.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerListNotes.Name = "DbiExplorerListNotes"
        Me.DbiExplorerListNotes.Panel = True
        Me.DbiExplorerListNotes.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerListNotes.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsMinimum
        Me.DbiExplorerListNotes.TabIndex = 19
        Me.DbiExplorerListNotes.Title = "Notes"
        '
        'TreeView4
        '
        TreeView4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TreeView4.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeView4.Location = New System.Drawing.Point(4, 8)
        TreeView4.Name = "TreeView4"
        TreeNode25.Name = "Node1"
        TreeNode25.Text = "Notes - JohnDoe@abc.com"
        TreeNode26.Name = "Node2"
        TreeNode26.Text = "Notes-Archives"
        TreeNode27.Name = "Node0"
        TreeNode27.Text = "My Notes"
        TreeView4.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode27})
        TreeView4.ShowLines = False
        TreeView4.ShowPlusMinus = False
        TreeView4.ShowRootLines = False
        TreeView4.Size = New System.Drawing.Size(0, 0)
        TreeView4.TabIndex = 23
        '
        'imageListOutlook365
        '
        Me.imageListOutlook365.ImageStream = CType(resources.GetObject("imageListOutlook365.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageListOutlook365.TransparentColor = System.Drawing.Color.Transparent
        Me.imageListOutlook365.Images.SetKeyName(0, "Mail365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(1, "Calendar365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(2, "Contacts365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(3, "Tasks365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(4, "Notes365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(5, "Folders365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(6, "Shortcuts365-White.ico")
        Me.imageListOutlook365.Images.SetKeyName(7, "Mail365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(8, "Calendar365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(9, "Contacts365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(10, "Tasks365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(11, "Notes365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(12, "Folders365-Blue.ico")
        Me.imageListOutlook365.Images.SetKeyName(13, "Shortcuts365-Blue2.ico")
        '
        'imageListOutlook36516
        '
        Me.imageListOutlook36516.ImageStream = CType(resources.GetObject("imageListOutlook36516.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageListOutlook36516.TransparentColor = System.Drawing.Color.Transparent
        Me.imageListOutlook36516.Images.SetKeyName(0, "Mail365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(1, "Calendar365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(2, "Contacts365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(3, "Tasks365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(4, "Notes365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(5, "Folders365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(6, "Shortcuts365-White.ico")
        Me.imageListOutlook36516.Images.SetKeyName(7, "Mail365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(8, "Calendar365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(9, "Contacts365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(10, "Tasks365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(11, "Notes365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(12, "Folders365-Blue.ico")
        Me.imageListOutlook36516.Images.SetKeyName(13, "Shortcuts365-Blue2.ico")
        '
        'DbiExplorerBarIntroCP
        '
        Me.DbiExplorerBarIntroCP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DbiExplorerBarIntroCP.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiExplorerBarIntroCP.BackColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiExplorerBarIntroCP.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.Controls.Add(Me.DbiExplorerList3)
        Me.DbiExplorerBarIntroCP.Controls.Add(Me.DbiExplorerList4)
        Me.DbiExplorerBarIntroCP.ItemBackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ItemFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarIntroCP.ItemFontOver = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarIntroCP.ItemForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ItemForeColorOver = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ItemHeightOffset = 17
        Me.DbiExplorerBarIntroCP.ItemImages = Me.ImageListControlPanelS
        Me.DbiExplorerBarIntroCP.ListBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListBackColorTo = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ListFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarIntroCP.ListFontOver = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarIntroCP.ListForeColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiExplorerBarIntroCP.ListForeColorOver = System.Drawing.Color.DarkKhaki
        Me.DbiExplorerBarIntroCP.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListImages = Me.ImageListControlPanelS
        Me.DbiExplorerBarIntroCP.ListLeftNotch = 3
        Me.DbiExplorerBarIntroCP.ListMargin = 14
        Me.DbiExplorerBarIntroCP.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.ListRightNotch = 3
        Me.DbiExplorerBarIntroCP.Lists.AddRange(New Dbi.WinControl.ExplorerBar.dbiExplorerList() {Me.DbiExplorerList3, Me.DbiExplorerList4})
        Me.DbiExplorerBarIntroCP.Location = New System.Drawing.Point(7, 8)
        Me.DbiExplorerBarIntroCP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarIntroCP.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarIntroCP.Name = "DbiExplorerBarIntroCP"
        Me.DbiExplorerBarIntroCP.Size = New System.Drawing.Size(229, 505)
        Me.DbiExplorerBarIntroCP.TabIndex = 0
        '
        'DbiExplorerList3
        '
        Me.DbiExplorerList3.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.DbiExplorerList3.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.DbiExplorerList3.FillType = Dbi.enumFillType.HorGradiant
        Me.DbiExplorerList3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerList3.FontOver = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerList3.ForeColor = System.Drawing.Color.White
        Me.DbiExplorerList3.ForeColorOver = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.DbiExplorerList3.ImageIndex = 0
        DbiExplorerItem9.BackColor = System.Drawing.Color.Empty
        DbiExplorerItem9.BackColorTo = System.Drawing.Color.Empty
        DbiExplorerItem9.ForeColor = System.Drawing.Color.Empty
        DbiExplorerItem9.ForeColorOver = System.Drawing.Color.Empty
        DbiExplorerItem9.ImageIndex = 0
        DbiExplorerItem9.Text = "Switch to Classic View"
        Me.DbiExplorerList3.Items.Add(DbiExplorerItem9)
        Me.DbiExplorerList3.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList3.Name = "DbiExplorerList3"
        Me.DbiExplorerList3.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList3.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsOpen
        Me.DbiExplorerList3.TabIndex = 1
        Me.DbiExplorerList3.Title = "Control Panel"
        '
        'DbiExplorerList4
        '
        Me.DbiExplorerList4.BackColor = System.Drawing.Color.Empty
        Me.DbiExplorerList4.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList4.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerList4.ForeColor = System.Drawing.Color.Olive
        Me.DbiExplorerList4.ForeColorOver = System.Drawing.Color.Empty
        DbiExplorerItem10.BackColor = System.Drawing.Color.Empty
        DbiExplorerItem10.BackColorTo = System.Drawing.Color.Empty
        DbiExplorerItem10.ForeColor = System.Drawing.Color.Empty
        DbiExplorerItem10.ForeColorOver = System.Drawing.Color.Empty
        DbiExplorerItem10.ImageIndex = 1
        DbiExplorerItem10.Text = "Windows Update"
        DbiExplorerItem11.BackColor = System.Drawing.Color.Empty
        DbiExplorerItem11.BackColorTo = System.Drawing.Color.Empty
        DbiExplorerItem11.ForeColor = System.Drawing.Color.Empty
        DbiExplorerItem11.ForeColorOver = System.Drawing.Color.Empty
        DbiExplorerItem11.ImageIndex = 2
        DbiExplorerItem11.Text = "Help and Support"
        Me.DbiExplorerList4.Items.Add(DbiExplorerItem10)
        Me.DbiExplorerList4.Items.Add(DbiExplorerItem11)
        Me.DbiExplorerList4.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerList4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList4.Name = "DbiExplorerList4"
        Me.DbiExplorerList4.Size = New System.Drawing.Size(1, 1)
        Me.DbiExplorerList4.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsOpen
        Me.DbiExplorerList4.TabIndex = 2
        Me.DbiExplorerList4.Title = "See Also"
        '
        'ImageListControlPanelS
        '
        Me.ImageListControlPanelS.ImageStream = CType(resources.GetObject("ImageListControlPanelS.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListControlPanelS.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageListControlPanelS.Images.SetKeyName(0, "XP0.ico")
        Me.ImageListControlPanelS.Images.SetKeyName(1, "XP2.ico")
        Me.ImageListControlPanelS.Images.SetKeyName(2, "XP1.ico")
        '
        'TabPage2
        '
        TabPage2.Controls.Add(PropertyGridExplorerBar)
        TabPage2.Controls.Add(Label34)
        TabPage2.Controls.Add(Me.DbiExplorerBarStyles)
        TabPage2.Controls.Add(Me.GroupBox1)
        TabPage2.Location = New System.Drawing.Point(4, 27)
        TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage2.Size = New System.Drawing.Size(981, 527)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Styles/Property Grid"
        TabPage2.UseVisualStyleBackColor = True
        '
        'PropertyGridExplorerBar
        '
        PropertyGridExplorerBar.Location = New System.Drawing.Point(553, 107)
        PropertyGridExplorerBar.Name = "PropertyGridExplorerBar"
        PropertyGridExplorerBar.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        PropertyGridExplorerBar.SelectedObject = Me.DbiExplorerBarStyles
        PropertyGridExplorerBar.Size = New System.Drawing.Size(422, 413)
        PropertyGridExplorerBar.TabIndex = 47
        '
        'DbiExplorerBarStyles
        '
        Me.DbiExplorerBarStyles.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.BorderType = Dbi.enumBorderType.ButtonRaised
        Me.DbiExplorerBarStyles.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.Location = New System.Drawing.Point(33, 46)
        Me.DbiExplorerBarStyles.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarStyles.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarStyles.Name = "DbiExplorerBarStyles"
        Me.DbiExplorerBarStyles.NavButtonBorderType = Dbi.enumBorderType.ButtonRaised
        Me.DbiExplorerBarStyles.ScrollSpeed = 6
        Me.DbiExplorerBarStyles.Size = New System.Drawing.Size(210, 431)
        Me.DbiExplorerBarStyles.TabIndex = 41
        '
        'Label34
        '
        Label34.Location = New System.Drawing.Point(278, 46)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(678, 95)
        Label34.TabIndex = 46
        Label34.Text = resources.GetString("Label34.Text")
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(optExpSidebar)
        GroupBox1.Controls.Add(optExplNav)
        GroupBox1.Controls.Add(optExplTool)
        GroupBox1.Controls.Add(optExpOlice)
        GroupBox1.Controls.Add(optExpBlue)
        GroupBox1.Location = New System.Drawing.Point(281, 145)
        GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox1.Size = New System.Drawing.Size(188, 181)
        GroupBox1.TabIndex = 40
        GroupBox1.TabStop = False
        GroupBox1.Text = "Styles"
        '
        'optExpSidebar
        '
        optExpSidebar.AutoSize = True
        optExpSidebar.Location = New System.Drawing.Point(26, 142)
        optExpSidebar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        optExpSidebar.Name = "optExpSidebar"
        optExpSidebar.Size = New System.Drawing.Size(107, 17)
        optExpSidebar.TabIndex = 4
        optExpSidebar.TabStop = True
        optExpSidebar.Text = "Sidebar - Outlook"
        optExpSidebar.UseVisualStyleBackColor = True
        '
        'optExplNav
        '
        optExplNav.AutoSize = True
        optExplNav.Location = New System.Drawing.Point(26, 53)
        optExplNav.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        optExplNav.Name = "optExplNav"
        optExplNav.Size = New System.Drawing.Size(122, 17)
        optExplNav.TabIndex = 3
        optExplNav.TabStop = True
        optExplNav.Text = "Navigation - Outlook"
        optExplNav.UseVisualStyleBackColor = True
        '
        'optExplTool
        '
        optExplTool.AutoSize = True
        optExplTool.Location = New System.Drawing.Point(26, 82)
        optExplTool.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        optExplTool.Name = "optExplTool"
        optExplTool.Size = New System.Drawing.Size(108, 17)
        optExplTool.TabIndex = 2
        optExplTool.TabStop = True
        optExplTool.Text = "Explorer - Toolbar"
        optExplTool.UseVisualStyleBackColor = True
        '
        'optExpOlice
        '
        optExpOlice.AutoSize = True
        optExpOlice.Location = New System.Drawing.Point(26, 112)
        optExpOlice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        optExpOlice.Name = "optExpOlice"
        optExpOlice.Size = New System.Drawing.Size(96, 17)
        optExpOlice.TabIndex = 1
        optExpOlice.TabStop = True
        optExpOlice.Text = "Explorer - Olive"
        optExpOlice.UseVisualStyleBackColor = True
        '
        'optExpBlue
        '
        optExpBlue.AutoSize = True
        optExpBlue.Location = New System.Drawing.Point(26, 23)
        optExpBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        optExpBlue.Name = "optExpBlue"
        optExpBlue.Size = New System.Drawing.Size(93, 17)
        optExpBlue.TabIndex = 0
        optExpBlue.TabStop = True
        optExpBlue.Text = "Explorer - Blue"
        optExpBlue.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        TabPage3.Controls.Add(Label6)
        TabPage3.Controls.Add(Me.DbiExplorerBarFrames)
        TabPage3.Location = New System.Drawing.Point(4, 27)
        TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(981, 527)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Frames"
        TabPage3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.Font = New System.Drawing.Font("Calibri", 12.0!)
        Label6.Location = New System.Drawing.Point(291, 58)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(512, 147)
        Label6.TabIndex = 45
        Label6.Text = resources.GetString("Label6.Text")
        '
        'DbiExplorerBarFrames
        '
        Me.DbiExplorerBarFrames.BackColor = System.Drawing.Color.Transparent
        Me.DbiExplorerBarFrames.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.BorderType = Dbi.enumBorderType.ButtonRaised
        Me.DbiExplorerBarFrames.Controls.Add(Me.DbiExplorerList1)
        Me.DbiExplorerBarFrames.Controls.Add(Me.DbiExplorerList2)
        Me.DbiExplorerBarFrames.ItemBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DbiExplorerBarFrames.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ItemFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarFrames.ItemForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.DbiExplorerBarFrames.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListBackColorTo = System.Drawing.SystemColors.GradientActiveCaption
        Me.DbiExplorerBarFrames.ListFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarFrames.ListFontOver = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarFrames.ListForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiExplorerBarFrames.ListForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.ListImages = Me.ImageListFrames
        Me.DbiExplorerBarFrames.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.Lists.AddRange(New Dbi.WinControl.ExplorerBar.dbiExplorerList() {Me.DbiExplorerList1, Me.DbiExplorerList2})
        Me.DbiExplorerBarFrames.Location = New System.Drawing.Point(16, 22)
        Me.DbiExplorerBarFrames.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarFrames.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarFrames.Name = "DbiExplorerBarFrames"
        Me.DbiExplorerBarFrames.ScrollBreaks = 2
        Me.DbiExplorerBarFrames.ScrollSpeed = 5
        Me.DbiExplorerBarFrames.Size = New System.Drawing.Size(246, 498)
        Me.DbiExplorerBarFrames.TabIndex = 44
        '
        'DbiExplorerList1
        '
        Me.DbiExplorerList1.BackColor = System.Drawing.Color.Transparent
        Me.DbiExplorerList1.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DbiExplorerList1.Controls.Add(Label7)
        Me.DbiExplorerList1.Controls.Add(ProgressBar1)
        Me.DbiExplorerList1.Controls.Add(Button1)
        Me.DbiExplorerList1.Controls.Add(ComboBox1)
        Me.DbiExplorerList1.Controls.Add(Label5)
        Me.DbiExplorerList1.Controls.Add(TextBox1)
        Me.DbiExplorerList1.Controls.Add(Label4)
        Me.DbiExplorerList1.Controls.Add(Label1)
        Me.DbiExplorerList1.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerList1.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList1.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList1.ImageIndex = 0
        Me.DbiExplorerList1.Location = New System.Drawing.Point(9, 34)
        Me.DbiExplorerList1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList1.Name = "DbiExplorerList1"
        Me.DbiExplorerList1.Panel = True
        Me.DbiExplorerList1.PanelHeight = 245
        Me.DbiExplorerList1.Size = New System.Drawing.Size(228, 244)
        Me.DbiExplorerList1.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsOpen
        Me.DbiExplorerList1.TabIndex = 1
        Me.DbiExplorerList1.Title = "Search"
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(3, 198)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(69, 17)
        Label7.TabIndex = 7
        Label7.Text = "Progress :"
        '
        'ProgressBar1
        '
        ProgressBar1.Location = New System.Drawing.Point(7, 217)
        ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ProgressBar1.Name = "ProgressBar1"
        ProgressBar1.Size = New System.Drawing.Size(193, 22)
        ProgressBar1.TabIndex = 6
        ProgressBar1.Value = 16
        '
        'Button1
        '
        Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button1.Location = New System.Drawing.Point(48, 161)
        Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(109, 27)
        Button1.TabIndex = 5
        Button1.Text = "Begin Search"
        Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"C:\", "C:\My Documents", "C:\Program Files"})
        ComboBox1.Location = New System.Drawing.Point(3, 116)
        ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(196, 26)
        ComboBox1.TabIndex = 4
        ComboBox1.Text = "C:\"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(3, 96)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(52, 14)
        Label5.TabIndex = 3
        Label5.Text = "Look In :"
        '
        'TextBox1
        '
        TextBox1.Location = New System.Drawing.Point(3, 55)
        TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(196, 26)
        TextBox1.TabIndex = 2
        TextBox1.Text = "*.*"
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(3, 36)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(159, 15)
        Label4.TabIndex = 1
        Label4.Text = "All or part of file name :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(3, 10)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(77, 13)
        Label1.TabIndex = 0
        Label1.Text = "Search By :"
        '
        'DbiExplorerList2
        '
        Me.DbiExplorerList2.BackColor = System.Drawing.Color.Transparent
        Me.DbiExplorerList2.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerList2.Controls.Add(CheckBox2)
        Me.DbiExplorerList2.Controls.Add(CheckBox1)
        Me.DbiExplorerList2.Controls.Add(RadioButton3)
        Me.DbiExplorerList2.Controls.Add(RadioButton2)
        Me.DbiExplorerList2.Controls.Add(Label9)
        Me.DbiExplorerList2.Controls.Add(RadioButton1)
        Me.DbiExplorerList2.ForeColor = System.Drawing.Color.Empty
        Me.DbiExplorerList2.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerList2.ImageIndex = 1
        Me.DbiExplorerList2.Location = New System.Drawing.Point(9, 320)
        Me.DbiExplorerList2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerList2.Name = "DbiExplorerList2"
        Me.DbiExplorerList2.Panel = True
        Me.DbiExplorerList2.PanelHeight = 160
        Me.DbiExplorerList2.Size = New System.Drawing.Size(228, 159)
        Me.DbiExplorerList2.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.cpsOpen
        Me.DbiExplorerList2.TabIndex = 2
        Me.DbiExplorerList2.Title = "Options"
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(7, 135)
        CheckBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(111, 17)
        CheckBox2.TabIndex = 14
        CheckBox2.Text = "Search subfolders"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(7, 114)
        CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(129, 17)
        CheckBox1.TabIndex = 13
        CheckBox1.Text = "Search system folders"
        CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        RadioButton3.AutoSize = True
        RadioButton3.Location = New System.Drawing.Point(34, 82)
        RadioButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton3.Name = "RadioButton3"
        RadioButton3.Size = New System.Drawing.Size(71, 17)
        RadioButton3.TabIndex = 12
        RadioButton3.Text = "Extension"
        RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        RadioButton2.AutoSize = True
        RadioButton2.Location = New System.Drawing.Point(34, 60)
        RadioButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New System.Drawing.Size(53, 17)
        RadioButton2.TabIndex = 11
        RadioButton2.Text = "Name"
        RadioButton2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label9.Location = New System.Drawing.Point(3, 10)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(69, 27)
        Label9.TabIndex = 10
        Label9.Text = "Sort By"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton1
        '
        RadioButton1.AutoSize = True
        RadioButton1.Checked = True
        RadioButton1.Location = New System.Drawing.Point(34, 36)
        RadioButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New System.Drawing.Size(48, 17)
        RadioButton1.TabIndex = 9
        RadioButton1.TabStop = True
        RadioButton1.Text = "Date"
        RadioButton1.UseVisualStyleBackColor = True
        '
        'ImageListFrames
        '
        Me.ImageListFrames.ImageStream = CType(resources.GetObject("ImageListFrames.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListFrames.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListFrames.Images.SetKeyName(0, "XPOL213.ico")
        Me.ImageListFrames.Images.SetKeyName(1, "XPOL24.ico")
        '
        'TabPage4
        '
        TabPage4.Controls.Add(Label38)
        TabPage4.Controls.Add(Label37)
        TabPage4.Controls.Add(Label10)
        TabPage4.Controls.Add(PictureBoxDragMe)
        TabPage4.Controls.Add(ListBox1)
        TabPage4.Controls.Add(Label8)
        TabPage4.Controls.Add(Me.DbiExplorerBarMCDO)
        TabPage4.Location = New System.Drawing.Point(4, 27)
        TabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(981, 527)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Multi-Column/Drag and Drop"
        TabPage4.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Label38.Location = New System.Drawing.Point(313, 134)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(558, 37)
        Label38.TabIndex = 47
        Label38.Text = "The dbiExplorerBar supports dragging and dropping of objects into and out of the " &
    "control."
        '
        'Label37
        '
        Label37.Location = New System.Drawing.Point(313, 467)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(438, 23)
        Label37.TabIndex = 46
        Label37.Text = "Drag the image above into the dbiExplorerBar to the left."
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(313, 42)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(652, 76)
        Label10.TabIndex = 44
        Label10.Text = resources.GetString("Label10.Text")
        '
        'PictureBoxDragMe
        '
        PictureBoxDragMe.Image = CType(resources.GetObject("PictureBoxDragMe.Image"), System.Drawing.Image)
        PictureBoxDragMe.Location = New System.Drawing.Point(381, 383)
        PictureBoxDragMe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        PictureBoxDragMe.Name = "PictureBoxDragMe"
        PictureBoxDragMe.Size = New System.Drawing.Size(64, 64)
        PictureBoxDragMe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PictureBoxDragMe.TabIndex = 45
        PictureBoxDragMe.TabStop = False
        '
        'ListBox1
        '
        ListBox1.AllowDrop = True
        ListBox1.FormattingEnabled = True
        ListBox1.ItemHeight = 18
        ListBox1.Location = New System.Drawing.Point(525, 243)
        ListBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New System.Drawing.Size(196, 220)
        ListBox1.TabIndex = 43
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(313, 199)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(397, 21)
        Label8.TabIndex = 42
        Label8.Text = "Drag an Item from the dbiExplorerBar into the List below."
        '
        'DbiExplorerBarMCDO
        '
        Me.DbiExplorerBarMCDO.AllowDrop = True
        Me.DbiExplorerBarMCDO.ArrowAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiExplorerBarMCDO.ArrowStyle = Dbi.WinControl.ExplorerBar.enumArrowStyle.Flat
        Me.DbiExplorerBarMCDO.BackColor = System.Drawing.Color.White
        Me.DbiExplorerBarMCDO.BackColorTo = System.Drawing.Color.LightSteelBlue
        Me.DbiExplorerBarMCDO.BackFillType = Dbi.enumFillType.VerGradiant
        Me.DbiExplorerBarMCDO.BorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBarMCDO.BorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBarMCDO.ControlType = Dbi.WinControl.ExplorerBar.enumControlType.OutlookCP
        Me.DbiExplorerBarMCDO.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ItemFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarMCDO.ItemFontOver = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarMCDO.ItemForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiExplorerBarMCDO.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ItemImages = Me.ImageListMCDO
        Me.DbiExplorerBarMCDO.ItemTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiExplorerBarMCDO.ListBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarMCDO.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListBackColorTo = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBarMCDO.ListBorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBarMCDO.ListBorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBarMCDO.ListFillType = Dbi.enumFillType.Diaginal
        Me.DbiExplorerBarMCDO.ListFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarMCDO.ListFontOver = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBarMCDO.ListForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(137, Byte), Integer))
        Me.DbiExplorerBarMCDO.ListForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.ListHeight = 24
        Me.DbiExplorerBarMCDO.ListImageOffset = New System.Drawing.Point(2, 0)
        Me.DbiExplorerBarMCDO.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.Location = New System.Drawing.Point(16, 18)
        Me.DbiExplorerBarMCDO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarMCDO.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMCDO.MultiColumns = True
        Me.DbiExplorerBarMCDO.Name = "DbiExplorerBarMCDO"
        Me.DbiExplorerBarMCDO.NavButtonBackColor = System.Drawing.SystemColors.ButtonFace
        Me.DbiExplorerBarMCDO.NavButtonBackColorTo = System.Drawing.Color.LightSteelBlue
        Me.DbiExplorerBarMCDO.NavButtonBorderColor = System.Drawing.SystemColors.ControlDark
        Me.DbiExplorerBarMCDO.NavButtonBorderType = Dbi.enumBorderType.ButtonRaised
        Me.DbiExplorerBarMCDO.NavButtonFillType = Dbi.enumFillType.VerGradiant
        Me.DbiExplorerBarMCDO.NavButtonSize = 17
        Me.DbiExplorerBarMCDO.Size = New System.Drawing.Size(278, 474)
        Me.DbiExplorerBarMCDO.TabIndex = 2
        Me.DbiExplorerBarMCDO.WordWrap = True
        '
        'ImageListMCDO
        '
        Me.ImageListMCDO.ImageStream = CType(resources.GetObject("ImageListMCDO.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMCDO.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMCDO.Images.SetKeyName(0, "lb_process.ico")
        Me.ImageListMCDO.Images.SetKeyName(1, "lb_decision.ico")
        Me.ImageListMCDO.Images.SetKeyName(2, "lb_document.ico")
        Me.ImageListMCDO.Images.SetKeyName(3, "lb_data.ico")
        Me.ImageListMCDO.Images.SetKeyName(4, "lb_predefined.ico")
        Me.ImageListMCDO.Images.SetKeyName(5, "lb_stored.ico")
        Me.ImageListMCDO.Images.SetKeyName(6, "lb_entity.ico")
        Me.ImageListMCDO.Images.SetKeyName(7, "lb_entity2.ico")
        Me.ImageListMCDO.Images.SetKeyName(8, "lb_database.ico")
        Me.ImageListMCDO.Images.SetKeyName(9, "lb_value.ico")
        Me.ImageListMCDO.Images.SetKeyName(10, "toolbox.ico")
        '
        'TabPage5
        '
        TabPage5.Controls.Add(Label49)
        TabPage5.Controls.Add(Label48)
        TabPage5.Controls.Add(Label47)
        TabPage5.Controls.Add(Label45)
        TabPage5.Controls.Add(Label46)
        TabPage5.Controls.Add(Label44)
        TabPage5.Controls.Add(Label43)
        TabPage5.Controls.Add(Label42)
        TabPage5.Controls.Add(Label41)
        TabPage5.Controls.Add(Label40)
        TabPage5.Controls.Add(Label39)
        TabPage5.Controls.Add(Label11)
        TabPage5.Controls.Add(PictureBox4)
        TabPage5.Controls.Add(PictureBox3)
        TabPage5.Controls.Add(PictureBox2)
        TabPage5.Controls.Add(Me.DbiExplorerBarMasking)
        TabPage5.Controls.Add(Me.picPiece4)
        TabPage5.Controls.Add(Me.picPiece3)
        TabPage5.Controls.Add(Me.picPiece2)
        TabPage5.Controls.Add(Me.picPiece1)
        TabPage5.Controls.Add(Me.picBot)
        TabPage5.Controls.Add(Me.picTop)
        TabPage5.Location = New System.Drawing.Point(4, 27)
        TabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(981, 527)
        TabPage5.TabIndex = 4
        TabPage5.Text = "Masking/Skins"
        TabPage5.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Label49.BackColor = System.Drawing.Color.Magenta
        Label49.Font = New System.Drawing.Font("Lucida Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.Location = New System.Drawing.Point(771, 237)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(41, 44)
        Label49.TabIndex = 58
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(674, 249)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(76, 18)
        Label48.TabIndex = 57
        Label48.Text = "Mask Color"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(267, 302)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(178, 18)
        Label47.TabIndex = 54
        Label47.Text = "Arrow Up and Down Images"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(285, 499)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(163, 18)
        Label45.TabIndex = 53
        Label45.Text = "Item 4 Background Image"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(285, 464)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(163, 18)
        Label46.TabIndex = 52
        Label46.Text = "Item 3 Background Image"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(285, 431)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(163, 18)
        Label44.TabIndex = 51
        Label44.Text = "Item 2 Background Image"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(285, 397)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(163, 18)
        Label43.TabIndex = 50
        Label43.Text = "Item 1 Background Image"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(341, 364)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(114, 18)
        Label42.TabIndex = 49
        Label42.Text = "List Footer Image"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(337, 330)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(118, 18)
        Label41.TabIndex = 48
        Label41.Text = "List Header Image"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(278, 249)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(172, 18)
        Label40.TabIndex = 47
        Label40.Text = "Control BackGround Image"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Label39.Location = New System.Drawing.Point(237, 166)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(722, 37)
        Label39.TabIndex = 42
        Label39.Text = "NOTE: Support for custom images in the list and items is only available if the Co" &
    "ntrolType property is set to ""Explorer""."
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(235, 10)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(724, 168)
        Label11.TabIndex = 41
        Label11.Text = resources.GetString("Label11.Text")
        '
        'PictureBox4
        '
        PictureBox4.Image = My.Resources.Resources.ScrollArrowDown
        PictureBox4.Location = New System.Drawing.Point(525, 306)
        PictureBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New System.Drawing.Size(15, 9)
        PictureBox4.TabIndex = 56
        PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        PictureBox3.Image = My.Resources.Resources.ScrollArrowUp
        PictureBox3.Location = New System.Drawing.Point(481, 306)
        PictureBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(15, 9)
        PictureBox3.TabIndex = 55
        PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        PictureBox2.Image = My.Resources.Resources.ScrollBackground
        PictureBox2.Location = New System.Drawing.Point(481, 225)
        PictureBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(183, 71)
        PictureBox2.TabIndex = 43
        PictureBox2.TabStop = False
        '
        'DbiExplorerBarMasking
        '
        Me.DbiExplorerBarMasking.ArrowDown = My.Resources.Resources.ScrollArrowDown
        Me.DbiExplorerBarMasking.ArrowUp = My.Resources.Resources.ScrollArrowUp
        Me.DbiExplorerBarMasking.BackColorTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.BackgroundImage = My.Resources.Resources.ScrollBackground
        Me.DbiExplorerBarMasking.Dock = System.Windows.Forms.DockStyle.Left
        Me.DbiExplorerBarMasking.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.Location = New System.Drawing.Point(0, 0)
        Me.DbiExplorerBarMasking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiExplorerBarMasking.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBarMasking.Name = "DbiExplorerBarMasking"
        Me.DbiExplorerBarMasking.Size = New System.Drawing.Size(176, 527)
        Me.DbiExplorerBarMasking.TabIndex = 12
        '
        'picPiece4
        '
        Me.picPiece4.BackColor = System.Drawing.Color.Magenta
        Me.picPiece4.Image = My.Resources.Resources.ScrollPiece4
        Me.picPiece4.Location = New System.Drawing.Point(481, 495)
        Me.picPiece4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picPiece4.Name = "picPiece4"
        Me.picPiece4.Size = New System.Drawing.Size(183, 26)
        Me.picPiece4.TabIndex = 11
        Me.picPiece4.TabStop = False
        '
        'picPiece3
        '
        Me.picPiece3.BackColor = System.Drawing.Color.Magenta
        Me.picPiece3.Image = My.Resources.Resources.ScrollPiece3
        Me.picPiece3.Location = New System.Drawing.Point(481, 462)
        Me.picPiece3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picPiece3.Name = "picPiece3"
        Me.picPiece3.Size = New System.Drawing.Size(183, 26)
        Me.picPiece3.TabIndex = 10
        Me.picPiece3.TabStop = False
        '
        'picPiece2
        '
        Me.picPiece2.BackColor = System.Drawing.Color.Magenta
        Me.picPiece2.Image = My.Resources.Resources.ScrollPiece2
        Me.picPiece2.Location = New System.Drawing.Point(481, 428)
        Me.picPiece2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picPiece2.Name = "picPiece2"
        Me.picPiece2.Size = New System.Drawing.Size(183, 26)
        Me.picPiece2.TabIndex = 9
        Me.picPiece2.TabStop = False
        '
        'picPiece1
        '
        Me.picPiece1.BackColor = System.Drawing.Color.Magenta
        Me.picPiece1.Image = My.Resources.Resources.ScrollPiece1
        Me.picPiece1.Location = New System.Drawing.Point(481, 393)
        Me.picPiece1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picPiece1.Name = "picPiece1"
        Me.picPiece1.Size = New System.Drawing.Size(183, 26)
        Me.picPiece1.TabIndex = 8
        Me.picPiece1.TabStop = False
        '
        'picBot
        '
        Me.picBot.BackColor = System.Drawing.Color.Magenta
        Me.picBot.Image = My.Resources.Resources.ScrollBot
        Me.picBot.Location = New System.Drawing.Point(481, 360)
        Me.picBot.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picBot.Name = "picBot"
        Me.picBot.Size = New System.Drawing.Size(183, 26)
        Me.picBot.TabIndex = 7
        Me.picBot.TabStop = False
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.Magenta
        Me.picTop.Image = My.Resources.Resources.ScrollTop
        Me.picTop.Location = New System.Drawing.Point(481, 327)
        Me.picTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(183, 26)
        Me.picTop.TabIndex = 2
        Me.picTop.TabStop = False
        '
        'ImageListOL20
        '
        Me.ImageListOL20.ImageStream = CType(resources.GetObject("ImageListOL20.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListOL20.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListOL20.Images.SetKeyName(0, "XPOL26.ico")
        Me.ImageListOL20.Images.SetKeyName(1, "XPOL211.ico")
        Me.ImageListOL20.Images.SetKeyName(2, "XPOL212.ico")
        Me.ImageListOL20.Images.SetKeyName(3, "XPOL28.ico")
        Me.ImageListOL20.Images.SetKeyName(4, "XPOL25.ico")
        Me.ImageListOL20.Images.SetKeyName(5, "XPOL214.ico")
        Me.ImageListOL20.Images.SetKeyName(6, "XPOL29.ico")
        Me.ImageListOL20.Images.SetKeyName(7, "XPOL210.ico")
        Me.ImageListOL20.Images.SetKeyName(8, "XPOL213.ico")
        Me.ImageListOL20.Images.SetKeyName(9, "XPOL27.ico")
        '
        'ImageListOL24
        '
        Me.ImageListOL24.ImageStream = CType(resources.GetObject("ImageListOL24.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListOL24.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListOL24.Images.SetKeyName(0, "XPOL216.ico")
        Me.ImageListOL24.Images.SetKeyName(1, "XPOL20.ico")
        Me.ImageListOL24.Images.SetKeyName(2, "XPOL21.ico")
        Me.ImageListOL24.Images.SetKeyName(3, "XPOL24.ico")
        Me.ImageListOL24.Images.SetKeyName(4, "XPOL23.ico")
        Me.ImageListOL24.Images.SetKeyName(5, "XPOL25.ico")
        Me.ImageListOL24.Images.SetKeyName(6, "XPOL215.ico")
        '
        'ImageListOL26
        '
        Me.ImageListOL26.ImageStream = CType(resources.GetObject("ImageListOL26.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListOL26.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListOL26.Images.SetKeyName(0, "XPOL216.ico")
        Me.ImageListOL26.Images.SetKeyName(1, "XPOL20.ico")
        Me.ImageListOL26.Images.SetKeyName(2, "XPOL21.ico")
        Me.ImageListOL26.Images.SetKeyName(3, "XPOL24.ico")
        Me.ImageListOL26.Images.SetKeyName(4, "XPOL23.ico")
        Me.ImageListOL26.Images.SetKeyName(5, "XPOL25.ico")
        Me.ImageListOL26.Images.SetKeyName(6, "XPOL215.ico")
        '
        'ImageListControlPanelL
        '
        Me.ImageListControlPanelL.ImageStream = CType(resources.GetObject("ImageListControlPanelL.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListControlPanelL.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageListControlPanelL.Images.SetKeyName(0, "")
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(890, 702)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(105, 36)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnFeatures
        '
        Me.btnFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeatures.Location = New System.Drawing.Point(778, 702)
        Me.btnFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFeatures.Name = "btnFeatures"
        Me.btnFeatures.Size = New System.Drawing.Size(105, 36)
        Me.btnFeatures.TabIndex = 10
        Me.btnFeatures.Text = "Features"
        Me.btnFeatures.UseVisualStyleBackColor = True
        '
        'imgItemsSmall
        '
        Me.imgItemsSmall.ImageStream = CType(resources.GetObject("imgItemsSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgItemsSmall.TransparentColor = System.Drawing.Color.Fuchsia
        Me.imgItemsSmall.Images.SetKeyName(0, "")
        Me.imgItemsSmall.Images.SetKeyName(1, "")
        Me.imgItemsSmall.Images.SetKeyName(2, "")
        Me.imgItemsSmall.Images.SetKeyName(3, "")
        Me.imgItemsSmall.Images.SetKeyName(4, "")
        Me.imgItemsSmall.Images.SetKeyName(5, "tb_Button.bmp")
        Me.imgItemsSmall.Images.SetKeyName(6, "tb_Check.bmp")
        Me.imgItemsSmall.Images.SetKeyName(7, "tb_CheckList.bmp")
        Me.imgItemsSmall.Images.SetKeyName(8, "tb_Combo.bmp")
        Me.imgItemsSmall.Images.SetKeyName(9, "tb_DateTime.bmp")
        Me.imgItemsSmall.Images.SetKeyName(10, "DisplaySmall.bmp")
        Me.imgItemsSmall.Images.SetKeyName(11, "UpdateSmall.BMP")
        '
        'imgItemsLarge
        '
        Me.imgItemsLarge.ImageStream = CType(resources.GetObject("imgItemsLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgItemsLarge.TransparentColor = System.Drawing.Color.Fuchsia
        Me.imgItemsLarge.Images.SetKeyName(0, "Calendar32.bmp")
        Me.imgItemsLarge.Images.SetKeyName(1, "Contacts32.bmp")
        Me.imgItemsLarge.Images.SetKeyName(2, "Mail32.bmp")
        Me.imgItemsLarge.Images.SetKeyName(3, "Tasks32.bmp")
        Me.imgItemsLarge.Images.SetKeyName(4, "Items32.bmp")
        Me.imgItemsLarge.Images.SetKeyName(5, "tb_ButtonLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(6, "tb_CheckLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(7, "tb_CheckListLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(8, "tb_ComboLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(9, "tb_DateTimeLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(10, "DisplayLarge.bmp")
        Me.imgItemsLarge.Images.SetKeyName(11, "UpdateLarge.BMP")
        '
        'imgListLarge
        '
        Me.imgListLarge.ImageStream = CType(resources.GetObject("imgListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListLarge.TransparentColor = System.Drawing.Color.Fuchsia
        Me.imgListLarge.Images.SetKeyName(0, "contacts.ico")
        Me.imgListLarge.Images.SetKeyName(1, "toolbox.ico")
        Me.imgListLarge.Images.SetKeyName(2, "FolderLarge.BMP")
        '
        'imgListSmall
        '
        Me.imgListSmall.ImageStream = CType(resources.GetObject("imgListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListSmall.TransparentColor = System.Drawing.Color.Fuchsia
        Me.imgListSmall.Images.SetKeyName(0, "ItemsSmall.BMP")
        Me.imgListSmall.Images.SetKeyName(1, "ToolSmall.BMP")
        Me.imgListSmall.Images.SetKeyName(2, "FolderSmall.bmp")
        '
        'imgEmpty
        '
        Me.imgEmpty.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgEmpty.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgEmpty.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListMask
        '
        Me.ImageListMask.ImageStream = CType(resources.GetObject("ImageListMask.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListMask.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListMask.Images.SetKeyName(0, "Title_Rules.bmp")
        Me.ImageListMask.Images.SetKeyName(1, "Title_Options.bmp")
        Me.ImageListMask.Images.SetKeyName(2, "Title_Help.bmp")
        '
        'ToolTipOL
        '
        Me.ToolTipOL.AutoPopDelay = 5000
        Me.ToolTipOL.InitialDelay = 500
        Me.ToolTipOL.ReshowDelay = 0
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Lucida Sans", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(274, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(342, 94)
        Me.Label35.TabIndex = 44
        Me.Label35.Text = resources.GetString("Label35.Text")
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBox2
        '
        Me.ListBox2.AllowDrop = True
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(475, 136)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(172, 173)
        Me.ListBox2.TabIndex = 43
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(274, 177)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(170, 33)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Drag an Item from the dbiExplorerBar into the List"
        '
        'DbiExplorerBar1
        '
        Me.DbiExplorerBar1.AllowDrop = True
        Me.DbiExplorerBar1.ArrowAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiExplorerBar1.ArrowStyle = Dbi.WinControl.ExplorerBar.enumArrowStyle.Flat
        Me.DbiExplorerBar1.BackColor = System.Drawing.Color.White
        Me.DbiExplorerBar1.BackColorTo = System.Drawing.Color.LightSteelBlue
        Me.DbiExplorerBar1.BackFillType = Dbi.enumFillType.VerGradiant
        Me.DbiExplorerBar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBar1.BorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBar1.ControlType = Dbi.WinControl.ExplorerBar.enumControlType.OutlookCP
        Me.DbiExplorerBar1.ItemBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ItemBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ItemBorderColor = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ItemFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBar1.ItemFontOver = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBar1.ItemForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiExplorerBar1.ItemForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ItemForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ItemImages = Me.ImageListMCDO
        Me.DbiExplorerBar1.ItemTextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiExplorerBar1.ListBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBar1.ListBackColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListBackColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListBackColorSelectTo = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListBackColorTo = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiExplorerBar1.ListBorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiExplorerBar1.ListBorderType = Dbi.enumBorderType.Line
        Me.DbiExplorerBar1.ListFillType = Dbi.enumFillType.Diaginal
        Me.DbiExplorerBar1.ListFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBar1.ListFontOver = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiExplorerBar1.ListForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(137, Byte), Integer))
        Me.DbiExplorerBar1.ListForeColorOver = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListForeColorSelect = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.ListHeight = 24
        Me.DbiExplorerBar1.ListImageOffset = New System.Drawing.Point(2, 0)
        Me.DbiExplorerBar1.ListOutlineColor = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.Location = New System.Drawing.Point(14, 15)
        Me.DbiExplorerBar1.MaskColor = System.Drawing.Color.Empty
        Me.DbiExplorerBar1.MultiColumns = True
        Me.DbiExplorerBar1.Name = "DbiExplorerBar1"
        Me.DbiExplorerBar1.NavButtonBackColor = System.Drawing.SystemColors.ButtonFace
        Me.DbiExplorerBar1.NavButtonBackColorTo = System.Drawing.Color.LightSteelBlue
        Me.DbiExplorerBar1.NavButtonBorderColor = System.Drawing.SystemColors.ControlDark
        Me.DbiExplorerBar1.NavButtonBorderType = Dbi.enumBorderType.ButtonRaised
        Me.DbiExplorerBar1.NavButtonFillType = Dbi.enumFillType.VerGradiant
        Me.DbiExplorerBar1.NavButtonSize = 17
        Me.DbiExplorerBar1.Size = New System.Drawing.Size(243, 395)
        Me.DbiExplorerBar1.TabIndex = 2
        Me.DbiExplorerBar1.WordWrap = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(522, 337)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Label50.Location = New System.Drawing.Point(113, 33)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(269, 49)
        Label50.TabIndex = 83
        Label50.Text = "dbiExplorerBar"
        '
        'PictureBox5
        '
        PictureBox5.Image = My.Resources.Resources.SCNetLogo
        PictureBox5.Location = New System.Drawing.Point(10, 11)
        PictureBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(300, 83)
        PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        PictureBox5.TabIndex = 82
        PictureBox5.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1019, 719)
        Me.Controls.Add(Label50)
        Me.Controls.Add(PictureBox5)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnFeatures)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1027, 709)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiExplorerBar Demo"
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        Me.DbiExplorerBarIntroOL.ResumeLayout(False)
        DbiExplorerListCalendar.ResumeLayout(False)
        DbiExplorerListCalendar.PerformLayout()
        DbiExplorerListContacts.ResumeLayout(False)
        DbiExplorerListContacts.PerformLayout()
        DbiExplorerListTasks.ResumeLayout(False)
        DbiExplorerListTasks.PerformLayout()
        DbiExplorerListShortcuts.ResumeLayout(False)
        DbiExplorerListShortcuts.PerformLayout()
        DbiExplorerListFolders.ResumeLayout(False)
        DbiExplorerListFolders.PerformLayout()
        DbiExplorerListMail.ResumeLayout(False)
        DbiExplorerListNotes.ResumeLayout(False)
        Me.DbiExplorerBarIntroCP.ResumeLayout(False)
        TabPage2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        TabPage3.ResumeLayout(False)
        Me.DbiExplorerBarFrames.ResumeLayout(False)
        DbiExplorerList1.ResumeLayout(False)
        DbiExplorerList1.PerformLayout()
        DbiExplorerList2.ResumeLayout(False)
        DbiExplorerList2.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        CType(PictureBoxDragMe, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage5.ResumeLayout(False)
        TabPage5.PerformLayout()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPiece4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPiece3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPiece2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPiece1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
