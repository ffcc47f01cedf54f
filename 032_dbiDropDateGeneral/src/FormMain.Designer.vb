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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxMonthFormat = New System.Windows.Forms.ComboBox()
        Me.CheckBoxIncludeDays = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDateSpin = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBoxDateDropDown = New System.Windows.Forms.CheckBox()
        Me.ComboBoxFormatType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiDropDateGetDate = New Dbi.WinControl.DropDate.dbiDropDate()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.DbiDropDateGetTime = New Dbi.WinControl.DropDate.dbiDropDate()
        Me.CheckBoxTimeSpin = New System.Windows.Forms.CheckBox()
        Me.CheckBoxTimeDropDown = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIncludeAMPM = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIncludeSeconds = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMilitaryTime = New System.Windows.Forms.CheckBox()
        Me.ButtonSetDateNothing = New System.Windows.Forms.Button()
        Me.ButtonSetTimeToNothing = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBoxHoursInDay = New System.Windows.Forms.ListBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.Label3)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxMonthFormat)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxIncludeDays)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxDateSpin)
        Me.GroupBoxOne.Controls.Add(Me.Label14)
        Me.GroupBoxOne.Controls.Add(Me.Label10)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxDateDropDown)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxFormatType)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(771, 100)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(391, 280)
        Me.GroupBoxOne.TabIndex = 2
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "dbiDropDate for Date Capture"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 18)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Month Format:"
        '
        'ComboBoxMonthFormat
        '
        Me.ComboBoxMonthFormat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxMonthFormat.FormattingEnabled = True
        Me.ComboBoxMonthFormat.Location = New System.Drawing.Point(130, 113)
        Me.ComboBoxMonthFormat.Name = "ComboBoxMonthFormat"
        Me.ComboBoxMonthFormat.Size = New System.Drawing.Size(102, 26)
        Me.ComboBoxMonthFormat.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxMonthFormat, "Select the Month format for Date display.")
        '
        'CheckBoxIncludeDays
        '
        Me.CheckBoxIncludeDays.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxIncludeDays.Checked = True
        Me.CheckBoxIncludeDays.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIncludeDays.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxIncludeDays.Location = New System.Drawing.Point(6, 140)
        Me.CheckBoxIncludeDays.Name = "CheckBoxIncludeDays"
        Me.CheckBoxIncludeDays.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxIncludeDays.TabIndex = 3
        Me.CheckBoxIncludeDays.Text = "Include Days:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxIncludeDays, "Select to include/exclude the day name from the text of a date.")
        Me.CheckBoxIncludeDays.UseVisualStyleBackColor = True
        '
        'CheckBoxDateSpin
        '
        Me.CheckBoxDateSpin.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxDateSpin.Checked = True
        Me.CheckBoxDateSpin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDateSpin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDateSpin.Location = New System.Drawing.Point(6, 251)
        Me.CheckBoxDateSpin.Name = "CheckBoxDateSpin"
        Me.CheckBoxDateSpin.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxDateSpin.TabIndex = 5
        Me.CheckBoxDateSpin.Text = "Spin Button:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDateSpin, "Hide/Show the spin button in the control.")
        Me.CheckBoxDateSpin.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(6, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(371, 37)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "The built in drop down calendar supports the same features as found in the dbiDate" & _
    " control."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(6, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 18)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "Format Type:"
        '
        'CheckBoxDateDropDown
        '
        Me.CheckBoxDateDropDown.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxDateDropDown.Checked = True
        Me.CheckBoxDateDropDown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDateDropDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDateDropDown.Location = New System.Drawing.Point(6, 219)
        Me.CheckBoxDateDropDown.Name = "CheckBoxDateDropDown"
        Me.CheckBoxDateDropDown.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxDateDropDown.TabIndex = 4
        Me.CheckBoxDateDropDown.Text = "Drop Down Button:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDateDropDown, "Hide/Show the drop down button in the control.")
        Me.CheckBoxDateDropDown.UseVisualStyleBackColor = True
        '
        'ComboBoxFormatType
        '
        Me.ComboBoxFormatType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxFormatType.FormattingEnabled = True
        Me.ComboBoxFormatType.Location = New System.Drawing.Point(130, 75)
        Me.ComboBoxFormatType.Name = "ComboBoxFormatType"
        Me.ComboBoxFormatType.Size = New System.Drawing.Size(102, 26)
        Me.ComboBoxFormatType.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxFormatType, "Select the mask for the input.  Determines how the date or time input will be for" & _
        "matted.")
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(371, 56)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "The dbiDropDate control provides fine-grained control over all aspects of the pre" & _
    "sentation and validation of dates."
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
        Me.GroupBox3.Size = New System.Drawing.Size(817, 80)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDropDate Masked Edit Control"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(801, 46)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = Global.dbiDropDateGeneral.My.Resources.Resources.SCNetLogo
        Me.pictureBoxLogo.Location = New System.Drawing.Point(13, 10)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(300, 83)
        Me.pictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBoxLogo.TabIndex = 38
        Me.pictureBoxLogo.TabStop = False
        Me.pictureBoxLogo.Tag = "dbiLogo"
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.controls-vendor.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1082, 660)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
        Me.ButtonExit.TabIndex = 9
        Me.ButtonExit.Text = "E&xit"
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
        Me.PropertyGrid1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGrid1.Location = New System.Drawing.Point(771, 100)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDropDateGetDate
        Me.PropertyGrid1.Size = New System.Drawing.Size(389, 550)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDropDateGetDate
        '
        Me.DbiDropDateGetDate.AccessibleDescription = "DbiDropDateGetDate"
        Me.DbiDropDateGetDate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDropDateGetDate.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.DbiDropDateGetDate.BorderType = Dbi.enumBorderType.btRoundedDown
        Me.DbiDropDateGetDate.Calendar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.Button.BackColor = System.Drawing.Color.Transparent
        Me.DbiDropDateGetDate.Calendar.Button.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiDropDateGetDate.Calendar.Button.BorderDown = Dbi.enumBorderType.btNone
        Me.DbiDropDateGetDate.Calendar.Button.BorderType = Dbi.enumBorderType.btNone
        Me.DbiDropDateGetDate.Calendar.Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetDate.Calendar.Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.Button.OverColor = System.Drawing.Color.Empty
        Me.DbiDropDateGetDate.Calendar.Button.OverColorTo = System.Drawing.Color.Empty
        Me.DbiDropDateGetDate.Calendar.HeaderLineColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.TitleHeight = 18
        Me.DbiDropDateGetDate.Calendar.TodayColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.DbiDropDateGetDate.Calendar.WeekendColor = System.Drawing.Color.Empty
        Me.DbiDropDateGetDate.Date = New Date(CType(0, Long))
        Me.DbiDropDateGetDate.DropButton.ArrowType = Dbi.enumArrowType.arDown
        Me.DbiDropDateGetDate.DropButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetDate.DropButton.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DbiDropDateGetDate.DropButton.FillType = Dbi.enumFillType.ftForward
        Me.DbiDropDateGetDate.DropButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetDate.DropButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.DbiDropDateGetDate.DropButton.OverColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetDate.DropButton.OverColorTo = System.Drawing.Color.White
        Me.DbiDropDateGetDate.DropButton.VisualStyle = Dbi.WinControl.enumVisualStyle.vsXP
        Me.DbiDropDateGetDate.DropVisible = True
        Me.DbiDropDateGetDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetDate.IncludeDays = True
        Me.DbiDropDateGetDate.Location = New System.Drawing.Point(90, 234)
        Me.DbiDropDateGetDate.MonthFormat = Dbi.WinControl.DropDate.enumMonthFormat.mfCompleteMonth
        Me.DbiDropDateGetDate.Name = "DbiDropDateGetDate"
        Me.DbiDropDateGetDate.SelectOnFocus = True
        Me.DbiDropDateGetDate.Size = New System.Drawing.Size(188, 21)
        Me.DbiDropDateGetDate.SpinButton.ArrowType = Dbi.enumArrowType.arBarLeftRightRounded
        Me.DbiDropDateGetDate.SpinButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetDate.SpinButton.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DbiDropDateGetDate.SpinButton.FillType = Dbi.enumFillType.ftForward
        Me.DbiDropDateGetDate.SpinButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetDate.SpinButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.DbiDropDateGetDate.SpinButton.OverColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetDate.SpinButton.OverColorTo = System.Drawing.Color.White
        Me.DbiDropDateGetDate.SpinButton.VisualStyle = Dbi.WinControl.enumVisualStyle.vsXP
        Me.DbiDropDateGetDate.SpinVisible = True
        Me.DbiDropDateGetDate.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.DbiDropDateGetDate, "Enter or select a date from the drop down calendar.")
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(10, 100)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 7
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(777, 663)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(242, 18)
        Me.LinkLabelShowPropertyInspector.TabIndex = 6
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiDropDate Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(235, 100)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 8
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'DbiDropDateGetTime
        '
        Me.DbiDropDateGetTime.AccessibleDescription = "DbiDropDateGetTime"
        Me.DbiDropDateGetTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDropDateGetTime.AutoDrop = False
        Me.DbiDropDateGetTime.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.DbiDropDateGetTime.BorderType = Dbi.enumBorderType.btRoundedDown
        Me.DbiDropDateGetTime.Calendar.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.Button.BackColor = System.Drawing.Color.Transparent
        Me.DbiDropDateGetTime.Calendar.Button.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiDropDateGetTime.Calendar.Button.BorderDown = Dbi.enumBorderType.btNone
        Me.DbiDropDateGetTime.Calendar.Button.BorderType = Dbi.enumBorderType.btNone
        Me.DbiDropDateGetTime.Calendar.Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetTime.Calendar.Button.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.Button.OverColor = System.Drawing.Color.Empty
        Me.DbiDropDateGetTime.Calendar.Button.OverColorTo = System.Drawing.Color.Empty
        Me.DbiDropDateGetTime.Calendar.HeaderLineColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.TitleHeight = 18
        Me.DbiDropDateGetTime.Calendar.TodayColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.DbiDropDateGetTime.Calendar.TodayFormat = Dbi.enumTodayFormat.tfBoldLineCircle
        Me.DbiDropDateGetTime.Calendar.WeekendColor = System.Drawing.Color.Empty
        Me.DbiDropDateGetTime.Date = New Date(CType(0, Long))
        Me.DbiDropDateGetTime.DropButton.ArrowType = Dbi.enumArrowType.arDown
        Me.DbiDropDateGetTime.DropButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetTime.DropButton.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DbiDropDateGetTime.DropButton.FillType = Dbi.enumFillType.ftForward
        Me.DbiDropDateGetTime.DropButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetTime.DropButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.DbiDropDateGetTime.DropButton.OverColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetTime.DropButton.OverColorTo = System.Drawing.Color.White
        Me.DbiDropDateGetTime.DropButton.VisualStyle = Dbi.WinControl.enumVisualStyle.vsXP
        Me.DbiDropDateGetTime.DropVisible = True
        Me.DbiDropDateGetTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetTime.FormatType = Dbi.WinControl.DropDate.enumFormatType.ftTime
        Me.DbiDropDateGetTime.IncludeAmPm = True
        Me.DbiDropDateGetTime.Location = New System.Drawing.Point(144, 506)
        Me.DbiDropDateGetTime.Name = "DbiDropDateGetTime"
        Me.DbiDropDateGetTime.SelectOnFocus = True
        Me.DbiDropDateGetTime.Size = New System.Drawing.Size(136, 21)
        Me.DbiDropDateGetTime.SpinButton.ArrowType = Dbi.enumArrowType.arBarLeftRightRounded
        Me.DbiDropDateGetTime.SpinButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetTime.SpinButton.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DbiDropDateGetTime.SpinButton.FillType = Dbi.enumFillType.ftForward
        Me.DbiDropDateGetTime.SpinButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDropDateGetTime.SpinButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.DbiDropDateGetTime.SpinButton.OverColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDropDateGetTime.SpinButton.OverColorTo = System.Drawing.Color.White
        Me.DbiDropDateGetTime.SpinButton.VisualStyle = Dbi.WinControl.enumVisualStyle.vsXP
        Me.DbiDropDateGetTime.SpinVisible = True
        Me.DbiDropDateGetTime.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.DbiDropDateGetTime, "Enter or select a time from the drop down list.")
        '
        'CheckBoxTimeSpin
        '
        Me.CheckBoxTimeSpin.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxTimeSpin.Checked = True
        Me.CheckBoxTimeSpin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTimeSpin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTimeSpin.Location = New System.Drawing.Point(6, 235)
        Me.CheckBoxTimeSpin.Name = "CheckBoxTimeSpin"
        Me.CheckBoxTimeSpin.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxTimeSpin.TabIndex = 4
        Me.CheckBoxTimeSpin.Text = "Spin Button:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTimeSpin, "Hide/Show the spin button in the control.")
        Me.CheckBoxTimeSpin.UseVisualStyleBackColor = True
        '
        'CheckBoxTimeDropDown
        '
        Me.CheckBoxTimeDropDown.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxTimeDropDown.Checked = True
        Me.CheckBoxTimeDropDown.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTimeDropDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTimeDropDown.Location = New System.Drawing.Point(6, 208)
        Me.CheckBoxTimeDropDown.Name = "CheckBoxTimeDropDown"
        Me.CheckBoxTimeDropDown.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxTimeDropDown.TabIndex = 3
        Me.CheckBoxTimeDropDown.Text = "Drop Down Button:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTimeDropDown, "Hide/Show the drop down button in the control.")
        Me.CheckBoxTimeDropDown.UseVisualStyleBackColor = True
        '
        'CheckBoxIncludeAMPM
        '
        Me.CheckBoxIncludeAMPM.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxIncludeAMPM.Checked = True
        Me.CheckBoxIncludeAMPM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIncludeAMPM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxIncludeAMPM.Location = New System.Drawing.Point(6, 93)
        Me.CheckBoxIncludeAMPM.Name = "CheckBoxIncludeAMPM"
        Me.CheckBoxIncludeAMPM.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxIncludeAMPM.TabIndex = 1
        Me.CheckBoxIncludeAMPM.Text = "Include am/pm:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxIncludeAMPM, "Include/Exclude am/pm from the Time Entry.")
        Me.CheckBoxIncludeAMPM.UseVisualStyleBackColor = True
        '
        'CheckBoxIncludeSeconds
        '
        Me.CheckBoxIncludeSeconds.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxIncludeSeconds.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxIncludeSeconds.Location = New System.Drawing.Point(6, 66)
        Me.CheckBoxIncludeSeconds.Name = "CheckBoxIncludeSeconds"
        Me.CheckBoxIncludeSeconds.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxIncludeSeconds.TabIndex = 0
        Me.CheckBoxIncludeSeconds.Text = "Include Seconds:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxIncludeSeconds, "Include/Exclude seconds from the Time Entry.")
        Me.CheckBoxIncludeSeconds.UseVisualStyleBackColor = True
        '
        'CheckBoxMilitaryTime
        '
        Me.CheckBoxMilitaryTime.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxMilitaryTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxMilitaryTime.Location = New System.Drawing.Point(6, 120)
        Me.CheckBoxMilitaryTime.Name = "CheckBoxMilitaryTime"
        Me.CheckBoxMilitaryTime.Size = New System.Drawing.Size(138, 22)
        Me.CheckBoxMilitaryTime.TabIndex = 2
        Me.CheckBoxMilitaryTime.Text = "Military Time:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMilitaryTime, "Set Military Time on or off in the time entry.")
        Me.CheckBoxMilitaryTime.UseVisualStyleBackColor = True
        '
        'ButtonSetDateNothing
        '
        Me.ButtonSetDateNothing.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonSetDateNothing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSetDateNothing.Location = New System.Drawing.Point(90, 268)
        Me.ButtonSetDateNothing.Name = "ButtonSetDateNothing"
        Me.ButtonSetDateNothing.Size = New System.Drawing.Size(190, 27)
        Me.ButtonSetDateNothing.TabIndex = 4
        Me.ButtonSetDateNothing.Text = "Set Date to Nothing"
        Me.ToolTip1.SetToolTip(Me.ButtonSetDateNothing, "Set the dbiDropDate Date Entry control value to nothing.")
        Me.ButtonSetDateNothing.UseVisualStyleBackColor = True
        '
        'ButtonSetTimeToNothing
        '
        Me.ButtonSetTimeToNothing.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonSetTimeToNothing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSetTimeToNothing.Location = New System.Drawing.Point(90, 542)
        Me.ButtonSetTimeToNothing.Name = "ButtonSetTimeToNothing"
        Me.ButtonSetTimeToNothing.Size = New System.Drawing.Size(190, 27)
        Me.ButtonSetTimeToNothing.TabIndex = 5
        Me.ButtonSetTimeToNothing.Text = "Set Time to Nothing"
        Me.ToolTip1.SetToolTip(Me.ButtonSetTimeToNothing, "Set the dbiDropDate Time Entry control value to nothing.")
        Me.ButtonSetTimeToNothing.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(17, 204)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 18)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "dbiDropDate - Masked Edit for Date Entry ..."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(19, 480)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(275, 18)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "dbiDropDate - Masked Edit forTime Entry ..."
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(24, 388)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(730, 2)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Label6"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(310, 138)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(444, 224)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'ListBoxHoursInDay
        '
        Me.ListBoxHoursInDay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBoxHoursInDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxHoursInDay.FormattingEnabled = True
        Me.ListBoxHoursInDay.Items.AddRange(New Object() {"12:00 am", "01:00 am", "02:00 am", "03:00 am", "04:00 am", "05:00 am", "06:00 am", "07:00 am", "08:00 am", "09:00 am", "10:00 am", "11:00 am", "12:00 pm", "01:00 pm", "02:00 pm", "03:00 pm", "04:00 pm", "05:00 pm", "06:00 pm", "07:00 pm", "08:00 pm", "09:00 pm", "10:00 pm", "11:00 pm"})
        Me.ListBoxHoursInDay.Location = New System.Drawing.Point(144, 526)
        Me.ListBoxHoursInDay.Name = "ListBoxHoursInDay"
        Me.ListBoxHoursInDay.Size = New System.Drawing.Size(136, 160)
        Me.ListBoxHoursInDay.TabIndex = 75
        Me.ListBoxHoursInDay.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(310, 430)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(444, 220)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CheckBoxTimeSpin)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTimeDropDown)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CheckBoxIncludeAMPM)
        Me.GroupBox2.Controls.Add(Me.CheckBoxIncludeSeconds)
        Me.GroupBox2.Controls.Add(Me.CheckBoxMilitaryTime)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(771, 386)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(391, 264)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "dbiDropDate for Time Capture"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(371, 56)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "The dbiDropDate control can be customized to enable custom objects such as lists " & _
    "or calculators instead of the built in calendar."
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(6, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(371, 38)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "The dbiDropDate control can be used as a time mask edit control by setting the  F" & _
    "romatType property."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(116, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(235, 49)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "dbiDropDate"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1172, 695)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ButtonSetDateNothing)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DbiDropDateGetTime)
        Me.Controls.Add(Me.DbiDropDateGetDate)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.ListBoxHoursInDay)
        Me.Controls.Add(Me.ButtonSetTimeToNothing)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1188, 734)
        Me.Name = "FormMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDropDate General Demo"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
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
    Friend WithEvents DbiDropDateGetDate As Dbi.WinControl.DropDate.dbiDropDate
    Friend WithEvents DbiDropDateGetTime As Dbi.WinControl.DropDate.dbiDropDate
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListBoxHoursInDay As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFormatType As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxIncludeDays As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDateSpin As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDateDropDown As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIncludeAMPM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIncludeSeconds As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMilitaryTime As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMonthFormat As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxTimeSpin As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTimeDropDown As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSetDateNothing As System.Windows.Forms.Button
    Friend WithEvents ButtonSetTimeToNothing As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label

End Class
