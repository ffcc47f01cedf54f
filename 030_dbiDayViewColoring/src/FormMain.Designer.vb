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
        Me.ButtonResetPrimeColors = New System.Windows.Forms.Button
        Me.CheckBoxTransparentNonPrimeTimeColor = New System.Windows.Forms.CheckBox
        Me.ButtonChangeNonPrimeTimeColor = New System.Windows.Forms.Button
        Me.PanelNonPrimeTimeColor = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBoxTransparentPrimeTimeColor = New System.Windows.Forms.CheckBox
        Me.ButtonChangePrimeTimeColor = New System.Windows.Forms.Button
        Me.PanelPrimeTimeColor = New System.Windows.Forms.Panel
        Me.LabelItem = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.pictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabelSCNETWebsite = New System.Windows.Forms.LinkLabel
        Me.LinkLabelShowdbiDayViewProperties = New System.Windows.Forms.LinkLabel
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel
        Me.CheckBoxTransparentAllDayBackColorTo = New System.Windows.Forms.CheckBox
        Me.ButtonChangeAllDayBackColorTo = New System.Windows.Forms.Button
        Me.ComboBoxAllDayFillType = New System.Windows.Forms.ComboBox
        Me.CheckBoxTransparentAllDayBackColor = New System.Windows.Forms.CheckBox
        Me.ButtonChangeAllDayBackColor = New System.Windows.Forms.Button
        Me.ButtonResetAllDayColoring = New System.Windows.Forms.Button
        Me.ButtonClearCustomAreas = New System.Windows.Forms.Button
        Me.ComboBoxCustomAreaScope = New System.Windows.Forms.ComboBox
        Me.ButtonSelectCustomAreaColorFrom = New System.Windows.Forms.Button
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.DbiDayView1 = New Dbi.WinControl.DayView.dbiDayView
        Me.ButtonAddCustomArea = New System.Windows.Forms.Button
        Me.ComboBoxCustomAreaFillType = New System.Windows.Forms.ComboBox
        Me.ButtonSelectCustomAreaColorTo = New System.Windows.Forms.Button
        Me.DateTimePickerCustomAreaToTime = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerCustomAreaFromTime = New System.Windows.Forms.DateTimePicker
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PanelAllDayBackColorTo = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelAllDayBackColor = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PanelCustomAreaColorTo = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelCustomAreaColorFrom = New System.Windows.Forms.Panel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.ButtonResetPrimeColors)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxTransparentNonPrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.ButtonChangeNonPrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.PanelNonPrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.Label2)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxTransparentPrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.ButtonChangePrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.PanelPrimeTimeColor)
        Me.GroupBoxOne.Controls.Add(Me.LabelItem)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(752, 93)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(322, 164)
        Me.GroupBoxOne.TabIndex = 1
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Prime/Non-Prime Time Colors"
        '
        'ButtonResetPrimeColors
        '
        Me.ButtonResetPrimeColors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetPrimeColors.AutoSize = True
        Me.ButtonResetPrimeColors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResetPrimeColors.Location = New System.Drawing.Point(8, 128)
        Me.ButtonResetPrimeColors.Name = "ButtonResetPrimeColors"
        Me.ButtonResetPrimeColors.Size = New System.Drawing.Size(131, 30)
        Me.ButtonResetPrimeColors.TabIndex = 5
        Me.ButtonResetPrimeColors.Text = "Reset Colors"
        Me.ToolTip1.SetToolTip(Me.ButtonResetPrimeColors, "Reset the Prime Time and Non-Prime Time colors  back to their original states.")
        '
        'CheckBoxTransparentNonPrimeTimeColor
        '
        Me.CheckBoxTransparentNonPrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTransparentNonPrimeTimeColor.AutoSize = True
        Me.CheckBoxTransparentNonPrimeTimeColor.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTransparentNonPrimeTimeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTransparentNonPrimeTimeColor.Location = New System.Drawing.Point(222, 95)
        Me.CheckBoxTransparentNonPrimeTimeColor.Name = "CheckBoxTransparentNonPrimeTimeColor"
        Me.CheckBoxTransparentNonPrimeTimeColor.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxTransparentNonPrimeTimeColor.TabIndex = 4
        Me.CheckBoxTransparentNonPrimeTimeColor.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTransparentNonPrimeTimeColor, "Set the Non-Prime Time area in the dbiDayView control to be transparent.  NOTE: T" & _
                "he background color of the form is white so this will appear to be set to white.")
        Me.CheckBoxTransparentNonPrimeTimeColor.UseVisualStyleBackColor = True
        '
        'ButtonChangeNonPrimeTimeColor
        '
        Me.ButtonChangeNonPrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangeNonPrimeTimeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangeNonPrimeTimeColor.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChangeNonPrimeTimeColor.Location = New System.Drawing.Point(189, 98)
        Me.ButtonChangeNonPrimeTimeColor.Name = "ButtonChangeNonPrimeTimeColor"
        Me.ButtonChangeNonPrimeTimeColor.Size = New System.Drawing.Size(30, 24)
        Me.ButtonChangeNonPrimeTimeColor.TabIndex = 3
        Me.ButtonChangeNonPrimeTimeColor.Tag = ""
        Me.ButtonChangeNonPrimeTimeColor.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonChangeNonPrimeTimeColor, "Select a color for the Non-Prime Time area in the dbiDayView control.")
        '
        'PanelNonPrimeTimeColor
        '
        Me.PanelNonPrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelNonPrimeTimeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelNonPrimeTimeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelNonPrimeTimeColor.Location = New System.Drawing.Point(146, 98)
        Me.PanelNonPrimeTimeColor.Name = "PanelNonPrimeTimeColor"
        Me.PanelNonPrimeTimeColor.Size = New System.Drawing.Size(40, 24)
        Me.PanelNonPrimeTimeColor.TabIndex = 56
        Me.PanelNonPrimeTimeColor.Tag = ""
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 17)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Non-Prime Time Color:"
        '
        'CheckBoxTransparentPrimeTimeColor
        '
        Me.CheckBoxTransparentPrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTransparentPrimeTimeColor.AutoSize = True
        Me.CheckBoxTransparentPrimeTimeColor.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTransparentPrimeTimeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTransparentPrimeTimeColor.Location = New System.Drawing.Point(222, 70)
        Me.CheckBoxTransparentPrimeTimeColor.Name = "CheckBoxTransparentPrimeTimeColor"
        Me.CheckBoxTransparentPrimeTimeColor.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxTransparentPrimeTimeColor.TabIndex = 2
        Me.CheckBoxTransparentPrimeTimeColor.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTransparentPrimeTimeColor, "Set the Prime Time area in the dbiDayView control to be transparent.  NOTE: The b" & _
                "ackground color of the form is white so this will appear to be set to white.")
        Me.CheckBoxTransparentPrimeTimeColor.UseVisualStyleBackColor = True
        '
        'ButtonChangePrimeTimeColor
        '
        Me.ButtonChangePrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangePrimeTimeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangePrimeTimeColor.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChangePrimeTimeColor.Location = New System.Drawing.Point(189, 73)
        Me.ButtonChangePrimeTimeColor.Name = "ButtonChangePrimeTimeColor"
        Me.ButtonChangePrimeTimeColor.Size = New System.Drawing.Size(30, 24)
        Me.ButtonChangePrimeTimeColor.TabIndex = 1
        Me.ButtonChangePrimeTimeColor.Tag = ""
        Me.ButtonChangePrimeTimeColor.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonChangePrimeTimeColor, "Select a color for the Prime Time area in the dbiDayView control.")
        '
        'PanelPrimeTimeColor
        '
        Me.PanelPrimeTimeColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPrimeTimeColor.BackColor = System.Drawing.Color.White
        Me.PanelPrimeTimeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelPrimeTimeColor.Location = New System.Drawing.Point(146, 73)
        Me.PanelPrimeTimeColor.Name = "PanelPrimeTimeColor"
        Me.PanelPrimeTimeColor.Size = New System.Drawing.Size(40, 24)
        Me.PanelPrimeTimeColor.TabIndex = 34
        Me.PanelPrimeTimeColor.Tag = ""
        '
        'LabelItem
        '
        Me.LabelItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelItem.AutoSize = True
        Me.LabelItem.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelItem.Location = New System.Drawing.Point(10, 72)
        Me.LabelItem.Name = "LabelItem"
        Me.LabelItem.Size = New System.Drawing.Size(108, 17)
        Me.LabelItem.TabIndex = 33
        Me.LabelItem.Text = "Prime Time Color:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 54)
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
        Me.GroupBox3.Location = New System.Drawing.Point(342, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(730, 88)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDayView Coloring"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(714, 64)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureBoxLogo
        '
        Me.pictureBoxLogo.Image = My.Resources.Resources.SCNetLogo
        Me.pictureBoxLogo.Location = New System.Drawing.Point(13, 10)
        Me.pictureBoxLogo.Name = "pictureBoxLogo"
        Me.pictureBoxLogo.Size = New System.Drawing.Size(325, 83)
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
        Me.ButtonExit.Location = New System.Drawing.Point(1003, 698)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(80, 30)
        Me.ButtonExit.TabIndex = 23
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
        'LinkLabelSCNETWebsite
        '
        Me.LinkLabelSCNETWebsite.AutoSize = True
        Me.LinkLabelSCNETWebsite.Location = New System.Drawing.Point(13, 96)
        Me.LinkLabelSCNETWebsite.Name = "LinkLabelSCNETWebsite"
        Me.LinkLabelSCNETWebsite.Size = New System.Drawing.Size(202, 18)
        Me.LinkLabelSCNETWebsite.TabIndex = 21
        Me.LinkLabelSCNETWebsite.TabStop = True
        Me.LinkLabelSCNETWebsite.Text = "Studio Control for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelSCNETWebsite, "http://www.vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowdbiDayViewProperties
        '
        Me.LinkLabelShowdbiDayViewProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowdbiDayViewProperties.AutoSize = True
        Me.LinkLabelShowdbiDayViewProperties.Location = New System.Drawing.Point(749, 701)
        Me.LinkLabelShowdbiDayViewProperties.Name = "LinkLabelShowdbiDayViewProperties"
        Me.LinkLabelShowdbiDayViewProperties.Size = New System.Drawing.Size(238, 18)
        Me.LinkLabelShowdbiDayViewProperties.TabIndex = 20
        Me.LinkLabelShowdbiDayViewProperties.TabStop = True
        Me.LinkLabelShowdbiDayViewProperties.Text = "Show dbiDayView Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowdbiDayViewProperties, "View/Hide the property grid for the dbiDayView control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(235, 96)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 22
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to Vendor Support")
        '
        'CheckBoxTransparentAllDayBackColorTo
        '
        Me.CheckBoxTransparentAllDayBackColorTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTransparentAllDayBackColorTo.AutoSize = True
        Me.CheckBoxTransparentAllDayBackColorTo.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTransparentAllDayBackColorTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTransparentAllDayBackColorTo.Location = New System.Drawing.Point(219, 105)
        Me.CheckBoxTransparentAllDayBackColorTo.Name = "CheckBoxTransparentAllDayBackColorTo"
        Me.CheckBoxTransparentAllDayBackColorTo.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxTransparentAllDayBackColorTo.TabIndex = 9
        Me.CheckBoxTransparentAllDayBackColorTo.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTransparentAllDayBackColorTo, "Set the All Day area BackColorTo (used for gradient fills) in the dbiDayView cont" & _
                "rol to be transparent.  NOTE: The background color of the form is white so this " & _
                "will appear to be set to white.")
        Me.CheckBoxTransparentAllDayBackColorTo.UseVisualStyleBackColor = True
        '
        'ButtonChangeAllDayBackColorTo
        '
        Me.ButtonChangeAllDayBackColorTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangeAllDayBackColorTo.Location = New System.Drawing.Point(167, 103)
        Me.ButtonChangeAllDayBackColorTo.Name = "ButtonChangeAllDayBackColorTo"
        Me.ButtonChangeAllDayBackColorTo.Size = New System.Drawing.Size(30, 24)
        Me.ButtonChangeAllDayBackColorTo.TabIndex = 8
        Me.ButtonChangeAllDayBackColorTo.Tag = ""
        Me.ButtonChangeAllDayBackColorTo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonChangeAllDayBackColorTo, "Select a Back Color To (used for gradient fills) for the All Day area in the dbiD" & _
                "ayView control.  NOTE: If the Fill Type is set to solid only the Back Color valu" & _
                "e is used to color the All Day area.")
        '
        'ComboBoxAllDayFillType
        '
        Me.ComboBoxAllDayFillType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxAllDayFillType.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxAllDayFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxAllDayFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxAllDayFillType.Location = New System.Drawing.Point(108, 131)
        Me.ComboBoxAllDayFillType.Name = "ComboBoxAllDayFillType"
        Me.ComboBoxAllDayFillType.Size = New System.Drawing.Size(200, 23)
        Me.ComboBoxAllDayFillType.TabIndex = 10
        Me.ComboBoxAllDayFillType.Text = "Solid"
        Me.ToolTip1.SetToolTip(Me.ComboBoxAllDayFillType, "Change the Fill Type for the for the All Day area of the dbiDayView control.")
        '
        'CheckBoxTransparentAllDayBackColor
        '
        Me.CheckBoxTransparentAllDayBackColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxTransparentAllDayBackColor.AutoSize = True
        Me.CheckBoxTransparentAllDayBackColor.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTransparentAllDayBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxTransparentAllDayBackColor.Location = New System.Drawing.Point(219, 76)
        Me.CheckBoxTransparentAllDayBackColor.Name = "CheckBoxTransparentAllDayBackColor"
        Me.CheckBoxTransparentAllDayBackColor.Size = New System.Drawing.Size(95, 21)
        Me.CheckBoxTransparentAllDayBackColor.TabIndex = 7
        Me.CheckBoxTransparentAllDayBackColor.Text = "Transparent"
        Me.ToolTip1.SetToolTip(Me.CheckBoxTransparentAllDayBackColor, "Set the All Day area BackColor in the dbiDayView control to be transparent.  NOTE" & _
                ": The background color of the form is white so this will appear to be set to whi" & _
                "te.")
        Me.CheckBoxTransparentAllDayBackColor.UseVisualStyleBackColor = True
        '
        'ButtonChangeAllDayBackColor
        '
        Me.ButtonChangeAllDayBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChangeAllDayBackColor.Location = New System.Drawing.Point(167, 74)
        Me.ButtonChangeAllDayBackColor.Name = "ButtonChangeAllDayBackColor"
        Me.ButtonChangeAllDayBackColor.Size = New System.Drawing.Size(30, 24)
        Me.ButtonChangeAllDayBackColor.TabIndex = 6
        Me.ButtonChangeAllDayBackColor.Tag = ""
        Me.ButtonChangeAllDayBackColor.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonChangeAllDayBackColor, "Select a back color for the All Day area in the dbiDayView control.  NOTE: If the" & _
                " Fill Type is set to solid only the Back Color value is used to color the All Da" & _
                "y area.")
        '
        'ButtonResetAllDayColoring
        '
        Me.ButtonResetAllDayColoring.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonResetAllDayColoring.AutoSize = True
        Me.ButtonResetAllDayColoring.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonResetAllDayColoring.Location = New System.Drawing.Point(9, 157)
        Me.ButtonResetAllDayColoring.Name = "ButtonResetAllDayColoring"
        Me.ButtonResetAllDayColoring.Size = New System.Drawing.Size(131, 30)
        Me.ButtonResetAllDayColoring.TabIndex = 11
        Me.ButtonResetAllDayColoring.Text = "Reset Colors"
        Me.ToolTip1.SetToolTip(Me.ButtonResetAllDayColoring, "Reset the All Day area colors and fill type back to their original states.")
        '
        'ButtonClearCustomAreas
        '
        Me.ButtonClearCustomAreas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonClearCustomAreas.AutoSize = True
        Me.ButtonClearCustomAreas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearCustomAreas.Location = New System.Drawing.Point(170, 192)
        Me.ButtonClearCustomAreas.Name = "ButtonClearCustomAreas"
        Me.ButtonClearCustomAreas.Size = New System.Drawing.Size(140, 30)
        Me.ButtonClearCustomAreas.TabIndex = 19
        Me.ButtonClearCustomAreas.Text = "Clear Custom Areas"
        Me.ToolTip1.SetToolTip(Me.ButtonClearCustomAreas, "Clear the dbiDayView's CustomAreas Collection.")
        '
        'ComboBoxCustomAreaScope
        '
        Me.ComboBoxCustomAreaScope.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxCustomAreaScope.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCustomAreaScope.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxCustomAreaScope.Items.AddRange(New Object() {"All"})
        Me.ComboBoxCustomAreaScope.Location = New System.Drawing.Point(85, 165)
        Me.ComboBoxCustomAreaScope.Name = "ComboBoxCustomAreaScope"
        Me.ComboBoxCustomAreaScope.Size = New System.Drawing.Size(225, 23)
        Me.ComboBoxCustomAreaScope.TabIndex = 17
        Me.ComboBoxCustomAreaScope.Text = "All"
        Me.ToolTip1.SetToolTip(Me.ComboBoxCustomAreaScope, resources.GetString("ComboBoxCustomAreaScope.ToolTip"))
        '
        'ButtonSelectCustomAreaColorFrom
        '
        Me.ButtonSelectCustomAreaColorFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectCustomAreaColorFrom.Location = New System.Drawing.Point(142, 85)
        Me.ButtonSelectCustomAreaColorFrom.Name = "ButtonSelectCustomAreaColorFrom"
        Me.ButtonSelectCustomAreaColorFrom.Size = New System.Drawing.Size(30, 24)
        Me.ButtonSelectCustomAreaColorFrom.TabIndex = 12
        Me.ButtonSelectCustomAreaColorFrom.Tag = ""
        Me.ButtonSelectCustomAreaColorFrom.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonSelectCustomAreaColorFrom, "Select a back color for the Custom Area in the dbiDayView control.  NOTE: If the " & _
                "Fill Type is set to solid only the Back Color value is used to color the Custom " & _
                "Area.")
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(752, 93)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDayView1
        Me.PropertyGrid1.Size = New System.Drawing.Size(330, 599)
        Me.PropertyGrid1.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'DbiDayView1
        '
        Me.DbiDayView1.AllDayBackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.AllDayHeight = 38
        Me.DbiDayView1.AmPmPosition = Dbi.WinControl.DayView.enumAmPmPosition.Right
        Me.DbiDayView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDayView1.AppointmentBackColorTo = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiDayView1.AppointmentBorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.AppointmentFillType = Dbi.enumFillType.Vertical
        Me.DbiDayView1.AppointmentShadow = True
        Me.DbiDayView1.ArrowBackColor = System.Drawing.Color.White
        Me.DbiDayView1.ArrowForeColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.DbiDayView1.ArrowPosition = Dbi.WinControl.DayView.enumArrowPosition.Right
        Me.DbiDayView1.ArrowType = Dbi.WinControl.DayView.enumArrowType.TimeJump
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
        Me.DbiDayView1.DisplayLocation = True
        Me.DbiDayView1.DisplayTask = True
        Me.DbiDayView1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.DbiDayView1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.DbiDayView1.HeaderBorderColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDayView1.HeaderBorderType = Dbi.enumBorderType.Left_Top_Right
        Me.DbiDayView1.HeaderFillType = Dbi.enumFillType.VerticalEdge
        Me.DbiDayView1.HeaderFont = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HeaderHeight = 19
        Me.DbiDayView1.HeightOffset = -1
        Me.DbiDayView1.HotTrack = True
        Me.DbiDayView1.HourFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.HourLineColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DbiDayView1.Location = New System.Drawing.Point(16, 117)
        Me.DbiDayView1.MergeInfoLine = True
        Me.DbiDayView1.MinuteFormat = Dbi.WinControl.DayView.enumMinuteFormat.FiveMinute
        Me.DbiDayView1.MinuteLineColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.DbiDayView1.MinuteLines = False
        Me.DbiDayView1.MonthNames = New String() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
        Me.DbiDayView1.Name = "DbiDayView1"
        Me.DbiDayView1.NonPrimeColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiDayView1.PrintFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.SelectedAppStyle = Dbi.WinControl.DayView.enumSelectedAppStyle.Style1
        Me.DbiDayView1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiDayView1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.SelectLineInTime = False
        Me.DbiDayView1.Size = New System.Drawing.Size(718, 613)
        Me.DbiDayView1.TabIndex = 0
        Me.DbiDayView1.TaskBarBorder = False
        Me.DbiDayView1.TaskBarColor = System.Drawing.Color.Empty
        Me.DbiDayView1.TimeBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TimeBorder = Dbi.enumBorderType.Top
        Me.DbiDayView1.TimeBorderStyle = Dbi.WinControl.DayView.enumTimeBorderStyle.style1
        Me.DbiDayView1.TimeBreakLine = True
        Me.DbiDayView1.TimeFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TimeForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDayView1.TimeIncrement = 30
        Me.DbiDayView1.TimeShowAll = False
        Me.DbiDayView1.TimeWidth = 52
        Me.DbiDayView1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDayView1.TitleBorder = Dbi.enumBorderType.Top
        Me.DbiDayView1.TitleFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDayView1.TodayBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.DbiDayView1.TodayBackColorTo = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.DbiDayView1.TodayDisplayStyle = Dbi.WinControl.DayView.enumTodayDisplayStyle.Style1
        Me.DbiDayView1.TodayFillType = Dbi.enumFillType.VerticalEdge
        Me.DbiDayView1.VertScrollValue = 12
        Me.DbiDayView1.ViewBackColor = System.Drawing.Color.Empty
        '
        'ButtonAddCustomArea
        '
        Me.ButtonAddCustomArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAddCustomArea.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAddCustomArea.Location = New System.Drawing.Point(8, 195)
        Me.ButtonAddCustomArea.Name = "ButtonAddCustomArea"
        Me.ButtonAddCustomArea.Size = New System.Drawing.Size(131, 27)
        Me.ButtonAddCustomArea.TabIndex = 18
        Me.ButtonAddCustomArea.Tag = ""
        Me.ButtonAddCustomArea.Text = "Add Custom Area"
        Me.ToolTip1.SetToolTip(Me.ButtonAddCustomArea, "Add the Custom Area to the dbiDayView's CustomAreas collection.")
        '
        'ComboBoxCustomAreaFillType
        '
        Me.ComboBoxCustomAreaFillType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxCustomAreaFillType.DropDownHeight = 105
        Me.ComboBoxCustomAreaFillType.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCustomAreaFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxCustomAreaFillType.IntegralHeight = False
        Me.ComboBoxCustomAreaFillType.ItemHeight = 15
        Me.ComboBoxCustomAreaFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxCustomAreaFillType.Location = New System.Drawing.Point(85, 112)
        Me.ComboBoxCustomAreaFillType.Name = "ComboBoxCustomAreaFillType"
        Me.ComboBoxCustomAreaFillType.Size = New System.Drawing.Size(225, 23)
        Me.ComboBoxCustomAreaFillType.TabIndex = 14
        Me.ComboBoxCustomAreaFillType.Text = "Solid"
        Me.ToolTip1.SetToolTip(Me.ComboBoxCustomAreaFillType, "Change the Fill Type for the Custom Area.")
        '
        'ButtonSelectCustomAreaColorTo
        '
        Me.ButtonSelectCustomAreaColorTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSelectCustomAreaColorTo.Location = New System.Drawing.Point(280, 85)
        Me.ButtonSelectCustomAreaColorTo.Name = "ButtonSelectCustomAreaColorTo"
        Me.ButtonSelectCustomAreaColorTo.Size = New System.Drawing.Size(30, 24)
        Me.ButtonSelectCustomAreaColorTo.TabIndex = 13
        Me.ButtonSelectCustomAreaColorTo.Tag = ""
        Me.ButtonSelectCustomAreaColorTo.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonSelectCustomAreaColorTo, "Select a Back Color To (used for gradient fills) for the Custom Area in the dbiDa" & _
                "yView control.  NOTE: If the Fill Type is set to solid only the Back Color value" & _
                " is used to color the Custom Area.")
        '
        'DateTimePickerCustomAreaToTime
        '
        Me.DateTimePickerCustomAreaToTime.CustomFormat = "hh:mm tt"
        Me.DateTimePickerCustomAreaToTime.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerCustomAreaToTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerCustomAreaToTime.Location = New System.Drawing.Point(229, 138)
        Me.DateTimePickerCustomAreaToTime.Name = "DateTimePickerCustomAreaToTime"
        Me.DateTimePickerCustomAreaToTime.ShowUpDown = True
        Me.DateTimePickerCustomAreaToTime.Size = New System.Drawing.Size(82, 24)
        Me.DateTimePickerCustomAreaToTime.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.DateTimePickerCustomAreaToTime, "Select an end time for the custom area.")
        '
        'DateTimePickerCustomAreaFromTime
        '
        Me.DateTimePickerCustomAreaFromTime.CustomFormat = "hh:mm tt"
        Me.DateTimePickerCustomAreaFromTime.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerCustomAreaFromTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerCustomAreaFromTime.Location = New System.Drawing.Point(85, 138)
        Me.DateTimePickerCustomAreaFromTime.Name = "DateTimePickerCustomAreaFromTime"
        Me.DateTimePickerCustomAreaFromTime.ShowUpDown = True
        Me.DateTimePickerCustomAreaFromTime.Size = New System.Drawing.Size(82, 24)
        Me.DateTimePickerCustomAreaFromTime.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DateTimePickerCustomAreaFromTime, "Select a start time for the custom area.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.ButtonResetAllDayColoring)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTransparentAllDayBackColorTo)
        Me.GroupBox2.Controls.Add(Me.ButtonChangeAllDayBackColorTo)
        Me.GroupBox2.Controls.Add(Me.PanelAllDayBackColorTo)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ComboBoxAllDayFillType)
        Me.GroupBox2.Controls.Add(Me.CheckBoxTransparentAllDayBackColor)
        Me.GroupBox2.Controls.Add(Me.ButtonChangeAllDayBackColor)
        Me.GroupBox2.Controls.Add(Me.PanelAllDayBackColor)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(752, 259)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 190)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "All Day Coloring"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(8, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "Fill Type:"
        '
        'PanelAllDayBackColorTo
        '
        Me.PanelAllDayBackColorTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.PanelAllDayBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAllDayBackColorTo.Location = New System.Drawing.Point(108, 103)
        Me.PanelAllDayBackColorTo.Name = "PanelAllDayBackColorTo"
        Me.PanelAllDayBackColorTo.Size = New System.Drawing.Size(55, 24)
        Me.PanelAllDayBackColorTo.TabIndex = 56
        Me.PanelAllDayBackColorTo.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Back Color To:"
        '
        'PanelAllDayBackColor
        '
        Me.PanelAllDayBackColor.BackColor = System.Drawing.Color.White
        Me.PanelAllDayBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAllDayBackColor.Location = New System.Drawing.Point(108, 74)
        Me.PanelAllDayBackColor.Name = "PanelAllDayBackColor"
        Me.PanelAllDayBackColor.Size = New System.Drawing.Size(55, 24)
        Me.PanelAllDayBackColor.TabIndex = 34
        Me.PanelAllDayBackColor.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(8, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 17)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Back Color:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(8, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(306, 54)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "The ""All Day"" area at the top of all columns can be custom colored using the All" & _
            "DayBackColor, AllDayBackColorTo, and AllDayFillType properties."
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.ButtonSelectCustomAreaColorTo)
        Me.GroupBox1.Controls.Add(Me.PanelCustomAreaColorTo)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCustomAreaFillType)
        Me.GroupBox1.Controls.Add(Me.ButtonAddCustomArea)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerCustomAreaToTime)
        Me.GroupBox1.Controls.Add(Me.DateTimePickerCustomAreaFromTime)
        Me.GroupBox1.Controls.Add(Me.ButtonClearCustomAreas)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCustomAreaScope)
        Me.GroupBox1.Controls.Add(Me.ButtonSelectCustomAreaColorFrom)
        Me.GroupBox1.Controls.Add(Me.PanelCustomAreaColorFrom)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(754, 452)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 235)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Custom Areas"
        '
        'PanelCustomAreaColorTo
        '
        Me.PanelCustomAreaColorTo.BackColor = System.Drawing.Color.DarkOrange
        Me.PanelCustomAreaColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCustomAreaColorTo.Location = New System.Drawing.Point(221, 85)
        Me.PanelCustomAreaColorTo.Name = "PanelCustomAreaColorTo"
        Me.PanelCustomAreaColorTo.Size = New System.Drawing.Size(55, 24)
        Me.PanelCustomAreaColorTo.TabIndex = 68
        Me.PanelCustomAreaColorTo.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(196, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 17)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "To:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(8, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 17)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Fill Type:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "From:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 17)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "Contact:"
        '
        'PanelCustomAreaColorFrom
        '
        Me.PanelCustomAreaColorFrom.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PanelCustomAreaColorFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCustomAreaColorFrom.Location = New System.Drawing.Point(85, 85)
        Me.PanelCustomAreaColorFrom.Name = "PanelCustomAreaColorFrom"
        Me.PanelCustomAreaColorFrom.Size = New System.Drawing.Size(55, 24)
        Me.PanelCustomAreaColorFrom.TabIndex = 34
        Me.PanelCustomAreaColorFrom.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 17)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Color From:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(304, 72)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Custom Areas are objects  used to provide cell coloring and optional ""Dead Zone"" " & _
            "functionality.  Custom Areas are defined by a start and end time and optional Con" & _
            "tact, Location, or Task criteria."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(199, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 17)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "To:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(115, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(221, 49)
        Me.Label15.TabIndex = 80
        Me.Label15.Text = "dbiDayView"
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1090, 735)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelShowdbiDayViewProperties)
        Me.Controls.Add(Me.LinkLabelSCNETWebsite)
        Me.Controls.Add(Me.DbiDayView1)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.pictureBoxLogo)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1106, 774)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDayView Coloring Demo"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTransparentPrimeTimeColor As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChangePrimeTimeColor As System.Windows.Forms.Button
    Friend WithEvents PanelPrimeTimeColor As System.Windows.Forms.Panel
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
    Friend WithEvents CheckBoxTransparentNonPrimeTimeColor As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChangeNonPrimeTimeColor As System.Windows.Forms.Button
    Friend WithEvents PanelNonPrimeTimeColor As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Private WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxTransparentAllDayBackColorTo As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChangeAllDayBackColorTo As System.Windows.Forms.Button
    Friend WithEvents PanelAllDayBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAllDayFillType As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxTransparentAllDayBackColor As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonChangeAllDayBackColor As System.Windows.Forms.Button
    Friend WithEvents PanelAllDayBackColor As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonResetPrimeColors As System.Windows.Forms.Button
    Friend WithEvents ButtonResetAllDayColoring As System.Windows.Forms.Button
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonClearCustomAreas As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCustomAreaScope As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSelectCustomAreaColorFrom As System.Windows.Forms.Button
    Friend WithEvents PanelCustomAreaColorFrom As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerCustomAreaFromTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerCustomAreaToTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddCustomArea As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCustomAreaFillType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSelectCustomAreaColorTo As System.Windows.Forms.Button
    Friend WithEvents PanelCustomAreaColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
