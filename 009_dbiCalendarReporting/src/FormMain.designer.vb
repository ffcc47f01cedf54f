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
        Me.GroupBoxPrintandPreview = New System.Windows.Forms.GroupBox
        Me.CheckBoxUseDefaultPrinter = New System.Windows.Forms.CheckBox
        Me.ButtonPreview = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBoxPrintRange = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DateTimePickerEndDate = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerStartDate = New System.Windows.Forms.DateTimePicker
        Me.GroupBoxViewType = New System.Windows.Forms.GroupBox
        Me.RadioButtonViewTypeWeekly = New System.Windows.Forms.RadioButton
        Me.RadioButtonViewTypeMonthly = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBoxTitle = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.DbiCalendar1 = New Dbi.WinControl.Calendar.dbiCalendar
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel
        Me.RadioButtonFixedSizeImage = New System.Windows.Forms.RadioButton
        Me.RadioButtonActualSizeImage = New System.Windows.Forms.RadioButton
        Me.RadioButtonFullSizeImage = New System.Windows.Forms.RadioButton
        Me.ComboBoxImageType = New System.Windows.Forms.ComboBox
        Me.ButtonCreateImage = New System.Windows.Forms.Button
        Me.NumericUpDownImageHeight = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownImageWidth = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxCreateImage = New System.Windows.Forms.GroupBox
        Me.GroupBoxImageSize = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ToolTipAppointmentInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTipArrowClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxPrintandPreview.SuspendLayout()
        Me.GroupBoxPrintRange.SuspendLayout()
        Me.GroupBoxViewType.SuspendLayout()
        Me.GroupBoxTitle.SuspendLayout()
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCreateImage.SuspendLayout()
        Me.GroupBoxImageSize.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxPrintandPreview
        '
        Me.GroupBoxPrintandPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrintandPreview.BackColor = System.Drawing.Color.White
        Me.GroupBoxPrintandPreview.Controls.Add(Me.CheckBoxUseDefaultPrinter)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.ButtonPreview)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.ButtonPrint)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.Label1)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.GroupBoxPrintRange)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.GroupBoxViewType)
        Me.GroupBoxPrintandPreview.Controls.Add(Me.Label4)
        Me.GroupBoxPrintandPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxPrintandPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxPrintandPreview.Location = New System.Drawing.Point(771, 126)
        Me.GroupBoxPrintandPreview.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxPrintandPreview.Name = "GroupBoxPrintandPreview"
        Me.GroupBoxPrintandPreview.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxPrintandPreview.Size = New System.Drawing.Size(365, 325)
        Me.GroupBoxPrintandPreview.TabIndex = 0
        Me.GroupBoxPrintandPreview.TabStop = False
        Me.GroupBoxPrintandPreview.Text = "Print/Print Preview"
        '
        'CheckBoxUseDefaultPrinter
        '
        Me.CheckBoxUseDefaultPrinter.AutoSize = True
        Me.CheckBoxUseDefaultPrinter.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseDefaultPrinter.Location = New System.Drawing.Point(199, 295)
        Me.CheckBoxUseDefaultPrinter.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CheckBoxUseDefaultPrinter.Name = "CheckBoxUseDefaultPrinter"
        Me.CheckBoxUseDefaultPrinter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxUseDefaultPrinter.Size = New System.Drawing.Size(149, 22)
        Me.CheckBoxUseDefaultPrinter.TabIndex = 4
        Me.CheckBoxUseDefaultPrinter.Text = ":Use Default Printer"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseDefaultPrinter, "Do not prompt for a printer, use the default.")
        Me.CheckBoxUseDefaultPrinter.UseVisualStyleBackColor = True
        '
        'ButtonPreview
        '
        Me.ButtonPreview.AutoSize = True
        Me.ButtonPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPreview.Location = New System.Drawing.Point(8, 288)
        Me.ButtonPreview.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ButtonPreview.Name = "ButtonPreview"
        Me.ButtonPreview.Size = New System.Drawing.Size(92, 30)
        Me.ButtonPreview.TabIndex = 2
        Me.ButtonPreview.Text = "Preview"
        Me.ToolTip1.SetToolTip(Me.ButtonPreview, "Preview the print job before printing.")
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AutoSize = True
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.Location = New System.Drawing.Point(107, 288)
        Me.ButtonPrint.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(92, 30)
        Me.ButtonPrint.TabIndex = 3
        Me.ButtonPrint.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, "Send the report to the printer.")
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 233)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 54)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "The PrintPreview method acts in the same manner as the Print method except the re" & _
            "port is rendered in a preview screen."
        '
        'GroupBoxPrintRange
        '
        Me.GroupBoxPrintRange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxPrintRange.Controls.Add(Me.Label3)
        Me.GroupBoxPrintRange.Controls.Add(Me.Label2)
        Me.GroupBoxPrintRange.Controls.Add(Me.DateTimePickerEndDate)
        Me.GroupBoxPrintRange.Controls.Add(Me.DateTimePickerStartDate)
        Me.GroupBoxPrintRange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxPrintRange.Location = New System.Drawing.Point(8, 152)
        Me.GroupBoxPrintRange.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxPrintRange.Name = "GroupBoxPrintRange"
        Me.GroupBoxPrintRange.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxPrintRange.Size = New System.Drawing.Size(348, 76)
        Me.GroupBoxPrintRange.TabIndex = 1
        Me.GroupBoxPrintRange.TabStop = False
        Me.GroupBoxPrintRange.Text = "Print Range"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 48)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "End:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 22)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Start:"
        '
        'DateTimePickerEndDate
        '
        Me.DateTimePickerEndDate.Location = New System.Drawing.Point(59, 46)
        Me.DateTimePickerEndDate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DateTimePickerEndDate.Name = "DateTimePickerEndDate"
        Me.DateTimePickerEndDate.Size = New System.Drawing.Size(280, 26)
        Me.DateTimePickerEndDate.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DateTimePickerEndDate, "Set the date on which to end the report.")
        '
        'DateTimePickerStartDate
        '
        Me.DateTimePickerStartDate.Location = New System.Drawing.Point(59, 19)
        Me.DateTimePickerStartDate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DateTimePickerStartDate.Name = "DateTimePickerStartDate"
        Me.DateTimePickerStartDate.Size = New System.Drawing.Size(280, 26)
        Me.DateTimePickerStartDate.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.DateTimePickerStartDate, "Set the date on which to begin the report.")
        '
        'GroupBoxViewType
        '
        Me.GroupBoxViewType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxViewType.Controls.Add(Me.RadioButtonViewTypeWeekly)
        Me.GroupBoxViewType.Controls.Add(Me.RadioButtonViewTypeMonthly)
        Me.GroupBoxViewType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxViewType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxViewType.Location = New System.Drawing.Point(8, 107)
        Me.GroupBoxViewType.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxViewType.Name = "GroupBoxViewType"
        Me.GroupBoxViewType.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxViewType.Size = New System.Drawing.Size(348, 44)
        Me.GroupBoxViewType.TabIndex = 0
        Me.GroupBoxViewType.TabStop = False
        Me.GroupBoxViewType.Text = "View Type"
        '
        'RadioButtonViewTypeWeekly
        '
        Me.RadioButtonViewTypeWeekly.AutoSize = True
        Me.RadioButtonViewTypeWeekly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonViewTypeWeekly.Location = New System.Drawing.Point(189, 17)
        Me.RadioButtonViewTypeWeekly.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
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
        Me.RadioButtonViewTypeMonthly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonViewTypeMonthly.Location = New System.Drawing.Point(13, 17)
        Me.RadioButtonViewTypeMonthly.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.RadioButtonViewTypeMonthly.Name = "RadioButtonViewTypeMonthly"
        Me.RadioButtonViewTypeMonthly.Size = New System.Drawing.Size(136, 22)
        Me.RadioButtonViewTypeMonthly.TabIndex = 0
        Me.RadioButtonViewTypeMonthly.TabStop = True
        Me.RadioButtonViewTypeMonthly.Text = "Monthly Calendar"
        Me.ToolTip1.SetToolTip(Me.RadioButtonViewTypeMonthly, "Display Calendar in Monthly View")
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 18)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(348, 91)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBoxTitle
        '
        Me.GroupBoxTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTitle.BackColor = System.Drawing.Color.White
        Me.GroupBoxTitle.Controls.Add(Me.Label8)
        Me.GroupBoxTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxTitle.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxTitle.Location = New System.Drawing.Point(336, 8)
        Me.GroupBoxTitle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxTitle.Name = "GroupBoxTitle"
        Me.GroupBoxTitle.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxTitle.Size = New System.Drawing.Size(800, 103)
        Me.GroupBoxTitle.TabIndex = 39
        Me.GroupBoxTitle.TabStop = False
        Me.GroupBoxTitle.Text = "dbiCalendar Reporting Functionality Demo"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(782, 78)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1056, 692)
        Me.ButtonExit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(92, 30)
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
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(771, 135)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiCalendar1
        Me.PropertyGrid1.Size = New System.Drawing.Size(366, 553)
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
        Me.DbiCalendar1.AppointmentBorderType = Dbi.enumBorderType.BorderAll
        Me.DbiCalendar1.AppointmentHeight = 25
        Me.DbiCalendar1.ArrowIndicatorStyle = Dbi.WinControl.Calendar.enumArrowIndicator.DailySummaryAppointments
        Me.DbiCalendar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiCalendar1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.Date = New Date(2008, 7, 20, 0, 0, 0, 0)
        Me.DbiCalendar1.DateBottomLineColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiCalendar1.DateBottomLineWidth = 2
        Me.DbiCalendar1.DateEnd = New Date(2008, 8, 31, 0, 0, 0, 0)
        Me.DbiCalendar1.DateHeader = True
        Me.DbiCalendar1.DateHeaderAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiCalendar1.DateHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.DateHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.DateHeaderFillType = Dbi.enumFillType.BackwardDiagonalGradientFillType
        Me.DbiCalendar1.DateHeaderHeight = 19
        Me.DbiCalendar1.DateStart = New Date(2008, 7, 5, 0, 0, 0, 0)
        Me.DbiCalendar1.GroupWeekends = False
        Me.DbiCalendar1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.HeaderBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.HeaderBorder = Dbi.enumBorderType.NoBorder
        Me.DbiCalendar1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiCalendar1.HeaderVertLineColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DbiCalendar1.Location = New System.Drawing.Point(16, 135)
        Me.DbiCalendar1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DbiCalendar1.MonthEvenColor = System.Drawing.Color.White
        Me.DbiCalendar1.MonthOddColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiCalendar1.Name = "DbiCalendar1"
        Me.DbiCalendar1.PrintDateEnd = New Date(2008, 8, 4, 0, 0, 0, 0)
        Me.DbiCalendar1.PrintDateStart = New Date(2008, 7, 5, 0, 0, 0, 0)
        Me.DbiCalendar1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalendar1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.SelectedBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.SelectedType = Dbi.WinControl.Calendar.enumSelectedType.TimeSpan
        Me.DbiCalendar1.Size = New System.Drawing.Size(749, 573)
        Me.DbiCalendar1.TabIndex = 57
        Me.DbiCalendar1.TabStop = False
        Me.DbiCalendar1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiCalendar1.TitleBackColorTo = System.Drawing.Color.Empty
        Me.DbiCalendar1.TitleBorder = Dbi.enumBorderType.NoBorder
        Me.DbiCalendar1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiCalendar1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayBorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiCalendar1.TodayFillType = Dbi.enumFillType.BackwardDiagonalGradientFillType
        Me.DbiCalendar1.TodayHeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.DbiCalendar1, "Click or Double click on appointment to see detail.  Click on arrow to view daily" & _
                " summary.")
        Me.DbiCalendar1.WeekSummary = True
        Me.DbiCalendar1.WeekSummaryBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiCalendar1.WeekSummaryFillType = Dbi.enumFillType.BackwardDiagonalGradientFillType
        Me.DbiCalendar1.WeekSummaryFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(13, 114)
        Me.LinkLabelCTNETWebsite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(768, 698)
        Me.LinkLabelShowPropertyInspector.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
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
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(229, 114)
        Me.LinkLabelSendFeedBack.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'RadioButtonFixedSizeImage
        '
        Me.RadioButtonFixedSizeImage.AutoSize = True
        Me.RadioButtonFixedSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFixedSizeImage.Location = New System.Drawing.Point(198, 19)
        Me.RadioButtonFixedSizeImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.RadioButtonFixedSizeImage.Name = "RadioButtonFixedSizeImage"
        Me.RadioButtonFixedSizeImage.Size = New System.Drawing.Size(88, 22)
        Me.RadioButtonFixedSizeImage.TabIndex = 2
        Me.RadioButtonFixedSizeImage.Text = "Fixed Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFixedSizeImage, "Create an image of selected width and height.")
        '
        'RadioButtonActualSizeImage
        '
        Me.RadioButtonActualSizeImage.AutoSize = True
        Me.RadioButtonActualSizeImage.Checked = True
        Me.RadioButtonActualSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonActualSizeImage.Location = New System.Drawing.Point(12, 19)
        Me.RadioButtonActualSizeImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.RadioButtonActualSizeImage.Name = "RadioButtonActualSizeImage"
        Me.RadioButtonActualSizeImage.Size = New System.Drawing.Size(93, 22)
        Me.RadioButtonActualSizeImage.TabIndex = 0
        Me.RadioButtonActualSizeImage.TabStop = True
        Me.RadioButtonActualSizeImage.Text = "Actual Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonActualSizeImage, "Create an image the same size as the control in the form.")
        '
        'RadioButtonFullSizeImage
        '
        Me.RadioButtonFullSizeImage.AutoSize = True
        Me.RadioButtonFullSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFullSizeImage.Location = New System.Drawing.Point(113, 19)
        Me.RadioButtonFullSizeImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.RadioButtonFullSizeImage.Name = "RadioButtonFullSizeImage"
        Me.RadioButtonFullSizeImage.Size = New System.Drawing.Size(77, 22)
        Me.RadioButtonFullSizeImage.TabIndex = 1
        Me.RadioButtonFullSizeImage.Text = "Full Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFullSizeImage, "Create an image of all the dates in the control.")
        '
        'ComboBoxImageType
        '
        Me.ComboBoxImageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxImageType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxImageType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxImageType.Location = New System.Drawing.Point(101, 191)
        Me.ComboBoxImageType.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ComboBoxImageType.Name = "ComboBoxImageType"
        Me.ComboBoxImageType.Size = New System.Drawing.Size(77, 26)
        Me.ComboBoxImageType.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxImageType, "Select the format for the image being created.")
        '
        'ButtonCreateImage
        '
        Me.ButtonCreateImage.AutoSize = True
        Me.ButtonCreateImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCreateImage.Location = New System.Drawing.Point(245, 191)
        Me.ButtonCreateImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ButtonCreateImage.Name = "ButtonCreateImage"
        Me.ButtonCreateImage.Size = New System.Drawing.Size(108, 30)
        Me.ButtonCreateImage.TabIndex = 2
        Me.ButtonCreateImage.Text = "Create Image"
        Me.ToolTip1.SetToolTip(Me.ButtonCreateImage, "Create the image and display it in the default application for the selected image " & _
                "type.")
        '
        'NumericUpDownImageHeight
        '
        Me.NumericUpDownImageHeight.Enabled = False
        Me.NumericUpDownImageHeight.Location = New System.Drawing.Point(204, 47)
        Me.NumericUpDownImageHeight.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.NumericUpDownImageHeight.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageHeight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageHeight.Name = "NumericUpDownImageHeight"
        Me.NumericUpDownImageHeight.Size = New System.Drawing.Size(77, 26)
        Me.NumericUpDownImageHeight.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.NumericUpDownImageHeight, "The number of pixels from the top of the control to include in the image.")
        Me.NumericUpDownImageHeight.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDownImageWidth
        '
        Me.NumericUpDownImageWidth.Enabled = False
        Me.NumericUpDownImageWidth.Location = New System.Drawing.Point(61, 47)
        Me.NumericUpDownImageWidth.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.NumericUpDownImageWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageWidth.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageWidth.Name = "NumericUpDownImageWidth"
        Me.NumericUpDownImageWidth.Size = New System.Drawing.Size(77, 26)
        Me.NumericUpDownImageWidth.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NumericUpDownImageWidth, "The number of pixels from the left side of the control to include in the image.")
        Me.NumericUpDownImageWidth.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'GroupBoxCreateImage
        '
        Me.GroupBoxCreateImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxCreateImage.BackColor = System.Drawing.Color.White
        Me.GroupBoxCreateImage.Controls.Add(Me.GroupBoxImageSize)
        Me.GroupBoxCreateImage.Controls.Add(Me.ComboBoxImageType)
        Me.GroupBoxCreateImage.Controls.Add(Me.Label6)
        Me.GroupBoxCreateImage.Controls.Add(Me.ButtonCreateImage)
        Me.GroupBoxCreateImage.Controls.Add(Me.Label7)
        Me.GroupBoxCreateImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxCreateImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxCreateImage.Location = New System.Drawing.Point(772, 454)
        Me.GroupBoxCreateImage.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxCreateImage.Name = "GroupBoxCreateImage"
        Me.GroupBoxCreateImage.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxCreateImage.Size = New System.Drawing.Size(365, 234)
        Me.GroupBoxCreateImage.TabIndex = 1
        Me.GroupBoxCreateImage.TabStop = False
        Me.GroupBoxCreateImage.Text = "Create Image"
        '
        'GroupBoxImageSize
        '
        Me.GroupBoxImageSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxImageSize.Controls.Add(Me.Label10)
        Me.GroupBoxImageSize.Controls.Add(Me.NumericUpDownImageHeight)
        Me.GroupBoxImageSize.Controls.Add(Me.Label5)
        Me.GroupBoxImageSize.Controls.Add(Me.NumericUpDownImageWidth)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonFixedSizeImage)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonActualSizeImage)
        Me.GroupBoxImageSize.Controls.Add(Me.RadioButtonFullSizeImage)
        Me.GroupBoxImageSize.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxImageSize.Location = New System.Drawing.Point(9, 104)
        Me.GroupBoxImageSize.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxImageSize.Name = "GroupBoxImageSize"
        Me.GroupBoxImageSize.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBoxImageSize.Size = New System.Drawing.Size(344, 81)
        Me.GroupBoxImageSize.TabIndex = 0
        Me.GroupBoxImageSize.TabStop = False
        Me.GroupBoxImageSize.Text = "Image Size"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(146, 50)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 18)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Height:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 50)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 18)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Width:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 195)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 18)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Image Type:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 17)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(348, 78)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = resources.GetString("Label7.Text")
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
        Me.Label9.Location = New System.Drawing.Point(122, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 39)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "dbiCalendar"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(16, 23)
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
        Me.ClientSize = New System.Drawing.Size(1156, 726)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBoxCreateImage)
        Me.Controls.Add(Me.DbiCalendar1)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxPrintandPreview)
        Me.Controls.Add(Me.GroupBoxTitle)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1172, 765)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiCalendar Reporting Demo"
        Me.GroupBoxPrintandPreview.ResumeLayout(False)
        Me.GroupBoxPrintandPreview.PerformLayout()
        Me.GroupBoxPrintRange.ResumeLayout(False)
        Me.GroupBoxPrintRange.PerformLayout()
        Me.GroupBoxViewType.ResumeLayout(False)
        Me.GroupBoxViewType.PerformLayout()
        Me.GroupBoxTitle.ResumeLayout(False)
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCreateImage.ResumeLayout(False)
        Me.GroupBoxCreateImage.PerformLayout()
        Me.GroupBoxImageSize.ResumeLayout(False)
        Me.GroupBoxImageSize.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxPrintandPreview As System.Windows.Forms.GroupBox
    Private WithEvents GroupBoxTitle As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBoxViewType As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonViewTypeWeekly As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonViewTypeMonthly As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxPrintRange As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DbiCalendar1 As Dbi.WinControl.Calendar.dbiCalendar
    Friend WithEvents CheckBoxUseDefaultPrinter As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPreview As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents GroupBoxCreateImage As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxImageSize As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonFixedSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonActualSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFullSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxImageType As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonCreateImage As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolTipAppointmentInfo As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTipArrowClick As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
