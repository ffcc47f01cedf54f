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
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView
        Me.ContextMenuStripDayView = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutAppointmentMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyAppointmentMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAppointmentMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewAppointmentMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteAppointmentMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel
        Me.CheckBoxEditAppointmentOnClick = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LabelDeleteInstructions = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripDayView.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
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
        Me.GroupBox3.Location = New System.Drawing.Point(333, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(819, 105)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Data Entry"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(803, 65)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = CType(resources.GetObject("pictureBoxLogo.Image"), System.Drawing.Image)
        Me.pictureBoxLogo.Location = New System.Drawing.Point(13, 15)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(331, 83)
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
        Me.ButtonExit.Location = New System.Drawing.Point(1069, 703)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(828, 136)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(320, 562)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 38
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Right
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiDayView1.AppointmentDialog = False
        Me.DbiDayView1.AppointmentForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.AppointmentShadow = True
        Me.DbiDayView1.AppointmentType = Dbi.WinControl.DayView.enumAppointmentType.Collision
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Top
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.None
        Me.DbiDayView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.BarBottomColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BarTopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnBuffer = 9
        Me.DbiDayView1.ColumnSepColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnSepColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.ColumnSepWidth = 1
        Me.DbiDayView1.ContextMenuStrip = Me.ContextMenuStripDayView
        Me.DbiDayView1.CurrentShadowColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.DbiDayView1.CurrentTimeColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.DbiDayView1.Date = New Date(2008, 5, 26, 0, 0, 0, 0)
        Me.DbiDayView1.DateEnd = New Date(2008, 10, 3, 0, 0, 0, 0)
        Me.DbiDayView1.DayNames = New String() {Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
        Me.DbiDayView1.Days = 131
        Me.DbiDayView1.DisplayAllDay = False
        Me.DbiDayView1.DisplayColumns = 3
        Me.DbiDayView1.DisplayCurrentDate = False
        Me.DbiDayView1.DisplayImages = False
        Me.DbiDayView1.DragLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.EnterKey = Dbi.WinControl.DayView.enumEnterKey.NewLine
        Me.DbiDayView1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.HeaderAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.None
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderForeColor = System.Drawing.Color.White
        Me.DbiDayView1.HeightOffset = 4
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(16, 139)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.TwoDigit
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrimeTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.PrimeTimeEnd = 1080
        Me.DbiDayView1.PrimeTimeStart = 360
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Circle
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.Black
        Me.DbiDayView1.SelectedTimeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(794, 597)
        Me.DbiDayView1.TabIndex = 30
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TimeBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.All
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Square
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeEnd = 1077
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.White
        Me.DbiDayView1.TimeIncrement = 7
        Me.DbiDayView1.TimeStart = 360
        Me.DbiDayView1.TimeType = Dbi.WinControl.DayView.enumTimeType.AMPM
        Me.DbiDayView1.TimeWidth = 60
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.None
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TitleForeColor = System.Drawing.Color.White
        Me.DbiDayView1.TitleHeight = 44
        Me.DbiDayView1.TitlePosition = Dbi.WinControl.DayView.enumTitlePosition.Bottom
        Me.DbiDayView1.TitleText = "Royal Links Golf Course Tee Times" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Friday, May 23, 2008"
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.ColorFill
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.Horizontal
        Me.ToolTip1.SetToolTip(Me.DbiDayView1, "Click and type to add appointment.")
        Me.DbiDayView1.VertScrollValue = 9
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'ContextMenuStripDayView
        '
        Me.ContextMenuStripDayView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutAppointmentMenuItem, Me.CopyAppointmentMenuItem, Me.DeleteAppointmentMenuItem, Me.NewAppointmentMenuItem, Me.PasteAppointmentMenuItem})
        Me.ContextMenuStripDayView.Name = "ContextMenuStripDayView"
        Me.ContextMenuStripDayView.Size = New System.Drawing.Size(108, 114)
        '
        'CutAppointmentMenuItem
        '
        Me.CutAppointmentMenuItem.Name = "CutAppointmentMenuItem"
        Me.CutAppointmentMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.CutAppointmentMenuItem.Text = "Cut"
        '
        'CopyAppointmentMenuItem
        '
        Me.CopyAppointmentMenuItem.Name = "CopyAppointmentMenuItem"
        Me.CopyAppointmentMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.CopyAppointmentMenuItem.Text = "Copy"
        '
        'DeleteAppointmentMenuItem
        '
        Me.DeleteAppointmentMenuItem.Name = "DeleteAppointmentMenuItem"
        Me.DeleteAppointmentMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteAppointmentMenuItem.Text = "Delete"
        '
        'NewAppointmentMenuItem
        '
        Me.NewAppointmentMenuItem.Name = "NewAppointmentMenuItem"
        Me.NewAppointmentMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.NewAppointmentMenuItem.Text = "New"
        '
        'PasteAppointmentMenuItem
        '
        Me.PasteAppointmentMenuItem.Name = "PasteAppointmentMenuItem"
        Me.PasteAppointmentMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.PasteAppointmentMenuItem.Text = "Paste"
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(13, 116)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 26
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(825, 710)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 24
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiDayViewProperties, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(233, 116)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 27
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'CheckBoxEditAppointmentOnClick
        '
        Me.CheckBoxEditAppointmentOnClick.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxEditAppointmentOnClick.AutoSize = True
        Me.CheckBoxEditAppointmentOnClick.Checked = True
        Me.CheckBoxEditAppointmentOnClick.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxEditAppointmentOnClick.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxEditAppointmentOnClick.Location = New System.Drawing.Point(11, 162)
        Me.CheckBoxEditAppointmentOnClick.Name = "CheckBoxEditAppointmentOnClick"
        Me.CheckBoxEditAppointmentOnClick.Size = New System.Drawing.Size(188, 22)
        Me.CheckBoxEditAppointmentOnClick.TabIndex = 55
        Me.CheckBoxEditAppointmentOnClick.Text = "Edit Appointment on Click"
        Me.ToolTip1.SetToolTip(Me.CheckBoxEditAppointmentOnClick, "Toggle the Appointment Text Edit behavior between one click and two clicks and hi" & _
                "de/show a drop menu on a right mouse click.")
        Me.CheckBoxEditAppointmentOnClick.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(829, 136)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(320, 207)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Click and Enter Appointments"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(308, 175)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CheckBoxEditAppointmentOnClick)
        Me.GroupBox4.Controls.Add(Me.LabelDeleteInstructions)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(828, 349)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(320, 315)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Programmable Edit Behavior"
        '
        'LabelDeleteInstructions
        '
        Me.LabelDeleteInstructions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelDeleteInstructions.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDeleteInstructions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDeleteInstructions.Location = New System.Drawing.Point(8, 187)
        Me.LabelDeleteInstructions.Name = "LabelDeleteInstructions"
        Me.LabelDeleteInstructions.Size = New System.Drawing.Size(308, 123)
        Me.LabelDeleteInstructions.TabIndex = 53
        Me.LabelDeleteInstructions.Text = resources.GetString("LabelDeleteInstructions.Text")
        Me.LabelDeleteInstructions.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(308, 136)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(115, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(221, 49)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1166, 744)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1182, 783)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Data Entry Demo"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripDayView.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents DbiDayView1 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelSCNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowdbiDayViewProperties As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDeleteInstructions As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxEditAppointmentOnClick As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStripDayView As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PasteAppointmentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewAppointmentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAppointmentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyAppointmentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutAppointmentMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
