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
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelDayViewItemAt = New System.Windows.Forms.Label()
        Me.LabelAppointmentIndexAt = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LabelTaskIndexAt = New System.Windows.Forms.Label()
        Me.LabelLocationIndexAt = New System.Windows.Forms.Label()
        Me.LabelContactIndexAt = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelColumnAt = New System.Windows.Forms.Label()
        Me.LabelDateTimeAt = New System.Windows.Forms.Label()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView()
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.RadioButtonTask = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLocation = New System.Windows.Forms.RadioButton()
        Me.RadioButtonContact = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAppointment = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLocByCon = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTaskByLoc = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDateByTask = New System.Windows.Forms.RadioButton()
        Me.RadioButtonConByDate = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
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
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(328, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(907, 107)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "HitTest Demo"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(6, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(895, 83)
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
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1155, 681)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "Close"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelDayViewItemAt)
        Me.GroupBox1.Controls.Add(Me.LabelAppointmentIndexAt)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.LabelTaskIndexAt)
        Me.GroupBox1.Controls.Add(Me.LabelLocationIndexAt)
        Me.GroupBox1.Controls.Add(Me.LabelContactIndexAt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LabelColumnAt)
        Me.GroupBox1.Controls.Add(Me.LabelDateTimeAt)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(904, 113)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(331, 334)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HitTests"
        '
        'LabelDayViewItemAt
        '
        Me.LabelDayViewItemAt.AutoSize = True
        Me.LabelDayViewItemAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDayViewItemAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDayViewItemAt.Location = New System.Drawing.Point(6, 54)
        Me.LabelDayViewItemAt.Name = "LabelDayViewItemAt"
        Me.LabelDayViewItemAt.Size = New System.Drawing.Size(113, 18)
        Me.LabelDayViewItemAt.TabIndex = 12
        Me.LabelDayViewItemAt.Text = "DayViewItemAt: "
        '
        'LabelAppointmentIndexAt
        '
        Me.LabelAppointmentIndexAt.AutoSize = True
        Me.LabelAppointmentIndexAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAppointmentIndexAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelAppointmentIndexAt.Location = New System.Drawing.Point(6, 85)
        Me.LabelAppointmentIndexAt.Name = "LabelAppointmentIndexAt"
        Me.LabelAppointmentIndexAt.Size = New System.Drawing.Size(147, 18)
        Me.LabelAppointmentIndexAt.TabIndex = 11
        Me.LabelAppointmentIndexAt.Text = "AppointmentIndexAt: "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 18)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Custom Areas"
        '
        'ListBox1
        '
        Me.ListBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(15, 165)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(297, 112)
        Me.ListBox1.TabIndex = 9
        '
        'LabelTaskIndexAt
        '
        Me.LabelTaskIndexAt.AutoSize = True
        Me.LabelTaskIndexAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTaskIndexAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTaskIndexAt.Location = New System.Drawing.Point(180, 112)
        Me.LabelTaskIndexAt.Name = "LabelTaskIndexAt"
        Me.LabelTaskIndexAt.Size = New System.Drawing.Size(90, 18)
        Me.LabelTaskIndexAt.TabIndex = 5
        Me.LabelTaskIndexAt.Text = "TaskIndexAt: "
        '
        'LabelLocationIndexAt
        '
        Me.LabelLocationIndexAt.AutoSize = True
        Me.LabelLocationIndexAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular,
            System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLocationIndexAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelLocationIndexAt.Location = New System.Drawing.Point(180, 85)
        Me.LabelLocationIndexAt.Name = "LabelLocationIndexAt"
        Me.LabelLocationIndexAt.Size = New System.Drawing.Size(115, 18)
        Me.LabelLocationIndexAt.TabIndex = 4
        Me.LabelLocationIndexAt.Text = "LocationIndexAt: "
        '
        'LabelContactIndexAt
        '
        Me.LabelContactIndexAt.AutoSize = True
        Me.LabelContactIndexAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular,
            System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelContactIndexAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelContactIndexAt.Location = New System.Drawing.Point(6, 112)
        Me.LabelContactIndexAt.Name = "LabelContactIndexAt"
        Me.LabelContactIndexAt.Size = New System.Drawing.Size(111, 18)
        Me.LabelContactIndexAt.TabIndex = 3
        Me.LabelContactIndexAt.Text = "ContactIndexAt: "
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 39)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Note: A value of -1 indicates no object at those coordinates. Index values are 0-b" &
            "ased."
        '
        'LabelColumnAt
        '
        Me.LabelColumnAt.AutoSize = True
        Me.LabelColumnAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelColumnAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelColumnAt.Location = New System.Drawing.Point(180, 54)
        Me.LabelColumnAt.Name = "LabelColumnAt"
        Me.LabelColumnAt.Size = New System.Drawing.Size(77, 18)
        Me.LabelColumnAt.TabIndex = 1
        Me.LabelColumnAt.Text = "ColumnAt: "
        '
        'LabelDateTimeAt
        '
        Me.LabelDateTimeAt.AutoSize = True
        Me.LabelDateTimeAt.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDateTimeAt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDateTimeAt.Location = New System.Drawing.Point(6, 23)
        Me.LabelDateTimeAt.Name = "LabelDateTimeAt"
        Me.LabelDateTimeAt.Size = New System.Drawing.Size(89, 18)
        Me.LabelDateTimeAt.TabIndex = 0
        Me.LabelDateTimeAt.Text = "DateTimeAt: "
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(904, 113)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(330, 556)
        Me.PropertyGrid1.TabIndex = 56
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 20
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Right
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
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Right
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.Outside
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
        Me.DbiDayView1.Date = New Date(2019, 11, 26, 0, 0, 0, 0)
        Me.DbiDayView1.DateEnd = New Date(2019, 12, 2, 0, 0, 0, 0)
        Me.DbiDayView1.DayNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
        Me.DbiDayView1.Days = 7
        Me.DbiDayView1.DisplayColumns = 5
        Me.DbiDayView1.DisplayContact = True
        Me.DbiDayView1.DisplayCurrentDate = False
        Me.DbiDayView1.DisplayImages = False
        Me.DbiDayView1.DisplayLocation = True
        Me.DbiDayView1.DisplayTask = True
        Me.DbiDayView1.DragLineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.EnterKey = Dbi.WinControl.DayView.enumEnterKey.ToolbarFocus
        Me.DbiDayView1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiDayView1.HeaderAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Raised
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.HeaderHeight = 19
        Me.DbiDayView1.HeightOffset = 4
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(16, 129)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Segment
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "January", "February", "March", "April", "May", "June", "July", "August", "Septe" &
            "mber", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrimeTimeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.RoundRect
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiDayView1.SelectedTimeColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(870, 581)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TimeBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Raised
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Raised
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 60
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiDayView1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.Raised
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleHeight = 5
        Me.DbiDayView1.TitlePosition = Dbi.WinControl.DayView.enumTitlePosition.Horizontal
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.BarGradient
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.Solid
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(10, 108)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 3
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.vendor-site.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(901, 687)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 2
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(224, 108)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ListBox2)
        Me.GroupBox2.Controls.Add(Me.RadioButtonTask)
        Me.GroupBox2.Controls.Add(Me.RadioButtonLocation)
        Me.GroupBox2.Controls.Add(Me.RadioButtonContact)
        Me.GroupBox2.Controls.Add(Me.RadioButtonAppointment)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(904, 447)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 146)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Object Details"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Select an option to determine which object details will be displayed in the list." &
            "")
        '
        'ListBox2
        '
        Me.ListBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 18
        Me.ListBox2.Location = New System.Drawing.Point(15, 78)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(297, 58)
        Me.ListBox2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ListBox2, "Select an option to determine which object details will be displayed in the list." &
            "")
        '
        'RadioButtonTask
        '
        Me.RadioButtonTask.AutoSize = True
        Me.RadioButtonTask.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTask.Location = New System.Drawing.Point(147, 49)
        Me.RadioButtonTask.Name = "RadioButtonTask"
        Me.RadioButtonTask.Size = New System.Drawing.Size(52, 22)
        Me.RadioButtonTask.TabIndex = 3
        Me.RadioButtonTask.Tag = "Task"
        Me.RadioButtonTask.Text = "Task"
        Me.ToolTip1.SetToolTip(Me.RadioButtonTask, "Select an option to determine which object details will be displayed in the list." &
            "")
        Me.RadioButtonTask.UseVisualStyleBackColor = True
        '
        'RadioButtonLocation
        '
        Me.RadioButtonLocation.AutoSize = True
        Me.RadioButtonLocation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonLocation.Location = New System.Drawing.Point(7, 49)
        Me.RadioButtonLocation.Name = "RadioButtonLocation"
        Me.RadioButtonLocation.Size = New System.Drawing.Size(77, 22)
        Me.RadioButtonLocation.TabIndex = 2
        Me.RadioButtonLocation.Tag = "Location"
        Me.RadioButtonLocation.Text = "Location"
        Me.ToolTip1.SetToolTip(Me.RadioButtonLocation, "Select an option to determine which object details will be displayed in the list." &
            "")
        Me.RadioButtonLocation.UseVisualStyleBackColor = True
        '
        'RadioButtonContact
        '
        Me.RadioButtonContact.AutoSize = True
        Me.RadioButtonContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonContact.Location = New System.Drawing.Point(147, 21)
        Me.RadioButtonContact.Name = "RadioButtonContact"
        Me.RadioButtonContact.Size = New System.Drawing.Size(73, 22)
        Me.RadioButtonContact.TabIndex = 1
        Me.RadioButtonContact.Tag = "Contact"
        Me.RadioButtonContact.Text = "Contact"
        Me.ToolTip1.SetToolTip(Me.RadioButtonContact, "Select an option to determine which object details will be displayed in the list." &
            "")
        Me.RadioButtonContact.UseVisualStyleBackColor = True
        '
        'RadioButtonAppointment
        '
        Me.RadioButtonAppointment.AutoSize = True
        Me.RadioButtonAppointment.Checked = True
        Me.RadioButtonAppointment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonAppointment.Location = New System.Drawing.Point(7, 21)
        Me.RadioButtonAppointment.Name = "RadioButtonAppointment"
        Me.RadioButtonAppointment.Size = New System.Drawing.Size(109, 22)
        Me.RadioButtonAppointment.TabIndex = 0
        Me.RadioButtonAppointment.TabStop = True
        Me.RadioButtonAppointment.Tag = "Appointment"
        Me.RadioButtonAppointment.Text = "Appointment"
        Me.ToolTip1.SetToolTip(Me.RadioButtonAppointment, "Select an option to determine which object details will be displayed in the list." &
            "")
        Me.RadioButtonAppointment.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.RadioButtonLocByCon)
        Me.GroupBox4.Controls.Add(Me.RadioButtonTaskByLoc)
        Me.GroupBox4.Controls.Add(Me.RadioButtonDateByTask)
        Me.GroupBox4.Controls.Add(Me.RadioButtonConByDate)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(904, 602)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(330, 76)
        Me.GroupBox4.TabIndex = 58
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Views"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, "Select an option to see the dbiDayView in different views, and different sets of " &
            "objects.")
        '
        'RadioButtonLocByCon
        '
        Me.RadioButtonLocByCon.AutoSize = True
        Me.RadioButtonLocByCon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonLocByCon.Location = New System.Drawing.Point(167, 45)
        Me.RadioButtonLocByCon.Name = "RadioButtonLocByCon"
        Me.RadioButtonLocByCon.Size = New System.Drawing.Size(151, 22)
        Me.RadioButtonLocByCon.TabIndex = 3
        Me.RadioButtonLocByCon.TabStop = True
        Me.RadioButtonLocByCon.Text = "Location by Contacts"
        Me.ToolTip1.SetToolTip(Me.RadioButtonLocByCon, "Select an option to see the dbiDayView in different views, and different sets of " &
            "objects.")
        Me.RadioButtonLocByCon.UseVisualStyleBackColor = True
        '
        'RadioButtonTaskByLoc
        '
        Me.RadioButtonTaskByLoc.AutoSize = True
        Me.RadioButtonTaskByLoc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTaskByLoc.Location = New System.Drawing.Point(9, 45)
        Me.RadioButtonTaskByLoc.Name = "RadioButtonTaskByLoc"
        Me.RadioButtonTaskByLoc.Size = New System.Drawing.Size(124, 22)
        Me.RadioButtonTaskByLoc.TabIndex = 2
        Me.RadioButtonTaskByLoc.TabStop = True
        Me.RadioButtonTaskByLoc.Text = "Task by Location"
        Me.ToolTip1.SetToolTip(Me.RadioButtonTaskByLoc, "Select an option to see the dbiDayView in different views, and different sets of " &
            "objects.")
        Me.RadioButtonTaskByLoc.UseVisualStyleBackColor = True
        '
        'RadioButtonDateByTask
        '
        Me.RadioButtonDateByTask.AutoSize = True
        Me.RadioButtonDateByTask.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonDateByTask.Location = New System.Drawing.Point(167, 21)
        Me.RadioButtonDateByTask.Name = "RadioButtonDateByTask"
        Me.RadioButtonDateByTask.Size = New System.Drawing.Size(102, 22)
        Me.RadioButtonDateByTask.TabIndex = 1
        Me.RadioButtonDateByTask.TabStop = True
        Me.RadioButtonDateByTask.Text = "Date by Task"
        Me.ToolTip1.SetToolTip(Me.RadioButtonDateByTask, "Select an option to see the dbiDayView in different views, and different sets of " &
            "objects.")
        Me.RadioButtonDateByTask.UseVisualStyleBackColor = True
        '
        'RadioButtonConByDate
        '
        Me.RadioButtonConByDate.AutoSize = True
        Me.RadioButtonConByDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonConByDate.Location = New System.Drawing.Point(9, 21)
        Me.RadioButtonConByDate.Name = "RadioButtonConByDate"
        Me.RadioButtonConByDate.Size = New System.Drawing.Size(129, 22)
        Me.RadioButtonConByDate.TabIndex = 0
        Me.RadioButtonConByDate.TabStop = True
        Me.RadioButtonConByDate.Text = "Contacts by Date"
        Me.ToolTip1.SetToolTip(Me.RadioButtonConByDate, "Select an option to see the dbiDayView in different views, and different sets of " &
            "objects.")
        Me.RadioButtonConByDate.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(117, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(221, 49)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1242, 715)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1258, 754)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView HitTest Demo"
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label8 As Label
    Private WithEvents pictureBoxLogo As PictureBox
    Friend WithEvents ButtonExit As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents DbiDayView1 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents PropertyGrid1 As PropertyGrid
    Friend WithEvents LinkLabelSCNETWebsite As LinkLabel
    Friend WithEvents LinkLabelShowdbiDayViewProperties As LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As LinkLabel
    Friend WithEvents LabelDateTimeAt As Label
    Friend WithEvents LabelColumnAt As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelContactIndexAt As Label
    Friend WithEvents LabelTaskIndexAt As Label
    Friend WithEvents LabelLocationIndexAt As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents LabelAppointmentIndexAt As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RadioButtonTask As RadioButton
    Friend WithEvents RadioButtonLocation As RadioButton
    Friend WithEvents RadioButtonContact As RadioButton
    Friend WithEvents RadioButtonAppointment As RadioButton
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RadioButtonConByDate As RadioButton
    Friend WithEvents RadioButtonLocByCon As RadioButton
    Friend WithEvents RadioButtonTaskByLoc As RadioButton
    Friend WithEvents RadioButtonDateByTask As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents LabelDayViewItemAt As Label
    Friend WithEvents Label7 As Label
End Class
