<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Dbi_WinControl_dbiNodeItem3 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem4 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem5 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem9 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem3, Dbi_WinControl_dbiNodeItem4, Dbi_WinControl_dbiNodeItem5})
        Dim Dbi_WinControl_dbiNodeItem13 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem14 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem17 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem13, Dbi_WinControl_dbiNodeItem14})
        Dim Dbi_WinControl_dbiNodeItem21 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem22 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem25 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem21, Dbi_WinControl_dbiNodeItem22})
        Dim Dbi_WinControl_dbiNodeItem1 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem2 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem6 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem1, Dbi_WinControl_dbiNodeItem2})
        Dim Dbi_WinControl_dbiNodeItem10 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem11 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem15 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem10, Dbi_WinControl_dbiNodeItem11})
        Dim Dbi_WinControl_dbiNodeItem18 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem19 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem()
        Dim Dbi_WinControl_dbiNodeItem23 As Dbi.WinControl.dbiNodeItem = New Dbi.WinControl.dbiNodeItem(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem18, Dbi_WinControl_dbiNodeItem19})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.button1 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.DbiList1 = New Dbi.WinControl.List.dbiList()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DbiList2 = New Dbi.WinControl.List.dbiList()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBoxBookDrag = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMovieDrag = New System.Windows.Forms.PictureBox()
        Me.PictureBoxMusicDrag = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelDeleteNode = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBoxBookDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMovieDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMusicDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(953, 623)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 29)
        Me.button1.TabIndex = 27
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = False
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.groupBox1.Location = New System.Drawing.Point(318, 12)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(714, 101)
        Me.groupBox1.TabIndex = 28
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Drag and Drop"
        '
        'label1
        '
        Me.label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(6, 27)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(693, 58)
        Me.label1.TabIndex = 2
        Me.label1.Text = resources.GetString("label1.Text")
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DbiList1
        '
        Me.DbiList1.AllowDrop = True
        Me.DbiList1.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiList1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DbiList1.BodyColumnEnd = 5
        Me.DbiList1.BodyColumnStart = 4
        Me.DbiList1.BodyFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.BorderType = Dbi.enumBorderType.OneSided
        Me.DbiList1.DisplayTitle = True
        Me.DbiList1.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.HeaderBackColor = System.Drawing.Color.Transparent
        Me.DbiList1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DbiList1.HeaderBorder = Dbi.enumBorderType.Single_TopXbottom
        Me.DbiList1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.HeaderHeight = 30
        Me.DbiList1.HeaderStyle = Dbi.WinControl.enumStyle.Gradient
        Me.DbiList1.ImageList = Me.ImageList1
        Me.DbiList1.ItemHeightOffset = 8
        Dbi_WinControl_dbiNodeItem3.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem3.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem3.Text = "Book 1"
        Dbi_WinControl_dbiNodeItem4.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem4.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem4.Text = "Book 2"
        Dbi_WinControl_dbiNodeItem5.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem5.Text = "Book 3"
        Dbi_WinControl_dbiNodeItem9.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem9.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem9.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem3, Dbi_WinControl_dbiNodeItem4, Dbi_WinControl_dbiNodeItem5})
        Dbi_WinControl_dbiNodeItem9.Text = "Books"
        Dbi_WinControl_dbiNodeItem13.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem13.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem13.Text = "Movie 1"
        Dbi_WinControl_dbiNodeItem14.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem14.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem14.Text = "Movie 2"
        Dbi_WinControl_dbiNodeItem17.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem17.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem17.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem13, Dbi_WinControl_dbiNodeItem14})
        Dbi_WinControl_dbiNodeItem17.Text = "Movies"
        Dbi_WinControl_dbiNodeItem21.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem21.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem21.Text = "Music 1"
        Dbi_WinControl_dbiNodeItem22.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem22.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem22.Text = "Music 2"
        Dbi_WinControl_dbiNodeItem25.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem25.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem25.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem21, Dbi_WinControl_dbiNodeItem22})
        Dbi_WinControl_dbiNodeItem25.Text = "Music"
        Me.DbiList1.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem9, Dbi_WinControl_dbiNodeItem17, Dbi_WinControl_dbiNodeItem25})
        Me.DbiList1.Location = New System.Drawing.Point(77, 131)
        Me.DbiList1.LockLineHeight = False
        Me.DbiList1.Name = "DbiList1"
        Me.DbiList1.PlusMinusStyle = Dbi.WinControl.enumPlusMinusStyle.TriangleExtended
        Me.DbiList1.PreColumnBackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DbiList1.PreColumnBackColorTo = System.Drawing.SystemColors.InactiveCaptionText
        Me.DbiList1.PreColumnBorder = Dbi.enumBorderType.OneSided_BottomOnly
        Me.DbiList1.PreColumnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintReportType = Dbi.WinControl.enumPrintReportType.PrintItemsUnderlined
        Me.DbiList1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiList1.SelectedFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.Size = New System.Drawing.Size(235, 483)
        Me.DbiList1.TabIndex = 29
        Me.DbiList1.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiList1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiList1.TitleBorder = Dbi.enumBorderType.OneSided_All
        Me.DbiList1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.TitleText = "Media 1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "BookNew1.png")
        Me.ImageList1.Images.SetKeyName(1, "MovieNew1.png")
        Me.ImageList1.Images.SetKeyName(2, "MusicNew1.png")
        '
        'DbiList2
        '
        Me.DbiList2.AllowDrop = True
        Me.DbiList2.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList2.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiList2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiList2.BodyColumnEnd = 5
        Me.DbiList2.BodyColumnStart = 4
        Me.DbiList2.BodyFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList2.BorderType = Dbi.enumBorderType.OneSided
        Me.DbiList2.DisplayTitle = True
        Me.DbiList2.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.HeaderBackColor = System.Drawing.Color.Transparent
        Me.DbiList2.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DbiList2.HeaderBorder = Dbi.enumBorderType.Single_TopXbottom
        Me.DbiList2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList2.HeaderHeight = 30
        Me.DbiList2.HeaderStyle = Dbi.WinControl.enumStyle.Gradient
        Me.DbiList2.ImageList = Me.ImageList1
        Me.DbiList2.ItemHeightOffset = 8
        Dbi_WinControl_dbiNodeItem1.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem1.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem1.Text = "Book 1"
        Dbi_WinControl_dbiNodeItem2.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem2.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem2.Text = "Book 2"
        Dbi_WinControl_dbiNodeItem6.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem6.ImageIndex = 0
        Dbi_WinControl_dbiNodeItem6.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem1, Dbi_WinControl_dbiNodeItem2})
        Dbi_WinControl_dbiNodeItem6.Text = "Books"
        Dbi_WinControl_dbiNodeItem10.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem10.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem10.Text = "Movie 1"
        Dbi_WinControl_dbiNodeItem11.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem11.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem11.Text = "Movie 2"
        Dbi_WinControl_dbiNodeItem15.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem15.ImageIndex = 1
        Dbi_WinControl_dbiNodeItem15.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem10, Dbi_WinControl_dbiNodeItem11})
        Dbi_WinControl_dbiNodeItem15.Text = "Movies"
        Dbi_WinControl_dbiNodeItem18.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem18.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem18.Text = "Music 1"
        Dbi_WinControl_dbiNodeItem19.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem19.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem19.Text = "Music 2"
        Dbi_WinControl_dbiNodeItem23.HeightOffset = 10
        Dbi_WinControl_dbiNodeItem23.ImageIndex = 2
        Dbi_WinControl_dbiNodeItem23.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem18, Dbi_WinControl_dbiNodeItem19})
        Dbi_WinControl_dbiNodeItem23.Text = "Music"
        Me.DbiList2.Items.AddRange(New Dbi.WinControl.dbiNodeItem() {Dbi_WinControl_dbiNodeItem6, Dbi_WinControl_dbiNodeItem15, Dbi_WinControl_dbiNodeItem23})
        Me.DbiList2.Location = New System.Drawing.Point(730, 131)
        Me.DbiList2.LockLineHeight = False
        Me.DbiList2.Name = "DbiList2"
        Me.DbiList2.PlusMinusStyle = Dbi.WinControl.enumPlusMinusStyle.TriangleExtended
        Me.DbiList2.PreColumnBackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DbiList2.PreColumnBackColorTo = System.Drawing.SystemColors.InactiveCaptionText
        Me.DbiList2.PreColumnBorder = Dbi.enumBorderType.OneSided_BottomOnly
        Me.DbiList2.PreColumnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList2.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.PrintReportType = Dbi.WinControl.enumPrintReportType.PrintItemsUnderlined
        Me.DbiList2.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiList2.SelectedFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList2.Size = New System.Drawing.Size(235, 483)
        Me.DbiList2.TabIndex = 35
        Me.DbiList2.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiList2.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList2.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiList2.TitleBorder = Dbi.enumBorderType.OneSided_All
        Me.DbiList2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList2.TitleText = "Media 2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.PictureBoxBookDrag)
        Me.GroupBox2.Controls.Add(Me.PictureBoxMovieDrag)
        Me.GroupBox2.Controls.Add(Me.PictureBoxMusicDrag)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(367, 119)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 256)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Inserting/Adding a New Node"
        '
        'PictureBoxBookDrag
        '
        Me.PictureBoxBookDrag.Image = CType(resources.GetObject("PictureBoxBookDrag.Image"), System.Drawing.Image)
        Me.PictureBoxBookDrag.Location = New System.Drawing.Point(41, 193)
        Me.PictureBoxBookDrag.Name = "PictureBoxBookDrag"
        Me.PictureBoxBookDrag.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxBookDrag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxBookDrag.TabIndex = 36
        Me.PictureBoxBookDrag.TabStop = False
        '
        'PictureBoxMovieDrag
        '
        Me.PictureBoxMovieDrag.Image = My.Resources.Resources.MovieNew1
        Me.PictureBoxMovieDrag.Location = New System.Drawing.Point(127, 193)
        Me.PictureBoxMovieDrag.Name = "PictureBoxMovieDrag"
        Me.PictureBoxMovieDrag.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxMovieDrag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxMovieDrag.TabIndex = 35
        Me.PictureBoxMovieDrag.TabStop = False
        '
        'PictureBoxMusicDrag
        '
        Me.PictureBoxMusicDrag.Image = My.Resources.Resources.MusicNew1
        Me.PictureBoxMusicDrag.Location = New System.Drawing.Point(215, 193)
        Me.PictureBoxMusicDrag.Name = "PictureBoxMusicDrag"
        Me.PictureBoxMusicDrag.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxMusicDrag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxMusicDrag.TabIndex = 34
        Me.PictureBoxMusicDrag.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 23)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(293, 152)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.Controls.Add(Me.LabelDeleteNode)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(367, 483)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(305, 131)
        Me.GroupBox3.TabIndex = 37
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Removing an existing Node"
        '
        'LabelDeleteNode
        '
        Me.LabelDeleteNode.AllowDrop = True
        Me.LabelDeleteNode.Image = CType(resources.GetObject("LabelDeleteNode.Image"), System.Drawing.Image)
        Me.LabelDeleteNode.Location = New System.Drawing.Point(123, 70)
        Me.LabelDeleteNode.Name = "LabelDeleteNode"
        Me.LabelDeleteNode.Size = New System.Drawing.Size(48, 48)
        Me.LabelDeleteNode.TabIndex = 37
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(9, 22)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(288, 45)
        Me.TextBox2.TabIndex = 36
        Me.TextBox2.Text = "Drag and drop child items from either list on the image below to delete them."
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(367, 381)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(305, 95)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Drag Nodes between Lists"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(9, 22)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(288, 67)
        Me.TextBox3.TabIndex = 36
        Me.TextBox3.Text = "Drag and drop child items from either list on to the other list to move nodes fro" & _
            "m one list to the other."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(129, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 14)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 85
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(857, 623)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 94
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1044, 664)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DbiList2)
        Me.Controls.Add(Me.DbiList1)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.button1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1060, 703)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList Drag and Drop Demo"
        Me.groupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBoxBookDrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMovieDrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMusicDrag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents DbiList1 As Dbi.WinControl.List.dbiList
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DbiList2 As Dbi.WinControl.List.dbiList
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBoxBookDrag As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMovieDrag As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxMusicDrag As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelDeleteNode As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As Button
End Class
