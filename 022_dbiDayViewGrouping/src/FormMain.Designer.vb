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
        Me.ComboBoxGroupType = New System.Windows.Forms.ComboBox()
        Me.LabelItem = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView()
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.ComboBoxAppointmentType = New System.Windows.Forms.ComboBox()
        Me.CheckBoxGroupWithDate = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxGroupType)
        Me.GroupBoxOne.Controls.Add(Me.LabelItem)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(883, 450)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(327, 202)
        Me.GroupBoxOne.TabIndex = 0
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Group Type"
        '
        'ComboBoxGroupType
        '
        Me.ComboBoxGroupType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxGroupType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxGroupType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxGroupType.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxGroupType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxGroupType.Location = New System.Drawing.Point(105, 163)
        Me.ComboBoxGroupType.Name = "ComboBoxGroupType"
        Me.ComboBoxGroupType.Size = New System.Drawing.Size(167, 26)
        Me.ComboBoxGroupType.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxGroupType, "Set the dbiDayView GroupType property to determine the second level of Grouping/F" & _
        "iltering.")
        '
        'LabelItem
        '
        Me.LabelItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelItem.AutoSize = True
        Me.LabelItem.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem.Location = New System.Drawing.Point(10, 167)
        Me.LabelItem.Name = "LabelItem"
        Me.LabelItem.Size = New System.Drawing.Size(82, 18)
        Me.LabelItem.TabIndex = 33
        Me.LabelItem.Text = "Group Type:"
        Me.LabelItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 128)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = resources.GetString("Label1.Text")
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
        Me.GroupBox3.Location = New System.Drawing.Point(332, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(878, 86)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Grouping Functionality"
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
        Me.Label8.Size = New System.Drawing.Size(862, 62)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = CType(resources.GetObject("pictureBoxLogo.Image"), System.Drawing.Image)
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
        Me.ButtonExit.Location = New System.Drawing.Point(1130, 659)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
        Me.ButtonExit.TabIndex = 6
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(879, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(330, 557)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 20
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.TopRight
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(86, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.DbiDayView1.AppointmentDialog = False
        Me.DbiDayView1.AppointmentForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.AppointmentShadow = True
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.BottomRight
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.Arrow
        Me.DbiDayView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.BarBottomColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BarTopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnBuffer = 9
        Me.DbiDayView1.ColumnSepColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.ColumnSepColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.ColumnSepWidth = 1
        Me.DbiDayView1.CurrentShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.CurrentTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.[Date] = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView1.DateEnd = New Date(2019, 11, 28, 0, 0, 0, 0)
        Me.DbiDayView1.DayNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
        Me.DbiDayView1.Days = 3
        Me.DbiDayView1.DisplayColumns = 3
        Me.DbiDayView1.DisplayImages = False
        Me.DbiDayView1.DragLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.EnterKey = Dbi.WinControl.DayView.enumEnterKey.OpensInsertAppointment
        Me.DbiDayView1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.GroupType = Dbi.WinControl.DayView.enumGroupType.None
        Me.DbiDayView1.HeaderAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Bevel
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.HeaderHeight = 24
        Me.DbiDayView1.HeightOffset = 4
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(16, 117)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.TwentyFourHour
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrimeTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Block
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.White
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.SelectedTimeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(845, 574)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TimeBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Bevel
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.HourOnly
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.White
        Me.DbiDayView1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.FlatRaised
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TitleHeight = 40
        Me.DbiDayView1.TitlePosition = Dbi.WinControl.DayView.enumTitlePosition.MiddleCenter
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.Navy
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Horizontal
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.Vertical
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(13, 93)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 4
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(876, 662)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 3
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiDayViewProperties, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(238, 93)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 5
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'ComboBoxAppointmentType
        '
        Me.ComboBoxAppointmentType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxAppointmentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAppointmentType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxAppointmentType.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAppointmentType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxAppointmentType.Location = New System.Drawing.Point(148, 169)
        Me.ComboBoxAppointmentType.Name = "ComboBoxAppointmentType"
        Me.ComboBoxAppointmentType.Size = New System.Drawing.Size(124, 26)
        Me.ComboBoxAppointmentType.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxAppointmentType, "Set the dbiDayView AppointmentType property to determine the first level of Group" & _
        "ing/Filtering.")
        '
        'CheckBoxGroupWithDate
        '
        Me.CheckBoxGroupWithDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGroupWithDate.AutoSize = True
        Me.CheckBoxGroupWithDate.Enabled = False
        Me.CheckBoxGroupWithDate.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxGroupWithDate.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxGroupWithDate.Location = New System.Drawing.Point(13, 319)
        Me.CheckBoxGroupWithDate.Name = "CheckBoxGroupWithDate"
        Me.CheckBoxGroupWithDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxGroupWithDate.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxGroupWithDate.TabIndex = 1
        Me.CheckBoxGroupWithDate.Text = "  :Group with Date"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGroupWithDate, "Set the dbiDayView GroupWithType property to show all appointment regardless of d" & _
        "ate (Unchecked), or only those appointments that match the start date of the con" & _
        "trol (Checked).")
        Me.CheckBoxGroupWithDate.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.CheckBoxGroupWithDate)
        Me.GroupBox2.Controls.Add(Me.ComboBoxAppointmentType)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(883, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 350)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Appointment Type"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(311, 108)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 18)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Appointment Type:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(311, 143)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(118, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(221, 49)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1217, 696)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1233, 735)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Grouping Demo"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxGroupType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelItem As System.Windows.Forms.Label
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
    Friend WithEvents ComboBoxAppointmentType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGroupWithDate As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
