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
        Me.GroupBoxPresentation = New System.Windows.Forms.GroupBox()
        Me.CheckBoxWeekSummary = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxFirstDayOfWeek = New System.Windows.Forms.ComboBox()
        Me.CheckBoxDoubleClickDetail = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBoxNavigation = New System.Windows.Forms.GroupBox()
        Me.RadioButtonSplitTitle = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFullTitle = New System.Windows.Forms.RadioButton()
        Me.CheckBoxDisableWeekends = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxAppointmentDetail = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxControlStyle = New System.Windows.Forms.ComboBox()
        Me.CheckBoxTrailingDates = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxSelectMode = New System.Windows.Forms.ComboBox()
        Me.ButtonAddAppointment = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiMonth1 = New Dbi.WinControl.Month.dbiMonth()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxSelectWeek = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownMaxSelected = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBoxSelectMode = New System.Windows.Forms.GroupBox()
        Me.LabelMaxSelected = New System.Windows.Forms.Label()
        Me.ToolTipAppointmentInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipArrowClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerRedrawCalendar = New System.Windows.Forms.Timer(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.GroupBoxPresentation.SuspendLayout()
        Me.GroupBoxNavigation.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSelectMode.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxPresentation
        '
        Me.GroupBoxPresentation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPresentation.BackColor = System.Drawing.Color.White
        Me.GroupBoxPresentation.Controls.Add(Me.CheckBoxWeekSummary)
        Me.GroupBoxPresentation.Controls.Add(Me.Label11)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxFirstDayOfWeek)
        Me.GroupBoxPresentation.Controls.Add(Me.CheckBoxDoubleClickDetail)
        Me.GroupBoxPresentation.Controls.Add(Me.Label6)
        Me.GroupBoxPresentation.Controls.Add(Me.GroupBoxNavigation)
        Me.GroupBoxPresentation.Controls.Add(Me.CheckBoxDisableWeekends)
        Me.GroupBoxPresentation.Controls.Add(Me.Label5)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxAppointmentDetail)
        Me.GroupBoxPresentation.Controls.Add(Me.Label4)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxControlStyle)
        Me.GroupBoxPresentation.Controls.Add(Me.CheckBoxTrailingDates)
        Me.GroupBoxPresentation.Controls.Add(Me.Label1)
        Me.GroupBoxPresentation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxPresentation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxPresentation.Location = New System.Drawing.Point(832, 93)
        Me.GroupBoxPresentation.Name = "GroupBoxPresentation"
        Me.GroupBoxPresentation.Size = New System.Drawing.Size(342, 317)
        Me.GroupBoxPresentation.TabIndex = 0
        Me.GroupBoxPresentation.TabStop = False
        Me.GroupBoxPresentation.Text = "dbiMonth Presentation"
        '
        'CheckBoxWeekSummary
        '
        Me.CheckBoxWeekSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWeekSummary.AutoSize = True
        Me.CheckBoxWeekSummary.Checked = True
        Me.CheckBoxWeekSummary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWeekSummary.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWeekSummary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxWeekSummary.Location = New System.Drawing.Point(208, 118)
        Me.CheckBoxWeekSummary.Name = "CheckBoxWeekSummary"
        Me.CheckBoxWeekSummary.Size = New System.Drawing.Size(114, 22)
        Me.CheckBoxWeekSummary.TabIndex = 76
        Me.CheckBoxWeekSummary.Text = "Week Summary"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWeekSummary, "Display a Week Summary at the left of each week (Monthly View only).")
        Me.CheckBoxWeekSummary.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 150)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 18)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "First Day Of Week:"
        '
        'ComboBoxFirstDayOfWeek
        '
        Me.ComboBoxFirstDayOfWeek.FormattingEnabled = True
        Me.ComboBoxFirstDayOfWeek.Location = New System.Drawing.Point(129, 146)
        Me.ComboBoxFirstDayOfWeek.Name = "ComboBoxFirstDayOfWeek"
        Me.ComboBoxFirstDayOfWeek.Size = New System.Drawing.Size(102, 27)
        Me.ComboBoxFirstDayOfWeek.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ComboBoxFirstDayOfWeek, "Set the first day of the week.")
        '
        'CheckBoxDoubleClickDetail
        '
        Me.CheckBoxDoubleClickDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDoubleClickDetail.AutoSize = True
        Me.CheckBoxDoubleClickDetail.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDoubleClickDetail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDoubleClickDetail.Location = New System.Drawing.Point(12, 171)
        Me.CheckBoxDoubleClickDetail.Name = "CheckBoxDoubleClickDetail"
        Me.CheckBoxDoubleClickDetail.Size = New System.Drawing.Size(262, 22)
        Me.CheckBoxDoubleClickDetail.TabIndex = 5
        Me.CheckBoxDoubleClickDetail.Text = "Show detail on appointment double click"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDoubleClickDetail, "Pop up detail dialog when double-clicking on an appointment.")
        Me.CheckBoxDoubleClickDetail.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(324, 92)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'GroupBoxNavigation
        '
        Me.GroupBoxNavigation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxNavigation.Controls.Add(Me.RadioButtonSplitTitle)
        Me.GroupBoxNavigation.Controls.Add(Me.RadioButtonFullTitle)
        Me.GroupBoxNavigation.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNavigation.Location = New System.Drawing.Point(12, 98)
        Me.GroupBoxNavigation.Name = "GroupBoxNavigation"
        Me.GroupBoxNavigation.Size = New System.Drawing.Size(124, 42)
        Me.GroupBoxNavigation.TabIndex = 1
        Me.GroupBoxNavigation.TabStop = False
        Me.GroupBoxNavigation.Text = "Navigation Style"
        '
        'RadioButtonSplitTitle
        '
        Me.RadioButtonSplitTitle.AutoSize = True
        Me.RadioButtonSplitTitle.Checked = True
        Me.RadioButtonSplitTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonSplitTitle.Location = New System.Drawing.Point(10, 16)
        Me.RadioButtonSplitTitle.Name = "RadioButtonSplitTitle"
        Me.RadioButtonSplitTitle.Size = New System.Drawing.Size(52, 22)
        Me.RadioButtonSplitTitle.TabIndex = 0
        Me.RadioButtonSplitTitle.TabStop = True
        Me.RadioButtonSplitTitle.Text = "Split"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSplitTitle, "Set the header to display the Month and Year navigation individually.")
        '
        'RadioButtonFullTitle
        '
        Me.RadioButtonFullTitle.AutoSize = True
        Me.RadioButtonFullTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFullTitle.Location = New System.Drawing.Point(68, 16)
        Me.RadioButtonFullTitle.Name = "RadioButtonFullTitle"
        Me.RadioButtonFullTitle.Size = New System.Drawing.Size(47, 22)
        Me.RadioButtonFullTitle.TabIndex = 1
        Me.RadioButtonFullTitle.Text = "Full"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFullTitle, "Set the header to display the Month and Year navigation together.")
        '
        'CheckBoxDisableWeekends
        '
        Me.CheckBoxDisableWeekends.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDisableWeekends.AutoSize = True
        Me.CheckBoxDisableWeekends.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxDisableWeekends.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDisableWeekends.Location = New System.Drawing.Point(208, 94)
        Me.CheckBoxDisableWeekends.Name = "CheckBoxDisableWeekends"
        Me.CheckBoxDisableWeekends.Size = New System.Drawing.Size(130, 22)
        Me.CheckBoxDisableWeekends.TabIndex = 3
        Me.CheckBoxDisableWeekends.Text = "Disable Weekends"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDisableWeekends, "Enable/Disable weekend dates for receiving click events.")
        Me.CheckBoxDisableWeekends.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 290)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 18)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Appointment Detail:"
        '
        'ComboBoxAppointmentDetail
        '
        Me.ComboBoxAppointmentDetail.FormattingEnabled = True
        Me.ComboBoxAppointmentDetail.Location = New System.Drawing.Point(132, 286)
        Me.ComboBoxAppointmentDetail.Name = "ComboBoxAppointmentDetail"
        Me.ComboBoxAppointmentDetail.Size = New System.Drawing.Size(102, 27)
        Me.ComboBoxAppointmentDetail.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBoxAppointmentDetail, "Set the control to display different levels of appointment detail.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 18)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Control Style:"
        '
        'ComboBoxControlStyle
        '
        Me.ComboBoxControlStyle.FormattingEnabled = True
        Me.ComboBoxControlStyle.Location = New System.Drawing.Point(98, 68)
        Me.ComboBoxControlStyle.Name = "ComboBoxControlStyle"
        Me.ComboBoxControlStyle.Size = New System.Drawing.Size(102, 27)
        Me.ComboBoxControlStyle.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxControlStyle, "Automatically set the borders and colors to display the dbiMonth control in a pre" & _
        "set style.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: All settings can be manua" & _
        "lly overridden by the developer at run time or at design time.")
        '
        'CheckBoxTrailingDates
        '
        Me.CheckBoxTrailingDates.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTrailingDates.AutoSize = True
        Me.CheckBoxTrailingDates.Checked = True
        Me.CheckBoxTrailingDates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTrailingDates.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTrailingDates.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTrailingDates.Location = New System.Drawing.Point(209, 70)
        Me.CheckBoxTrailingDates.Name = "CheckBoxTrailingDates"
        Me.CheckBoxTrailingDates.Size = New System.Drawing.Size(104, 22)
        Me.CheckBoxTrailingDates.TabIndex = 2
        Me.CheckBoxTrailingDates.Text = "Trailing Dates"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTrailingDates, "Display/Hide the leading and trailing dates of days not in the displayed month.")
        Me.CheckBoxTrailingDates.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 60)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "The dbiMonth control allows the developer fine-grained control over all aspects o" & _
        "f the presentation of a monthly calendar."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 18)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Select Mode:"
        '
        'ComboBoxSelectMode
        '
        Me.ComboBoxSelectMode.FormattingEnabled = True
        Me.ComboBoxSelectMode.Location = New System.Drawing.Point(97, 154)
        Me.ComboBoxSelectMode.Name = "ComboBoxSelectMode"
        Me.ComboBoxSelectMode.Size = New System.Drawing.Size(109, 27)
        Me.ComboBoxSelectMode.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxSelectMode, "Set the user's ability to select dates in the dbiMonth control.")
        '
        'ButtonAddAppointment
        '
        Me.ButtonAddAppointment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddAppointment.ForeColor = System.Drawing.Color.Black
        Me.ButtonAddAppointment.Location = New System.Drawing.Point(212, 154)
        Me.ButtonAddAppointment.Name = "ButtonAddAppointment"
        Me.ButtonAddAppointment.Size = New System.Drawing.Size(126, 74)
        Me.ButtonAddAppointment.TabIndex = 1
        Me.ButtonAddAppointment.Text = "Add Appointment to Selected Day"
        Me.ToolTip1.SetToolTip(Me.ButtonAddAppointment, "Click to add appointment(s) to the dbiMonth control.")
        Me.ButtonAddAppointment.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(319, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(855, 86)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiMonth General Functionality Demo"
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
        Me.Label8.Size = New System.Drawing.Size(839, 62)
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
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.vendor.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1067, 703)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(107, 32)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(832, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiMonth1
        Me.PropertyGrid1.Size = New System.Drawing.Size(342, 579)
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
        Me.DbiMonth1.AppointmentBorderType = Dbi.enumBorderType.All
        Me.DbiMonth1.AppointmentHeight = 19
        Me.DbiMonth1.AppointmentMargin = New System.Windows.Forms.Padding(3, 18, 3, 1)
        Me.DbiMonth1.ArrowIndicatorStyle = Dbi.WinControl.Month.enumArrowIndicator.Standard
        Me.DbiMonth1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiMonth1.BorderType = Dbi.enumBorderType.Raised
        Me.DbiMonth1.ButtonArrow = Dbi.enumArrowType.ArrowDoubleDown
        Me.DbiMonth1.ButtonBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.ButtonBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.ButtonBorderDown = Dbi.enumBorderType.Inset
        Me.DbiMonth1.ButtonBorderType = Dbi.enumBorderType.Inset
        Me.DbiMonth1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.DbiMonth1.Date = New Date(2008, 6, 1, 0, 0, 0, 0)
        Me.DbiMonth1.DateAlign = System.Drawing.ContentAlignment.TopRight
        Me.DbiMonth1.DateBorder = Dbi.enumBorderType.Raised
        Me.DbiMonth1.DateBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiMonth1.DateFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.HeaderBackColorTo = System.Drawing.Color.Transparent
        Me.DbiMonth1.HeaderBorder = Dbi.enumBorderType.Inset
        Me.DbiMonth1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.HeaderHeight = 19
        Me.DbiMonth1.Location = New System.Drawing.Point(12, 115)
        Me.DbiMonth1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiMonth1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiMonth1.Name = "DbiMonth1"
        Me.DbiMonth1.PrintDateEnd = New Date(9999, 12, 31, 0, 0, 0, 0)
        Me.DbiMonth1.PrintDateStart = New Date(CType(0, Long))
        Me.DbiMonth1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiMonth1.SelectedBorder = Dbi.enumBorderType.Inset
        Me.DbiMonth1.SelectedMode = Dbi.enumSelectedMode.Multiple
        Me.DbiMonth1.ShowDate = New Date(2008, 6, 30, 0, 0, 0, 0)
        Me.DbiMonth1.Size = New System.Drawing.Size(814, 613)
        Me.DbiMonth1.TabIndex = 57
        Me.DbiMonth1.TabStop = False
        Me.DbiMonth1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiMonth1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiMonth1.TitleBorder = Dbi.enumBorderType.Inset
        Me.DbiMonth1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiMonth1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiMonth1.TitleType = Dbi.WinControl.Month.enumTitleType.SplitMonthYear
        Me.DbiMonth1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiMonth1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiMonth1.TodayFillType = Dbi.enumFillType.Gradient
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
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.vendor.example/productpage_StudioControls.Net.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(884, 675)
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
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(490, 93)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(105, 19)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'CheckBoxSelectWeek
        '
        Me.CheckBoxSelectWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSelectWeek.AutoSize = True
        Me.CheckBoxSelectWeek.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxSelectWeek.Checked = True
        Me.CheckBoxSelectWeek.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSelectWeek.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSelectWeek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxSelectWeek.Location = New System.Drawing.Point(8, 234)
        Me.CheckBoxSelectWeek.Name = "CheckBoxSelectWeek"
        Me.CheckBoxSelectWeek.Size = New System.Drawing.Size(243, 22)
        Me.CheckBoxSelectWeek.TabIndex = 82
        Me.CheckBoxSelectWeek.Text = "Select Week on Week Summary Click:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSelectWeek, "Select Week From Week Summary Click Event")
        Me.CheckBoxSelectWeek.UseVisualStyleBackColor = True
        '
        'NumericUpDownMaxSelected
        '
        Me.NumericUpDownMaxSelected.Location = New System.Drawing.Point(170, 201)
        Me.NumericUpDownMaxSelected.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownMaxSelected.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMaxSelected.Name = "NumericUpDownMaxSelected"
        Me.NumericUpDownMaxSelected.Size = New System.Drawing.Size(36, 27)
        Me.NumericUpDownMaxSelected.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMaxSelected, "Limit the number of days a user can multi-select")
        Me.NumericUpDownMaxSelected.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(324, 134)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'GroupBoxSelectMode
        '
        Me.GroupBoxSelectMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSelectMode.BackColor = System.Drawing.Color.White
        Me.GroupBoxSelectMode.Controls.Add(Me.CheckBoxSelectWeek)
        Me.GroupBoxSelectMode.Controls.Add(Me.NumericUpDownMaxSelected)
        Me.GroupBoxSelectMode.Controls.Add(Me.LabelMaxSelected)
        Me.GroupBoxSelectMode.Controls.Add(Me.Label3)
        Me.GroupBoxSelectMode.Controls.Add(Me.ButtonAddAppointment)
        Me.GroupBoxSelectMode.Controls.Add(Me.ComboBoxSelectMode)
        Me.GroupBoxSelectMode.Controls.Add(Me.Label2)
        Me.GroupBoxSelectMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxSelectMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBoxSelectMode.Location = New System.Drawing.Point(832, 410)
        Me.GroupBoxSelectMode.Name = "GroupBoxSelectMode"
        Me.GroupBoxSelectMode.Size = New System.Drawing.Size(342, 262)
        Me.GroupBoxSelectMode.TabIndex = 1
        Me.GroupBoxSelectMode.TabStop = False
        Me.GroupBoxSelectMode.Text = "dbiMonth Select Mode"
        '
        'LabelMaxSelected
        '
        Me.LabelMaxSelected.AutoSize = True
        Me.LabelMaxSelected.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaxSelected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMaxSelected.Location = New System.Drawing.Point(10, 205)
        Me.LabelMaxSelected.Name = "LabelMaxSelected"
        Me.LabelMaxSelected.Size = New System.Drawing.Size(154, 18)
        Me.LabelMaxSelected.TabIndex = 81
        Me.LabelMaxSelected.Text = "Maximum Selected Dates:"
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
        Me.Label20.Location = New System.Drawing.Point(123, 36)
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
        Me.ButtonFeatures.Location = New System.Drawing.Point(954, 703)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(107, 32)
        Me.ButtonFeatures.TabIndex = 93
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1182, 744)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GroupBoxSelectMode)
        Me.Controls.Add(Me.DbiMonth1)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxPresentation)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1198, 783)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiMonth General Demo"
        Me.GroupBoxPresentation.ResumeLayout(False)
        Me.GroupBoxPresentation.PerformLayout()
        Me.GroupBoxNavigation.ResumeLayout(False)
        Me.GroupBoxNavigation.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSelectMode.ResumeLayout(False)
        Me.GroupBoxSelectMode.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxPresentation As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents DbiMonth1 As Dbi.WinControl.Month.dbiMonth
    Friend WithEvents ButtonAddAppointment As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAppointmentDetail As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxControlStyle As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxTrailingDates As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSelectMode As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxDisableWeekends As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxNavigation As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonSplitTitle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFullTitle As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents GroupBoxSelectMode As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDoubleClickDetail As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFirstDayOfWeek As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTipAppointmentInfo As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipArrowClick As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxSelectWeek As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownMaxSelected As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMaxSelected As System.Windows.Forms.Label
    Friend WithEvents CheckBoxWeekSummary As System.Windows.Forms.CheckBox
    Friend WithEvents TimerRedrawCalendar As System.Windows.Forms.Timer
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
