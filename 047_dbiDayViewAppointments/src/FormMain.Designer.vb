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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAppointmentShadow = New System.Windows.Forms.CheckBox()
        Me.ButtonResetColors = New System.Windows.Forms.Button()
        Me.ComboBoxFillType = New System.Windows.Forms.ComboBox()
        Me.CheckBoxNoTaskBar = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBackColorToTransparent = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBackColorTransparent = New System.Windows.Forms.CheckBox()
        Me.ButtonTaskBarColorSelect = New System.Windows.Forms.Button()
        Me.PanelTaskBarColor = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonForeColorSelect = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelForeColor = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ButtonBackColorToSelect = New System.Windows.Forms.Button()
        Me.PanelBackColorTo = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonBackColorSelect = New System.Windows.Forms.Button()
        Me.PanelBackColor = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxLocationText = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAppTime = New System.Windows.Forms.CheckBox()
        Me.CheckBoxTaskInfo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLocationInfo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxContactInfo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMergeInfo = New System.Windows.Forms.CheckBox()
        Me.ButtonInfoFont = New System.Windows.Forms.Button()
        Me.ButtonMainFont = New System.Windows.Forms.Button()
        Me.ButtonResetFonts = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonVerticalIcons = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHorizontalIcons = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView()
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.RadioButtonRightSelectOff = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightSelectOn = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.CheckBoxAppointmentShadow)
        Me.GroupBox4.Controls.Add(Me.ButtonResetColors)
        Me.GroupBox4.Controls.Add(Me.ComboBoxFillType)
        Me.GroupBox4.Controls.Add(Me.CheckBoxNoTaskBar)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBackColorToTransparent)
        Me.GroupBox4.Controls.Add(Me.CheckBoxBackColorTransparent)
        Me.GroupBox4.Controls.Add(Me.ButtonTaskBarColorSelect)
        Me.GroupBox4.Controls.Add(Me.PanelTaskBarColor)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.ButtonForeColorSelect)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.PanelForeColor)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.ButtonBackColorToSelect)
        Me.GroupBox4.Controls.Add(Me.PanelBackColorTo)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.ButtonBackColorSelect)
        Me.GroupBox4.Controls.Add(Me.PanelBackColor)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(688, 120)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(397, 228)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Appointment Colors"
        '
        'CheckBoxAppointmentShadow
        '
        Me.CheckBoxAppointmentShadow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAppointmentShadow.AutoSize = True
        Me.CheckBoxAppointmentShadow.Checked = True
        Me.CheckBoxAppointmentShadow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAppointmentShadow.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAppointmentShadow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxAppointmentShadow.Location = New System.Drawing.Point(195, 197)
        Me.CheckBoxAppointmentShadow.Name = "CheckBoxAppointmentShadow"
        Me.CheckBoxAppointmentShadow.Size = New System.Drawing.Size(148, 21)
        Me.CheckBoxAppointmentShadow.TabIndex = 9
        Me.CheckBoxAppointmentShadow.Text = "Appointment Shadow"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAppointmentShadow, "Show/Hide the appointment shadow for all appointments in the control.")
        Me.CheckBoxAppointmentShadow.UseVisualStyleBackColor = True
        '
        'ButtonResetColors
        '
        Me.ButtonResetColors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetColors.AutoSize = True
        Me.ButtonResetColors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResetColors.Location = New System.Drawing.Point(9, 192)
        Me.ButtonResetColors.Name = "ButtonResetColors"
        Me.ButtonResetColors.Size = New System.Drawing.Size(97, 30)
        Me.ButtonResetColors.TabIndex = 8
        Me.ButtonResetColors.Text = "Reset Colors"
        Me.ToolTip1.SetToolTip(Me.ButtonResetColors, "Reset the colors for the first appointment back to their original states.")
        '
        'ComboBoxFillType
        '
        Me.ComboBoxFillType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxFillType.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxFillType.Location = New System.Drawing.Point(103, 166)
        Me.ComboBoxFillType.Name = "ComboBoxFillType"
        Me.ComboBoxFillType.Size = New System.Drawing.Size(283, 23)
        Me.ComboBoxFillType.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBoxFillType, "Change the Fill Type for the first appointment.")
        '
        'CheckBoxNoTaskBar
        '
        Me.CheckBoxNoTaskBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxNoTaskBar.AutoSize = True
        Me.CheckBoxNoTaskBar.Enabled = False
        Me.CheckBoxNoTaskBar.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CheckBoxNoTaskBar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxNoTaskBar.Location = New System.Drawing.Point(217, 141)
        Me.CheckBoxNoTaskBar.Name = "CheckBoxNoTaskBar"
        Me.CheckBoxNoTaskBar.Size = New System.Drawing.Size(93, 21)
        Me.CheckBoxNoTaskBar.TabIndex = 6
        Me.CheckBoxNoTaskBar.Text = "No Task Bar"
        Me.ToolTip1.SetToolTip(Me.CheckBoxNoTaskBar, "Turn the task bar off in the first appointment.")
        Me.CheckBoxNoTaskBar.UseVisualStyleBackColor = True
        '
        'CheckBoxBackColorToTransparent
        '
        Me.CheckBoxBackColorToTransparent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBackColorToTransparent.AutoSize = True
        Me.CheckBoxBackColorToTransparent.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CheckBoxBackColorToTransparent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxBackColorToTransparent.Location = New System.Drawing.Point(217, 86)
        Me.CheckBoxBackColorToTransparent.Name = "CheckBoxBackColorToTransparent"
        Me.CheckBoxBackColorToTransparent.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxBackColorToTransparent.TabIndex = 3
        Me.CheckBoxBackColorToTransparent.Text = "Transparent"
        Me.CheckBoxBackColorToTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxBackColorTransparent
        '
        Me.CheckBoxBackColorTransparent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBackColorTransparent.AutoSize = True
        Me.CheckBoxBackColorTransparent.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.CheckBoxBackColorTransparent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxBackColorTransparent.Location = New System.Drawing.Point(217, 58)
        Me.CheckBoxBackColorTransparent.Name = "CheckBoxBackColorTransparent"
        Me.CheckBoxBackColorTransparent.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxBackColorTransparent.TabIndex = 1
        Me.CheckBoxBackColorTransparent.Text = "Transparent"
        Me.CheckBoxBackColorTransparent.UseVisualStyleBackColor = True
        '
        'ButtonTaskBarColorSelect
        '
        Me.ButtonTaskBarColorSelect.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonTaskBarColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTaskBarColorSelect.Location = New System.Drawing.Point(160, 137)
        Me.ButtonTaskBarColorSelect.Name = "ButtonTaskBarColorSelect"
        Me.ButtonTaskBarColorSelect.Size = New System.Drawing.Size(39, 25)
        Me.ButtonTaskBarColorSelect.TabIndex = 5
        Me.ButtonTaskBarColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonTaskBarColorSelect, "Change the Task Bar Color on the first appointment.")
        '
        'PanelTaskBarColor
        '
        Me.PanelTaskBarColor.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PanelTaskBarColor.BackColor = System.Drawing.Color.Transparent
        Me.PanelTaskBarColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTaskBarColor.Location = New System.Drawing.Point(103, 136)
        Me.PanelTaskBarColor.Name = "PanelTaskBarColor"
        Me.PanelTaskBarColor.Size = New System.Drawing.Size(39, 25)
        Me.PanelTaskBarColor.TabIndex = 45
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 17)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Task Bar Color:"
        '
        'ButtonForeColorSelect
        '
        Me.ButtonForeColorSelect.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForeColorSelect.Location = New System.Drawing.Point(160, 110)
        Me.ButtonForeColorSelect.Name = "ButtonForeColorSelect"
        Me.ButtonForeColorSelect.Size = New System.Drawing.Size(39, 25)
        Me.ButtonForeColorSelect.TabIndex = 4
        Me.ButtonForeColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonForeColorSelect, "Change the Fore Color (font color) on the first appointment.")
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(6, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Fill Type:"
        '
        'PanelForeColor
        '
        Me.PanelForeColor.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PanelForeColor.BackColor = System.Drawing.SystemColors.ControlText
        Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelForeColor.Location = New System.Drawing.Point(103, 109)
        Me.PanelForeColor.Name = "PanelForeColor"
        Me.PanelForeColor.Size = New System.Drawing.Size(39, 25)
        Me.PanelForeColor.TabIndex = 40
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Fore Color:"
        '
        'ButtonBackColorToSelect
        '
        Me.ButtonBackColorToSelect.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(160, 82)
        Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
        Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(39, 25)
        Me.ButtonBackColorToSelect.TabIndex = 2
        Me.ButtonBackColorToSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorToSelect, "Change the Back Color To (gradient fill ""To"" color) on the first appointment.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE: Not used when Fill Type is set to Solid.")
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(103, 81)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(39, 25)
        Me.PanelBackColorTo.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 17)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Back Color To:"
        '
        'ButtonBackColorSelect
        '
        Me.ButtonBackColorSelect.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorSelect.Location = New System.Drawing.Point(160, 54)
        Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
        Me.ButtonBackColorSelect.Size = New System.Drawing.Size(39, 25)
        Me.ButtonBackColorSelect.TabIndex = 0
        Me.ButtonBackColorSelect.Tag = ""
        Me.ButtonBackColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorSelect, "Change the Back Color (gradient fill ""From"" color) on the first appointment.")
        '
        'PanelBackColor
        '
        Me.PanelBackColor.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PanelBackColor.BackColor = System.Drawing.Color.White
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.Location = New System.Drawing.Point(103, 53)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(39, 25)
        Me.PanelBackColor.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Back Color:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 40)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Appointment colors can be set as default for all appointments or customized unique" & _
            "ly for any individual appointment.  "
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Trebuchet MS", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(350, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(724, 96)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Appointment Formatting"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(708, 60)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = CType(resources.GetObject("pictureBoxLogo.Image"), System.Drawing.Image)
        Me.pictureBoxLogo.Location = New System.Drawing.Point(13, 20)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(329, 83)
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
        Me.ButtonExit.Location = New System.Drawing.Point(1003, 711)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
        Me.ButtonExit.TabIndex = 6
        Me.ButtonExit.Text = "Close"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.CheckBoxLocationText)
        Me.GroupBox2.Controls.Add(Me.CheckBoxAppTime)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTaskInfo)
        Me.GroupBox2.Controls.Add(Me.CheckBoxLocationInfo)
        Me.GroupBox2.Controls.Add(Me.CheckBoxContactInfo)
        Me.GroupBox2.Controls.Add(Me.CheckBoxMergeInfo)
        Me.GroupBox2.Controls.Add(Me.ButtonInfoFont)
        Me.GroupBox2.Controls.Add(Me.ButtonMainFont)
        Me.GroupBox2.Controls.Add(Me.ButtonResetFonts)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(688, 350)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(397, 203)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Appointment Text Contents"
        '
        'CheckBoxLocationText
        '
        Me.CheckBoxLocationText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLocationText.AutoSize = True
        Me.CheckBoxLocationText.Checked = True
        Me.CheckBoxLocationText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLocationText.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLocationText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxLocationText.Location = New System.Drawing.Point(12, 145)
        Me.CheckBoxLocationText.Name = "CheckBoxLocationText"
        Me.CheckBoxLocationText.Size = New System.Drawing.Size(102, 21)
        Me.CheckBoxLocationText.TabIndex = 4
        Me.CheckBoxLocationText.Text = "Location Text"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLocationText, "Show/Hide the Location Text for the first appointment.")
        '
        'CheckBoxAppTime
        '
        Me.CheckBoxAppTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxAppTime.AutoSize = True
        Me.CheckBoxAppTime.Checked = True
        Me.CheckBoxAppTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAppTime.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAppTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxAppTime.Location = New System.Drawing.Point(176, 121)
        Me.CheckBoxAppTime.Name = "CheckBoxAppTime"
        Me.CheckBoxAppTime.Size = New System.Drawing.Size(132, 21)
        Me.CheckBoxAppTime.TabIndex = 3
        Me.CheckBoxAppTime.Text = "Appointment Time"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAppTime, "Show/Hide the Time for all appointments.")
        '
        'CheckBoxTaskInfo
        '
        Me.CheckBoxTaskInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTaskInfo.AutoSize = True
        Me.CheckBoxTaskInfo.Checked = True
        Me.CheckBoxTaskInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxTaskInfo.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTaskInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTaskInfo.Location = New System.Drawing.Point(176, 97)
        Me.CheckBoxTaskInfo.Name = "CheckBoxTaskInfo"
        Me.CheckBoxTaskInfo.Size = New System.Drawing.Size(76, 21)
        Me.CheckBoxTaskInfo.TabIndex = 1
        Me.CheckBoxTaskInfo.Text = "Task Info"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTaskInfo, "Show/Hide the Task Information for all appointments.")
        '
        'CheckBoxLocationInfo
        '
        Me.CheckBoxLocationInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxLocationInfo.AutoSize = True
        Me.CheckBoxLocationInfo.Checked = True
        Me.CheckBoxLocationInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLocationInfo.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxLocationInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxLocationInfo.Location = New System.Drawing.Point(12, 121)
        Me.CheckBoxLocationInfo.Name = "CheckBoxLocationInfo"
        Me.CheckBoxLocationInfo.Size = New System.Drawing.Size(100, 21)
        Me.CheckBoxLocationInfo.TabIndex = 2
        Me.CheckBoxLocationInfo.Text = "Location Info"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLocationInfo, "Show/Hide the Location Information for all appointments.")
        '
        'CheckBoxContactInfo
        '
        Me.CheckBoxContactInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxContactInfo.AutoSize = True
        Me.CheckBoxContactInfo.Checked = True
        Me.CheckBoxContactInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxContactInfo.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxContactInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxContactInfo.Location = New System.Drawing.Point(12, 97)
        Me.CheckBoxContactInfo.Name = "CheckBoxContactInfo"
        Me.CheckBoxContactInfo.Size = New System.Drawing.Size(96, 21)
        Me.CheckBoxContactInfo.TabIndex = 0
        Me.CheckBoxContactInfo.Text = "Contact Info"
        Me.ToolTip1.SetToolTip(Me.CheckBoxContactInfo, "Show/Hide the Contact Information for all appointments.")
        '
        'CheckBoxMergeInfo
        '
        Me.CheckBoxMergeInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxMergeInfo.AutoSize = True
        Me.CheckBoxMergeInfo.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMergeInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxMergeInfo.Location = New System.Drawing.Point(176, 145)
        Me.CheckBoxMergeInfo.Name = "CheckBoxMergeInfo"
        Me.CheckBoxMergeInfo.Size = New System.Drawing.Size(116, 21)
        Me.CheckBoxMergeInfo.TabIndex = 5
        Me.CheckBoxMergeInfo.Text = "Merge Info Line"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMergeInfo, "Separate/Merge the Information line with the appointment Text for all appointment" & _
                "s.")
        '
        'ButtonInfoFont
        '
        Me.ButtonInfoFont.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ButtonInfoFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonInfoFont.Location = New System.Drawing.Point(160, 168)
        Me.ButtonInfoFont.Name = "ButtonInfoFont"
        Me.ButtonInfoFont.Size = New System.Drawing.Size(93, 30)
        Me.ButtonInfoFont.TabIndex = 7
        Me.ButtonInfoFont.Text = "Info Font"
        Me.ToolTip1.SetToolTip(Me.ButtonInfoFont, "Change the font for the information line text in the first appointment.")
        '
        'ButtonMainFont
        '
        Me.ButtonMainFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonMainFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMainFont.Location = New System.Drawing.Point(12, 168)
        Me.ButtonMainFont.Name = "ButtonMainFont"
        Me.ButtonMainFont.Size = New System.Drawing.Size(93, 30)
        Me.ButtonMainFont.TabIndex = 6
        Me.ButtonMainFont.Text = "Main Font"
        Me.ToolTip1.SetToolTip(Me.ButtonMainFont, "Change the font for the main appointment text in the first appointment.")
        '
        'ButtonResetFonts
        '
        Me.ButtonResetFonts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetFonts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResetFonts.Location = New System.Drawing.Point(293, 168)
        Me.ButtonResetFonts.Name = "ButtonResetFonts"
        Me.ButtonResetFonts.Size = New System.Drawing.Size(93, 30)
        Me.ButtonResetFonts.TabIndex = 8
        Me.ButtonResetFonts.Text = "Reset Fonts"
        Me.ToolTip1.SetToolTip(Me.ButtonResetFonts, "Reset the main appointment text and information line text fonts in the first appo" & _
                "intment.")
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(384, 72)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.RadioButtonVerticalIcons)
        Me.GroupBox1.Controls.Add(Me.RadioButtonHorizontalIcons)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(688, 559)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 62)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Appointment Icon Orientation"
        '
        'RadioButtonVerticalIcons
        '
        Me.RadioButtonVerticalIcons.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonVerticalIcons.AutoSize = True
        Me.RadioButtonVerticalIcons.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonVerticalIcons.Location = New System.Drawing.Point(314, 35)
        Me.RadioButtonVerticalIcons.Name = "RadioButtonVerticalIcons"
        Me.RadioButtonVerticalIcons.Size = New System.Drawing.Size(72, 22)
        Me.RadioButtonVerticalIcons.TabIndex = 1
        Me.RadioButtonVerticalIcons.Text = "Vertical"
        Me.ToolTip1.SetToolTip(Me.RadioButtonVerticalIcons, "Display the icons vertically down the left of the appointments.")
        '
        'RadioButtonHorizontalIcons
        '
        Me.RadioButtonHorizontalIcons.AutoSize = True
        Me.RadioButtonHorizontalIcons.Checked = True
        Me.RadioButtonHorizontalIcons.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonHorizontalIcons.Location = New System.Drawing.Point(206, 35)
        Me.RadioButtonHorizontalIcons.Name = "RadioButtonHorizontalIcons"
        Me.RadioButtonHorizontalIcons.Size = New System.Drawing.Size(90, 22)
        Me.RadioButtonHorizontalIcons.TabIndex = 0
        Me.RadioButtonHorizontalIcons.TabStop = True
        Me.RadioButtonHorizontalIcons.Text = "Horizontal"
        Me.ToolTip1.SetToolTip(Me.RadioButtonHorizontalIcons, "Display the icons horizontally in the first line of the appointments.")
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(9, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(377, 40)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Click the appropriate option below to change the orientation of the icons in the a" & _
            "ppointments."
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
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
        Me.PropertyGrid1.Location = New System.Drawing.Point(688, 129)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(395, 571)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 38
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.BelowLine
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.AppointmentFillType = Dbi.enumFillType.Vertical
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.White
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Right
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
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.BorderScreen3D
        Me.DbiDayView1.HeaderFillType = Dbi.enumFillType.VerticalEdge
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderHeight = 19
        Me.DbiDayView1.HeightOffset = -1
        Me.DbiDayView1.HotTrack = True
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(16, 131)
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.ZeroPadded
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Border
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(666, 611)
        Me.DbiDayView1.TabIndex = 25
        Me.DbiDayView1.TabStop = False
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.BorderFlat
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.BorderFlat
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.BackColor
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.VerticalEdge
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(13, 107)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 4
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(750, 714)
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
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(246, 107)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 5
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'RadioButtonRightSelectOff
        '
        Me.RadioButtonRightSelectOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioButtonRightSelectOff.AutoSize = True
        Me.RadioButtonRightSelectOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonRightSelectOff.Location = New System.Drawing.Point(127, 52)
        Me.RadioButtonRightSelectOff.Name = "RadioButtonRightSelectOff"
        Me.RadioButtonRightSelectOff.Size = New System.Drawing.Size(45, 22)
        Me.RadioButtonRightSelectOff.TabIndex = 1
        Me.RadioButtonRightSelectOff.Text = "Off"
        Me.ToolTip1.SetToolTip(Me.RadioButtonRightSelectOff, "Prevent the user from selecting time with the right mouse button.")
        '
        'RadioButtonRightSelectOn
        '
        Me.RadioButtonRightSelectOn.AutoSize = True
        Me.RadioButtonRightSelectOn.Checked = True
        Me.RadioButtonRightSelectOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonRightSelectOn.Location = New System.Drawing.Point(82, 52)
        Me.RadioButtonRightSelectOn.Name = "RadioButtonRightSelectOn"
        Me.RadioButtonRightSelectOn.Size = New System.Drawing.Size(44, 22)
        Me.RadioButtonRightSelectOn.TabIndex = 0
        Me.RadioButtonRightSelectOn.TabStop = True
        Me.RadioButtonRightSelectOn.Text = "On"
        Me.ToolTip1.SetToolTip(Me.RadioButtonRightSelectOn, "Allw the user to select time with the right mouse button.")
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.RadioButtonRightSelectOff)
        Me.GroupBox5.Controls.Add(Me.RadioButtonRightSelectOn)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(688, 627)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(395, 82)
        Me.GroupBox5.TabIndex = 57
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select Time on Right Click"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(9, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(377, 53)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "The Select Time on Right Click option allows the user to use the right mouse butt" & _
            "on to select a time range in the body of the control."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(117, 39)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 49)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 746)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1108, 785)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Appointment Formatting Demo"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonResetColors As System.Windows.Forms.Button
    Friend WithEvents ComboBoxFillType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxNoTaskBar As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBackColorToTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBackColorTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonTaskBarColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelTaskBarColor As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButtonForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorToSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents pictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxLocationText As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAppTime As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTaskInfo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLocationInfo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxContactInfo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMergeInfo As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonInfoFont As System.Windows.Forms.Button
    Friend WithEvents ButtonMainFont As System.Windows.Forms.Button
    Friend WithEvents ButtonResetFonts As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonVerticalIcons As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHorizontalIcons As System.Windows.Forms.RadioButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents DbiDayView1 As Dbi.WinControl.DayView.dbiDayView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckBoxAppointmentShadow As System.Windows.Forms.CheckBox
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents LinkLabelSCNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowdbiDayViewProperties As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonRightSelectOff As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRightSelectOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
