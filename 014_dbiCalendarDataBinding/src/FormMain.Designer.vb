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
        Me.appointmentContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowdbiControlProperties = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiCalendar1 = New Dbi.WinControl.Calendar.dbiCalendar()
        Me.calendarDemoDB = New dbiCalendarDataBinding.DayViewDemo()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBoxOne = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFeatures = New System.Windows.Forms.Button()
        Me.appointmentContextMenuStrip.SuspendLayout()
        CType(Me.calendarDemoDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'appointmentContextMenuStrip
        '
        Me.appointmentContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.appointmentContextMenuStrip.Name = "appointmentContextMenuStrip"
        Me.appointmentContextMenuStrip.Size = New System.Drawing.Size(108, 70)
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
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
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(257, 104)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 83
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'LinkLabelShowdbiControlProperties
        '
        Me.LinkLabelShowdbiControlProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiControlProperties.AutoSize = True
        Me.LinkLabelShowdbiControlProperties.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelShowdbiControlProperties.Location = New System.Drawing.Point(823, 694)
        Me.LinkLabelShowdbiControlProperties.Name = "LinkLabelShowdbiControlProperties"
        Me.LinkLabelShowdbiControlProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiControlProperties.TabIndex = 81
        Me.LinkLabelShowdbiControlProperties.TabStop = True
        Me.LinkLabelShowdbiControlProperties.Text = "Show dbiCalendar Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiControlProperties, "View/Hide the property grid for the dbiCalendar control.")
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(12, 104)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 82
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(824, 125)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiCalendar1
        Me.PropertyGrid1.Size = New System.Drawing.Size(331, 546)
        Me.PropertyGrid1.TabIndex = 85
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
        Me.DbiCalendar1.AppointmentBorderColor = System.Drawing.Color.Navy
        Me.DbiCalendar1.AppointmentBorderType = Dbi.enumBorderType.Solid
        Me.DbiCalendar1.AppointmentDialog = False
        Me.DbiCalendar1.AppointmentFillType = Dbi.enumFillType.GradientHorz
        Me.DbiCalendar1.AppointmentForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.AppointmentHeight = 24
        Me.DbiCalendar1.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiCalendar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.Date = New Date(2014, 9, 1, 0, 0, 0, 0)
        Me.DbiCalendar1.DateBottomLineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.DateBottomLineWidth = 2
        Me.DbiCalendar1.DateEnd = New Date(2014, 9, 30, 0, 0, 0, 0)
        Me.DbiCalendar1.DateFont = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.DbiCalendar1.DateHeader = True
        Me.DbiCalendar1.DateHeaderAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiCalendar1.DateHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.DateHeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.DateHeaderForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.DateHeaderHeight = 19
        Me.DbiCalendar1.DateStart = New Date(2014, 9, 1, 0, 0, 0, 0)
        Me.DbiCalendar1.DisabledColor = System.Drawing.Color.LightGray
        Me.DbiCalendar1.ForeColor = System.Drawing.Color.Black
        Me.DbiCalendar1.GroupWeekends = False
        Me.DbiCalendar1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.HeaderBackColorTo = System.Drawing.Color.White
        Me.DbiCalendar1.HeaderBorder = Dbi.enumBorderType.Raised
        Me.DbiCalendar1.HeaderFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.HeaderForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.HeaderVertLineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.Location = New System.Drawing.Point(12, 125)
        Me.DbiCalendar1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiCalendar1.MonthOddColor = System.Drawing.Color.White
        Me.DbiCalendar1.Name = "DbiCalendar1"
        Me.DbiCalendar1.PrintDateEnd = New Date(2008, 9, 9, 0, 0, 0, 0)
        Me.DbiCalendar1.PrintDateStart = New Date(2008, 8, 10, 0, 0, 0, 0)
        Me.DbiCalendar1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.SelectedBackColor = System.Drawing.Color.Gainsboro
        Me.DbiCalendar1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.SelectedForeColor = System.Drawing.Color.White
        Me.DbiCalendar1.SelectedType = Dbi.WinControl.Calendar.enumSelectedType.Day
        Me.DbiCalendar1.Size = New System.Drawing.Size(794, 633)
        Me.DbiCalendar1.TabIndex = 86
        Me.DbiCalendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.DbiCalendar1.TitleBorder = Dbi.enumBorderType.Raised
        Me.DbiCalendar1.TodayBackColor = System.Drawing.Color.DimGray
        Me.DbiCalendar1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.TodayFillType = Dbi.enumFillType.GradientHorz
        Me.DbiCalendar1.TodayHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.WeekSummary = True
        Me.DbiCalendar1.WeekSummaryBackColor = System.Drawing.Color.White
        Me.DbiCalendar1.WeekSummaryBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.WeekSummaryForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        '
        'calendarDemoDB
        '
        Me.calendarDemoDB.DataSetName = "CalendarDemoDB"
        Me.calendarDemoDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(826, 215)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(329, 443)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "dbiCalendar Databinding Architecture"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 418)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(824, 125)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(331, 81)
        Me.GroupBoxOne.TabIndex = 78
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Add/Edit/Delete Appointments"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 59)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Right mouse click a Date to add a New Appointment.  Right mouse click an Appointm" & _
    "ent to Edit or Delete.  Double click an Appointment to directly edit."
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(318, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(837, 91)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Databinding Demo"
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
        Me.Label8.Size = New System.Drawing.Size(821, 67)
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
        Me.ButtonExit.Location = New System.Drawing.Point(1076, 733)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(79, 30)
        Me.ButtonExit.TabIndex = 84
        Me.ButtonExit.Text = "Close"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(12, 7)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 87
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(118, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 39)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "dbiCalendar"
        '
        'btnFeatures
        '
        Me.btnFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFeatures.AutoSize = True
        Me.btnFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeatures.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFeatures.Location = New System.Drawing.Point(982, 733)
        Me.btnFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFeatures.Name = "btnFeatures"
        Me.btnFeatures.Size = New System.Drawing.Size(79, 30)
        Me.btnFeatures.TabIndex = 89
        Me.btnFeatures.Text = "Features"
        Me.btnFeatures.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1167, 770)
        Me.Controls.Add(Me.btnFeatures)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DbiCalendar1)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiControlProperties)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1183, 809)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiCalendar Databinding Demo"
        Me.appointmentContextMenuStrip.ResumeLayout(False)
        CType(Me.calendarDemoDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents appointmentContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents calendarDemoDB As dbiCalendarDataBinding.DayViewDemo
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DbiCalendar1 As Dbi.WinControl.Calendar.dbiCalendar
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowdbiControlProperties As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnFeatures As System.Windows.Forms.Button
End Class
