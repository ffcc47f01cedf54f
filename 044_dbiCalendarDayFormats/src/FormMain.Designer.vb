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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiCalendar1 = New Dbi.WinControl.Calendar.dbiCalendar()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.ButtonClearDayFormats = New System.Windows.Forms.Button()
        Me.ButtonAddToDayFormats = New System.Windows.Forms.Button()
        Me.ButtonDayFormatFont = New System.Windows.Forms.Button()
        Me.ButtonForeColorSelect = New System.Windows.Forms.Button()
        Me.ComboBoxFillType = New System.Windows.Forms.ComboBox()
        Me.ButtonBackColorToSelect = New System.Windows.Forms.Button()
        Me.ButtonBackColorSelect = New System.Windows.Forms.Button()
        Me.CheckBoxDayFormatEnabled = New System.Windows.Forms.CheckBox()
        Me.ComboBoxTextAlignment = New System.Windows.Forms.ComboBox()
        Me.ComboBoxImageAlignment = New System.Windows.Forms.ComboBox()
        Me.RadioButtonViewTypeWeekly = New System.Windows.Forms.RadioButton()
        Me.RadioButtonViewTypeMonthly = New System.Windows.Forms.RadioButton()
        Me.GroupBoxDayFormatImage = New System.Windows.Forms.GroupBox()
        Me.RadioButtonImageNone = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage0 = New System.Windows.Forms.RadioButton()
        Me.TextBoxFormatText = New System.Windows.Forms.TextBox()
        Me.GroupBoxWeekHeaderStyle = New System.Windows.Forms.GroupBox()
        Me.RadioButtonWeekHeaderUserDrawn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonWeekHeaderOn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonWeekHeaderOff = New System.Windows.Forms.RadioButton()
        Me.GroupBoxDayFormats = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelForeColor = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelBackColorTo = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelBackColor = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ImageListWeekSummaryIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxDayFormatImage.SuspendLayout()
        Me.GroupBoxWeekHeaderStyle.SuspendLayout()
        Me.GroupBoxDayFormats.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(329, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(807, 101)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiCalendar Day Formatting"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(789, 74)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1057, 687)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(91, 30)
        Me.ButtonExit.TabIndex = 28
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
        Me.ToolTip1.ToolTipTitle = "dbiDayview Appointment Formatting"
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(770, 127)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiCalendar1
        Me.PropertyGrid1.Size = New System.Drawing.Size(377, 557)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiCalendar1
        '
        Me.DbiCalendar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiCalendar1.AppointmentBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiCalendar1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.AppointmentBorderType = Dbi.enumBorderType.All
        Me.DbiCalendar1.AppointmentDialog = False
        Me.DbiCalendar1.AppointmentForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.AppointmentHeight = 24
        Me.DbiCalendar1.ArrowIndicatorStyle = Dbi.WinControl.Calendar.enumArrowIndicator.[Default]
        Me.DbiCalendar1.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiCalendar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.[Date] = New Date(2014, 9, 1, 0, 0, 0, 0)
        Me.DbiCalendar1.DateBottomLineColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.DateBottomLineWidth = 2
        Me.DbiCalendar1.DateEnd = New Date(2014, 9, 30, 0, 0, 0, 0)
        Me.DbiCalendar1.DateFont = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.DbiCalendar1.DateHeader = True
        Me.DbiCalendar1.DateHeaderAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiCalendar1.DateHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.DateHeaderForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.DateHeaderHeight = 19
        Me.DbiCalendar1.DateStart = New Date(2014, 9, 1, 0, 0, 0, 0)
        Me.DbiCalendar1.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiCalendar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiCalendar1.GroupWeekends = False
        Me.DbiCalendar1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.HeaderBorder = Dbi.enumBorderType.Around
        Me.DbiCalendar1.HeaderFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.HeaderVertLineColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiCalendar1.ImageList = Me.ImageList1
        Me.DbiCalendar1.Location = New System.Drawing.Point(16, 138)
        Me.DbiCalendar1.MonthEvenColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.Name = "DbiCalendar1"
        Me.DbiCalendar1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiCalendar1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.SelectedType = Dbi.WinControl.Calendar.enumSelectedType.Date
        Me.DbiCalendar1.Size = New System.Drawing.Size(747, 558)
        Me.DbiCalendar1.TabIndex = 60
        Me.DbiCalendar1.TextPosition = System.Drawing.ContentAlignment.BottomLeft
        Me.DbiCalendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.TitleBorder = Dbi.enumBorderType.Around
        Me.DbiCalendar1.TodayBackColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayBorderColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.TodayFillType = Dbi.enumFillType.Horizontal
        Me.DbiCalendar1.TodayHeaderBorderColor = System.Drawing.Color.Navy
        Me.ToolTip1.SetToolTip(Me.DbiCalendar1, "Select dates and apply a day format to the selected dates.")
        Me.DbiCalendar1.WeekSummary = True
        Me.DbiCalendar1.WeekSummaryBackColor = System.Drawing.Color.White
        Me.DbiCalendar1.WeekSummaryBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.WeekSummaryForeColor = System.Drawing.Color.Navy
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Tasks.ico")
        Me.ImageList1.Images.SetKeyName(1, "Meeting.ico")
        Me.ImageList1.Images.SetKeyName(2, "Personal.ico")
        Me.ImageList1.Images.SetKeyName(3, "WarningHS.png")
        Me.ImageList1.Images.SetKeyName(4, "AudioHS.png")
        Me.ImageList1.Images.SetKeyName(5, "DialHS.png")
        Me.ImageList1.Images.SetKeyName(6, "ExpirationHS.png")
        Me.ImageList1.Images.SetKeyName(7, "PushpinHS.png")
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(13, 110)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 26
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(767, 690)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowPropertyInspector.TabIndex = 24
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiCalendar Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(248, 110)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 27
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'ButtonClearDayFormats
        '
        Me.ButtonClearDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearDayFormats.Location = New System.Drawing.Point(208, 428)
        Me.ButtonClearDayFormats.Name = "ButtonClearDayFormats"
        Me.ButtonClearDayFormats.Size = New System.Drawing.Size(154, 29)
        Me.ButtonClearDayFormats.TabIndex = 10
        Me.ButtonClearDayFormats.Text = "Clear Day Formats"
        Me.ToolTip1.SetToolTip(Me.ButtonClearDayFormats, "Clear the dbiCalendar DayFormats collection.")
        '
        'ButtonAddToDayFormats
        '
        Me.ButtonAddToDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddToDayFormats.Location = New System.Drawing.Point(7, 428)
        Me.ButtonAddToDayFormats.Name = "ButtonAddToDayFormats"
        Me.ButtonAddToDayFormats.Size = New System.Drawing.Size(154, 29)
        Me.ButtonAddToDayFormats.TabIndex = 9
        Me.ButtonAddToDayFormats.Text = "Add To Day Formats"
        Me.ToolTip1.SetToolTip(Me.ButtonAddToDayFormats, "Add the above DayFormat definition to the dbiCalendar DayFormats collection.")
        '
        'ButtonDayFormatFont
        '
        Me.ButtonDayFormatFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDayFormatFont.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDayFormatFont.ForeColor = System.Drawing.Color.Navy
        Me.ButtonDayFormatFont.Location = New System.Drawing.Point(248, 227)
        Me.ButtonDayFormatFont.Name = "ButtonDayFormatFont"
        Me.ButtonDayFormatFont.Size = New System.Drawing.Size(106, 29)
        Me.ButtonDayFormatFont.TabIndex = 6
        Me.ButtonDayFormatFont.Text = "Font"
        Me.ToolTip1.SetToolTip(Me.ButtonDayFormatFont, "Select the font for the text in the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ButtonForeColorSelect
        '
        Me.ButtonForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForeColorSelect.Location = New System.Drawing.Point(132, 228)
        Me.ButtonForeColorSelect.Name = "ButtonForeColorSelect"
        Me.ButtonForeColorSelect.Size = New System.Drawing.Size(36, 27)
        Me.ButtonForeColorSelect.TabIndex = 5
        Me.ButtonForeColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonForeColorSelect, "Select the Fore Color (font color) for the text in the selected dates.")
        '
        'ComboBoxFillType
        '
        Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxFillType.Location = New System.Drawing.Point(88, 163)
        Me.ComboBoxFillType.Name = "ComboBoxFillType"
        Me.ComboBoxFillType.Size = New System.Drawing.Size(143, 26)
        Me.ComboBoxFillType.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ComboBoxFillType, "Select the Fill Type for the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".")
        '
        'ButtonBackColorToSelect
        '
        Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(318, 130)
        Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
        Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(36, 27)
        Me.ButtonBackColorToSelect.TabIndex = 2
        Me.ButtonBackColorToSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorToSelect, "Select the Back Color To (gradient fill ""To"" color) for the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: Not used when Fill Type is set to" & _
                " Solid.")
        '
        'ButtonBackColorSelect
        '
        Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorSelect.Location = New System.Drawing.Point(132, 130)
        Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
        Me.ButtonBackColorSelect.Size = New System.Drawing.Size(36, 27)
        Me.ButtonBackColorSelect.TabIndex = 1
        Me.ButtonBackColorSelect.Tag = ""
        Me.ButtonBackColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorSelect, "Select the Back Color (gradient fill ""From"" color) for the selected dates.")
        '
        'CheckBoxDayFormatEnabled
        '
        Me.CheckBoxDayFormatEnabled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDayFormatEnabled.AutoSize = True
        Me.CheckBoxDayFormatEnabled.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDayFormatEnabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDayFormatEnabled.Location = New System.Drawing.Point(291, 384)
        Me.CheckBoxDayFormatEnabled.Name = "CheckBoxDayFormatEnabled"
        Me.CheckBoxDayFormatEnabled.Size = New System.Drawing.Size(77, 22)
        Me.CheckBoxDayFormatEnabled.TabIndex = 8
        Me.CheckBoxDayFormatEnabled.Text = "Enabled"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDayFormatEnabled, "Enable/Disable the selected dates from responding to a mouse click.")
        Me.CheckBoxDayFormatEnabled.UseVisualStyleBackColor = True
        '
        'ComboBoxTextAlignment
        '
        Me.ComboBoxTextAlignment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTextAlignment.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxTextAlignment.Location = New System.Drawing.Point(112, 364)
        Me.ComboBoxTextAlignment.Name = "ComboBoxTextAlignment"
        Me.ComboBoxTextAlignment.Size = New System.Drawing.Size(143, 26)
        Me.ComboBoxTextAlignment.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.ComboBoxTextAlignment, "Set the alignment for text within dates.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: This alignment property is for all dates" & _
                " with text specified in a DayFormat." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ComboBoxImageAlignment
        '
        Me.ComboBoxImageAlignment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxImageAlignment.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxImageAlignment.Location = New System.Drawing.Point(112, 396)
        Me.ComboBoxImageAlignment.Name = "ComboBoxImageAlignment"
        Me.ComboBoxImageAlignment.Size = New System.Drawing.Size(143, 26)
        Me.ComboBoxImageAlignment.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ComboBoxImageAlignment, "Set the alignment for images within dates.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: This alignment property is for all date" & _
                "s with images specified in a DayFormat." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RadioButtonViewTypeWeekly
        '
        Me.RadioButtonViewTypeWeekly.AutoSize = True
        Me.RadioButtonViewTypeWeekly.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonViewTypeWeekly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonViewTypeWeekly.Location = New System.Drawing.Point(190, 16)
        Me.RadioButtonViewTypeWeekly.Name = "RadioButtonViewTypeWeekly"
        Me.RadioButtonViewTypeWeekly.Size = New System.Drawing.Size(130, 22)
        Me.RadioButtonViewTypeWeekly.TabIndex = 1
        Me.RadioButtonViewTypeWeekly.Text = "Weekly Calendar"
        Me.ToolTip1.SetToolTip(Me.RadioButtonViewTypeWeekly, "Display Calendar in Weekly View")
        '
        'RadioButtonViewTypeMonthly
        '
        Me.RadioButtonViewTypeMonthly.AutoSize = True
        Me.RadioButtonViewTypeMonthly.Checked = True
        Me.RadioButtonViewTypeMonthly.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonViewTypeMonthly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonViewTypeMonthly.Location = New System.Drawing.Point(14, 16)
        Me.RadioButtonViewTypeMonthly.Name = "RadioButtonViewTypeMonthly"
        Me.RadioButtonViewTypeMonthly.Size = New System.Drawing.Size(136, 22)
        Me.RadioButtonViewTypeMonthly.TabIndex = 0
        Me.RadioButtonViewTypeMonthly.TabStop = True
        Me.RadioButtonViewTypeMonthly.Text = "Monthly Calendar"
        Me.ToolTip1.SetToolTip(Me.RadioButtonViewTypeMonthly, "Display Calendar in Monthly View")
        '
        'GroupBoxDayFormatImage
        '
        Me.GroupBoxDayFormatImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImageNone)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage7)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage6)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage5)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage4)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage3)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage2)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage1)
        Me.GroupBoxDayFormatImage.Controls.Add(Me.RadioButtonImage0)
        Me.GroupBoxDayFormatImage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDayFormatImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxDayFormatImage.Location = New System.Drawing.Point(21, 258)
        Me.GroupBoxDayFormatImage.Name = "GroupBoxDayFormatImage"
        Me.GroupBoxDayFormatImage.Size = New System.Drawing.Size(347, 102)
        Me.GroupBoxDayFormatImage.TabIndex = 7
        Me.GroupBoxDayFormatImage.TabStop = False
        Me.GroupBoxDayFormatImage.Tag = "-1"
        Me.GroupBoxDayFormatImage.Text = "Image"
        Me.ToolTip1.SetToolTip(Me.GroupBoxDayFormatImage, "Select an image to display in the selected dates.")
        '
        'RadioButtonImageNone
        '
        Me.RadioButtonImageNone.AutoSize = True
        Me.RadioButtonImageNone.Checked = True
        Me.RadioButtonImageNone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonImageNone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImageNone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImageNone.ImageList = Me.ImageList1
        Me.RadioButtonImageNone.Location = New System.Drawing.Point(11, 77)
        Me.RadioButtonImageNone.Name = "RadioButtonImageNone"
        Me.RadioButtonImageNone.Size = New System.Drawing.Size(85, 22)
        Me.RadioButtonImageNone.TabIndex = 8
        Me.RadioButtonImageNone.TabStop = True
        Me.RadioButtonImageNone.Tag = "-1"
        Me.RadioButtonImageNone.Text = "No Image"
        '
        'RadioButtonImage7
        '
        Me.RadioButtonImage7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage7.ImageIndex = 7
        Me.RadioButtonImage7.ImageList = Me.ImageList1
        Me.RadioButtonImage7.Location = New System.Drawing.Point(293, 49)
        Me.RadioButtonImage7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage7.Name = "RadioButtonImage7"
        Me.RadioButtonImage7.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage7.TabIndex = 7
        Me.RadioButtonImage7.Tag = "7"
        '
        'RadioButtonImage6
        '
        Me.RadioButtonImage6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage6.ImageIndex = 6
        Me.RadioButtonImage6.ImageList = Me.ImageList1
        Me.RadioButtonImage6.Location = New System.Drawing.Point(293, 19)
        Me.RadioButtonImage6.Name = "RadioButtonImage6"
        Me.RadioButtonImage6.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage6.TabIndex = 6
        Me.RadioButtonImage6.Tag = "6"
        '
        'RadioButtonImage5
        '
        Me.RadioButtonImage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage5.ImageIndex = 5
        Me.RadioButtonImage5.ImageList = Me.ImageList1
        Me.RadioButtonImage5.Location = New System.Drawing.Point(199, 49)
        Me.RadioButtonImage5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage5.Name = "RadioButtonImage5"
        Me.RadioButtonImage5.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage5.TabIndex = 5
        Me.RadioButtonImage5.Tag = "5"
        '
        'RadioButtonImage4
        '
        Me.RadioButtonImage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage4.ImageIndex = 4
        Me.RadioButtonImage4.ImageList = Me.ImageList1
        Me.RadioButtonImage4.Location = New System.Drawing.Point(199, 19)
        Me.RadioButtonImage4.Name = "RadioButtonImage4"
        Me.RadioButtonImage4.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage4.TabIndex = 4
        Me.RadioButtonImage4.Tag = "4"
        '
        'RadioButtonImage3
        '
        Me.RadioButtonImage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage3.ImageIndex = 3
        Me.RadioButtonImage3.ImageList = Me.ImageList1
        Me.RadioButtonImage3.Location = New System.Drawing.Point(105, 49)
        Me.RadioButtonImage3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage3.Name = "RadioButtonImage3"
        Me.RadioButtonImage3.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage3.TabIndex = 3
        Me.RadioButtonImage3.Tag = "3"
        '
        'RadioButtonImage2
        '
        Me.RadioButtonImage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage2.ImageIndex = 2
        Me.RadioButtonImage2.ImageList = Me.ImageList1
        Me.RadioButtonImage2.Location = New System.Drawing.Point(105, 19)
        Me.RadioButtonImage2.Name = "RadioButtonImage2"
        Me.RadioButtonImage2.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage2.TabIndex = 2
        Me.RadioButtonImage2.Tag = "2"
        '
        'RadioButtonImage1
        '
        Me.RadioButtonImage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage1.ImageIndex = 1
        Me.RadioButtonImage1.ImageList = Me.ImageList1
        Me.RadioButtonImage1.Location = New System.Drawing.Point(11, 49)
        Me.RadioButtonImage1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage1.Name = "RadioButtonImage1"
        Me.RadioButtonImage1.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage1.TabIndex = 1
        Me.RadioButtonImage1.Tag = "1"
        '
        'RadioButtonImage0
        '
        Me.RadioButtonImage0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage0.ImageIndex = 0
        Me.RadioButtonImage0.ImageList = Me.ImageList1
        Me.RadioButtonImage0.Location = New System.Drawing.Point(11, 19)
        Me.RadioButtonImage0.Name = "RadioButtonImage0"
        Me.RadioButtonImage0.Size = New System.Drawing.Size(53, 28)
        Me.RadioButtonImage0.TabIndex = 0
        Me.RadioButtonImage0.Tag = "0"
        '
        'TextBoxFormatText
        '
        Me.TextBoxFormatText.Location = New System.Drawing.Point(88, 195)
        Me.TextBoxFormatText.Name = "TextBoxFormatText"
        Me.TextBoxFormatText.Size = New System.Drawing.Size(266, 26)
        Me.TextBoxFormatText.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxFormatText, "Enter Text to be displayed in the selected dates.")
        '
        'GroupBoxWeekHeaderStyle
        '
        Me.GroupBoxWeekHeaderStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderUserDrawn)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOn)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOff)
        Me.GroupBoxWeekHeaderStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWeekHeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxWeekHeaderStyle.Location = New System.Drawing.Point(21, 509)
        Me.GroupBoxWeekHeaderStyle.Name = "GroupBoxWeekHeaderStyle"
        Me.GroupBoxWeekHeaderStyle.Size = New System.Drawing.Size(350, 40)
        Me.GroupBoxWeekHeaderStyle.TabIndex = 96
        Me.GroupBoxWeekHeaderStyle.TabStop = False
        Me.GroupBoxWeekHeaderStyle.Text = "Week Summary"
        Me.ToolTip1.SetToolTip(Me.GroupBoxWeekHeaderStyle, "Determines the presentation of the week headers.")
        '
        'RadioButtonWeekHeaderUserDrawn
        '
        Me.RadioButtonWeekHeaderUserDrawn.AutoSize = True
        Me.RadioButtonWeekHeaderUserDrawn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWeekHeaderUserDrawn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderUserDrawn.Location = New System.Drawing.Point(223, 16)
        Me.RadioButtonWeekHeaderUserDrawn.Name = "RadioButtonWeekHeaderUserDrawn"
        Me.RadioButtonWeekHeaderUserDrawn.Size = New System.Drawing.Size(97, 22)
        Me.RadioButtonWeekHeaderUserDrawn.TabIndex = 2
        Me.RadioButtonWeekHeaderUserDrawn.Text = "User Drawn"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderUserDrawn, "Display User Drawn Week Headers")
        '
        'RadioButtonWeekHeaderOn
        '
        Me.RadioButtonWeekHeaderOn.AutoSize = True
        Me.RadioButtonWeekHeaderOn.Checked = True
        Me.RadioButtonWeekHeaderOn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWeekHeaderOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderOn.Location = New System.Drawing.Point(128, 16)
        Me.RadioButtonWeekHeaderOn.Name = "RadioButtonWeekHeaderOn"
        Me.RadioButtonWeekHeaderOn.Size = New System.Drawing.Size(44, 22)
        Me.RadioButtonWeekHeaderOn.TabIndex = 1
        Me.RadioButtonWeekHeaderOn.TabStop = True
        Me.RadioButtonWeekHeaderOn.Text = "On"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOn, "Display default week headers.")
        '
        'RadioButtonWeekHeaderOff
        '
        Me.RadioButtonWeekHeaderOff.AutoSize = True
        Me.RadioButtonWeekHeaderOff.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonWeekHeaderOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderOff.Location = New System.Drawing.Point(14, 16)
        Me.RadioButtonWeekHeaderOff.Name = "RadioButtonWeekHeaderOff"
        Me.RadioButtonWeekHeaderOff.Size = New System.Drawing.Size(45, 22)
        Me.RadioButtonWeekHeaderOff.TabIndex = 0
        Me.RadioButtonWeekHeaderOff.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOff, "Turn Off Week Headers")
        '
        'GroupBoxDayFormats
        '
        Me.GroupBoxDayFormats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDayFormats.BackColor = System.Drawing.Color.White
        Me.GroupBoxDayFormats.Controls.Add(Me.GroupBoxWeekHeaderStyle)
        Me.GroupBoxDayFormats.Controls.Add(Me.GroupBox2)
        Me.GroupBoxDayFormats.Controls.Add(Me.GroupBoxDayFormatImage)
        Me.GroupBoxDayFormats.Controls.Add(Me.ComboBoxImageAlignment)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label3)
        Me.GroupBoxDayFormats.Controls.Add(Me.ComboBoxTextAlignment)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label2)
        Me.GroupBoxDayFormats.Controls.Add(Me.CheckBoxDayFormatEnabled)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label1)
        Me.GroupBoxDayFormats.Controls.Add(Me.TextBoxFormatText)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonClearDayFormats)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonAddToDayFormats)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonDayFormatFont)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonForeColorSelect)
        Me.GroupBoxDayFormats.Controls.Add(Me.PanelForeColor)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label11)
        Me.GroupBoxDayFormats.Controls.Add(Me.ComboBoxFillType)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label12)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonBackColorToSelect)
        Me.GroupBoxDayFormats.Controls.Add(Me.PanelBackColorTo)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label13)
        Me.GroupBoxDayFormats.Controls.Add(Me.ButtonBackColorSelect)
        Me.GroupBoxDayFormats.Controls.Add(Me.PanelBackColor)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label14)
        Me.GroupBoxDayFormats.Controls.Add(Me.Label15)
        Me.GroupBoxDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxDayFormats.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDayFormats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxDayFormats.Location = New System.Drawing.Point(770, 127)
        Me.GroupBoxDayFormats.Name = "GroupBoxDayFormats"
        Me.GroupBoxDayFormats.Size = New System.Drawing.Size(378, 556)
        Me.GroupBoxDayFormats.TabIndex = 0
        Me.GroupBoxDayFormats.TabStop = False
        Me.GroupBoxDayFormats.Text = "Day Formats"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.RadioButtonViewTypeWeekly)
        Me.GroupBox2.Controls.Add(Me.RadioButtonViewTypeMonthly)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(22, 463)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(349, 40)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "View Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 18)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Image Position:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 370)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 18)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Text Position:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Text:"
        '
        'PanelForeColor
        '
        Me.PanelForeColor.BackColor = System.Drawing.Color.Navy
        Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelForeColor.Location = New System.Drawing.Point(91, 228)
        Me.PanelForeColor.Name = "PanelForeColor"
        Me.PanelForeColor.Size = New System.Drawing.Size(36, 27)
        Me.PanelForeColor.TabIndex = 85
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(9, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 18)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Fore Color:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(9, 168)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 18)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "Fill Type:"
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.White
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(272, 130)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(36, 27)
        Me.PanelBackColorTo.TabIndex = 81
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(174, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 18)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Back Color To:"
        '
        'PanelBackColor
        '
        Me.PanelBackColor.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.Location = New System.Drawing.Point(88, 130)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(36, 27)
        Me.PanelBackColor.TabIndex = 79
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(9, 139)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 18)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Back Color:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(9, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(347, 108)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'ImageListWeekSummaryIcons
        '
        Me.ImageListWeekSummaryIcons.ImageStream = CType(resources.GetObject("ImageListWeekSummaryIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListWeekSummaryIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListWeekSummaryIcons.Images.SetKeyName(0, "Note.ico")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(118, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(177, 39)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "dbiCalendar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 13)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1157, 724)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DbiCalendar1)
        Me.Controls.Add(Me.GroupBoxDayFormats)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1163, 730)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiCalendar Day Formats"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxDayFormatImage.ResumeLayout(False)
        Me.GroupBoxDayFormatImage.PerformLayout()
        Me.GroupBoxWeekHeaderStyle.ResumeLayout(False)
        Me.GroupBoxWeekHeaderStyle.PerformLayout()
        Me.GroupBoxDayFormats.ResumeLayout(False)
        Me.GroupBoxDayFormats.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBoxDayFormats As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonClearDayFormats As System.Windows.Forms.Button
    Friend WithEvents ButtonAddToDayFormats As System.Windows.Forms.Button
    Friend WithEvents ButtonDayFormatFont As System.Windows.Forms.Button
    Friend WithEvents ButtonForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFillType As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorToSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents DbiCalendar1 As Dbi.WinControl.Calendar.dbiCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFormatText As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxDayFormatEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ComboBoxImageAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTextAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxDayFormatImage As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonImage1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage0 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImageNone As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonViewTypeWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonViewTypeMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxWeekHeaderStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonWeekHeaderUserDrawn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWeekHeaderOn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWeekHeaderOff As System.Windows.Forms.RadioButton
    Friend WithEvents ImageListWeekSummaryIcons As System.Windows.Forms.ImageList
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
