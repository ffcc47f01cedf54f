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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.DbiMonth1 = New Dbi.WinControl.Month.dbiMonth
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel
        Me.ButtonClearDayFormats = New System.Windows.Forms.Button
        Me.ButtonAddToDayFormats = New System.Windows.Forms.Button
        Me.ButtonDayFormatFont = New System.Windows.Forms.Button
        Me.ButtonForeColorSelect = New System.Windows.Forms.Button
        Me.ComboBoxFillType = New System.Windows.Forms.ComboBox
        Me.ButtonBackColorToSelect = New System.Windows.Forms.Button
        Me.ButtonBackColorSelect = New System.Windows.Forms.Button
        Me.CheckBoxDayFormatEnabled = New System.Windows.Forms.CheckBox
        Me.ComboBoxTextAlignment = New System.Windows.Forms.ComboBox
        Me.ComboBoxImageAlignment = New System.Windows.Forms.ComboBox
        Me.GroupBoxDayFormatImage = New System.Windows.Forms.GroupBox
        Me.RadioButtonImageNone = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage7 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage6 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage1 = New System.Windows.Forms.RadioButton
        Me.RadioButtonImage0 = New System.Windows.Forms.RadioButton
        Me.TextBoxFormatText = New System.Windows.Forms.TextBox
        Me.GroupBoxWeekHeaderStyle = New System.Windows.Forms.GroupBox
        Me.RadioButtonWeekHeaderUserDrawn = New System.Windows.Forms.RadioButton
        Me.RadioButtonWeekHeaderOn = New System.Windows.Forms.RadioButton
        Me.RadioButtonWeekHeaderOff = New System.Windows.Forms.RadioButton
        Me.GroupBoxDayFormats = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelForeColor = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.PanelBackColorTo = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelBackColor = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ImageListWeekSummaryIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.ButtonFeatures = New System.Windows.Forms.Button
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDayFormatImage.SuspendLayout()
        Me.GroupBoxWeekHeaderStyle.SuspendLayout()
        Me.GroupBoxDayFormats.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(319, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(797, 85)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiMonth Day Formatting"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(781, 58)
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
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.controls-vendor.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.Color.Black
        Me.ButtonExit.Location = New System.Drawing.Point(1009, 710)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(107, 32)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(770, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiMonth1
        Me.PropertyGrid1.Size = New System.Drawing.Size(346, 576)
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
        Me.DbiMonth1.AppointmentBorderType = Dbi.enumBorderType.SingleNorth_SingleSouth
        Me.DbiMonth1.AppointmentMargin = New System.Windows.Forms.Padding(3, 18, 3, 1)
        Me.DbiMonth1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiMonth1.BorderType = Dbi.enumBorderType.SingleInset
        Me.DbiMonth1.ButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.ButtonBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.ButtonBorderDown = Dbi.enumBorderType.SingleRaised
        Me.DbiMonth1.ButtonBorderType = Dbi.enumBorderType.SingleRaised
        Me.DbiMonth1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.DbiMonth1.Date = New Date(2008, 7, 27, 0, 0, 0, 0)
        Me.DbiMonth1.DateAlign = System.Drawing.ContentAlignment.TopRight
        Me.DbiMonth1.DateBorder = Dbi.enumBorderType.SingleInset
        Me.DbiMonth1.DateBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiMonth1.DateFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.HeaderBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.HeaderBorder = Dbi.enumBorderType.SingleRaised
        Me.DbiMonth1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.HeaderHeight = 19
        Me.DbiMonth1.ImageList = Me.ImageList1
        Me.DbiMonth1.Location = New System.Drawing.Point(16, 118)
        Me.DbiMonth1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiMonth1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiMonth1.Name = "DbiMonth1"
        Me.DbiMonth1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiMonth1.SelectedBorder = Dbi.enumBorderType.SingleRaised
        Me.DbiMonth1.ShowDate = New Date(2008, 7, 27, 0, 0, 0, 0)
        Me.DbiMonth1.Size = New System.Drawing.Size(748, 598)
        Me.DbiMonth1.TabIndex = 57
        Me.DbiMonth1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiMonth1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.TitleBorder = Dbi.enumBorderType.SingleRaised
        Me.DbiMonth1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.TitleType = Dbi.WinControl.Month.enumTitleType.Both
        Me.DbiMonth1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiMonth1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiMonth1.TodayFillType = Dbi.enumFillType.Ellipse
        Me.DbiMonth1.TodayForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiMonth1.TrailingDates = True
        Me.DbiMonth1.WeekNumbersAlign = Dbi.WinControl.Month.enumWeekNumberAlignment.Left
        Me.DbiMonth1.WeekNumbersBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.WeekNumbersBackColorTo = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.WeekNumbersFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(129, 93)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(218, 19)
        Me.LinkLabelCTNETWebsite.TabIndex = 26
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(832, 681)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(231, 19)
        Me.LinkLabelShowPropertyInspector.TabIndex = 24
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiMonth Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(659, 96)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(105, 19)
        Me.LinkLabelSendFeedBack.TabIndex = 27
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Support")
        '
        'ButtonClearDayFormats
        '
        Me.ButtonClearDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearDayFormats.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClearDayFormats.ForeColor = System.Drawing.Color.Black
        Me.ButtonClearDayFormats.Location = New System.Drawing.Point(158, 407)
        Me.ButtonClearDayFormats.Name = "ButtonClearDayFormats"
        Me.ButtonClearDayFormats.Size = New System.Drawing.Size(110, 29)
        Me.ButtonClearDayFormats.TabIndex = 10
        Me.ButtonClearDayFormats.Text = "Clear Day Formats"
        Me.ToolTip1.SetToolTip(Me.ButtonClearDayFormats, "Clear the dbiMonth DayFormats collection.")
        '
        'ButtonAddToDayFormats
        '
        Me.ButtonAddToDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddToDayFormats.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAddToDayFormats.ForeColor = System.Drawing.Color.Black
        Me.ButtonAddToDayFormats.Location = New System.Drawing.Point(11, 408)
        Me.ButtonAddToDayFormats.Name = "ButtonAddToDayFormats"
        Me.ButtonAddToDayFormats.Size = New System.Drawing.Size(110, 29)
        Me.ButtonAddToDayFormats.TabIndex = 9
        Me.ButtonAddToDayFormats.Text = "Add To Day Formats"
        Me.ToolTip1.SetToolTip(Me.ButtonAddToDayFormats, "Add the above DayFormat definition to the dbiMonth DayFormats collection.")
        '
        'ButtonDayFormatFont
        '
        Me.ButtonDayFormatFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDayFormatFont.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDayFormatFont.ForeColor = System.Drawing.Color.Black
        Me.ButtonDayFormatFont.Location = New System.Drawing.Point(174, 230)
        Me.ButtonDayFormatFont.Name = "ButtonDayFormatFont"
        Me.ButtonDayFormatFont.Size = New System.Drawing.Size(93, 29)
        Me.ButtonDayFormatFont.TabIndex = 6
        Me.ButtonDayFormatFont.Text = "Font"
        Me.ToolTip1.SetToolTip(Me.ButtonDayFormatFont, "Select the font for the text in the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ButtonForeColorSelect
        '
        Me.ButtonForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForeColorSelect.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ButtonForeColorSelect.Location = New System.Drawing.Point(125, 234)
        Me.ButtonForeColorSelect.Name = "ButtonForeColorSelect"
        Me.ButtonForeColorSelect.Size = New System.Drawing.Size(43, 23)
        Me.ButtonForeColorSelect.TabIndex = 5
        Me.ButtonForeColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonForeColorSelect, "Select the Fore Color (font color) for the text in the selected dates.")
        '
        'ComboBoxFillType
        '
        Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxFillType.Location = New System.Drawing.Point(79, 166)
        Me.ComboBoxFillType.Name = "ComboBoxFillType"
        Me.ComboBoxFillType.Size = New System.Drawing.Size(126, 27)
        Me.ComboBoxFillType.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ComboBoxFillType, "Select the Fill Type for the selected dates.")
        '
        'ButtonBackColorToSelect
        '
        Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorToSelect.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ButtonBackColorToSelect.ForeColor = System.Drawing.Color.Black
        Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(299, 133)
        Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
        Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(43, 23)
        Me.ButtonBackColorToSelect.TabIndex = 2
        Me.ButtonBackColorToSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorToSelect, "Select the Back Color To (gradient fill ""To"" color) for the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NO" & _
                "TE: Not used when Fill Type is set to Solid.")
        '
        'ButtonBackColorSelect
        '
        Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorSelect.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.ButtonBackColorSelect.ForeColor = System.Drawing.Color.Black
        Me.ButtonBackColorSelect.Location = New System.Drawing.Point(122, 133)
        Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
        Me.ButtonBackColorSelect.Size = New System.Drawing.Size(43, 23)
        Me.ButtonBackColorSelect.TabIndex = 1
        Me.ButtonBackColorSelect.Tag = ""
        Me.ButtonBackColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorSelect, "Select the Back Color (gradient fill ""From"" color) for the selected dates.")
        '
        'CheckBoxDayFormatEnabled
        '
        Me.CheckBoxDayFormatEnabled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDayFormatEnabled.AutoSize = True
        Me.CheckBoxDayFormatEnabled.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDayFormatEnabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDayFormatEnabled.Location = New System.Drawing.Point(11, 380)
        Me.CheckBoxDayFormatEnabled.Name = "CheckBoxDayFormatEnabled"
        Me.CheckBoxDayFormatEnabled.Size = New System.Drawing.Size(72, 22)
        Me.CheckBoxDayFormatEnabled.TabIndex = 8
        Me.CheckBoxDayFormatEnabled.Text = "Enabled"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDayFormatEnabled, "Enable/Disable the selected dates from responding to a mouse click.")
        Me.CheckBoxDayFormatEnabled.UseVisualStyleBackColor = True
        '
        'ComboBoxTextAlignment
        '
        Me.ComboBoxTextAlignment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTextAlignment.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxTextAlignment.Location = New System.Drawing.Point(122, 443)
        Me.ComboBoxTextAlignment.Name = "ComboBoxTextAlignment"
        Me.ComboBoxTextAlignment.Size = New System.Drawing.Size(146, 27)
        Me.ComboBoxTextAlignment.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.ComboBoxTextAlignment, "Set the alignment for text within dates.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: This alignment property is f" & _
                "or all dates with text specified in a DayFormat.")
        '
        'ComboBoxImageAlignment
        '
        Me.ComboBoxImageAlignment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxImageAlignment.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxImageAlignment.Location = New System.Drawing.Point(122, 477)
        Me.ComboBoxImageAlignment.Name = "ComboBoxImageAlignment"
        Me.ComboBoxImageAlignment.Size = New System.Drawing.Size(146, 27)
        Me.ComboBoxImageAlignment.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ComboBoxImageAlignment, "Set the alignment for images within dates.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: This alignment property is f" & _
                "or all dates with images specified in a DayFormat.")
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
        Me.GroupBoxDayFormatImage.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.GroupBoxDayFormatImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxDayFormatImage.Location = New System.Drawing.Point(11, 265)
        Me.GroupBoxDayFormatImage.Name = "GroupBoxDayFormatImage"
        Me.GroupBoxDayFormatImage.Size = New System.Drawing.Size(327, 109)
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
        Me.RadioButtonImageNone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImageNone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImageNone.ImageList = Me.ImageList1
        Me.RadioButtonImageNone.Location = New System.Drawing.Point(10, 78)
        Me.RadioButtonImageNone.Name = "RadioButtonImageNone"
        Me.RadioButtonImageNone.Size = New System.Drawing.Size(89, 23)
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
        Me.RadioButtonImage7.Location = New System.Drawing.Point(256, 50)
        Me.RadioButtonImage7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage7.Name = "RadioButtonImage7"
        Me.RadioButtonImage7.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage7.TabIndex = 7
        Me.RadioButtonImage7.Tag = "7"
        '
        'RadioButtonImage6
        '
        Me.RadioButtonImage6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage6.ImageIndex = 6
        Me.RadioButtonImage6.ImageList = Me.ImageList1
        Me.RadioButtonImage6.Location = New System.Drawing.Point(256, 20)
        Me.RadioButtonImage6.Name = "RadioButtonImage6"
        Me.RadioButtonImage6.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage6.TabIndex = 6
        Me.RadioButtonImage6.Tag = "6"
        '
        'RadioButtonImage5
        '
        Me.RadioButtonImage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage5.ImageIndex = 5
        Me.RadioButtonImage5.ImageList = Me.ImageList1
        Me.RadioButtonImage5.Location = New System.Drawing.Point(174, 50)
        Me.RadioButtonImage5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage5.Name = "RadioButtonImage5"
        Me.RadioButtonImage5.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage5.TabIndex = 5
        Me.RadioButtonImage5.Tag = "5"
        '
        'RadioButtonImage4
        '
        Me.RadioButtonImage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage4.ImageIndex = 4
        Me.RadioButtonImage4.ImageList = Me.ImageList1
        Me.RadioButtonImage4.Location = New System.Drawing.Point(174, 20)
        Me.RadioButtonImage4.Name = "RadioButtonImage4"
        Me.RadioButtonImage4.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage4.TabIndex = 4
        Me.RadioButtonImage4.Tag = "4"
        '
        'RadioButtonImage3
        '
        Me.RadioButtonImage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage3.ImageIndex = 3
        Me.RadioButtonImage3.ImageList = Me.ImageList1
        Me.RadioButtonImage3.Location = New System.Drawing.Point(92, 50)
        Me.RadioButtonImage3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage3.Name = "RadioButtonImage3"
        Me.RadioButtonImage3.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage3.TabIndex = 3
        Me.RadioButtonImage3.Tag = "3"
        '
        'RadioButtonImage2
        '
        Me.RadioButtonImage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage2.ImageIndex = 2
        Me.RadioButtonImage2.ImageList = Me.ImageList1
        Me.RadioButtonImage2.Location = New System.Drawing.Point(92, 20)
        Me.RadioButtonImage2.Name = "RadioButtonImage2"
        Me.RadioButtonImage2.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage2.TabIndex = 2
        Me.RadioButtonImage2.Tag = "2"
        '
        'RadioButtonImage1
        '
        Me.RadioButtonImage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage1.ImageIndex = 1
        Me.RadioButtonImage1.ImageList = Me.ImageList1
        Me.RadioButtonImage1.Location = New System.Drawing.Point(10, 50)
        Me.RadioButtonImage1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage1.Name = "RadioButtonImage1"
        Me.RadioButtonImage1.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage1.TabIndex = 1
        Me.RadioButtonImage1.Tag = "1"
        '
        'RadioButtonImage0
        '
        Me.RadioButtonImage0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage0.ImageIndex = 0
        Me.RadioButtonImage0.ImageList = Me.ImageList1
        Me.RadioButtonImage0.Location = New System.Drawing.Point(10, 20)
        Me.RadioButtonImage0.Name = "RadioButtonImage0"
        Me.RadioButtonImage0.Size = New System.Drawing.Size(46, 28)
        Me.RadioButtonImage0.TabIndex = 0
        Me.RadioButtonImage0.Tag = "0"
        '
        'TextBoxFormatText
        '
        Me.TextBoxFormatText.Location = New System.Drawing.Point(79, 199)
        Me.TextBoxFormatText.Name = "TextBoxFormatText"
        Me.TextBoxFormatText.Size = New System.Drawing.Size(214, 27)
        Me.TextBoxFormatText.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxFormatText, "Enter Text to be displayed in the selected dates.")
        '
        'GroupBoxWeekHeaderStyle
        '
        Me.GroupBoxWeekHeaderStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderUserDrawn)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOn)
        Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOff)
        Me.GroupBoxWeekHeaderStyle.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.GroupBoxWeekHeaderStyle.ForeColor = System.Drawing.Color.Black
        Me.GroupBoxWeekHeaderStyle.Location = New System.Drawing.Point(11, 510)
        Me.GroupBoxWeekHeaderStyle.Name = "GroupBoxWeekHeaderStyle"
        Me.GroupBoxWeekHeaderStyle.Size = New System.Drawing.Size(331, 54)
        Me.GroupBoxWeekHeaderStyle.TabIndex = 97
        Me.GroupBoxWeekHeaderStyle.TabStop = False
        Me.GroupBoxWeekHeaderStyle.Text = "Week Numbers"
        Me.ToolTip1.SetToolTip(Me.GroupBoxWeekHeaderStyle, "Determines the presentation of the week headers.")
        '
        'RadioButtonWeekHeaderUserDrawn
        '
        Me.RadioButtonWeekHeaderUserDrawn.AutoSize = True
        Me.RadioButtonWeekHeaderUserDrawn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderUserDrawn.Location = New System.Drawing.Point(222, 23)
        Me.RadioButtonWeekHeaderUserDrawn.Name = "RadioButtonWeekHeaderUserDrawn"
        Me.RadioButtonWeekHeaderUserDrawn.Size = New System.Drawing.Size(93, 21)
        Me.RadioButtonWeekHeaderUserDrawn.TabIndex = 2
        Me.RadioButtonWeekHeaderUserDrawn.Text = "User Drawn"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderUserDrawn, "Display User Drawn Week Headers")
        '
        'RadioButtonWeekHeaderOn
        '
        Me.RadioButtonWeekHeaderOn.AutoSize = True
        Me.RadioButtonWeekHeaderOn.Checked = True
        Me.RadioButtonWeekHeaderOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderOn.Location = New System.Drawing.Point(115, 23)
        Me.RadioButtonWeekHeaderOn.Name = "RadioButtonWeekHeaderOn"
        Me.RadioButtonWeekHeaderOn.Size = New System.Drawing.Size(42, 21)
        Me.RadioButtonWeekHeaderOn.TabIndex = 1
        Me.RadioButtonWeekHeaderOn.TabStop = True
        Me.RadioButtonWeekHeaderOn.Text = "On"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOn, "Display default week headers.")
        '
        'RadioButtonWeekHeaderOff
        '
        Me.RadioButtonWeekHeaderOff.AutoSize = True
        Me.RadioButtonWeekHeaderOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonWeekHeaderOff.Location = New System.Drawing.Point(12, 26)
        Me.RadioButtonWeekHeaderOff.Name = "RadioButtonWeekHeaderOff"
        Me.RadioButtonWeekHeaderOff.Size = New System.Drawing.Size(43, 21)
        Me.RadioButtonWeekHeaderOff.TabIndex = 0
        Me.RadioButtonWeekHeaderOff.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOff, "Turn Off Week Headers")
        '
        'GroupBoxDayFormats
        '
        Me.GroupBoxDayFormats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDayFormats.BackColor = System.Drawing.Color.White
        Me.GroupBoxDayFormats.Controls.Add(Me.GroupBoxWeekHeaderStyle)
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
        Me.GroupBoxDayFormats.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.GroupBoxDayFormats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxDayFormats.Location = New System.Drawing.Point(770, 94)
        Me.GroupBoxDayFormats.Name = "GroupBoxDayFormats"
        Me.GroupBoxDayFormats.Size = New System.Drawing.Size(346, 575)
        Me.GroupBoxDayFormats.TabIndex = 0
        Me.GroupBoxDayFormats.TabStop = False
        Me.GroupBoxDayFormats.Text = "Day Formats"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 482)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Image Position:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 448)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Text Position:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 17)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Text:"
        '
        'PanelForeColor
        '
        Me.PanelForeColor.BackColor = System.Drawing.SystemColors.ControlText
        Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelForeColor.Location = New System.Drawing.Point(79, 235)
        Me.PanelForeColor.Name = "PanelForeColor"
        Me.PanelForeColor.Size = New System.Drawing.Size(40, 22)
        Me.PanelForeColor.TabIndex = 85
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(6, 237)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 17)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Fore Color:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(8, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 82
        Me.Label12.Text = "Fill Type:"
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.Orange
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(252, 133)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(43, 23)
        Me.PanelBackColorTo.TabIndex = 81
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(165, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 17)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Back Color To:"
        '
        'PanelBackColor
        '
        Me.PanelBackColor.BackColor = System.Drawing.Color.AntiqueWhite
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.Location = New System.Drawing.Point(76, 133)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(43, 23)
        Me.PanelBackColor.TabIndex = 79
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(8, 139)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 17)
        Me.Label14.TabIndex = 78
        Me.Label14.Text = "Back Color:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(318, 115)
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(124, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(187, 49)
        Me.Label20.TabIndex = 91
        Me.Label20.Text = "dbiMonth"
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(893, 710)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(107, 32)
        Me.ButtonFeatures.TabIndex = 92
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1124, 754)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DbiMonth1)
        Me.Controls.Add(Me.GroupBoxDayFormats)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1140, 793)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiMonth Day Formats"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDayFormatImage.ResumeLayout(False)
        Me.GroupBoxDayFormatImage.PerformLayout()
        Me.GroupBoxWeekHeaderStyle.ResumeLayout(False)
        Me.GroupBoxWeekHeaderStyle.PerformLayout()
        Me.GroupBoxDayFormats.ResumeLayout(False)
        Me.GroupBoxDayFormats.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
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
    Friend WithEvents DbiMonth1 As Dbi.WinControl.Month.dbiMonth
    Friend WithEvents GroupBoxWeekHeaderStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonWeekHeaderUserDrawn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWeekHeaderOn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWeekHeaderOff As System.Windows.Forms.RadioButton
    Friend WithEvents ImageListWeekSummaryIcons As System.Windows.Forms.ImageList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
