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
        Me.GroupBoxPrintandPreview = New System.Windows.Forms.GroupBox()
        Me.CheckBoxUseDefaultPrinter = New System.Windows.Forms.CheckBox()
        Me.ButtonPreview = New System.Windows.Forms.Button()
        Me.ButtonPrint = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBoxPrintRange = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePickerEndDate = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerStartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxTitle = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiMonth1 = New Dbi.WinControl.Month.dbiMonth()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.RadioButtonFixedSizeImage = New System.Windows.Forms.RadioButton()
        Me.RadioButtonActualSizeImage = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFullSizeImage = New System.Windows.Forms.RadioButton()
        Me.ComboBoxImageType = New System.Windows.Forms.ComboBox()
        Me.ButtonCreateImage = New System.Windows.Forms.Button()
        Me.NumericUpDownImageHeight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownImageWidth = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxCreateImage = New System.Windows.Forms.GroupBox()
        Me.GroupBoxImageSize = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ToolTipAppointmentInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipArrowClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.GroupBoxPrintandPreview.SuspendLayout()
        Me.GroupBoxPrintRange.SuspendLayout()
        Me.GroupBoxTitle.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCreateImage.SuspendLayout()
        Me.GroupBoxImageSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxPrintandPreview
        '
        Me.GroupBoxPrintandPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrintandPreview.BackColor = System.Drawing.Color.White
        Me.GroupBoxPrintandPreview.Controls.Add(Me.CheckBoxUseDefaultPrinter)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.ButtonPreview)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.ButtonPrint)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.Label1)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.GroupBoxPrintRange)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.Label4)
        Me.GroupBoxPrintandPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxPrintandPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxPrintandPreview.Location = New System.Drawing.Point(692, 106)
        Me.GroupBoxPrintandPreview.Name = "GroupBoxPrintandPreview"
        Me.GroupBoxPrintandPreview.Size = New System.Drawing.Size(331, 301)
        Me.GroupBoxPrintandPreview.TabIndex = 0
        Me.GroupBoxPrintandPreview.TabStop = False
        Me.GroupBoxPrintandPreview.Text = "Print/Print Preview"
        '
        'CheckBoxUseDefaultPrinter
        '
        Me.CheckBoxUseDefaultPrinter.AutoSize = True
        Me.CheckBoxUseDefaultPrinter.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseDefaultPrinter.Location = New System.Drawing.Point(170, 269)
        Me.CheckBoxUseDefaultPrinter.Name = "CheckBoxUseDefaultPrinter"
        Me.CheckBoxUseDefaultPrinter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxUseDefaultPrinter.Size = New System.Drawing.Size(156, 23)
        Me.CheckBoxUseDefaultPrinter.TabIndex = 4
        Me.CheckBoxUseDefaultPrinter.Text = ":Use Default Printer"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseDefaultPrinter, "Do not prompt for a printer, use the default.")
        Me.CheckBoxUseDefaultPrinter.UseVisualStyleBackColor = True
        '
        'ButtonPreview
        '
        Me.ButtonPreview.AutoSize = True
        Me.ButtonPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPreview.ForeColor = System.Drawing.Color.Black
        Me.ButtonPreview.Location = New System.Drawing.Point(4, 264)
        Me.ButtonPreview.Name = "ButtonPreview"
        Me.ButtonPreview.Size = New System.Drawing.Size(80, 31)
        Me.ButtonPreview.TabIndex = 2
        Me.ButtonPreview.Text = "Preview"
        Me.ToolTip1.SetToolTip(Me.ButtonPreview, "Preview the print job before printing.")
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AutoSize = True
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.ForeColor = System.Drawing.Color.Black
        Me.ButtonPrint.Location = New System.Drawing.Point(90, 264)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(80, 31)
        Me.ButtonPrint.TabIndex = 3
        Me.ButtonPrint.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, "Send the report to the printer.")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 54)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "The PrintPreview method acts in the same manner as the Print method except the rep" & _
            "ort is rendered in a preview screen."
        '
        'GroupBoxPrintRange
        '
        Me.GroupBoxPrintRange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrintRange.Controls.Add(Me.Label3)
        Me.GroupBoxPrintRange.Controls.Add(Me.Label2)
        Me.GroupBoxPrintRange.Controls.Add(Me.DateTimePickerEndDate)
        Me.GroupBoxPrintRange.Controls.Add(Me.DateTimePickerStartDate)
        Me.GroupBoxPrintRange.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPrintRange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxPrintRange.Location = New System.Drawing.Point(14, 113)
        Me.GroupBoxPrintRange.Name = "GroupBoxPrintRange"
        Me.GroupBoxPrintRange.Size = New System.Drawing.Size(305, 76)
        Me.GroupBoxPrintRange.TabIndex = 1
        Me.GroupBoxPrintRange.TabStop = False
        Me.GroupBoxPrintRange.Text = "Print Range"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "End:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Start:"
        '
        'DateTimePickerEndDate
        '
        Me.DateTimePickerEndDate.Location = New System.Drawing.Point(51, 46)
        Me.DateTimePickerEndDate.Name = "DateTimePickerEndDate"
        Me.DateTimePickerEndDate.Size = New System.Drawing.Size(246, 21)
        Me.DateTimePickerEndDate.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DateTimePickerEndDate, "Set the date on which to end the report.")
        '
        'DateTimePickerStartDate
        '
        Me.DateTimePickerStartDate.Location = New System.Drawing.Point(51, 19)
        Me.DateTimePickerStartDate.Name = "DateTimePickerStartDate"
        Me.DateTimePickerStartDate.Size = New System.Drawing.Size(246, 21)
        Me.DateTimePickerStartDate.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.DateTimePickerStartDate, "Set the date on which to begin the report.")
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(313, 92)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBoxTitle
        '
        Me.GroupBoxTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTitle.BackColor = System.Drawing.Color.White
        Me.GroupBoxTitle.Controls.Add(Me.Label8)
        Me.GroupBoxTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxTitle.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBoxTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxTitle.Location = New System.Drawing.Point(319, 3)
        Me.GroupBoxTitle.Name = "GroupBoxTitle"
        Me.GroupBoxTitle.Size = New System.Drawing.Size(703, 85)
        Me.GroupBoxTitle.TabIndex = 39
        Me.GroupBoxTitle.TabStop = False
        Me.GroupBoxTitle.Text = "dbiMonth Reporting Functionality Demo"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(687, 61)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = My.Resources.Resources.SCNetLogo
        Me.pictureBoxLogo.Location = New System.Drawing.Point(13, 10)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(300, 83)
        Me.pictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxLogo.TabIndex = 38
        Me.pictureBoxLogo.TabStop = False
        Me.pictureBoxLogo.Tag = "dbiLogo"
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.northwind.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(943, 700)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 31)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "Close"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 8000
        Me.ToolTip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(692, 106)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiMonth1
        Me.PropertyGrid1.Size = New System.Drawing.Size(330, 549)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiMonth1
        '
        Me.DbiMonth1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiMonth1.AppointmentBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiMonth1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiMonth1.AppointmentBorderType = Dbi.enumBorderType.RoundFlat
        Me.DbiMonth1.AppointmentMargin = New System.Windows.Forms.Padding(3, 18, 3, 1)
        Me.DbiMonth1.ArrowIndicatorStyle = Dbi.WinControl.Month.enumArrowIndicator.NextMonth
        Me.DbiMonth1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiMonth1.BorderType = Dbi.enumBorderType.Single
        Me.DbiMonth1.ButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.ButtonBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.ButtonBorderDown = Dbi.enumBorderType.Flat
        Me.DbiMonth1.ButtonBorderType = Dbi.enumBorderType.Flat
        Me.DbiMonth1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.DbiMonth1.Date = New Date(2008, 7, 27, 0, 0, 0, 0)
        Me.DbiMonth1.DateAlign = System.Drawing.ContentAlignment.TopRight
        Me.DbiMonth1.DateBorder = Dbi.enumBorderType.Single
        Me.DbiMonth1.DateBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiMonth1.DateFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.HeaderBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.HeaderBorder = Dbi.enumBorderType.Flat
        Me.DbiMonth1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.HeaderHeight = 19
        Me.DbiMonth1.Location = New System.Drawing.Point(12, 114)
        Me.DbiMonth1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiMonth1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiMonth1.Name = "DbiMonth1"
        Me.DbiMonth1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiMonth1.SelectedBorder = Dbi.enumBorderType.Flat
        Me.DbiMonth1.ShowDate = New Date(2008, 7, 27, 0, 0, 0, 0)
        Me.DbiMonth1.Size = New System.Drawing.Size(670, 601)
        Me.DbiMonth1.TabIndex = 57
        Me.DbiMonth1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiMonth1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.TitleBorder = Dbi.enumBorderType.Flat
        Me.DbiMonth1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.TitleType = Dbi.WinControl.Month.enumTitleType.Bold
        Me.DbiMonth1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiMonth1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiMonth1.TodayFillType = Dbi.enumFillType.TopToBottom
        Me.DbiMonth1.TodayForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolTip1.SetToolTip(Me.DbiMonth1, "Click on an appointment to see its detail.  Click on an arrow to see the appointm" & _
                "ent summary for the day.")
        Me.DbiMonth1.TrailingDates = True
        Me.DbiMonth1.WeekNumbersBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.WeekNumbersBackColorTo = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.WeekNumbersFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(129, 93)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(218, 19)
        Me.LinkLabelCTNETWebsite.TabIndex = 3
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.northwind.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(736, 666)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(231, 19)
        Me.LinkLabelShowPropertyInspector.TabIndex = 2
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiMonth Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(582, 93)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(105, 19)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Northwind Support")
        '
        'RadioButtonFixedSizeImage
        '
        Me.RadioButtonFixedSizeImage.AutoSize = True
        Me.RadioButtonFixedSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFixedSizeImage.Location = New System.Drawing.Point(10, 46)
        Me.RadioButtonFixedSizeImage.Name = "RadioButtonFixedSizeImage"
        Me.RadioButtonFixedSizeImage.Size = New System.Drawing.Size(85, 22)
        Me.RadioButtonFixedSizeImage.TabIndex = 2
        Me.RadioButtonFixedSizeImage.Text = "Fixed Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFixedSizeImage, "Create an image of selected width and height.")
        '
        'RadioButtonActualSizeImage
        '
        Me.RadioButtonActualSizeImage.AutoSize = True
        Me.RadioButtonActualSizeImage.Checked = True
        Me.RadioButtonActualSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonActualSizeImage.Location = New System.Drawing.Point(10, 20)
        Me.RadioButtonActualSizeImage.Name = "RadioButtonActualSizeImage"
        Me.RadioButtonActualSizeImage.Size = New System.Drawing.Size(89, 22)
        Me.RadioButtonActualSizeImage.TabIndex = 0
        Me.RadioButtonActualSizeImage.TabStop = True
        Me.RadioButtonActualSizeImage.Text = "Actual Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonActualSizeImage, "Create an image the same size as the control in the form.")
        '
        'RadioButtonFullSizeImage
        '
        Me.RadioButtonFullSizeImage.AutoSize = True
        Me.RadioButtonFullSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFullSizeImage.Location = New System.Drawing.Point(154, 22)
        Me.RadioButtonFullSizeImage.Name = "RadioButtonFullSizeImage"
        Me.RadioButtonFullSizeImage.Size = New System.Drawing.Size(74, 22)
        Me.RadioButtonFullSizeImage.TabIndex = 1
        Me.RadioButtonFullSizeImage.Text = "Full Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFullSizeImage, "Create an image of all the dates in the control.")
        '
        'ComboBoxImageType
        '
        Me.ComboBoxImageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxImageType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxImageType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxImageType.Location = New System.Drawing.Point(87, 215)
        Me.ComboBoxImageType.Name = "ComboBoxImageType"
        Me.ComboBoxImageType.Size = New System.Drawing.Size(84, 27)
        Me.ComboBoxImageType.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxImageType, "Select the format for the image being created.")
        '
        'ButtonCreateImage
        '
        Me.ButtonCreateImage.AutoSize = True
        Me.ButtonCreateImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCreateImage.ForeColor = System.Drawing.Color.Black
        Me.ButtonCreateImage.Location = New System.Drawing.Point(214, 215)
        Me.ButtonCreateImage.Name = "ButtonCreateImage"
        Me.ButtonCreateImage.Size = New System.Drawing.Size(110, 31)
        Me.ButtonCreateImage.TabIndex = 2
        Me.ButtonCreateImage.Text = "Create Image"
        Me.ToolTip1.SetToolTip(Me.ButtonCreateImage, "Create the image and display it in the default application for the selected image " & _
                "type.")
        '
        'NumericUpDownImageHeight
        '
        Me.NumericUpDownImageHeight.Enabled = False
        Me.NumericUpDownImageHeight.Location = New System.Drawing.Point(204, 70)
        Me.NumericUpDownImageHeight.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageHeight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageHeight.Name = "NumericUpDownImageHeight"
        Me.NumericUpDownImageHeight.Size = New System.Drawing.Size(68, 21)
        Me.NumericUpDownImageHeight.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.NumericUpDownImageHeight, "The number of pixels from the top of the control to include in the image.")
        Me.NumericUpDownImageHeight.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownImageWidth
        '
        Me.NumericUpDownImageWidth.Enabled = False
        Me.NumericUpDownImageWidth.Location = New System.Drawing.Point(56, 70)
        Me.NumericUpDownImageWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageWidth.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageWidth.Name = "NumericUpDownImageWidth"
        Me.NumericUpDownImageWidth.Size = New System.Drawing.Size(68, 21)
        Me.NumericUpDownImageWidth.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NumericUpDownImageWidth, "The number of pixels from the left side of the control to include in the image.")
        Me.NumericUpDownImageWidth.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'GroupBoxCreateImage
        '
        Me.GroupBoxCreateImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxCreateImage.BackColor = System.Drawing.Color.White
        Me.GroupBoxCreateImage.Controls.Add(Me.GroupBoxImageSize)
        Me.GroupBoxCreateImage.Controls.Add(Me.ComboBoxImageType)
        Me.GroupBoxCreateImage.Controls.Add(Me.Label6)
        Me.GroupBoxCreateImage.Controls.Add(Me.ButtonCreateImage)
        Me.GroupBoxCreateImage.Controls.Add(Me.Label7)
        Me.GroupBoxCreateImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxCreateImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxCreateImage.Location = New System.Drawing.Point(692, 407)
        Me.GroupBoxCreateImage.Name = "GroupBoxCreateImage"
        Me.GroupBoxCreateImage.Size = New System.Drawing.Size(331, 251)
        Me.GroupBoxCreateImage.TabIndex = 1
        Me.GroupBoxCreateImage.TabStop = False
        Me.GroupBoxCreateImage.Text = "Create Image"
        '
        'GroupBoxImageSize
        '
        Me.GroupBoxImageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxImageSize.Controls.Add(Me.Label10)
        Me.GroupBoxImageSize.Controls.Add(Me.NumericUpDownImageHeight)
        Me.GroupBoxImageSize.Controls.Add(Me.Label5)
        Me.GroupBoxImageSize.Controls.Add(Me.NumericUpDownImageWidth)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonFixedSizeImage)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonActualSizeImage)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonFullSizeImage)
        Me.GroupBoxImageSize.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxImageSize.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxImageSize.Location = New System.Drawing.Point(19, 113)
        Me.GroupBoxImageSize.Name = "GroupBoxImageSize"
        Me.GroupBoxImageSize.Size = New System.Drawing.Size(301, 96)
        Me.GroupBoxImageSize.TabIndex = 0
        Me.GroupBoxImageSize.TabStop = False
        Me.GroupBoxImageSize.Text = "Image Size"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(154, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Height:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(10, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 18)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Width:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 219)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 18)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Image Type:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(315, 90)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'ToolTipAppointmentInfo
        '
        Me.ToolTipAppointmentInfo.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipAppointmentInfo.ToolTipTitle = "Appointment Detail"
        '
        'ToolTipArrowClick
        '
        Me.ToolTipArrowClick.AutoPopDelay = 8000
        Me.ToolTipArrowClick.InitialDelay = 500
        Me.ToolTipArrowClick.ReshowDelay = 100
        Me.ToolTipArrowClick.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipArrowClick.ToolTipTitle = "All Appointments"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(114, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(187, 49)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "dbiMonth"
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(857, 700)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(80, 31)
        Me.ButtonFeatures.TabIndex = 93
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1030, 743)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DbiMonth1)
        Me.Controls.Add(Me.GroupBoxCreateImage)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxPrintandPreview)
        Me.Controls.Add(Me.GroupBoxTitle)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1046, 782)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiMonth Reporting Demo"
        Me.GroupBoxPrintandPreview.ResumeLayout(False)
        Me.GroupBoxPrintandPreview.PerformLayout()
        Me.GroupBoxPrintRange.ResumeLayout(False)
        Me.GroupBoxPrintRange.PerformLayout()
        Me.GroupBoxTitle.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCreateImage.ResumeLayout(False)
        Me.GroupBoxCreateImage.PerformLayout()
        Me.GroupBoxImageSize.ResumeLayout(False)
        Me.GroupBoxImageSize.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxPrintandPreview As System.Windows.Forms.GroupBox
    Private WithEvents GroupBoxTitle As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBoxPrintRange As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxUseDefaultPrinter As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPreview As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBoxCreateImage As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxImageSize As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonFixedSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonActualSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFullSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxImageType As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonCreateImage As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolTipAppointmentInfo As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipArrowClick As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DbiMonth1 As Dbi.WinControl.Month.dbiMonth
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
