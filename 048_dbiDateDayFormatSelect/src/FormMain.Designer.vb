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
    Me.GroupBoxCalendarDisplay = New System.Windows.Forms.GroupBox()
    Me.GroupBoxWeekHeaderStyle = New System.Windows.Forms.GroupBox()
    Me.RadioButtonWeekHeaderUserDrawn = New System.Windows.Forms.RadioButton()
    Me.RadioButtonWeekHeaderOn = New System.Windows.Forms.RadioButton()
    Me.RadioButtonWeekHeaderOff = New System.Windows.Forms.RadioButton()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.NumericUpDownCalendarHeight = New System.Windows.Forms.NumericUpDown()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.NumericUpDownCalendarWidth = New System.Windows.Forms.NumericUpDown()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.ButtonExit = New System.Windows.Forms.Button()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
    Me.DbiDate1 = New Dbi.WinControl.Date.dbiDate()
    Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
    Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
    Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
    Me.ButtonClearDayFormats = New System.Windows.Forms.Button()
    Me.ButtonAddToDayFormats = New System.Windows.Forms.Button()
    Me.ButtonDayFormatFont = New System.Windows.Forms.Button()
    Me.ButtonForeColorSelect = New System.Windows.Forms.Button()
    Me.ComboBoxFillType = New System.Windows.Forms.ComboBox()
    Me.ButtonBackColorToSelect = New System.Windows.Forms.Button()
    Me.ButtonBackColorSelect = New System.Windows.Forms.Button()
    Me.ComboBoxSelectMode = New System.Windows.Forms.ComboBox()
    Me.CheckBoxDayFormatEnabled = New System.Windows.Forms.CheckBox()
    Me.NumericUpDownMaxSelected = New System.Windows.Forms.NumericUpDown()
    Me.GroupBoxSelectMode = New System.Windows.Forms.GroupBox()
    Me.LabelMaxSelected = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.ListBoxSelectedDates = New System.Windows.Forms.ListBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.GroupBoxDayFormats = New System.Windows.Forms.GroupBox()
    Me.PanelForeColor = New System.Windows.Forms.Panel()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.PanelBackColorTo = New System.Windows.Forms.Panel()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.PanelBackColor = New System.Windows.Forms.Panel()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
    Me.FontDialog1 = New System.Windows.Forms.FontDialog()
    Me.TimerRedrawCalendar = New System.Windows.Forms.Timer(Me.components)
    Me.ImageListWeekSummaryIcons = New System.Windows.Forms.ImageList(Me.components)
    Me.Label4 = New System.Windows.Forms.Label()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.GroupBoxCalendarDisplay.SuspendLayout()
    Me.GroupBoxWeekHeaderStyle.SuspendLayout()
    CType(Me.NumericUpDownCalendarHeight, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.NumericUpDownCalendarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox3.SuspendLayout()
    CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxSelectMode.SuspendLayout()
    Me.GroupBoxDayFormats.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'GroupBoxCalendarDisplay
    '
    Me.GroupBoxCalendarDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBoxCalendarDisplay.BackColor = System.Drawing.Color.White
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.GroupBoxWeekHeaderStyle)
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label2)
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.NumericUpDownCalendarHeight)
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label6)
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.NumericUpDownCalendarWidth)
    Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label1)
    Me.GroupBoxCalendarDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBoxCalendarDisplay.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxCalendarDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.GroupBoxCalendarDisplay.Location = New System.Drawing.Point(778, 114)
    Me.GroupBoxCalendarDisplay.Name = "GroupBoxCalendarDisplay"
    Me.GroupBoxCalendarDisplay.Size = New System.Drawing.Size(374, 146)
    Me.GroupBoxCalendarDisplay.TabIndex = 0
    Me.GroupBoxCalendarDisplay.TabStop = False
    Me.GroupBoxCalendarDisplay.Text = "Multi-Month Display"
    '
    'GroupBoxWeekHeaderStyle
    '
    Me.GroupBoxWeekHeaderStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderUserDrawn)
    Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOn)
    Me.GroupBoxWeekHeaderStyle.Controls.Add(Me.RadioButtonWeekHeaderOff)
    Me.GroupBoxWeekHeaderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
    Me.GroupBoxWeekHeaderStyle.Location = New System.Drawing.Point(7, 101)
    Me.GroupBoxWeekHeaderStyle.Name = "GroupBoxWeekHeaderStyle"
    Me.GroupBoxWeekHeaderStyle.Size = New System.Drawing.Size(280, 40)
    Me.GroupBoxWeekHeaderStyle.TabIndex = 69
    Me.GroupBoxWeekHeaderStyle.TabStop = False
    Me.GroupBoxWeekHeaderStyle.Text = "Week Summary"
    Me.ToolTip1.SetToolTip(Me.GroupBoxWeekHeaderStyle, "Determines the presentation of the week headers.")
    '
    'RadioButtonWeekHeaderUserDrawn
    '
    Me.RadioButtonWeekHeaderUserDrawn.AutoSize = True
    Me.RadioButtonWeekHeaderUserDrawn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioButtonWeekHeaderUserDrawn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.RadioButtonWeekHeaderUserDrawn.Location = New System.Drawing.Point(163, 16)
    Me.RadioButtonWeekHeaderUserDrawn.Name = "RadioButtonWeekHeaderUserDrawn"
    Me.RadioButtonWeekHeaderUserDrawn.Size = New System.Drawing.Size(97, 22)
    Me.RadioButtonWeekHeaderUserDrawn.TabIndex = 2
    Me.RadioButtonWeekHeaderUserDrawn.Text = "User Drawn"
    Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderUserDrawn, "Display User Drawn Week Headers")
    '
    'RadioButtonWeekHeaderOn
    '
    Me.RadioButtonWeekHeaderOn.AutoSize = True
    Me.RadioButtonWeekHeaderOn.Checked = True
    Me.RadioButtonWeekHeaderOn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioButtonWeekHeaderOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.RadioButtonWeekHeaderOn.Location = New System.Drawing.Point(91, 16)
    Me.RadioButtonWeekHeaderOn.Name = "RadioButtonWeekHeaderOn"
    Me.RadioButtonWeekHeaderOn.Size = New System.Drawing.Size(44, 22)
    Me.RadioButtonWeekHeaderOn.TabIndex = 1
    Me.RadioButtonWeekHeaderOn.TabStop = True
    Me.RadioButtonWeekHeaderOn.Text = "On"
    Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOn, "Display default week headers.")
    '
    'RadioButtonWeekHeaderOff
    '
    Me.RadioButtonWeekHeaderOff.AutoSize = True
    Me.RadioButtonWeekHeaderOff.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RadioButtonWeekHeaderOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.RadioButtonWeekHeaderOff.Location = New System.Drawing.Point(14, 16)
    Me.RadioButtonWeekHeaderOff.Name = "RadioButtonWeekHeaderOff"
    Me.RadioButtonWeekHeaderOff.Size = New System.Drawing.Size(45, 22)
    Me.RadioButtonWeekHeaderOff.TabIndex = 0
    Me.RadioButtonWeekHeaderOff.Text = "Off"
    Me.ToolTip1.SetToolTip(Me.RadioButtonWeekHeaderOff, "Turn Off Week Headers")
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label2.Location = New System.Drawing.Point(192, 77)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(111, 18)
    Me.Label2.TabIndex = 68
    Me.Label2.Text = "Calendar Height:"
    '
    'NumericUpDownCalendarHeight
    '
    Me.NumericUpDownCalendarHeight.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDownCalendarHeight.Location = New System.Drawing.Point(309, 75)
    Me.NumericUpDownCalendarHeight.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.NumericUpDownCalendarHeight.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDownCalendarHeight.Name = "NumericUpDownCalendarHeight"
    Me.NumericUpDownCalendarHeight.Size = New System.Drawing.Size(42, 26)
    Me.NumericUpDownCalendarHeight.TabIndex = 1
    Me.ToolTip1.SetToolTip(Me.NumericUpDownCalendarHeight, "Set the number of months vertically displayed.")
    Me.NumericUpDownCalendarHeight.Value = New Decimal(New Integer() {4, 0, 0, 0})
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label6.Location = New System.Drawing.Point(9, 77)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(108, 18)
    Me.Label6.TabIndex = 66
    Me.Label6.Text = "Calendar Width:"
    '
    'NumericUpDownCalendarWidth
    '
    Me.NumericUpDownCalendarWidth.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDownCalendarWidth.Location = New System.Drawing.Point(126, 75)
    Me.NumericUpDownCalendarWidth.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
    Me.NumericUpDownCalendarWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDownCalendarWidth.Name = "NumericUpDownCalendarWidth"
    Me.NumericUpDownCalendarWidth.Size = New System.Drawing.Size(42, 26)
    Me.NumericUpDownCalendarWidth.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.NumericUpDownCalendarWidth, "Set the number of months horizontally displayed.")
    Me.NumericUpDownCalendarWidth.Value = New Decimal(New Integer() {4, 0, 0, 0})
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label1.Location = New System.Drawing.Point(9, 17)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(357, 56)
    Me.Label1.TabIndex = 52
    Me.Label1.Text = "The dbiDate control is capable of hosting single or multiple month displays.  Cha" & _
    "nge the width and height values below to vary the number of months."
    '
    'GroupBox3
    '
    Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox3.BackColor = System.Drawing.Color.White
    Me.GroupBox3.Controls.Add(Me.Label8)
    Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
    Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.GroupBox3.Location = New System.Drawing.Point(323, 12)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(828, 74)
    Me.GroupBox3.TabIndex = 39
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "dbiDate Multi-Select and Day Formatting Functionality"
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
    Me.Label8.Size = New System.Drawing.Size(810, 47)
    Me.Label8.TabIndex = 16
    Me.Label8.Text = resources.GetString("Label8.Text")
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ButtonExit
    '
    Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonExit.AutoSize = True
    Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonExit.ForeColor = System.Drawing.Color.Navy
    Me.ButtonExit.Location = New System.Drawing.Point(1061, 728)
    Me.ButtonExit.Name = "ButtonExit"
    Me.ButtonExit.Size = New System.Drawing.Size(91, 30)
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
    Me.PropertyGrid1.Location = New System.Drawing.Point(778, 114)
    Me.PropertyGrid1.Name = "PropertyGrid1"
    Me.PropertyGrid1.SelectedObject = Me.DbiDate1
    Me.PropertyGrid1.Size = New System.Drawing.Size(374, 607)
    Me.PropertyGrid1.TabIndex = 56
    Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
    Me.PropertyGrid1.Visible = False
    '
    'DbiDate1
    '
    Me.DbiDate1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DbiDate1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
    Me.DbiDate1.BorderType = Dbi.enumBorderType.Solid
    Me.DbiDate1.ButtonArrowColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
    Me.DbiDate1.ButtonArrowColorDown = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonArrowColorOver = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonBackColor = System.Drawing.Color.Transparent
    Me.DbiDate1.ButtonBackColorDown = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonBackColorDownTo = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonBackColorOver = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonBackColorOverTo = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonBackColorTo = System.Drawing.Color.Transparent
    Me.DbiDate1.ButtonBorderDown = Dbi.enumBorderType.TwoD
    Me.DbiDate1.ButtonBorderType = Dbi.enumBorderType.TwoD
    Me.DbiDate1.ButtonMaskColor = System.Drawing.Color.Empty
    Me.DbiDate1.ButtonNext.PosOffset = New System.Drawing.Point(-3, -3)
    Me.DbiDate1.ButtonNext.SizeOffset = New System.Drawing.Size(8, 8)
    Me.DbiDate1.ButtonPrev.PosOffset = New System.Drawing.Point(-3, -3)
    Me.DbiDate1.ButtonPrev.SizeOffset = New System.Drawing.Size(8, 8)
    Me.DbiDate1.CalendarDimension = New System.Drawing.Size(4, 4)
    Me.DbiDate1.Date = New Date(2020, 5, 1, 0, 0, 0, 0)
    Me.DbiDate1.DateFormat = "MM/dd/yyyy"
    Me.DbiDate1.DayHeader = New String() {"S", "M", "T", "W", "T", "F", "S"}
    Me.DbiDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiDate1.ForeColor = System.Drawing.Color.Black
    Me.DbiDate1.HeaderBackColor = System.Drawing.Color.Empty
    Me.DbiDate1.HeaderBackColorTo = System.Drawing.SystemColors.Window
    Me.DbiDate1.HeaderForeColor = System.Drawing.SystemColors.WindowText
    Me.DbiDate1.HeaderLineColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
    Me.DbiDate1.Location = New System.Drawing.Point(15, 114)
    Me.DbiDate1.MaskColor = System.Drawing.Color.Empty
    Me.DbiDate1.Name = "DbiDate1"
    Me.DbiDate1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(79, Byte), Integer))
    Me.DbiDate1.SelectedBackColorTo = System.Drawing.Color.Transparent
    Me.DbiDate1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(254, Byte), Integer))
    Me.DbiDate1.SelectedForeColor = System.Drawing.SystemColors.WindowText
    Me.DbiDate1.SelectedMode = Dbi.enumSelectedMode.Single
    Me.DbiDate1.SelectedType = Dbi.enumSelectType.Highlight
    Me.DbiDate1.ShowDate = New Date(2012, 7, 30, 0, 0, 0, 0)
    Me.DbiDate1.Size = New System.Drawing.Size(757, 608)
    Me.DbiDate1.TabIndex = 57
    Me.DbiDate1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiDate1.TitleBackColorTo = System.Drawing.Color.Transparent
    Me.DbiDate1.TitleForeColor = System.Drawing.Color.Black
    Me.DbiDate1.TitleHeight = 16
    Me.DbiDate1.TodayCircle = False
    Me.DbiDate1.TodayColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(3, Byte), Integer))
    Me.DbiDate1.WeekNumbers = Dbi.WinControl.Date.enumWeekNumbersPosition.Header
    '
    'LinkLabelCTNETWebsite
    '
    Me.LinkLabelCTNETWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LinkLabelCTNETWebsite.AutoSize = True
    Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(426, 730)
    Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
    Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
    Me.LinkLabelCTNETWebsite.TabIndex = 4
    Me.LinkLabelCTNETWebsite.TabStop = True
    Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
    Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    '
    'LinkLabelShowPropertyInspector
    '
    Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LinkLabelShowPropertyInspector.AutoSize = True
    Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(811, 730)
    Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
    Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(212, 18)
    Me.LinkLabelShowPropertyInspector.TabIndex = 3
    Me.LinkLabelShowPropertyInspector.TabStop = True
    Me.LinkLabelShowPropertyInspector.Text = "Show dbiDate Property Inspector"
    Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDate control.")
    '
    'LinkLabelSendFeedBack
    '
    Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LinkLabelSendFeedBack.AutoSize = True
    Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(672, 730)
    Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
    Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
    Me.LinkLabelSendFeedBack.TabIndex = 5
    Me.LinkLabelSendFeedBack.TabStop = True
    Me.LinkLabelSendFeedBack.Text = "Send Feedback"
    Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
    '
    'ButtonClearDayFormats
    '
    Me.ButtonClearDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonClearDayFormats.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonClearDayFormats.Location = New System.Drawing.Point(199, 208)
    Me.ButtonClearDayFormats.Name = "ButtonClearDayFormats"
    Me.ButtonClearDayFormats.Size = New System.Drawing.Size(154, 29)
    Me.ButtonClearDayFormats.TabIndex = 7
    Me.ButtonClearDayFormats.Text = "Clear Day Formats"
    Me.ToolTip1.SetToolTip(Me.ButtonClearDayFormats, "Clear the dbiDate DayFormats collection.")
    '
    'ButtonAddToDayFormats
    '
    Me.ButtonAddToDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonAddToDayFormats.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonAddToDayFormats.Location = New System.Drawing.Point(14, 208)
    Me.ButtonAddToDayFormats.Name = "ButtonAddToDayFormats"
    Me.ButtonAddToDayFormats.Size = New System.Drawing.Size(154, 29)
    Me.ButtonAddToDayFormats.TabIndex = 6
    Me.ButtonAddToDayFormats.Text = "Add To Day Formats"
    Me.ToolTip1.SetToolTip(Me.ButtonAddToDayFormats, "Add the above DayFormat definition to the dbiDate DayFormats collection.")
    '
    'ButtonDayFormatFont
    '
    Me.ButtonDayFormatFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonDayFormatFont.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonDayFormatFont.Location = New System.Drawing.Point(247, 176)
    Me.ButtonDayFormatFont.Name = "ButtonDayFormatFont"
    Me.ButtonDayFormatFont.Size = New System.Drawing.Size(106, 29)
    Me.ButtonDayFormatFont.TabIndex = 4
    Me.ButtonDayFormatFont.Text = "Font"
    Me.ToolTip1.SetToolTip(Me.ButtonDayFormatFont, "Select the font for the text in the selected dates.")
    '
    'ButtonForeColorSelect
    '
    Me.ButtonForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.ButtonForeColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonForeColorSelect.Location = New System.Drawing.Point(162, 179)
    Me.ButtonForeColorSelect.Name = "ButtonForeColorSelect"
    Me.ButtonForeColorSelect.Size = New System.Drawing.Size(27, 23)
    Me.ButtonForeColorSelect.TabIndex = 3
    Me.ButtonForeColorSelect.Text = "..."
    Me.ToolTip1.SetToolTip(Me.ButtonForeColorSelect, "Select the Fore Color (font color) for the text in the selected dates.")
    '
    'ComboBoxFillType
    '
    Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.ComboBoxFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
    Me.ComboBoxFillType.Location = New System.Drawing.Point(112, 146)
    Me.ComboBoxFillType.Name = "ComboBoxFillType"
    Me.ComboBoxFillType.Size = New System.Drawing.Size(241, 26)
    Me.ComboBoxFillType.TabIndex = 2
    Me.ToolTip1.SetToolTip(Me.ComboBoxFillType, "Select the Fill Type for the selected dates.")
    '
    'ButtonBackColorToSelect
    '
    Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonBackColorToSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(321, 119)
    Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
    Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(32, 23)
    Me.ButtonBackColorToSelect.TabIndex = 1
    Me.ButtonBackColorToSelect.Text = "..."
    Me.ToolTip1.SetToolTip(Me.ButtonBackColorToSelect, "Select the Back Color To (gradient fill ""To"" color) for the selected dates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: Not used whe" & _
            "n Fill Type is set to Solid.")
    '
    'ButtonBackColorSelect
    '
    Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonBackColorSelect.Location = New System.Drawing.Point(138, 118)
    Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
    Me.ButtonBackColorSelect.Size = New System.Drawing.Size(32, 23)
    Me.ButtonBackColorSelect.TabIndex = 0
    Me.ButtonBackColorSelect.Tag = ""
    Me.ButtonBackColorSelect.Text = "..."
    Me.ToolTip1.SetToolTip(Me.ButtonBackColorSelect, "Select the Back Color (gradient fill ""From"" color) for the selected dates.")
    '
    'ComboBoxSelectMode
    '
    Me.ComboBoxSelectMode.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ComboBoxSelectMode.FormattingEnabled = True
    Me.ComboBoxSelectMode.Location = New System.Drawing.Point(14, 96)
    Me.ComboBoxSelectMode.Name = "ComboBoxSelectMode"
    Me.ComboBoxSelectMode.Size = New System.Drawing.Size(116, 26)
    Me.ComboBoxSelectMode.TabIndex = 0
    Me.ToolTip1.SetToolTip(Me.ComboBoxSelectMode, "Set the user's ability to select dates in the dbiDate control.")
    '
    'CheckBoxDayFormatEnabled
    '
    Me.CheckBoxDayFormatEnabled.AutoSize = True
    Me.CheckBoxDayFormatEnabled.Checked = True
    Me.CheckBoxDayFormatEnabled.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBoxDayFormatEnabled.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBoxDayFormatEnabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.CheckBoxDayFormatEnabled.Location = New System.Drawing.Point(14, 96)
    Me.CheckBoxDayFormatEnabled.Name = "CheckBoxDayFormatEnabled"
    Me.CheckBoxDayFormatEnabled.Size = New System.Drawing.Size(77, 22)
    Me.CheckBoxDayFormatEnabled.TabIndex = 5
    Me.CheckBoxDayFormatEnabled.Text = "Enabled"
    Me.CheckBoxDayFormatEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.ToolTip1.SetToolTip(Me.CheckBoxDayFormatEnabled, "Enable/Disable the selected dates from responding to a mouse click.")
    Me.CheckBoxDayFormatEnabled.UseVisualStyleBackColor = True
    '
    'NumericUpDownMaxSelected
    '
    Me.NumericUpDownMaxSelected.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.NumericUpDownMaxSelected.Location = New System.Drawing.Point(320, 95)
    Me.NumericUpDownMaxSelected.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
    Me.NumericUpDownMaxSelected.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.NumericUpDownMaxSelected.Name = "NumericUpDownMaxSelected"
    Me.NumericUpDownMaxSelected.Size = New System.Drawing.Size(41, 26)
    Me.NumericUpDownMaxSelected.TabIndex = 75
    Me.ToolTip1.SetToolTip(Me.NumericUpDownMaxSelected, "Limit the number of days a user can multi-select")
    Me.NumericUpDownMaxSelected.Value = New Decimal(New Integer() {5, 0, 0, 0})
    '
    'GroupBoxSelectMode
    '
    Me.GroupBoxSelectMode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBoxSelectMode.BackColor = System.Drawing.Color.White
    Me.GroupBoxSelectMode.Controls.Add(Me.ComboBoxSelectMode)
    Me.GroupBoxSelectMode.Controls.Add(Me.NumericUpDownMaxSelected)
    Me.GroupBoxSelectMode.Controls.Add(Me.LabelMaxSelected)
    Me.GroupBoxSelectMode.Controls.Add(Me.Label7)
    Me.GroupBoxSelectMode.Controls.Add(Me.ListBoxSelectedDates)
    Me.GroupBoxSelectMode.Controls.Add(Me.Label5)
    Me.GroupBoxSelectMode.Controls.Add(Me.Label9)
    Me.GroupBoxSelectMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBoxSelectMode.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxSelectMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.GroupBoxSelectMode.Location = New System.Drawing.Point(778, 260)
    Me.GroupBoxSelectMode.Name = "GroupBoxSelectMode"
    Me.GroupBoxSelectMode.Size = New System.Drawing.Size(374, 214)
    Me.GroupBoxSelectMode.TabIndex = 1
    Me.GroupBoxSelectMode.TabStop = False
    Me.GroupBoxSelectMode.Text = "dbiDate Select Mode"
    '
    'LabelMaxSelected
    '
    Me.LabelMaxSelected.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelMaxSelected.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.LabelMaxSelected.Location = New System.Drawing.Point(146, 104)
    Me.LabelMaxSelected.Name = "LabelMaxSelected"
    Me.LabelMaxSelected.Size = New System.Drawing.Size(177, 18)
    Me.LabelMaxSelected.TabIndex = 76
    Me.LabelMaxSelected.Text = "Maximum Selected Dates:"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label7.Location = New System.Drawing.Point(10, 125)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(104, 18)
    Me.Label7.TabIndex = 74
    Me.Label7.Text = "Selected Dates:"
    '
    'ListBoxSelectedDates
    '
    Me.ListBoxSelectedDates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                  Or System.Windows.Forms.AnchorStyles.Left) _
                  Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ListBoxSelectedDates.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ListBoxSelectedDates.FormattingEnabled = True
    Me.ListBoxSelectedDates.ItemHeight = 18
    Me.ListBoxSelectedDates.Location = New System.Drawing.Point(9, 146)
    Me.ListBoxSelectedDates.Name = "ListBoxSelectedDates"
    Me.ListBoxSelectedDates.Size = New System.Drawing.Size(351, 58)
    Me.ListBoxSelectedDates.TabIndex = 1
    '
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label5.Location = New System.Drawing.Point(9, 19)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(352, 56)
    Me.Label5.TabIndex = 72
    Me.Label5.Text = "The SelectMode property along with the SelectedDates collection provides the deve" & _
    "loper with dyanimc control over user input."
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label9.Location = New System.Drawing.Point(10, 78)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(89, 18)
    Me.Label9.TabIndex = 69
    Me.Label9.Text = "Select Mode:"
    '
    'GroupBoxDayFormats
    '
    Me.GroupBoxDayFormats.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBoxDayFormats.BackColor = System.Drawing.Color.White
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonClearDayFormats)
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonAddToDayFormats)
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonDayFormatFont)
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonForeColorSelect)
    Me.GroupBoxDayFormats.Controls.Add(Me.PanelForeColor)
    Me.GroupBoxDayFormats.Controls.Add(Me.Label11)
    Me.GroupBoxDayFormats.Controls.Add(Me.ComboBoxFillType)
    Me.GroupBoxDayFormats.Controls.Add(Me.Label12)
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonBackColorToSelect)
    Me.GroupBoxDayFormats.Controls.Add(Me.PanelBackColorTo)
    Me.GroupBoxDayFormats.Controls.Add(Me.Label13)
    Me.GroupBoxDayFormats.Controls.Add(Me.ButtonBackColorSelect)
    Me.GroupBoxDayFormats.Controls.Add(Me.PanelBackColor)
    Me.GroupBoxDayFormats.Controls.Add(Me.Label14)
    Me.GroupBoxDayFormats.Controls.Add(Me.CheckBoxDayFormatEnabled)
    Me.GroupBoxDayFormats.Controls.Add(Me.Label15)
    Me.GroupBoxDayFormats.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.GroupBoxDayFormats.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxDayFormats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
    Me.GroupBoxDayFormats.Location = New System.Drawing.Point(778, 474)
    Me.GroupBoxDayFormats.Name = "GroupBoxDayFormats"
    Me.GroupBoxDayFormats.Size = New System.Drawing.Size(373, 247)
    Me.GroupBoxDayFormats.TabIndex = 2
    Me.GroupBoxDayFormats.TabStop = False
    Me.GroupBoxDayFormats.Text = "Day Formats"
    '
    'PanelForeColor
    '
    Me.PanelForeColor.BackColor = System.Drawing.Color.DarkOrange
    Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PanelForeColor.Location = New System.Drawing.Point(112, 179)
    Me.PanelForeColor.Name = "PanelForeColor"
    Me.PanelForeColor.Size = New System.Drawing.Size(45, 23)
    Me.PanelForeColor.TabIndex = 85
    '
    'Label11
    '
    Me.Label11.AutoSize = True
    Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label11.Location = New System.Drawing.Point(11, 181)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(76, 18)
    Me.Label11.TabIndex = 84
    Me.Label11.Text = "Fore Color:"
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label12.Location = New System.Drawing.Point(11, 149)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(63, 18)
    Me.Label12.TabIndex = 82
    Me.Label12.Text = "Fill Type:"
    '
    'PanelBackColorTo
    '
    Me.PanelBackColorTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
    Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PanelBackColorTo.Location = New System.Drawing.Point(271, 119)
    Me.PanelBackColorTo.Name = "PanelBackColorTo"
    Me.PanelBackColorTo.Size = New System.Drawing.Size(45, 23)
    Me.PanelBackColorTo.TabIndex = 81
    '
    'Label13
    '
    Me.Label13.AutoSize = True
    Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label13.Location = New System.Drawing.Point(180, 121)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(93, 18)
    Me.Label13.TabIndex = 80
    Me.Label13.Text = "Back Color To:"
    '
    'PanelBackColor
    '
    Me.PanelBackColor.BackColor = System.Drawing.Color.White
    Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PanelBackColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PanelBackColor.Location = New System.Drawing.Point(87, 118)
    Me.PanelBackColor.Name = "PanelBackColor"
    Me.PanelBackColor.Size = New System.Drawing.Size(45, 23)
    Me.PanelBackColor.TabIndex = 79
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label14.Location = New System.Drawing.Point(11, 121)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(76, 18)
    Me.Label14.TabIndex = 78
    Me.Label14.Text = "Back Color:"
    '
    'Label15
    '
    Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Label15.Location = New System.Drawing.Point(9, 18)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(344, 75)
    Me.Label15.TabIndex = 72
    Me.Label15.Text = resources.GetString("Label15.Text")
    '
    'ColorDialog1
    '
    Me.ColorDialog1.AnyColor = True
    Me.ColorDialog1.FullOpen = True
    '
    'TimerRedrawCalendar
    '
    '
    'ImageListWeekSummaryIcons
    '
    Me.ImageListWeekSummaryIcons.ImageStream = CType(resources.GetObject("ImageListWeekSummaryIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageListWeekSummaryIcons.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageListWeekSummaryIcons.Images.SetKeyName(0, "Note.ico")
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
    Me.Label4.Location = New System.Drawing.Point(137, 31)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(153, 49)
    Me.Label4.TabIndex = 81
    Me.Label4.Text = "dbiDate"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
    Me.PictureBox1.Location = New System.Drawing.Point(17, 7)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 80
    Me.PictureBox1.TabStop = False
    '
    'FormMain
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(1163, 772)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.GroupBoxDayFormats)
    Me.Controls.Add(Me.GroupBoxCalendarDisplay)
    Me.Controls.Add(Me.GroupBoxSelectMode)
    Me.Controls.Add(Me.DbiDate1)
    Me.Controls.Add(Me.LinkLabelSendFeedBack)
    Me.Controls.Add(Me.LinkLabelShowPropertyInspector)
    Me.Controls.Add(Me.LinkLabelCTNETWebsite)
    Me.Controls.Add(Me.GroupBox3)
    Me.Controls.Add(Me.ButtonExit)
    Me.Controls.Add(Me.PropertyGrid1)
    Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(1179, 811)
    Me.Name = "FormMain"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "dbiDate Multi-Select and DayFormats Demo"
    Me.GroupBoxCalendarDisplay.ResumeLayout(False)
    Me.GroupBoxCalendarDisplay.PerformLayout()
    Me.GroupBoxWeekHeaderStyle.ResumeLayout(False)
    Me.GroupBoxWeekHeaderStyle.PerformLayout()
    CType(Me.NumericUpDownCalendarHeight, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.NumericUpDownCalendarWidth, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox3.ResumeLayout(False)
    CType(Me.NumericUpDownMaxSelected, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxSelectMode.ResumeLayout(False)
    Me.GroupBoxSelectMode.PerformLayout()
    Me.GroupBoxDayFormats.ResumeLayout(False)
    Me.GroupBoxDayFormats.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Private WithEvents GroupBoxCalendarDisplay As System.Windows.Forms.GroupBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents ButtonExit As System.Windows.Forms.Button
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
  Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
  Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
  Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
  Friend WithEvents DbiDate1 As Dbi.WinControl.Date.dbiDate
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents NumericUpDownCalendarHeight As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents NumericUpDownCalendarWidth As System.Windows.Forms.NumericUpDown
  Private WithEvents GroupBoxSelectMode As System.Windows.Forms.GroupBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents ListBoxSelectedDates As System.Windows.Forms.ListBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents ComboBoxSelectMode As System.Windows.Forms.ComboBox
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Private WithEvents GroupBoxDayFormats As System.Windows.Forms.GroupBox
  Friend WithEvents ButtonClearDayFormats As System.Windows.Forms.Button
  Friend WithEvents ButtonAddToDayFormats As System.Windows.Forms.Button
  Friend WithEvents ButtonDayFormatFont As System.Windows.Forms.Button
  Friend WithEvents ButtonForeColorSelect As System.Windows.Forms.Button
  Friend WithEvents PanelForeColor As System.Windows.Forms.Panel
  Friend WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents ComboBoxFillType As System.Windows.Forms.ComboBox
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents ButtonBackColorToSelect As System.Windows.Forms.Button
  Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents ButtonBackColorSelect As System.Windows.Forms.Button
  Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
  Friend WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents Label15 As System.Windows.Forms.Label
  Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
  Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
  Friend WithEvents LabelMaxSelected As System.Windows.Forms.Label
  Friend WithEvents NumericUpDownMaxSelected As System.Windows.Forms.NumericUpDown
  Friend WithEvents TimerRedrawCalendar As System.Windows.Forms.Timer
  Friend WithEvents GroupBoxWeekHeaderStyle As System.Windows.Forms.GroupBox
  Friend WithEvents RadioButtonWeekHeaderOn As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButtonWeekHeaderOff As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButtonWeekHeaderUserDrawn As System.Windows.Forms.RadioButton
  Friend WithEvents ImageListWeekSummaryIcons As System.Windows.Forms.ImageList
  Friend WithEvents CheckBoxDayFormatEnabled As System.Windows.Forms.CheckBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
