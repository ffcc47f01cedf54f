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
        Me.GroupBoxOne = New System.Windows.Forms.GroupBox
        Me.CheckBoxUseDefaultPrinter = New System.Windows.Forms.CheckBox
        Me.GroupBoxScope = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NumericUpDownPrintColumns = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.DateTimePickerTimeStart = New System.Windows.Forms.DateTimePicker
        Me.Label9 = New System.Windows.Forms.Label
        Me.DateTimePickerTimeEnd = New System.Windows.Forms.DateTimePicker
        Me.RadioButtonFull = New System.Windows.Forms.RadioButton
        Me.RadioButtonVisibleOnly = New System.Windows.Forms.RadioButton
        Me.ButtonPreview = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel
        Me.ComboBoxImageType = New System.Windows.Forms.ComboBox
        Me.RadioButtonActualSizeImage = New System.Windows.Forms.RadioButton
        Me.RadioButtonFullSizeImage = New System.Windows.Forms.RadioButton
        Me.RadioButtonFixedSizeImage = New System.Windows.Forms.RadioButton
        Me.ButtonCreateImage = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.NumericUpDownImageHeight = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDownImageWidth = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBoxScope.SuspendLayout()
        CType(Me.NumericUpDownPrintColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxUseDefaultPrinter)
        Me.GroupBoxOne.Controls.Add(Me.GroupBoxScope)
        Me.GroupBoxOne.Controls.Add(Me.ButtonPreview)
        Me.GroupBoxOne.Controls.Add(Me.ButtonPrint)
        Me.GroupBoxOne.Controls.Add(Me.Label3)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(760, 93)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(377, 342)
        Me.GroupBoxOne.TabIndex = 0
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Print/Print Preview"
        '
        'CheckBoxUseDefaultPrinter
        '
        Me.CheckBoxUseDefaultPrinter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxUseDefaultPrinter.AutoSize = True
        Me.CheckBoxUseDefaultPrinter.ForeColor = System.Drawing.Color.Black
        Me.CheckBoxUseDefaultPrinter.Location = New System.Drawing.Point(201, 312)
        Me.CheckBoxUseDefaultPrinter.Name = "CheckBoxUseDefaultPrinter"
        Me.CheckBoxUseDefaultPrinter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBoxUseDefaultPrinter.Size = New System.Drawing.Size(149, 22)
        Me.CheckBoxUseDefaultPrinter.TabIndex = 54
        Me.CheckBoxUseDefaultPrinter.Text = ":Use Default Printer"
        Me.ToolTip1.SetToolTip(Me.CheckBoxUseDefaultPrinter, "Do not prompt for a printer, use the default.")
        Me.CheckBoxUseDefaultPrinter.UseVisualStyleBackColor = True
        '
        'GroupBoxScope
        '
        Me.GroupBoxScope.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxScope.Controls.Add(Me.Label6)
        Me.GroupBoxScope.Controls.Add(Me.NumericUpDownPrintColumns)
        Me.GroupBoxScope.Controls.Add(Me.Label7)
        Me.GroupBoxScope.Controls.Add(Me.DateTimePickerTimeStart)
        Me.GroupBoxScope.Controls.Add(Me.Label9)
        Me.GroupBoxScope.Controls.Add(Me.DateTimePickerTimeEnd)
        Me.GroupBoxScope.Controls.Add(Me.RadioButtonFull)
        Me.GroupBoxScope.Controls.Add(Me.RadioButtonVisibleOnly)
        Me.GroupBoxScope.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxScope.Location = New System.Drawing.Point(13, 109)
        Me.GroupBoxScope.Name = "GroupBoxScope"
        Me.GroupBoxScope.Size = New System.Drawing.Size(355, 135)
        Me.GroupBoxScope.TabIndex = 0
        Me.GroupBoxScope.TabStop = False
        Me.GroupBoxScope.Text = "Scope of Report"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(10, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 18)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Print Columns (per page):"
        '
        'NumericUpDownPrintColumns
        '
        Me.NumericUpDownPrintColumns.Location = New System.Drawing.Point(186, 105)
        Me.NumericUpDownPrintColumns.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownPrintColumns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownPrintColumns.Name = "NumericUpDownPrintColumns"
        Me.NumericUpDownPrintColumns.Size = New System.Drawing.Size(51, 26)
        Me.NumericUpDownPrintColumns.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.NumericUpDownPrintColumns, "Set the number of columns to print per page.")
        Me.NumericUpDownPrintColumns.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 18)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Time Start:"
        '
        'DateTimePickerTimeStart
        '
        Me.DateTimePickerTimeStart.CustomFormat = "hh:mm tt"
        Me.DateTimePickerTimeStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerTimeStart.Location = New System.Drawing.Point(91, 44)
        Me.DateTimePickerTimeStart.Name = "DateTimePickerTimeStart"
        Me.DateTimePickerTimeStart.ShowUpDown = True
        Me.DateTimePickerTimeStart.Size = New System.Drawing.Size(97, 26)
        Me.DateTimePickerTimeStart.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.DateTimePickerTimeStart, "Print from time.")
        Me.DateTimePickerTimeStart.Value = New Date(2008, 7, 3, 6, 0, 0, 0)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 18)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Time End:"
        '
        'DateTimePickerTimeEnd
        '
        Me.DateTimePickerTimeEnd.CustomFormat = "hh:mm tt"
        Me.DateTimePickerTimeEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerTimeEnd.Location = New System.Drawing.Point(91, 76)
        Me.DateTimePickerTimeEnd.Name = "DateTimePickerTimeEnd"
        Me.DateTimePickerTimeEnd.ShowUpDown = True
        Me.DateTimePickerTimeEnd.Size = New System.Drawing.Size(97, 26)
        Me.DateTimePickerTimeEnd.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.DateTimePickerTimeEnd, "Print to time.")
        Me.DateTimePickerTimeEnd.Value = New Date(2008, 7, 3, 18, 0, 0, 0)
        '
        'RadioButtonFull
        '
        Me.RadioButtonFull.AutoSize = True
        Me.RadioButtonFull.Checked = True
        Me.RadioButtonFull.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFull.Location = New System.Drawing.Point(11, 20)
        Me.RadioButtonFull.Name = "RadioButtonFull"
        Me.RadioButtonFull.Size = New System.Drawing.Size(132, 22)
        Me.RadioButtonFull.TabIndex = 1
        Me.RadioButtonFull.TabStop = True
        Me.RadioButtonFull.Text = "Full (all columns)"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFull, "Report on all visible and scrollable columns.")
        '
        'RadioButtonVisibleOnly
        '
        Me.RadioButtonVisibleOnly.AutoSize = True
        Me.RadioButtonVisibleOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonVisibleOnly.Location = New System.Drawing.Point(186, 20)
        Me.RadioButtonVisibleOnly.Name = "RadioButtonVisibleOnly"
        Me.RadioButtonVisibleOnly.Size = New System.Drawing.Size(142, 22)
        Me.RadioButtonVisibleOnly.TabIndex = 2
        Me.RadioButtonVisibleOnly.Text = "Visible (page only)"
        Me.ToolTip1.SetToolTip(Me.RadioButtonVisibleOnly, "Report only visible columns as much time as will fit on one page.")
        '
        'ButtonPreview
        '
        Me.ButtonPreview.AutoSize = True
        Me.ButtonPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPreview.Location = New System.Drawing.Point(10, 304)
        Me.ButtonPreview.Name = "ButtonPreview"
        Me.ButtonPreview.Size = New System.Drawing.Size(91, 30)
        Me.ButtonPreview.TabIndex = 6
        Me.ButtonPreview.Text = "Preview"
        Me.ToolTip1.SetToolTip(Me.ButtonPreview, "Preview the print job before printing.")
        '
        'ButtonPrint
        '
        Me.ButtonPrint.AutoSize = True
        Me.ButtonPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrint.Location = New System.Drawing.Point(109, 304)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(91, 30)
        Me.ButtonPrint.TabIndex = 7
        Me.ButtonPrint.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.ButtonPrint, "Send the report to the printer.")
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 54)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "The PrintPreview method acts in the same manner as the Print method except the re" & _
            "port is rendered in a preview screen."
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 90)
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
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(345, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(781, 80)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Printing Functionality"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(9, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(763, 56)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = My.Resources.Resources.SCNetLogo
        Me.pictureBoxLogo.Location = New System.Drawing.Point(15, 10)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(300, 83)
        Me.pictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxLogo.TabIndex = 38
        Me.pictureBoxLogo.TabStop = False
        Me.pictureBoxLogo.Tag = "dbiLogo"
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.contoso.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1046, 693)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(760, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(377, 576)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 38
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Left
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.AppointmentFillType = Dbi.enumFillType.Gradient
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.White
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Left
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.Triangle
        Me.DbiDayView1.BarBottomColor = System.Drawing.Color.White
        Me.DbiDayView1.BarTopColor = System.Drawing.Color.White
        Me.DbiDayView1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.ColumnBuffer = 9
        Me.DbiDayView1.ColumnLineWide = True
        Me.DbiDayView1.ColumnSepColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.ColumnSepWidth = 1
        Me.DbiDayView1.Date = New Date(2008, 4, 18, 0, 0, 0, 0)
        Me.DbiDayView1.DateEnd = New Date(2008, 4, 18, 0, 0, 0, 0)
        Me.DbiDayView1.Days = 1
        Me.DbiDayView1.DisplayColumns = 3
        Me.DbiDayView1.DisplayLocation = True
        Me.DbiDayView1.DisplayTask = True
        Me.DbiDayView1.GroupType = Dbi.WinControl.DayView.enumGroupType.None
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Sunken
        Me.DbiDayView1.HeaderFillType = Dbi.enumFillType.ShiftDarkDown
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderHeight = 25
        Me.DbiDayView1.HeightOffset = 6
        Me.DbiDayView1.HotTrack = True
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.ImageColumnWidth = 150
        Me.DbiDayView1.Location = New System.Drawing.Point(18, 117)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Half
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.NoZoom
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(721, 613)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TabStop = False
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Raised
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.Raised
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Solid
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.ShiftDarkDown
        Me.DbiDayView1.VertScrollValue = 16
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(15, 93)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 3
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.contoso.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(769, 699)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 2
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiDayViewProperties, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(239, 93)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 4
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Contoso Support")
        '
        'ComboBoxImageType
        '
        Me.ComboBoxImageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxImageType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxImageType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxImageType.Location = New System.Drawing.Point(99, 186)
        Me.ComboBoxImageType.Name = "ComboBoxImageType"
        Me.ComboBoxImageType.Size = New System.Drawing.Size(77, 26)
        Me.ComboBoxImageType.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxImageType, "Select the format for the image being created.")
        '
        'RadioButtonActualSizeImage
        '
        Me.RadioButtonActualSizeImage.AutoSize = True
        Me.RadioButtonActualSizeImage.Checked = True
        Me.RadioButtonActualSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonActualSizeImage.Location = New System.Drawing.Point(11, 20)
        Me.RadioButtonActualSizeImage.Name = "RadioButtonActualSizeImage"
        Me.RadioButtonActualSizeImage.Size = New System.Drawing.Size(93, 22)
        Me.RadioButtonActualSizeImage.TabIndex = 1
        Me.RadioButtonActualSizeImage.TabStop = True
        Me.RadioButtonActualSizeImage.Text = "Actual Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonActualSizeImage, "Create an image the same size as the control in the form.")
        '
        'RadioButtonFullSizeImage
        '
        Me.RadioButtonFullSizeImage.AutoSize = True
        Me.RadioButtonFullSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFullSizeImage.Location = New System.Drawing.Point(176, 22)
        Me.RadioButtonFullSizeImage.Name = "RadioButtonFullSizeImage"
        Me.RadioButtonFullSizeImage.Size = New System.Drawing.Size(77, 22)
        Me.RadioButtonFullSizeImage.TabIndex = 2
        Me.RadioButtonFullSizeImage.Text = "Full Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFullSizeImage, "Create an image of all columns and all time in the control.")
        '
        'RadioButtonFixedSizeImage
        '
        Me.RadioButtonFixedSizeImage.AutoSize = True
        Me.RadioButtonFixedSizeImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFixedSizeImage.Location = New System.Drawing.Point(11, 46)
        Me.RadioButtonFixedSizeImage.Name = "RadioButtonFixedSizeImage"
        Me.RadioButtonFixedSizeImage.Size = New System.Drawing.Size(88, 22)
        Me.RadioButtonFixedSizeImage.TabIndex = 3
        Me.RadioButtonFixedSizeImage.Text = "Fixed Size"
        Me.ToolTip1.SetToolTip(Me.RadioButtonFixedSizeImage, "Create an image of selected width and height.")
        '
        'ButtonCreateImage
        '
        Me.ButtonCreateImage.AutoSize = True
        Me.ButtonCreateImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCreateImage.Location = New System.Drawing.Point(245, 186)
        Me.ButtonCreateImage.Name = "ButtonCreateImage"
        Me.ButtonCreateImage.Size = New System.Drawing.Size(109, 30)
        Me.ButtonCreateImage.TabIndex = 2
        Me.ButtonCreateImage.Text = "Create Image"
        Me.ToolTip1.SetToolTip(Me.ButtonCreateImage, "Create the image and display it in the default application for the selected image " & _
                "type.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.ComboBoxImageType)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.ButtonCreateImage)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(760, 444)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(377, 225)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Create Image"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownImageHeight)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownImageWidth)
        Me.GroupBox1.Controls.Add(Me.RadioButtonFixedSizeImage)
        Me.GroupBox1.Controls.Add(Me.RadioButtonActualSizeImage)
        Me.GroupBox1.Controls.Add(Me.RadioButtonFullSizeImage)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 99)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(342, 83)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Image Size"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(219, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 18)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Height:"
        '
        'NumericUpDownImageHeight
        '
        Me.NumericUpDownImageHeight.Enabled = False
        Me.NumericUpDownImageHeight.Location = New System.Drawing.Point(276, 48)
        Me.NumericUpDownImageHeight.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageHeight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageHeight.Name = "NumericUpDownImageHeight"
        Me.NumericUpDownImageHeight.Size = New System.Drawing.Size(53, 26)
        Me.NumericUpDownImageHeight.TabIndex = 5
        Me.NumericUpDownImageHeight.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(104, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 18)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Width:"
        '
        'NumericUpDownImageWidth
        '
        Me.NumericUpDownImageWidth.Enabled = False
        Me.NumericUpDownImageWidth.Location = New System.Drawing.Point(157, 46)
        Me.NumericUpDownImageWidth.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.NumericUpDownImageWidth.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownImageWidth.Name = "NumericUpDownImageWidth"
        Me.NumericUpDownImageWidth.Size = New System.Drawing.Size(53, 26)
        Me.NumericUpDownImageWidth.TabIndex = 4
        Me.NumericUpDownImageWidth.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 18)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Image Type:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(358, 68)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(119, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 49)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1147, 735)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1163, 774)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Reporting Demo"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        Me.GroupBoxScope.ResumeLayout(False)
        Me.GroupBoxScope.PerformLayout()
        CType(Me.NumericUpDownPrintColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownImageHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownImageWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents GroupBoxScope As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonVisibleOnly As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFull As System.Windows.Forms.RadioButton
    Friend WithEvents DbiDayView1 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelSCNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowdbiDayViewProperties As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTimeEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonPreview As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerTimeStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPrintColumns As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonCreateImage As System.Windows.Forms.Button
    Friend WithEvents ComboBoxImageType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxUseDefaultPrinter As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonFixedSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonActualSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFullSizeImage As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownImageWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
