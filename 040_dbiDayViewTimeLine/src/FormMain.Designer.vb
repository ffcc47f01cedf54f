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

    'NOTE:  The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.GroupBoxAppearance = New System.Windows.Forms.GroupBox
        Me.ButtonHourFont = New System.Windows.Forms.Button
        Me.CheckBoxTimeBorderStyle = New System.Windows.Forms.CheckBox
        Me.NumericUpDownTimeWidth = New System.Windows.Forms.NumericUpDown
        Me.ButtonTimeFont = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBoxTimeBorder = New System.Windows.Forms.ComboBox
        Me.ButtonResetAppearance = New System.Windows.Forms.Button
        Me.ButtonSelectForeColor = New System.Windows.Forms.Button
        Me.PanelForeColor = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBoxBCToTransparent = New System.Windows.Forms.CheckBox
        Me.ButtonSelectBackColorTo = New System.Windows.Forms.Button
        Me.PanelBackColorTo = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBoxTimeFillType = New System.Windows.Forms.ComboBox
        Me.CheckBoxBCTransparent = New System.Windows.Forms.CheckBox
        Me.ButtonSelectBackColor = New System.Windows.Forms.Button
        Me.PanelBackColor = New System.Windows.Forms.Panel
        Me.LabelItem = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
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
        Me.ComboBoxTimeIncrement = New System.Windows.Forms.ComboBox
        Me.CheckBoxDisplayCurrentTime = New System.Windows.Forms.CheckBox
        Me.CheckBoxMilitaryTime = New System.Windows.Forms.CheckBox
        Me.CheckBoxTimeShowAll = New System.Windows.Forms.CheckBox
        Me.CheckBoxMultipleTimeZones = New System.Windows.Forms.CheckBox
        Me.GroupBoxMinuteFormat = New System.Windows.Forms.GroupBox
        Me.RadioButtonMinuteColon = New System.Windows.Forms.RadioButton
        Me.RadioButtonMinuteDouble = New System.Windows.Forms.RadioButton
        Me.RadioButtonMinuteSingle = New System.Windows.Forms.RadioButton
        Me.GroupBoxAMPMPosition = New System.Windows.Forms.GroupBox
        Me.RadioButtonAMPMUnderHours = New System.Windows.Forms.RadioButton
        Me.RadioButtonAMPMInMinutes = New System.Windows.Forms.RadioButton
        Me.RadioButtonAMPMInvisible = New System.Windows.Forms.RadioButton
        Me.GroupBoxTimeType = New System.Windows.Forms.GroupBox
        Me.RadioButtonTimeTypeSplit = New System.Windows.Forms.RadioButton
        Me.RadioButtonTimeTypeFull = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBoxAppearance.SuspendLayout()
        CType(Me.NumericUpDownTimeWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxMinuteFormat.SuspendLayout()
        Me.GroupBoxAMPMPosition.SuspendLayout()
        Me.GroupBoxTimeType.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxAppearance
        '
        Me.GroupBoxAppearance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxAppearance.BackColor = System.Drawing.Color.White
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonHourFont)
        Me.GroupBoxAppearance.Controls.Add(Me.CheckBoxTimeBorderStyle)
        Me.GroupBoxAppearance.Controls.Add(Me.NumericUpDownTimeWidth)
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonTimeFont)
        Me.GroupBoxAppearance.Controls.Add(Me.Label7)
        Me.GroupBoxAppearance.Controls.Add(Me.ComboBoxTimeBorder)
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonResetAppearance)
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonSelectForeColor)
        Me.GroupBoxAppearance.Controls.Add(Me.PanelForeColor)
        Me.GroupBoxAppearance.Controls.Add(Me.Label2)
        Me.GroupBoxAppearance.Controls.Add(Me.Label6)
        Me.GroupBoxAppearance.Controls.Add(Me.CheckBoxBCToTransparent)
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonSelectBackColorTo)
        Me.GroupBoxAppearance.Controls.Add(Me.PanelBackColorTo)
        Me.GroupBoxAppearance.Controls.Add(Me.Label4)
        Me.GroupBoxAppearance.Controls.Add(Me.ComboBoxTimeFillType)
        Me.GroupBoxAppearance.Controls.Add(Me.CheckBoxBCTransparent)
        Me.GroupBoxAppearance.Controls.Add(Me.ButtonSelectBackColor)
        Me.GroupBoxAppearance.Controls.Add(Me.PanelBackColor)
        Me.GroupBoxAppearance.Controls.Add(Me.LabelItem)
        Me.GroupBoxAppearance.Controls.Add(Me.Label1)
        Me.GroupBoxAppearance.Controls.Add(Me.Label9)
        Me.GroupBoxAppearance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxAppearance.Location = New System.Drawing.Point(770, 93)
        Me.GroupBoxAppearance.Name = "GroupBoxAppearance"
        Me.GroupBoxAppearance.Size = New System.Drawing.Size(373, 292)
        Me.GroupBoxAppearance.TabIndex = 0
        Me.GroupBoxAppearance.TabStop = False
        Me.GroupBoxAppearance.Text = "Appearance"
        '
        'ButtonHourFont
        '
        Me.ButtonHourFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonHourFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHourFont.Location = New System.Drawing.Point(133, 252)
        Me.ButtonHourFont.Name = "ButtonHourFont"
        Me.ButtonHourFont.Size = New System.Drawing.Size(102, 30)
        Me.ButtonHourFont.TabIndex = 11
        Me.ButtonHourFont.Text = "Hour Font"
        Me.ToolTip1.SetToolTip(Me.ButtonHourFont, "Change the font for the Hour characters in the Time Line area of the control.")
        '
        'CheckBoxTimeBorderStyle
        '
        Me.CheckBoxTimeBorderStyle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTimeBorderStyle.AutoSize = True
        Me.CheckBoxTimeBorderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTimeBorderStyle.Location = New System.Drawing.Point(11, 219)
        Me.CheckBoxTimeBorderStyle.Name = "CheckBoxTimeBorderStyle"
        Me.CheckBoxTimeBorderStyle.Size = New System.Drawing.Size(141, 22)
        Me.CheckBoxTimeBorderStyle.TabIndex = 8
        Me.CheckBoxTimeBorderStyle.Text = "Time Value Border"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTimeBorderStyle, "Show/Hide the border around the Time Line area.")
        '
        'NumericUpDownTimeWidth
        '
        Me.NumericUpDownTimeWidth.Location = New System.Drawing.Point(306, 215)
        Me.NumericUpDownTimeWidth.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownTimeWidth.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownTimeWidth.Name = "NumericUpDownTimeWidth"
        Me.NumericUpDownTimeWidth.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDownTimeWidth.TabIndex = 9
        Me.NumericUpDownTimeWidth.Tag = "52"
        Me.ToolTip1.SetToolTip(Me.NumericUpDownTimeWidth, "Set the width of the Time Line area of the control.")
        Me.NumericUpDownTimeWidth.Value = New Decimal(New Integer() {52, 0, 0, 0})
        '
        'ButtonTimeFont
        '
        Me.ButtonTimeFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonTimeFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTimeFont.Location = New System.Drawing.Point(11, 252)
        Me.ButtonTimeFont.Name = "ButtonTimeFont"
        Me.ButtonTimeFont.Size = New System.Drawing.Size(102, 30)
        Me.ButtonTimeFont.TabIndex = 10
        Me.ButtonTimeFont.Text = "Time Font"
        Me.ToolTip1.SetToolTip(Me.ButtonTimeFont, "Change the font for the non-hour characters in the Time Line area of the control.")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(9, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 18)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Border Style:"
        '
        'ComboBoxTimeBorder
        '
        Me.ComboBoxTimeBorder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTimeBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxTimeBorder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTimeBorder.Location = New System.Drawing.Point(103, 183)
        Me.ComboBoxTimeBorder.Name = "ComboBoxTimeBorder"
        Me.ComboBoxTimeBorder.Size = New System.Drawing.Size(253, 26)
        Me.ComboBoxTimeBorder.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBoxTimeBorder, "Select the border style for the time values in the Time Line area of the control." & _
                "")
        '
        'ButtonResetAppearance
        '
        Me.ButtonResetAppearance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetAppearance.AutoSize = True
        Me.ButtonResetAppearance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResetAppearance.Location = New System.Drawing.Point(254, 252)
        Me.ButtonResetAppearance.Name = "ButtonResetAppearance"
        Me.ButtonResetAppearance.Size = New System.Drawing.Size(102, 30)
        Me.ButtonResetAppearance.TabIndex = 12
        Me.ButtonResetAppearance.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.ButtonResetAppearance, "Reset the Time Line area to its original state.")
        '
        'ButtonSelectForeColor
        '
        Me.ButtonSelectForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectForeColor.Location = New System.Drawing.Point(144, 151)
        Me.ButtonSelectForeColor.Name = "ButtonSelectForeColor"
        Me.ButtonSelectForeColor.Size = New System.Drawing.Size(32, 29)
        Me.ButtonSelectForeColor.TabIndex = 6
        Me.ButtonSelectForeColor.Tag = ""
        Me.ButtonSelectForeColor.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonSelectForeColor, "Select the Fore Color (font color) for the Time Line area.")
        '
        'PanelForeColor
        '
        Me.PanelForeColor.BackColor = System.Drawing.Color.White
        Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelForeColor.Location = New System.Drawing.Point(103, 151)
        Me.PanelForeColor.Name = "PanelForeColor"
        Me.PanelForeColor.Size = New System.Drawing.Size(32, 29)
        Me.PanelForeColor.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 18)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Fore Color:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 18)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "Fill Type:"
        '
        'CheckBoxBCToTransparent
        '
        Me.CheckBoxBCToTransparent.AutoSize = True
        Me.CheckBoxBCToTransparent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxBCToTransparent.Location = New System.Drawing.Point(187, 94)
        Me.CheckBoxBCToTransparent.Name = "CheckBoxBCToTransparent"
        Me.CheckBoxBCToTransparent.Size = New System.Drawing.Size(100, 22)
        Me.CheckBoxBCToTransparent.TabIndex = 4
        Me.CheckBoxBCToTransparent.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxBCToTransparent, "Set the Back Color To of the Time Line area to transparent.")
        Me.CheckBoxBCToTransparent.UseVisualStyleBackColor = True
        '
        'ButtonSelectBackColorTo
        '
        Me.ButtonSelectBackColorTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectBackColorTo.Location = New System.Drawing.Point(144, 90)
        Me.ButtonSelectBackColorTo.Name = "ButtonSelectBackColorTo"
        Me.ButtonSelectBackColorTo.Size = New System.Drawing.Size(32, 29)
        Me.ButtonSelectBackColorTo.TabIndex = 3
        Me.ButtonSelectBackColorTo.Tag = ""
        Me.ButtonSelectBackColorTo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonSelectBackColorTo, "Select the Back Color for the Time Line area." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE:  This color is only " & _
                "used when the Fill Type is set to a value other than none.")
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.White
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(103, 89)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(32, 29)
        Me.PanelBackColorTo.TabIndex = 62
        Me.PanelBackColorTo.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 18)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Back Color To:"
        '
        'ComboBoxTimeFillType
        '
        Me.ComboBoxTimeFillType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTimeFillType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxTimeFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTimeFillType.Location = New System.Drawing.Point(103, 121)
        Me.ComboBoxTimeFillType.Name = "ComboBoxTimeFillType"
        Me.ComboBoxTimeFillType.Size = New System.Drawing.Size(226, 26)
        Me.ComboBoxTimeFillType.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxTimeFillType, "Change the Fill Type for the for the Time Line area of the dbiDayView control.")
        '
        'CheckBoxBCTransparent
        '
        Me.CheckBoxBCTransparent.AutoSize = True
        Me.CheckBoxBCTransparent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxBCTransparent.Location = New System.Drawing.Point(187, 59)
        Me.CheckBoxBCTransparent.Name = "CheckBoxBCTransparent"
        Me.CheckBoxBCTransparent.Size = New System.Drawing.Size(100, 22)
        Me.CheckBoxBCTransparent.TabIndex = 2
        Me.CheckBoxBCTransparent.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxBCTransparent, "Set the Back Color of the Time Line area to transparent.")
        Me.CheckBoxBCTransparent.UseVisualStyleBackColor = True
        '
        'ButtonSelectBackColor
        '
        Me.ButtonSelectBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectBackColor.Location = New System.Drawing.Point(144, 55)
        Me.ButtonSelectBackColor.Name = "ButtonSelectBackColor"
        Me.ButtonSelectBackColor.Size = New System.Drawing.Size(32, 29)
        Me.ButtonSelectBackColor.TabIndex = 1
        Me.ButtonSelectBackColor.Tag = ""
        Me.ButtonSelectBackColor.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonSelectBackColor, "Select the Back Color for the Time Line area.")
        '
        'PanelBackColor
        '
        Me.PanelBackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.Location = New System.Drawing.Point(103, 55)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(32, 29)
        Me.PanelBackColor.TabIndex = 34
        '
        'LabelItem
        '
        Me.LabelItem.AutoSize = True
        Me.LabelItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem.Location = New System.Drawing.Point(9, 63)
        Me.LabelItem.Name = "LabelItem"
        Me.LabelItem.Size = New System.Drawing.Size(76, 18)
        Me.LabelItem.TabIndex = 33
        Me.LabelItem.Text = "Back Color:"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 38)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Change the options below to modify the Time Line appearance in the dbiDayview con" & _
            "trol."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(202, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 18)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Display Width:"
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
        Me.GroupBox3.Location = New System.Drawing.Point(374, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(769, 86)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Time Line Functionality"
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
        Me.Label8.Size = New System.Drawing.Size(751, 62)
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
        Me.ToolTip1.SetToolTip(Me.pictureBoxLogo, "Double click to browse to www.vendor.example")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1057, 681)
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(770, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(373, 579)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 38
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.AppointmentFillType = Dbi.enumFillType.Gradient_Horizontal
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.White
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Bottom
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.HeaderSquare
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
        Me.DbiDayView1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Rounded
        Me.DbiDayView1.HeaderFillType = Dbi.enumFillType.Gradient_Vertical
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderHeight = 19
        Me.DbiDayView1.HeightOffset = 6
        Me.DbiDayView1.HotTrack = True
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(18, 117)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.Double
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.BorderTop
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(731, 596)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TabStop = False
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = Nothing
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Sunken
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.Time
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.Sunken
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Default
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.Gradient_Vertical
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = Nothing
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(15, 93)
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
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(767, 684)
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
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(241, 93)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 5
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'ComboBoxTimeIncrement
        '
        Me.ComboBoxTimeIncrement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTimeIncrement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxTimeIncrement.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxTimeIncrement.Items.AddRange(New Object() {"1 Minute", "2 Minutes", "3 Minutes", "4 Minutes", "5 Minutes", "6 Minutes", "7 Minutes", "8 Minutes", "9 Minutes", "10 Minutes", "15 Minutes", "20 Minutes", "30 Minutes", "60 Minutes"})
        Me.ComboBoxTimeIncrement.Location = New System.Drawing.Point(132, 200)
        Me.ComboBoxTimeIncrement.Name = "ComboBoxTimeIncrement"
        Me.ComboBoxTimeIncrement.Size = New System.Drawing.Size(219, 26)
        Me.ComboBoxTimeIncrement.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxTimeIncrement, "Select the Time Increment value for each time section within the time area.")
        '
        'CheckBoxDisplayCurrentTime
        '
        Me.CheckBoxDisplayCurrentTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxDisplayCurrentTime.AutoSize = True
        Me.CheckBoxDisplayCurrentTime.Checked = True
        Me.CheckBoxDisplayCurrentTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDisplayCurrentTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxDisplayCurrentTime.Location = New System.Drawing.Point(16, 252)
        Me.CheckBoxDisplayCurrentTime.Name = "CheckBoxDisplayCurrentTime"
        Me.CheckBoxDisplayCurrentTime.Size = New System.Drawing.Size(156, 22)
        Me.CheckBoxDisplayCurrentTime.TabIndex = 8
        Me.CheckBoxDisplayCurrentTime.Text = "Display Current Time"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDisplayCurrentTime, "Enable/Disable the current time indicator in the time line area.")
        '
        'CheckBoxMilitaryTime
        '
        Me.CheckBoxMilitaryTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMilitaryTime.AutoSize = True
        Me.CheckBoxMilitaryTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxMilitaryTime.Location = New System.Drawing.Point(187, 228)
        Me.CheckBoxMilitaryTime.Name = "CheckBoxMilitaryTime"
        Me.CheckBoxMilitaryTime.Size = New System.Drawing.Size(109, 22)
        Me.CheckBoxMilitaryTime.TabIndex = 7
        Me.CheckBoxMilitaryTime.Text = "Military Time"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMilitaryTime, "Enable/Disable Military Time presentation.")
        '
        'CheckBoxTimeShowAll
        '
        Me.CheckBoxTimeShowAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTimeShowAll.AutoSize = True
        Me.CheckBoxTimeShowAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTimeShowAll.Location = New System.Drawing.Point(187, 252)
        Me.CheckBoxTimeShowAll.Name = "CheckBoxTimeShowAll"
        Me.CheckBoxTimeShowAll.Size = New System.Drawing.Size(115, 22)
        Me.CheckBoxTimeShowAll.TabIndex = 9
        Me.CheckBoxTimeShowAll.Text = "Time Show All"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTimeShowAll, "Enable/Disable the presentation of end times in the time values in the time line a" & _
                "rea.")
        '
        'CheckBoxMultipleTimeZones
        '
        Me.CheckBoxMultipleTimeZones.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMultipleTimeZones.AutoSize = True
        Me.CheckBoxMultipleTimeZones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxMultipleTimeZones.Location = New System.Drawing.Point(16, 228)
        Me.CheckBoxMultipleTimeZones.Name = "CheckBoxMultipleTimeZones"
        Me.CheckBoxMultipleTimeZones.Size = New System.Drawing.Size(153, 22)
        Me.CheckBoxMultipleTimeZones.TabIndex = 6
        Me.CheckBoxMultipleTimeZones.Text = "Multiple Time Zones"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMultipleTimeZones, "Enable/Disable Multiple Time Zones.")
        '
        'GroupBoxMinuteFormat
        '
        Me.GroupBoxMinuteFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxMinuteFormat.Controls.Add(Me.RadioButtonMinuteColon)
        Me.GroupBoxMinuteFormat.Controls.Add(Me.RadioButtonMinuteDouble)
        Me.GroupBoxMinuteFormat.Controls.Add(Me.RadioButtonMinuteSingle)
        Me.GroupBoxMinuteFormat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxMinuteFormat.Location = New System.Drawing.Point(194, 58)
        Me.GroupBoxMinuteFormat.Name = "GroupBoxMinuteFormat"
        Me.GroupBoxMinuteFormat.Size = New System.Drawing.Size(165, 86)
        Me.GroupBoxMinuteFormat.TabIndex = 3
        Me.GroupBoxMinuteFormat.TabStop = False
        Me.GroupBoxMinuteFormat.Text = "Minute Format"
        Me.ToolTip1.SetToolTip(Me.GroupBoxMinuteFormat, "Select the format for the Minutes presentation.")
        '
        'RadioButtonMinuteColon
        '
        Me.RadioButtonMinuteColon.AutoSize = True
        Me.RadioButtonMinuteColon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonMinuteColon.Location = New System.Drawing.Point(16, 62)
        Me.RadioButtonMinuteColon.Name = "RadioButtonMinuteColon"
        Me.RadioButtonMinuteColon.Size = New System.Drawing.Size(62, 22)
        Me.RadioButtonMinuteColon.TabIndex = 18
        Me.RadioButtonMinuteColon.Text = "Colon"
        '
        'RadioButtonMinuteDouble
        '
        Me.RadioButtonMinuteDouble.AutoSize = True
        Me.RadioButtonMinuteDouble.Checked = True
        Me.RadioButtonMinuteDouble.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonMinuteDouble.Location = New System.Drawing.Point(16, 40)
        Me.RadioButtonMinuteDouble.Name = "RadioButtonMinuteDouble"
        Me.RadioButtonMinuteDouble.Size = New System.Drawing.Size(71, 22)
        Me.RadioButtonMinuteDouble.TabIndex = 17
        Me.RadioButtonMinuteDouble.TabStop = True
        Me.RadioButtonMinuteDouble.Text = "Double"
        '
        'RadioButtonMinuteSingle
        '
        Me.RadioButtonMinuteSingle.AutoSize = True
        Me.RadioButtonMinuteSingle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonMinuteSingle.Location = New System.Drawing.Point(16, 18)
        Me.RadioButtonMinuteSingle.Name = "RadioButtonMinuteSingle"
        Me.RadioButtonMinuteSingle.Size = New System.Drawing.Size(64, 22)
        Me.RadioButtonMinuteSingle.TabIndex = 16
        Me.RadioButtonMinuteSingle.Text = "Single"
        '
        'GroupBoxAMPMPosition
        '
        Me.GroupBoxAMPMPosition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxAMPMPosition.Controls.Add(Me.RadioButtonAMPMUnderHours)
        Me.GroupBoxAMPMPosition.Controls.Add(Me.RadioButtonAMPMInMinutes)
        Me.GroupBoxAMPMPosition.Controls.Add(Me.RadioButtonAMPMInvisible)
        Me.GroupBoxAMPMPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxAMPMPosition.Location = New System.Drawing.Point(21, 58)
        Me.GroupBoxAMPMPosition.Name = "GroupBoxAMPMPosition"
        Me.GroupBoxAMPMPosition.Size = New System.Drawing.Size(155, 86)
        Me.GroupBoxAMPMPosition.TabIndex = 2
        Me.GroupBoxAMPMPosition.TabStop = False
        Me.GroupBoxAMPMPosition.Text = "AM/PM Position"
        Me.ToolTip1.SetToolTip(Me.GroupBoxAMPMPosition, "Select the Position of the AM/PM characters.")
        '
        'RadioButtonAMPMUnderHours
        '
        Me.RadioButtonAMPMUnderHours.AutoSize = True
        Me.RadioButtonAMPMUnderHours.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonAMPMUnderHours.Location = New System.Drawing.Point(16, 62)
        Me.RadioButtonAMPMUnderHours.Name = "RadioButtonAMPMUnderHours"
        Me.RadioButtonAMPMUnderHours.Size = New System.Drawing.Size(97, 22)
        Me.RadioButtonAMPMUnderHours.TabIndex = 15
        Me.RadioButtonAMPMUnderHours.Text = "Under Hour"
        '
        'RadioButtonAMPMInMinutes
        '
        Me.RadioButtonAMPMInMinutes.AutoSize = True
        Me.RadioButtonAMPMInMinutes.Checked = True
        Me.RadioButtonAMPMInMinutes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonAMPMInMinutes.Location = New System.Drawing.Point(16, 40)
        Me.RadioButtonAMPMInMinutes.Name = "RadioButtonAMPMInMinutes"
        Me.RadioButtonAMPMInMinutes.Size = New System.Drawing.Size(92, 22)
        Me.RadioButtonAMPMInMinutes.TabIndex = 14
        Me.RadioButtonAMPMInMinutes.TabStop = True
        Me.RadioButtonAMPMInMinutes.Text = "In Minutes"
        '
        'RadioButtonAMPMInvisible
        '
        Me.RadioButtonAMPMInvisible.AutoSize = True
        Me.RadioButtonAMPMInvisible.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonAMPMInvisible.Location = New System.Drawing.Point(16, 18)
        Me.RadioButtonAMPMInvisible.Name = "RadioButtonAMPMInvisible"
        Me.RadioButtonAMPMInvisible.Size = New System.Drawing.Size(79, 22)
        Me.RadioButtonAMPMInvisible.TabIndex = 13
        Me.RadioButtonAMPMInvisible.Text = "Invisible"
        '
        'GroupBoxTimeType
        '
        Me.GroupBoxTimeType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxTimeType.Controls.Add(Me.RadioButtonTimeTypeSplit)
        Me.GroupBoxTimeType.Controls.Add(Me.RadioButtonTimeTypeFull)
        Me.GroupBoxTimeType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxTimeType.Location = New System.Drawing.Point(21, 150)
        Me.GroupBoxTimeType.Name = "GroupBoxTimeType"
        Me.GroupBoxTimeType.Size = New System.Drawing.Size(155, 46)
        Me.GroupBoxTimeType.TabIndex = 4
        Me.GroupBoxTimeType.TabStop = False
        Me.GroupBoxTimeType.Text = "Time Type"
        Me.ToolTip1.SetToolTip(Me.GroupBoxTimeType, "Select the format for the Hours:Minutes presentation.")
        '
        'RadioButtonTimeTypeSplit
        '
        Me.RadioButtonTimeTypeSplit.AutoSize = True
        Me.RadioButtonTimeTypeSplit.Checked = True
        Me.RadioButtonTimeTypeSplit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTimeTypeSplit.Location = New System.Drawing.Point(82, 18)
        Me.RadioButtonTimeTypeSplit.Name = "RadioButtonTimeTypeSplit"
        Me.RadioButtonTimeTypeSplit.Size = New System.Drawing.Size(54, 22)
        Me.RadioButtonTimeTypeSplit.TabIndex = 20
        Me.RadioButtonTimeTypeSplit.TabStop = True
        Me.RadioButtonTimeTypeSplit.Text = "Split"
        '
        'RadioButtonTimeTypeFull
        '
        Me.RadioButtonTimeTypeFull.AutoSize = True
        Me.RadioButtonTimeTypeFull.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTimeTypeFull.Location = New System.Drawing.Point(16, 18)
        Me.RadioButtonTimeTypeFull.Name = "RadioButtonTimeTypeFull"
        Me.RadioButtonTimeTypeFull.Size = New System.Drawing.Size(49, 22)
        Me.RadioButtonTimeTypeFull.TabIndex = 19
        Me.RadioButtonTimeTypeFull.Text = "Full"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.CheckBoxDisplayCurrentTime)
        Me.GroupBox2.Controls.Add(Me.CheckBoxMilitaryTime)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTimeShowAll)
        Me.GroupBox2.Controls.Add(Me.CheckBoxMultipleTimeZones)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ComboBoxTimeIncrement)
        Me.GroupBox2.Controls.Add(Me.GroupBoxMinuteFormat)
        Me.GroupBox2.Controls.Add(Me.GroupBoxAMPMPosition)
        Me.GroupBox2.Controls.Add(Me.GroupBoxTimeType)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(770, 391)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(373, 280)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Time Format"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(16, 204)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 18)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Time Increment:"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 38)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Change the options below to modify time format in dbiDayView control."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(121, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(221, 49)
        Me.Label10.TabIndex = 83
        Me.Label10.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1157, 718)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBoxAppearance)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1173, 757)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Time Line Demo"
        Me.GroupBoxAppearance.ResumeLayout(False)
        Me.GroupBoxAppearance.PerformLayout()
        CType(Me.NumericUpDownTimeWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxMinuteFormat.ResumeLayout(False)
        Me.GroupBoxMinuteFormat.PerformLayout()
        Me.GroupBoxAMPMPosition.ResumeLayout(False)
        Me.GroupBoxAMPMPosition.PerformLayout()
        Me.GroupBoxTimeType.ResumeLayout(False)
        Me.GroupBoxTimeType.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxAppearance As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBCTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSelectBackColor As System.Windows.Forms.Button
    Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBCToTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSelectBackColorTo As System.Windows.Forms.Button
    Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTimeFillType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSelectForeColor As System.Windows.Forms.Button
    Friend WithEvents PanelForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonResetAppearance As System.Windows.Forms.Button
    Friend WithEvents GroupBoxAMPMPosition As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonAMPMInMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAMPMInvisible As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxTimeType As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonTimeTypeSplit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTimeTypeFull As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxMinuteFormat As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMinuteColon As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMinuteDouble As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMinuteSingle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAMPMUnderHours As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTimeIncrement As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTimeBorder As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxDisplayCurrentTime As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMilitaryTime As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTimeShowAll As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMultipleTimeZones As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonTimeFont As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownTimeWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTimeBorderStyle As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ButtonHourFont As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
