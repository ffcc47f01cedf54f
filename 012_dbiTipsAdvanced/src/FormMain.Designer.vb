<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim DbiColumnItem1 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem2 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem3 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.DbiTips1 = New Dbi.WinControl.Tips.dbiTips()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DbiList1 = New Dbi.WinControl.List.dbiList()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBoxDisplayOutsideList = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.LinkLabelSendFeedBack, "Send feedback to Example Software support about this demo.")
        Me.LinkLabelSendFeedBack.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(653, 510)
        Me.LinkLabelSendFeedBack.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 41
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.LinkLabelCTNETWebsite, "Navigate to the Studio Controls for .NET product page.")
        Me.LinkLabelCTNETWebsite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(780, 510)
        Me.LinkLabelCTNETWebsite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 40
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiTips1.SetdbiTipsText(Me.ButtonExit, "Click to exit the dbiTips Advanced Demo.")
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonExit.Location = New System.Drawing.Point(1144, 502)
        Me.ButtonExit.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(91, 30)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "Close"
        '
        'DbiTips1
        '
        Me.DbiTips1.AutoPopDelay = 10000
        Me.DbiTips1.BackColor = System.Drawing.Color.White
        Me.DbiTips1.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiTips1.BodyFont = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips1.BodyForeColor = System.Drawing.Color.Black
        Me.DbiTips1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiTips1.BorderStyle = Dbi.WinControl.Tips.enumBorderStyle.BS_Rectangle
        Me.DbiTips1.FillType = Dbi.enumFillType.GradientHorizontal
        Me.DbiTips1.FooterFont = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DbiTips1.FooterForeColor = System.Drawing.Color.Navy
        Me.DbiTips1.FooterLineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.DbiTips1.FooterText = "Visit www.controls-vendor.example for more information"
        Me.DbiTips1.HeaderFont = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DbiTips1.HeaderText = "dbi Tips Advanced Functionality Demo"
        Me.DbiTips1.ImageList = Me.ImageList1
        Me.DbiTips1.InitialDelay = 1000
        Me.DbiTips1.MaskColor = System.Drawing.Color.Fuchsia
        Me.DbiTips1.ShadowBox = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "DbiBannerBlue_16p.bmp")
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBox3, "The dbiTips General Functionality Demo illustrates the capability of the dbiTips c" & _
        "ontrol.")
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(320, 11)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(933, 123)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiTips Advanced Functionality"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(25, 20)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(900, 99)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(29, 190)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(317, 306)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tool Tip Position Control"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 273)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(918, 190)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(317, 277)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Irregular Shaped Tool Tips"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(15, 27)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 236)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'DbiList1
        '
        Me.DbiList1.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DbiList1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiList1.BodyColumnEnd = 4
        Me.DbiList1.BodyColumnStart = 1
        Me.DbiList1.BodyFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiList1.BorderType = Dbi.enumBorderType.BT_RoundedRectangle
        Me.DbiList1.DisplayTitle = True
        Me.DbiList1.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiList1.Font = New System.Drawing.Font("Lucida Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiList1.HeaderBackColor = System.Drawing.Color.White
        Me.DbiList1.HeaderBackColorMiddle = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.DbiList1.HeaderBackColorTo = System.Drawing.SystemColors.ButtonFace
        Me.DbiList1.HeaderBorder = Dbi.enumBorderType.BT_RoundedRectangle
        Me.DbiList1.HeaderDownColor = System.Drawing.Color.White
        Me.DbiList1.HeaderFont = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiList1.HeaderHeight = 20
        Me.DbiList1.HeaderOverColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DbiList1.ListType = Dbi.WinControl.enumListType.LT_NoIcon
        Me.DbiList1.Location = New System.Drawing.Point(391, 204)
        Me.DbiList1.LockLineHeight = False
        Me.DbiList1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.DbiList1.Name = "DbiList1"
        Me.DbiList1.PreColumnBackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DbiList1.PreColumnBackColorTo = System.Drawing.SystemColors.ButtonFace
        Me.DbiList1.PreColumnBorder = Dbi.enumBorderType.BT_RoundedRectangle
        Me.DbiList1.PreColumnFillType = Dbi.enumFillType.GradientHorizontal
        Me.DbiList1.PreColumnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PreSelectBackColor = System.Drawing.SystemColors.ButtonFace
        Me.DbiList1.PreSelectBorder = Dbi.enumBorderType.BT_Rectangle
        Me.DbiList1.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.PrintListFormat = Dbi.WinControl.enumPrintListFormat.PoweredByDBI
        Me.DbiList1.PrintPageBorder = CType(7, Dbi.enumBorderType)
        Me.DbiList1.PrintPageControl = False
        Me.DbiList1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintPageSubTitle = False
        Me.DbiList1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintPageTitle = False
        Me.DbiList1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintReportType = Dbi.WinControl.enumPrintReportType.SelectedItemsOnly
        Me.DbiList1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.DbiList1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiList1.SelectedFont = New System.Drawing.Font("Lucida Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiList1.Size = New System.Drawing.Size(482, 263)
        Me.DbiList1.SortDirection = Dbi.WinControl.enumSortDirection.Ascending
        Me.DbiList1.TabIndex = 74
        Me.DbiList1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DbiList1.TitleBackColorMiddle = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.DbiList1.TitleBackColorTo = System.Drawing.SystemColors.ButtonFace
        Me.DbiList1.TitleBorder = CType(7, Dbi.enumBorderType)
        Me.DbiList1.TitleFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiList1.TitleHeight = 25
        Me.DbiList1.TitleText = "Inbound Shipments"
        DbiColumnItem1.BackColor = System.Drawing.Color.Empty
        DbiColumnItem1.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem1.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem1.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem1.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem1.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem1.Text = "Scheduled to Arrive"
        DbiColumnItem1.Width = 220
        DbiColumnItem2.BackColor = System.Drawing.Color.Empty
        DbiColumnItem2.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem2.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem2.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem2.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem2.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem2.Text = "Carrier"
        DbiColumnItem2.Width = 120
        DbiColumnItem3.BackColor = System.Drawing.Color.Empty
        DbiColumnItem3.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem3.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem3.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem3.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem3.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem3.Text = "Load Weight"
        DbiColumnItem3.Width = 100
        Me.DbiList1.Columns.Add(DbiColumnItem1)
        Me.DbiList1.Columns.Add(DbiColumnItem2)
        Me.DbiList1.Columns.Add(DbiColumnItem3)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(270, 153)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(722, 35)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Click on an Inbound shipment in the list below view to view a tip describing the d" & _
    "etails of the shipment."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'CheckBoxDisplayOutsideList
        '
        Me.CheckBoxDisplayOutsideList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxDisplayOutsideList.AutoSize = True
        Me.CheckBoxDisplayOutsideList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxDisplayOutsideList.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDisplayOutsideList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDisplayOutsideList.Location = New System.Drawing.Point(390, 473)
        Me.CheckBoxDisplayOutsideList.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CheckBoxDisplayOutsideList.Name = "CheckBoxDisplayOutsideList"
        Me.CheckBoxDisplayOutsideList.Size = New System.Drawing.Size(179, 22)
        Me.CheckBoxDisplayOutsideList.TabIndex = 76
        Me.CheckBoxDisplayOutsideList.Text = "Display Tip outside of list"
        Me.CheckBoxDisplayOutsideList.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(139, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 49)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "dbiTips"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.AutoSize = True
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(1028, 502)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 30)
        Me.Button2.TabIndex = 80
        Me.Button2.Text = "Features"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dbiTipsAdvanced.My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(13, 23)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1263, 555)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CheckBoxDisplayOutsideList)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DbiList1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBox3)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Lucida Sans", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(1279, 594)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiTips Advanced Demo"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabelSendFeedBack As LinkLabel
    Friend WithEvents LinkLabelCTNETWebsite As LinkLabel
    Friend WithEvents ButtonExit As Button
    Friend WithEvents DbiTips1 As Dbi.WinControl.Tips.dbiTips
    Friend WithEvents ImageList1 As ImageList
    Private WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DbiList1 As Dbi.WinControl.List.dbiList
    Friend WithEvents Label2 As Label
    Private WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CheckBoxDisplayOutsideList As CheckBox
    Friend WithEvents Label8 As Label
    Private WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button2 As Button
End Class
