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
        Me.GroupBoxOne = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBoxPersonal = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBoxMeeting = New System.Windows.Forms.PictureBox()
        Me.PictureBoxTask = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView()
        Me.ImageListAppointments16 = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.LabelAppointmentInspector = New System.Windows.Forms.Label()
        Me.PictureBoxTrash = New System.Windows.Forms.PictureBox()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.DbiDayView2 = New Dbi.WinControl.DayView.dbiDayView()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBoxAppointmentInspector = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ImageListAppointments32 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBoxOne.SuspendLayout()
        CType(Me.PictureBoxPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxMeeting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBoxTrash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxAppointmentInspector.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.Label5)
        Me.GroupBoxOne.Controls.Add(Me.PictureBoxPersonal)
        Me.GroupBoxOne.Controls.Add(Me.Label4)
        Me.GroupBoxOne.Controls.Add(Me.Label3)
        Me.GroupBoxOne.Controls.Add(Me.Label2)
        Me.GroupBoxOne.Controls.Add(Me.PictureBoxMeeting)
        Me.GroupBoxOne.Controls.Add(Me.PictureBoxTask)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(846, 135)
        Me.GroupBoxOne.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxOne.Size = New System.Drawing.Size(376, 291)
        Me.GroupBoxOne.TabIndex = 0
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Drag Into dbiDayView"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 136)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(359, 145)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'PictureBoxPersonal
        '
        Me.PictureBoxPersonal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPersonal.Location = New System.Drawing.Point(260, 80)
        Me.PictureBoxPersonal.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBoxPersonal.Name = "PictureBoxPersonal"
        Me.PictureBoxPersonal.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxPersonal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxPersonal.TabIndex = 58
        Me.PictureBoxPersonal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxPersonal, "Drag on to a dbiDayView control to create a Personal Appointment")
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(247, 118)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 18)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Personal"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(152, 118)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 18)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Meeting"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(68, 118)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 18)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Task"
        '
        'PictureBoxMeeting
        '
        Me.PictureBoxMeeting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxMeeting.ErrorImage = My.Resources.Resources.meeting
        Me.PictureBoxMeeting.Location = New System.Drawing.Point(164, 80)
        Me.PictureBoxMeeting.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBoxMeeting.Name = "PictureBoxMeeting"
        Me.PictureBoxMeeting.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxMeeting.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxMeeting.TabIndex = 54
        Me.PictureBoxMeeting.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxMeeting, "Drag on to a dbiDayView control to create a Meeting Appointment.")
        '
        'PictureBoxTask
        '
        Me.PictureBoxTask.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTask.Location = New System.Drawing.Point(68, 80)
        Me.PictureBoxTask.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBoxTask.Name = "PictureBoxTask"
        Me.PictureBoxTask.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxTask.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxTask.TabIndex = 53
        Me.PictureBoxTask.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxTask, "Drag on to a dbiDayView control to create a Task Appointment")
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(359, 57)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Drag one of the icons below into one of the dbiDayView controls to create an appo" & _
    "intment at the time on which the drop occurs."
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(357, 8)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(865, 99)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Drag/Drop"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(852, 64)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1131, 715)
        Me.ButtonExit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(92, 30)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(846, 135)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(377, 574)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "dbiDayView property inspector")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AccessibleDescription = "The left dbiDayView control"
        Me.DbiDayView1.AccessibleName = "DbiDayView1"
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 20
        Me.DbiDayView1.AllowDrop = True
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Right
        Me.DbiDayView1.AppointmentBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiDayView1.AppointmentDialog = False
        Me.DbiDayView1.AppointmentForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.AppointmentShadow = True
        Me.DbiDayView1.AppointmentType = Dbi.WinControl.DayView.enumAppointmentType.appGradient
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Right
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.None
        Me.DbiDayView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.BarBottomColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BarTopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnBuffer = 9
        Me.DbiDayView1.ColumnSepColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnSepColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.ColumnSepWidth = 1
        Me.DbiDayView1.CurrentShadowColor = System.Drawing.Color.White
        Me.DbiDayView1.CurrentTimeColor = System.Drawing.Color.White
        Me.DbiDayView1.Date = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView1.DateEnd = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView1.DayNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
        Me.DbiDayView1.Days = 1
        Me.DbiDayView1.DisplayColumns = 3
        Me.DbiDayView1.DisplayCurrentDate = False
        Me.DbiDayView1.DisplayHeader = False
        Me.DbiDayView1.DisplayImages = False
        Me.DbiDayView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DbiDayView1.DragLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.EnterKey = Dbi.WinControl.DayView.enumEnterKey.Appointment
        Me.DbiDayView1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.GroupType = Dbi.WinControl.DayView.enumGroupType.Date
        Me.DbiDayView1.HeaderAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Flat
        Me.DbiDayView1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.HeaderHeight = 19
        Me.DbiDayView1.HeightOffset = 4
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.Navy
        Me.DbiDayView1.ImageList = Me.ImageListAppointments16
        Me.DbiDayView1.Location = New System.Drawing.Point(0, 0)
        Me.DbiDayView1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Six_Ten
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrimeTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Box
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiDayView1.SelectedTimeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(405, 616)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TimeBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Flat
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Solid
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.Flat
        Me.DbiDayView1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleHeight = 40
        Me.DbiDayView1.TitlePosition = Dbi.WinControl.DayView.enumTitlePosition.Left
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Day
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.Vertical
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'ImageListAppointments16
        '
        Me.ImageListAppointments16.ImageStream = CType(resources.GetObject("ImageListAppointments16.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListAppointments16.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListAppointments16.Images.SetKeyName(0, "task_icon16.ico")
        Me.ImageListAppointments16.Images.SetKeyName(1, "Meeting10-32.ico")
        Me.ImageListAppointments16.Images.SetKeyName(2, "Personal10-16ico.ico")
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(13, 114)
        Me.LinkLabelSCNETWebsite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 26
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(842, 721)
        Me.LinkLabelShowdbiDayViewProperties.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 24
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiDayViewProperties, "View/Hide the property grid for the selected dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(241, 114)
        Me.LinkLabelSendFeedBack.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 27
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'LabelAppointmentInspector
        '
        Me.LabelAppointmentInspector.AllowDrop = True
        Me.LabelAppointmentInspector.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelAppointmentInspector.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppointmentInspector.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelAppointmentInspector.Location = New System.Drawing.Point(9, 18)
        Me.LabelAppointmentInspector.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelAppointmentInspector.Name = "LabelAppointmentInspector"
        Me.LabelAppointmentInspector.Size = New System.Drawing.Size(253, 86)
        Me.LabelAppointmentInspector.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.LabelAppointmentInspector, "Drag and drop an appointment from a dbiDayView control on to the Appointment Insp" & _
        "ector to view the details of the Appointment.")
        '
        'PictureBoxTrash
        '
        Me.PictureBoxTrash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxTrash.Image = My.Resources.Resources.RecycleBin
        Me.PictureBoxTrash.Location = New System.Drawing.Point(13, 116)
        Me.PictureBoxTrash.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PictureBoxTrash.Name = "PictureBoxTrash"
        Me.PictureBoxTrash.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxTrash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxTrash.TabIndex = 53
        Me.PictureBoxTrash.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxTrash, "Drag and drop an appointment from a dbiDayView control on to the Trash to delete t" & _
        "he Appointment.")
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = CType(resources.GetObject("pictureBoxLogo.Image"), System.Drawing.Image)
        Me.pictureBoxLogo.Location = New System.Drawing.Point(15, 10)
        Me.pictureBoxLogo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(300, 83)
        Me.pictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxLogo.TabIndex = 38
        Me.pictureBoxLogo.TabStop = False
        Me.pictureBoxLogo.Tag = "dbiLogo"
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.controls-vendor.example")
        '
        'DbiDayView2
        '
        Me.DbiDayView2.AccessibleDescription = "The right dbiDayView control"
        Me.DbiDayView2.AccessibleName = "DbiDayView2"
        Me.DbiDayView2.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView2.AllDayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.AllDayHeight = 20
        Me.DbiDayView2.AllowDrop = True
        Me.DbiDayView2.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Right
        Me.DbiDayView2.AppointmentBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView2.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiDayView2.AppointmentDialog = False
        Me.DbiDayView2.AppointmentForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.AppointmentShadow = True
        Me.DbiDayView2.AppointmentType = Dbi.WinControl.DayView.enumAppointmentType.appGradient
        Me.DbiDayView2.ArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Right
        Me.DbiDayView2.ArrowType = Dbi.WinControl.DayView.enumArrowType.None
        Me.DbiDayView2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.BarBottomColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.BarTopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.ColumnBuffer = 9
        Me.DbiDayView2.ColumnSepColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.ColumnSepColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView2.ColumnSepWidth = 1
        Me.DbiDayView2.CurrentShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.CurrentTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.Date = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView2.DateEnd = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView2.DayNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
        Me.DbiDayView2.Days = 1
        Me.DbiDayView2.DisplayColumns = 3
        Me.DbiDayView2.DisplayCurrentDate = False
        Me.DbiDayView2.DisplayHeader = False
        Me.DbiDayView2.DisplayImages = False
        Me.DbiDayView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DbiDayView2.DragLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.EnterKey = Dbi.WinControl.DayView.enumEnterKey.Appointment
        Me.DbiDayView2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView2.GroupType = Dbi.WinControl.DayView.enumGroupType.Date
        Me.DbiDayView2.HeaderAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DbiDayView2.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView2.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.HeaderBorderType = Dbi.enumBorderType.Flat
        Me.DbiDayView2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.HeaderHeight = 19
        Me.DbiDayView2.HeightOffset = 4
        Me.DbiDayView2.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.HourLineColor = System.Drawing.Color.Navy
        Me.DbiDayView2.ImageList = Me.ImageListAppointments16
        Me.DbiDayView2.Location = New System.Drawing.Point(0, 0)
        Me.DbiDayView2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DbiDayView2.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Six_Ten
        Me.DbiDayView2.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DbiDayView2.MinuteLines = False
        Me.DbiDayView2.MonthNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView2.Name = "DbiDayView2"
        Me.DbiDayView2.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView2.PrimeTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Box
        Me.DbiDayView2.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiDayView2.SelectedTimeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiDayView2.SelectLineInTime = False
        Me.DbiDayView2.Size = New System.Drawing.Size(414, 616)
        Me.DbiDayView2.TabIndex = 57
        Me.DbiDayView2.TaskBarBorder = False
        Me.DbiDayView2.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView2.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.TimeBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView2.TimeBorder = Dbi.enumBorderType.Flat
        Me.DbiDayView2.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Solid
        Me.DbiDayView2.TimeBreakLine = True
        Me.DbiDayView2.TimeFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.TimeIncrement = 30
        Me.DbiDayView2.TimeShowAll = False
        Me.DbiDayView2.TimeWidth = 52
        Me.DbiDayView2.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView2.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiDayView2.TitleBorder = Dbi.enumBorderType.Flat
        Me.DbiDayView2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView2.TitleHeight = 40
        Me.DbiDayView2.TitlePosition = Dbi.WinControl.DayView.enumTitlePosition.Left
        Me.DbiDayView2.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DbiDayView2.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiDayView2.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Day
        Me.DbiDayView2.TodayFillType = Dbi.enumFillType.Vertical
        Me.DbiDayView2.VertScrollValue = 12
        Me.DbiDayView2.ViewBackColor = System.Drawing.Color.Empty
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(16, 135)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DbiDayView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DbiDayView2)
        Me.SplitContainer1.Size = New System.Drawing.Size(823, 616)
        Me.SplitContainer1.SplitterDistance = 405
        Me.SplitContainer1.TabIndex = 58
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.GroupBoxAppointmentInspector)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.PictureBoxTrash)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(846, 445)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(376, 264)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Drag Out of dbiDayView"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 206)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(359, 46)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "Drag appointments between dbiDayView controls to change the contact associated wi" & _
    "th the appointment."
        '
        'GroupBoxAppointmentInspector
        '
        Me.GroupBoxAppointmentInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxAppointmentInspector.Controls.Add(Me.LabelAppointmentInspector)
        Me.GroupBoxAppointmentInspector.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxAppointmentInspector.Location = New System.Drawing.Point(91, 92)
        Me.GroupBoxAppointmentInspector.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxAppointmentInspector.Name = "GroupBoxAppointmentInspector"
        Me.GroupBoxAppointmentInspector.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxAppointmentInspector.Size = New System.Drawing.Size(275, 111)
        Me.GroupBoxAppointmentInspector.TabIndex = 57
        Me.GroupBoxAppointmentInspector.TabStop = False
        Me.GroupBoxAppointmentInspector.Text = "Appointment Inspector"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 168)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 18)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Trash"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(9, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(359, 75)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Drag an appointment from one of the dbiDayView controls onto the Trash bin below " & _
    "to delete the appointment or onto the Appointment Inspector below to view the de" & _
    "tails of the appointment."
        '
        'ImageListAppointments32
        '
        Me.ImageListAppointments32.ImageStream = CType(resources.GetObject("ImageListAppointments32.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListAppointments32.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListAppointments32.Images.SetKeyName(0, "task_icon10.ico")
        Me.ImageListAppointments32.Images.SetKeyName(1, "Meeting10-32.ico")
        Me.ImageListAppointments32.Images.SetKeyName(2, "Personal10-32.ico")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(121, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(221, 49)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1231, 755)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1247, 794)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Drag/Drop Demo"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        CType(Me.PictureBoxPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxMeeting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBoxTrash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxAppointmentInspector.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As Windows.Forms.GroupBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Private WithEvents GroupBox3 As Windows.Forms.GroupBox
    Friend WithEvents Label8 As Windows.Forms.Label
    Private WithEvents pictureBoxLogo As Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As Windows.Forms.Button
    Friend WithEvents DbiDayView1 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents ToolTip1 As Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelSCNETWebsite As Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowdbiDayViewProperties As Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As Windows.Forms.LinkLabel
    Friend WithEvents DbiDayView2 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents PictureBoxTask As Windows.Forms.PictureBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents PictureBoxMeeting As Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As Windows.Forms.SplitContainer
    Friend WithEvents PictureBoxPersonal As Windows.Forms.PictureBox
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label5 As Windows.Forms.Label
    Private WithEvents GroupBox1 As Windows.Forms.GroupBox
    Friend WithEvents Label10 As Windows.Forms.Label
    Friend WithEvents PictureBoxTrash As Windows.Forms.PictureBox
    Friend WithEvents Label11 As Windows.Forms.Label
    Friend WithEvents GroupBoxAppointmentInspector As Windows.Forms.GroupBox
    Friend WithEvents LabelAppointmentInspector As Windows.Forms.Label
    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents ImageListAppointments16 As Windows.Forms.ImageList
    Friend WithEvents ImageListAppointments32 As Windows.Forms.ImageList
    Friend WithEvents Label7 As Windows.Forms.Label
End Class
