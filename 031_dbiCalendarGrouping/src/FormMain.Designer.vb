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
        Me.GroupBoxDisplay = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonViewTypeWeekly = New System.Windows.Forms.RadioButton()
        Me.RadioButtonViewTypeMonthly = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxNavigationStyle = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDownDisplayCalendars = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxAppointmentDetail = New System.Windows.Forms.ComboBox()
        Me.ComboBoxGroupType = New System.Windows.Forms.ComboBox()
        Me.LabelItem = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiCalendar1 = New Dbi.WinControl.Calendar.dbiCalendar()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyGrid = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.GroupBoxGroupType = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTipAppointmentInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipArrowClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBoxDisplay.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownDisplayCalendars, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxGroupType.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxDisplay
        '
        Me.GroupBoxDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxDisplay.BackColor = System.Drawing.Color.White
        Me.GroupBoxDisplay.Controls.Add(Me.GroupBox1)
        Me.GroupBoxDisplay.Controls.Add(Me.Label6)
        Me.GroupBoxDisplay.Controls.Add(Me.Label7)
        Me.GroupBoxDisplay.Controls.Add(Me.ComboBoxNavigationStyle)
        Me.GroupBoxDisplay.Controls.Add(Me.Label3)
        Me.GroupBoxDisplay.Controls.Add(Me.NumericUpDownDisplayCalendars)
        Me.GroupBoxDisplay.Controls.Add(Me.Label4)
        Me.GroupBoxDisplay.Controls.Add(Me.Label2)
        Me.GroupBoxDisplay.Controls.Add(Me.Label5)
        Me.GroupBoxDisplay.Controls.Add(Me.ComboBoxAppointmentDetail)
        Me.GroupBoxDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxDisplay.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxDisplay.Location = New System.Drawing.Point(776, 308)
        Me.GroupBoxDisplay.Name = "GroupBoxDisplay"
        Me.GroupBoxDisplay.Size = New System.Drawing.Size(366, 386)
        Me.GroupBoxDisplay.TabIndex = 1
        Me.GroupBoxDisplay.TabStop = False
        Me.GroupBoxDisplay.Text = "Display"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.RadioButtonViewTypeWeekly)
        Me.GroupBox1.Controls.Add(Me.RadioButtonViewTypeMonthly)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 340)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(349, 40)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "View Type"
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
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(11, 214)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(347, 96)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(14, 316)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 18)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Navigation Style:"
        '
        'ComboBoxNavigationStyle
        '
        Me.ComboBoxNavigationStyle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxNavigationStyle.FormattingEnabled = True
        Me.ComboBoxNavigationStyle.Location = New System.Drawing.Point(132, 313)
        Me.ComboBoxNavigationStyle.Name = "ComboBoxNavigationStyle"
        Me.ComboBoxNavigationStyle.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxNavigationStyle.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxNavigationStyle, "Set the navigation style to allow the user to scroll the calendars in the group t" & _
        "ype.")
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 76)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "As the number of calendars displayed increases, the amount of real estate to disp" & _
    "lay appointments decreases.  The Appointment Detail property allows for more re" & _
    "stricted display of appointments."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericUpDownDisplayCalendars
        '
        Me.NumericUpDownDisplayCalendars.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownDisplayCalendars.Location = New System.Drawing.Point(136, 79)
        Me.NumericUpDownDisplayCalendars.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownDisplayCalendars.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDisplayCalendars.Name = "NumericUpDownDisplayCalendars"
        Me.NumericUpDownDisplayCalendars.Size = New System.Drawing.Size(43, 26)
        Me.NumericUpDownDisplayCalendars.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDisplayCalendars, "Set the number of calendars to display simultaneously.")
        Me.NumericUpDownDisplayCalendars.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(347, 58)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "By default the DisplayCalendars property is set to one.  When using a GroupType i" & _
    "t may be preferable to display more than one calendar at a time.  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 18)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Display Calendars:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(11, 190)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 18)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "Appointment Detail:"
        '
        'ComboBoxAppointmentDetail
        '
        Me.ComboBoxAppointmentDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxAppointmentDetail.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAppointmentDetail.FormattingEnabled = True
        Me.ComboBoxAppointmentDetail.Location = New System.Drawing.Point(152, 185)
        Me.ComboBoxAppointmentDetail.Name = "ComboBoxAppointmentDetail"
        Me.ComboBoxAppointmentDetail.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxAppointmentDetail.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxAppointmentDetail, resources.GetString("ComboBoxAppointmentDetail.ToolTip"))
        '
        'ComboBoxGroupType
        '
        Me.ComboBoxGroupType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGroupType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxGroupType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGroupType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxGroupType.Location = New System.Drawing.Point(97, 144)
        Me.ComboBoxGroupType.Name = "ComboBoxGroupType"
        Me.ComboBoxGroupType.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxGroupType.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxGroupType, "Set the dbiCalendar GroupType property to determine the criteria for Grouping/Fil" & _
        "tering the appointments in the appointments collection.")
        '
        'LabelItem
        '
        Me.LabelItem.AutoSize = True
        Me.LabelItem.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem.Location = New System.Drawing.Point(9, 148)
        Me.LabelItem.Name = "LabelItem"
        Me.LabelItem.Size = New System.Drawing.Size(82, 18)
        Me.LabelItem.TabIndex = 33
        Me.LabelItem.Text = "Group Type:"
        Me.LabelItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(309, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(840, 112)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiCalendar Grouping Functionality"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(824, 88)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1058, 700)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(91, 30)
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
        Me.ToolTip1.ToolTipTitle = "dbiDayview Appointment Formatting"
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(771, 130)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiCalendar1
        Me.PropertyGrid1.Size = New System.Drawing.Size(378, 565)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiCalendar1
        '
        Me.DbiCalendar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiCalendar1.AppointmentBackColor = System.Drawing.Color.White
        Me.DbiCalendar1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiCalendar1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.AppointmentBorderType = Dbi.enumBorderType.BorderRounded
        Me.DbiCalendar1.AppointmentHeight = 25
        Me.DbiCalendar1.ArrowIndicatorStyle = Dbi.WinControl.Calendar.enumArrowIndicator.All
        Me.DbiCalendar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiCalendar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.DateBottomLineColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.DateBottomLineWidth = 2
        Me.DbiCalendar1.DateHeader = True
        Me.DbiCalendar1.DateHeaderAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiCalendar1.DateHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.DateHeaderFillType = Dbi.enumFillType.VerticalGradient
        Me.DbiCalendar1.DateHeaderHeight = 19
        Me.DbiCalendar1.DisplayTitle = True
        Me.DbiCalendar1.GroupWeekends = False
        Me.DbiCalendar1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.HeaderBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.HeaderBorder = Dbi.enumBorderType.BorderThinAll
        Me.DbiCalendar1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiCalendar1.HeaderVertLineColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiCalendar1.Location = New System.Drawing.Point(16, 146)
        Me.DbiCalendar1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiCalendar1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiCalendar1.Name = "DbiCalendar1"
        Me.DbiCalendar1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.SelectedType = Dbi.WinControl.Calendar.enumSelectedType.Day
        Me.DbiCalendar1.Size = New System.Drawing.Size(742, 573)
        Me.DbiCalendar1.TabIndex = 58
        Me.DbiCalendar1.TabStop = False
        Me.DbiCalendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.TitleBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.TitleBorder = Dbi.enumBorderType.BorderThinAll
        Me.DbiCalendar1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiCalendar1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayBorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayFillType = Dbi.enumFillType.VerticalGradient
        Me.DbiCalendar1.TodayHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.DbiCalendar1, "Click or Double click on appointment to see detail.  Click on arrow to view daily" & _
        " summary.")
        Me.DbiCalendar1.WeekSummary = True
        Me.DbiCalendar1.WeekSummaryBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryFillType = Dbi.enumFillType.VerticalGradient
        Me.DbiCalendar1.WeekSummaryFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(13, 123)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 3
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "https://www.fabrikam.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyGrid
        '
        Me.LinkLabelShowPropertyGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyGrid.AutoSize = True
        Me.LinkLabelShowPropertyGrid.Location = New System.Drawing.Point(768, 699)
        Me.LinkLabelShowPropertyGrid.Name = "LinkLabelShowPropertyGrid"
        Me.LinkLabelShowPropertyGrid.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowPropertyGrid.TabIndex = 2
        Me.LinkLabelShowPropertyGrid.TabStop = True
        Me.LinkLabelShowPropertyGrid.Text = "Show dbiCalendar Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyGrid, "View/Hide the property grid for the dbiCalendar control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(240, 123)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Fabrikam Support")
        '
        'GroupBoxGroupType
        '
        Me.GroupBoxGroupType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxGroupType.BackColor = System.Drawing.Color.White
        Me.GroupBoxGroupType.Controls.Add(Me.ComboBoxGroupType)
        Me.GroupBoxGroupType.Controls.Add(Me.LabelItem)
        Me.GroupBoxGroupType.Controls.Add(Me.Label1)
        Me.GroupBoxGroupType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxGroupType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGroupType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxGroupType.Location = New System.Drawing.Point(776, 130)
        Me.GroupBoxGroupType.Name = "GroupBoxGroupType"
        Me.GroupBoxGroupType.Size = New System.Drawing.Size(366, 176)
        Me.GroupBoxGroupType.TabIndex = 0
        Me.GroupBoxGroupType.TabStop = False
        Me.GroupBoxGroupType.Text = "Group Type"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 121)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = resources.GetString("Label1.Text")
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(109, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 39)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "dbiCalendar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 23)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1158, 733)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DbiCalendar1)
        Me.Controls.Add(Me.GroupBoxGroupType)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyGrid)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxDisplay)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1174, 772)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiCalendar Grouping Demo"
        Me.GroupBoxDisplay.ResumeLayout(False)
        Me.GroupBoxDisplay.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownDisplayCalendars, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxGroupType.ResumeLayout(False)
        Me.GroupBoxGroupType.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents GroupBoxDisplay As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGroupType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelItem As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyGrid As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBoxGroupType As System.Windows.Forms.GroupBox
    Friend WithEvents DbiCalendar1 As Dbi.WinControl.Calendar.dbiCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAppointmentDetail As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownDisplayCalendars As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNavigationStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonViewTypeWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonViewTypeMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTipAppointmentInfo As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipArrowClick As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
