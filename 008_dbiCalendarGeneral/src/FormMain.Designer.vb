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
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxFirstDayOfWeek = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDownDateRows = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxAppointmentDetail = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBoxControlStyle = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePickerEndDate = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerStartDate = New System.Windows.Forms.DateTimePicker()
        Me.CheckBoxWeekSummary = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonViewTypeWeekly = New System.Windows.Forms.RadioButton()
        Me.RadioButtonViewTypeMonthly = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxSelectMode = New System.Windows.Forms.ComboBox()
        Me.ButtonAddAppointment = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiCalendar1 = New Dbi.WinControl.Calendar.dbiCalendar()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.NumericUpDownMaxSelected = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxSelectWeek = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSelectMode = New System.Windows.Forms.GroupBox()
        Me.LabelMaxSelected = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolTipAppointmentInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipArrowClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerRedrawCalendar = New System.Windows.Forms.Timer(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBoxPresentation.SuspendLayout()
        CType(Me.NumericUpDownDateRows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSelectMode.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxPresentation
        '
        Me.GroupBoxPresentation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPresentation.BackColor = System.Drawing.Color.White
        Me.GroupBoxPresentation.Controls.Add(Me.Label11)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxFirstDayOfWeek)
        Me.GroupBoxPresentation.Controls.Add(Me.Label1)
        Me.GroupBoxPresentation.Controls.Add(Me.Label6)
        Me.GroupBoxPresentation.Controls.Add(Me.NumericUpDownDateRows)
        Me.GroupBoxPresentation.Controls.Add(Me.Label5)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxAppointmentDetail)
        Me.GroupBoxPresentation.Controls.Add(Me.Label4)
        Me.GroupBoxPresentation.Controls.Add(Me.ComboBoxControlStyle)
        Me.GroupBoxPresentation.Controls.Add(Me.GroupBox4)
        Me.GroupBoxPresentation.Controls.Add(Me.CheckBoxWeekSummary)
        Me.GroupBoxPresentation.Controls.Add(Me.GroupBox2)
        Me.GroupBoxPresentation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxPresentation.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPresentation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxPresentation.Location = New System.Drawing.Point(758, 135)
        Me.GroupBoxPresentation.Name = "GroupBoxPresentation"
        Me.GroupBoxPresentation.Size = New System.Drawing.Size(386, 339)
        Me.GroupBoxPresentation.TabIndex = 0
        Me.GroupBoxPresentation.TabStop = False
        Me.GroupBoxPresentation.Text = "dbiCalendar Presentation"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(14, 313)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 18)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "First Day Of Week:"
        '
        'ComboBoxFirstDayOfWeek
        '
        Me.ComboBoxFirstDayOfWeek.FormattingEnabled = True
        Me.ComboBoxFirstDayOfWeek.Location = New System.Drawing.Point(160, 309)
        Me.ComboBoxFirstDayOfWeek.Name = "ComboBoxFirstDayOfWeek"
        Me.ComboBoxFirstDayOfWeek.Size = New System.Drawing.Size(107, 26)
        Me.ComboBoxFirstDayOfWeek.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBoxFirstDayOfWeek, "Set the first day of the week.")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(374, 74)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(16, 252)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 18)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "Date Rows:"
        '
        'NumericUpDownDateRows
        '
        Me.NumericUpDownDateRows.Location = New System.Drawing.Point(103, 250)
        Me.NumericUpDownDateRows.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownDateRows.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDateRows.Name = "NumericUpDownDateRows"
        Me.NumericUpDownDateRows.Size = New System.Drawing.Size(42, 25)
        Me.NumericUpDownDateRows.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDateRows, "Set the number of display weeks in the monthly view of the calendar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDateRows.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(14, 283)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 18)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Appointment Detail:"
        '
        'ComboBoxAppointmentDetail
        '
        Me.ComboBoxAppointmentDetail.FormattingEnabled = True
        Me.ComboBoxAppointmentDetail.Location = New System.Drawing.Point(160, 279)
        Me.ComboBoxAppointmentDetail.Name = "ComboBoxAppointmentDetail"
        Me.ComboBoxAppointmentDetail.Size = New System.Drawing.Size(107, 26)
        Me.ComboBoxAppointmentDetail.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxAppointmentDetail, resources.GetString("ComboBoxAppointmentDetail.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 18)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Control Style:"
        '
        'ComboBoxControlStyle
        '
        Me.ComboBoxControlStyle.FormattingEnabled = True
        Me.ComboBoxControlStyle.Location = New System.Drawing.Point(116, 97)
        Me.ComboBoxControlStyle.Name = "ComboBoxControlStyle"
        Me.ComboBoxControlStyle.Size = New System.Drawing.Size(107, 26)
        Me.ComboBoxControlStyle.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxControlStyle, "Automatically set the borders and colors to display the dbiMonth control in a pre" & _
        "set style." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: All settings can b" & _
        "e manually overridden by the developer at run time or at design time.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.DateTimePickerEndDate)
        Me.GroupBox4.Controls.Add(Me.DateTimePickerStartDate)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 126)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(349, 76)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Virtual Range"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "End:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Start:"
        '
        'DateTimePickerEndDate
        '
        Me.DateTimePickerEndDate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerEndDate.Location = New System.Drawing.Point(58, 46)
        Me.DateTimePickerEndDate.Name = "DateTimePickerEndDate"
        Me.DateTimePickerEndDate.Size = New System.Drawing.Size(281, 26)
        Me.DateTimePickerEndDate.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DateTimePickerEndDate, "Set the end date of the virtual calendar.")
        '
        'DateTimePickerStartDate
        '
        Me.DateTimePickerStartDate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerStartDate.Location = New System.Drawing.Point(58, 19)
        Me.DateTimePickerStartDate.Name = "DateTimePickerStartDate"
        Me.DateTimePickerStartDate.Size = New System.Drawing.Size(281, 26)
        Me.DateTimePickerStartDate.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.DateTimePickerStartDate, "Set the start date of the virtual calendar.")
        '
        'CheckBoxWeekSummary
        '
        Me.CheckBoxWeekSummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxWeekSummary.AutoSize = True
        Me.CheckBoxWeekSummary.Checked = True
        Me.CheckBoxWeekSummary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxWeekSummary.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWeekSummary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxWeekSummary.Location = New System.Drawing.Point(210, 251)
        Me.CheckBoxWeekSummary.Name = "CheckBoxWeekSummary"
        Me.CheckBoxWeekSummary.Size = New System.Drawing.Size(123, 22)
        Me.CheckBoxWeekSummary.TabIndex = 4
        Me.CheckBoxWeekSummary.Text = "Week Summary"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWeekSummary, "Display a Week Summary at the left of each week (Monthly View only).")
        Me.CheckBoxWeekSummary.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.RadioButtonViewTypeWeekly)
        Me.GroupBox2.Controls.Add(Me.RadioButtonViewTypeMonthly)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 206)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(349, 40)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "View Type"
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 18)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "Select Mode:"
        '
        'ComboBoxSelectMode
        '
        Me.ComboBoxSelectMode.DisplayMember = "Multiple"
        Me.ComboBoxSelectMode.FormattingEnabled = True
        Me.ComboBoxSelectMode.Location = New System.Drawing.Point(11, 166)
        Me.ComboBoxSelectMode.Name = "ComboBoxSelectMode"
        Me.ComboBoxSelectMode.Size = New System.Drawing.Size(91, 26)
        Me.ComboBoxSelectMode.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxSelectMode, "Set the user's ability to select dates in the dbiCalendar control.")
        Me.ComboBoxSelectMode.ValueMember = "Multiple"
        '
        'ButtonAddAppointment
        '
        Me.ButtonAddAppointment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddAppointment.Location = New System.Drawing.Point(245, 147)
        Me.ButtonAddAppointment.Name = "ButtonAddAppointment"
        Me.ButtonAddAppointment.Size = New System.Drawing.Size(136, 51)
        Me.ButtonAddAppointment.TabIndex = 1
        Me.ButtonAddAppointment.Text = "Add Appointment to Selected Day(s)"
        Me.ToolTip1.SetToolTip(Me.ButtonAddAppointment, "Click to add appointment(s) to the dbiCalendar control.")
        Me.ButtonAddAppointment.UseVisualStyleBackColor = True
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
        Me.GroupBox3.Location = New System.Drawing.Point(334, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(811, 124)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiCalendar General Functionality Demo"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(793, 95)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonExit.Location = New System.Drawing.Point(1054, 734)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(758, 135)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiCalendar1
        Me.PropertyGrid1.Size = New System.Drawing.Size(386, 595)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiCalendar1
        '
        Me.DbiCalendar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiCalendar1.AppointmentBackColor = System.Drawing.Color.Gainsboro
        Me.DbiCalendar1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiCalendar1.AppointmentBorderColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.AppointmentFillType = Dbi.enumFillType.Shade
        Me.DbiCalendar1.AppointmentHeight = 25
        Me.DbiCalendar1.ArrowIndicatorStyle = Dbi.WinControl.Calendar.enumArrowIndicator.Triangle
        Me.DbiCalendar1.BackColor = System.Drawing.Color.White
        Me.DbiCalendar1.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiCalendar1.BorderColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.DateBottomLineColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.DateBottomLineWidth = 2
        Me.DbiCalendar1.DateFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.DateHeader = True
        Me.DbiCalendar1.DateHeaderAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiCalendar1.DateHeaderBackColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.DateHeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBorderColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.DateHeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.DateHeaderForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.DateHeaderHeight = 30
        Me.DbiCalendar1.GroupWeekends = False
        Me.DbiCalendar1.HeaderBackColor = System.Drawing.Color.White
        Me.DbiCalendar1.HeaderBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.HeaderBorder = Dbi.enumBorderType.Flat
        Me.DbiCalendar1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.HeaderForeColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.HeaderHeight = 30
        Me.DbiCalendar1.HeaderVertLineColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.Location = New System.Drawing.Point(16, 153)
        Me.DbiCalendar1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiCalendar1.MonthOddColor = System.Drawing.Color.Gainsboro
        Me.DbiCalendar1.Name = "DbiCalendar1"
        Me.DbiCalendar1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.SelectedBackColor = System.Drawing.Color.Gainsboro
        Me.DbiCalendar1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.SelectedBorder = Dbi.enumBorderType.Inset
        Me.DbiCalendar1.SelectedForeColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.SelectedMode = Dbi.enumSelectedMode.Multiple
        Me.DbiCalendar1.Size = New System.Drawing.Size(731, 604)
        Me.DbiCalendar1.TabIndex = 57
        Me.DbiCalendar1.TabStop = False
        Me.DbiCalendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.TitleBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.TitleBorder = Dbi.enumBorderType.Flat
        Me.DbiCalendar1.TodayBackColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayBorderColor = System.Drawing.Color.White
        Me.DbiCalendar1.TodayFillType = Dbi.enumFillType.Shade
        Me.DbiCalendar1.TodayHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.DbiCalendar1, "Click or Double click on appointment to see detail.  Click on arrow to view daily" & _
        " summary.")
        Me.DbiCalendar1.WeekSummary = True
        Me.DbiCalendar1.WeekSummaryBackColor = System.Drawing.Color.Black
        Me.DbiCalendar1.WeekSummaryBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.WeekSummaryForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.WeekSummaryWidth = 30
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(13, 130)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 3
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(764, 737)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowPropertyInspector.TabIndex = 2
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiCalendar Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(241, 130)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'NumericUpDownMaxSelected
        '
        Me.NumericUpDownMaxSelected.Location = New System.Drawing.Point(160, 164)
        Me.NumericUpDownMaxSelected.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownMaxSelected.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownMaxSelected.Name = "NumericUpDownMaxSelected"
        Me.NumericUpDownMaxSelected.Size = New System.Drawing.Size(41, 25)
        Me.NumericUpDownMaxSelected.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMaxSelected, "Limit the number of days a user can multi-select")
        Me.NumericUpDownMaxSelected.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBoxSelectWeek
        '
        Me.CheckBoxSelectWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxSelectWeek.AutoSize = True
        Me.CheckBoxSelectWeek.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxSelectWeek.Checked = True
        Me.CheckBoxSelectWeek.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSelectWeek.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSelectWeek.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxSelectWeek.Location = New System.Drawing.Point(11, 204)
        Me.CheckBoxSelectWeek.Name = "CheckBoxSelectWeek"
        Me.CheckBoxSelectWeek.Size = New System.Drawing.Size(257, 22)
        Me.CheckBoxSelectWeek.TabIndex = 79
        Me.CheckBoxSelectWeek.Text = "Select Week on Week Summary Click:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSelectWeek, "Select Week From Week Summary Click Event")
        Me.CheckBoxSelectWeek.UseVisualStyleBackColor = True
        '
        'GroupBoxSelectMode
        '
        Me.GroupBoxSelectMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxSelectMode.BackColor = System.Drawing.Color.White
        Me.GroupBoxSelectMode.Controls.Add(Me.ButtonAddAppointment)
        Me.GroupBoxSelectMode.Controls.Add(Me.CheckBoxSelectWeek)
        Me.GroupBoxSelectMode.Controls.Add(Me.NumericUpDownMaxSelected)
        Me.GroupBoxSelectMode.Controls.Add(Me.LabelMaxSelected)
        Me.GroupBoxSelectMode.Controls.Add(Me.Label10)
        Me.GroupBoxSelectMode.Controls.Add(Me.Label7)
        Me.GroupBoxSelectMode.Controls.Add(Me.ComboBoxSelectMode)
        Me.GroupBoxSelectMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxSelectMode.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSelectMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxSelectMode.Location = New System.Drawing.Point(759, 476)
        Me.GroupBoxSelectMode.Name = "GroupBoxSelectMode"
        Me.GroupBoxSelectMode.Size = New System.Drawing.Size(386, 232)
        Me.GroupBoxSelectMode.TabIndex = 1
        Me.GroupBoxSelectMode.TabStop = False
        Me.GroupBoxSelectMode.Text = "dbiCalendar Select Mode"
        '
        'LabelMaxSelected
        '
        Me.LabelMaxSelected.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMaxSelected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelMaxSelected.Location = New System.Drawing.Point(113, 147)
        Me.LabelMaxSelected.Name = "LabelMaxSelected"
        Me.LabelMaxSelected.Size = New System.Drawing.Size(130, 45)
        Me.LabelMaxSelected.TabIndex = 78
        Me.LabelMaxSelected.Text = "Maximum Selected Dates:"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(2, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(370, 114)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = resources.GetString("Label10.Text")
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
        Me.Label9.Location = New System.Drawing.Point(122, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 39)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "dbiCalendar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 29)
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
        Me.ClientSize = New System.Drawing.Size(1154, 771)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBoxSelectMode)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxPresentation)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.DbiCalendar1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1170, 810)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiCalendar General Demo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBoxPresentation.ResumeLayout(False)
        Me.GroupBoxPresentation.PerformLayout()
        CType(Me.NumericUpDownDateRows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSelectMode.ResumeLayout(False)
        Me.GroupBoxSelectMode.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxPresentation As System.Windows.Forms.GroupBox
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonViewTypeWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonViewTypeMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxWeekSummary As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxControlStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAppointmentDetail As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonAddAppointment As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDateRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSelectMode As System.Windows.Forms.ComboBox
    Friend WithEvents DbiCalendar1 As Dbi.WinControl.Calendar.dbiCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBoxSelectMode As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFirstDayOfWeek As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTipAppointmentInfo As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipArrowClick As System.Windows.Forms.ToolTip
    Friend WithEvents NumericUpDownMaxSelected As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMaxSelected As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSelectWeek As System.Windows.Forms.CheckBox
    Friend WithEvents TimerRedrawCalendar As System.Windows.Forms.Timer
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
