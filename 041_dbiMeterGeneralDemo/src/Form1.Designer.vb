<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.TabControl1 = New System.Windows.Forms.TabControl()
    Me.TabPage1 = New System.Windows.Forms.TabPage()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.ButtonStartProcess = New System.Windows.Forms.Button()
    Me.DbiMeter1 = New Dbi.WinControl.Meter.dbiMeter()
    Me.DbiMeterThermometer = New Dbi.WinControl.Meter.dbiMeter()
    Me.LabelThermoBottom = New System.Windows.Forms.Label()
    Me.TabPage3 = New System.Windows.Forms.TabPage()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.DbiMeterStylesImages = New Dbi.WinControl.Meter.dbiMeter()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.ComboBoxTextType = New System.Windows.Forms.ComboBox()
    Me.DbiMeterStylesHorizontal = New Dbi.WinControl.Meter.dbiMeter()
    Me.GroupBoxOrientation = New System.Windows.Forms.GroupBox()
    Me.RadioButtonImages = New System.Windows.Forms.RadioButton()
    Me.RadioButtonVertical = New System.Windows.Forms.RadioButton()
    Me.RadioButtonHorizontal = New System.Windows.Forms.RadioButton()
    Me.DbiMeterStylesVertical = New Dbi.WinControl.Meter.dbiMeter()
    Me.GroupBoxStyle = New System.Windows.Forms.GroupBox()
    Me.RadioButtonBar = New System.Windows.Forms.RadioButton()
    Me.RadioButtonBlocks = New System.Windows.Forms.RadioButton()
    Me.RadioButtonBarRegular = New System.Windows.Forms.RadioButton()
    Me.ButtonAnimateMeters = New System.Windows.Forms.Button()
    Me.TabPage2 = New System.Windows.Forms.TabPage()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.DbiMeterProperties = New Dbi.WinControl.Meter.dbiMeter()
    Me.PropertyGridDBIMeter = New System.Windows.Forms.PropertyGrid()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.ButtonClose = New System.Windows.Forms.Button()
    Me.ButtonFeatures = New System.Windows.Forms.Button()
    Me.TimerSimulateProcess = New System.Windows.Forms.Timer(Me.components)
    Me.TimerStyles = New System.Windows.Forms.Timer(Me.components)
    Me.Label20 = New System.Windows.Forms.Label()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.TabPage3.SuspendLayout()
    Me.GroupBoxOrientation.SuspendLayout()
    Me.GroupBoxStyle.SuspendLayout()
    Me.TabPage2.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TabControl1
    '
    Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Location = New System.Drawing.Point(10, 110)
    Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(881, 548)
    Me.TabControl1.TabIndex = 0
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.CheckBox1)
    Me.TabPage1.Controls.Add(Me.Label6)
    Me.TabPage1.Controls.Add(Me.Label5)
    Me.TabPage1.Controls.Add(Me.Label4)
    Me.TabPage1.Controls.Add(Me.Label3)
    Me.TabPage1.Controls.Add(Me.ButtonStartProcess)
    Me.TabPage1.Controls.Add(Me.DbiMeter1)
    Me.TabPage1.Controls.Add(Me.DbiMeterThermometer)
    Me.TabPage1.Controls.Add(Me.LabelThermoBottom)
    Me.TabPage1.Location = New System.Drawing.Point(4, 28)
    Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage1.Size = New System.Drawing.Size(873, 516)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Process Monitor"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Checked = True
    Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox1.Location = New System.Drawing.Point(534, 320)
    Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(152, 23)
    Me.CheckBox1.TabIndex = 8
    Me.CheckBox1.Text = "Show Text in Meter"
    Me.CheckBox1.UseVisualStyleBackColor = True
    '
    'Label6
    '
    Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label6.Location = New System.Drawing.Point(35, 288)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(443, 1)
    Me.Label6.TabIndex = 7
    '
    'Label5
    '
    Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label5.Location = New System.Drawing.Point(526, 39)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(1, 442)
    Me.Label5.TabIndex = 6
    '
    'Label4
    '
    Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(8, 39)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(510, 166)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = resources.GetString("Label4.Text")
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(594, 399)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(231, 26)
    Me.Label3.TabIndex = 4
    Me.Label3.Text = "Exhaust Gas Temperature"
    '
    'ButtonStartProcess
    '
    Me.ButtonStartProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonStartProcess.Location = New System.Drawing.Point(203, 223)
    Me.ButtonStartProcess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ButtonStartProcess.Name = "ButtonStartProcess"
    Me.ButtonStartProcess.Size = New System.Drawing.Size(107, 32)
    Me.ButtonStartProcess.TabIndex = 1
    Me.ButtonStartProcess.Text = "Start Process"
    Me.ButtonStartProcess.UseVisualStyleBackColor = True
    '
    'DbiMeter1
    '
    Me.DbiMeter1.BackColorFrom = System.Drawing.Color.Empty
    Me.DbiMeter1.BackColorTo = System.Drawing.Color.Empty
    Me.DbiMeter1.BlockColor = System.Drawing.SystemColors.GradientInactiveCaption
    Me.DbiMeter1.BlockColorTo = System.Drawing.SystemColors.ActiveCaption
    Me.DbiMeter1.BlockFillType = Dbi.enumFillType.Rounded
    Me.DbiMeter1.BorderColor = System.Drawing.SystemColors.ActiveCaption
    Me.DbiMeter1.BorderType = Dbi.enumBorderType.DoubleRounded
    Me.DbiMeter1.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeter1.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeter1.ChangeColor = System.Drawing.Color.WhiteSmoke
    Me.DbiMeter1.ChangeColorTo = System.Drawing.Color.Black
    Me.DbiMeter1.ChangeFillType = Dbi.enumFillType.Rounded
    Me.DbiMeter1.ChangeValue = 75
    Me.DbiMeter1.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeter1.DisplayStyle = Dbi.WinControl.Meter.enumDisplayStyle.Blocks
    Me.DbiMeter1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeter1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.DbiMeter1.Location = New System.Drawing.Point(53, 361)
    Me.DbiMeter1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeter1.MaskColor = System.Drawing.Color.Empty
    Me.DbiMeter1.Name = "DbiMeter1"
    Me.DbiMeter1.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeter1.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeter1.Size = New System.Drawing.Size(400, 38)
    Me.DbiMeter1.TabIndex = 0
    Me.DbiMeter1.Text = "Press Start Process to begin"
    Me.DbiMeter1.TextType = Dbi.WinControl.Meter.enumTextType.Text
    '
    'DbiMeterThermometer
    '
    Me.DbiMeterThermometer.BackColorFrom = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.BorderType = Dbi.enumBorderType.RoundedRectangle
    Me.DbiMeterThermometer.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeterThermometer.ForeColor = System.Drawing.Color.Black
    Me.DbiMeterThermometer.ImageAfter = CType(resources.GetObject("DbiMeterThermometer.ImageAfter"), System.Drawing.Image)
    Me.DbiMeterThermometer.ImageBefore = CType(resources.GetObject("DbiMeterThermometer.ImageBefore"), System.Drawing.Image)
    Me.DbiMeterThermometer.Location = New System.Drawing.Point(692, 83)
    Me.DbiMeterThermometer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeterThermometer.MaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
    Me.DbiMeterThermometer.Name = "DbiMeterThermometer"
    Me.DbiMeterThermometer.Orientation = Dbi.WinControl.Meter.enumOrientation.Vertical
    Me.DbiMeterThermometer.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterThermometer.Size = New System.Drawing.Size(110, 255)
    Me.DbiMeterThermometer.TabIndex = 2
    Me.DbiMeterThermometer.TabStop = False
    Me.DbiMeterThermometer.Text = "0 Deg F"
    Me.DbiMeterThermometer.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.DbiMeterThermometer.TextType = Dbi.WinControl.Meter.enumTextType.Text
    '
    'LabelThermoBottom
    '
    Me.LabelThermoBottom.BackColor = System.Drawing.Color.Transparent
    Me.LabelThermoBottom.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelThermoBottom.Image = CType(resources.GetObject("LabelThermoBottom.Image"), System.Drawing.Image)
    Me.LabelThermoBottom.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.LabelThermoBottom.Location = New System.Drawing.Point(674, 334)
    Me.LabelThermoBottom.Margin = New System.Windows.Forms.Padding(0)
    Me.LabelThermoBottom.Name = "LabelThermoBottom"
    Me.LabelThermoBottom.Size = New System.Drawing.Size(70, 65)
    Me.LabelThermoBottom.TabIndex = 3
    Me.LabelThermoBottom.Text = "0 F"
    Me.LabelThermoBottom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.Label8)
    Me.TabPage3.Controls.Add(Me.DbiMeterStylesImages)
    Me.TabPage3.Controls.Add(Me.Label7)
    Me.TabPage3.Controls.Add(Me.ComboBoxTextType)
    Me.TabPage3.Controls.Add(Me.DbiMeterStylesHorizontal)
    Me.TabPage3.Controls.Add(Me.GroupBoxOrientation)
    Me.TabPage3.Controls.Add(Me.DbiMeterStylesVertical)
    Me.TabPage3.Controls.Add(Me.GroupBoxStyle)
    Me.TabPage3.Controls.Add(Me.ButtonAnimateMeters)
    Me.TabPage3.Location = New System.Drawing.Point(4, 28)
    Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Size = New System.Drawing.Size(873, 516)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "Meter Styles"
    Me.TabPage3.UseVisualStyleBackColor = True
    '
    'Label8
    '
    Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(18, 26)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(793, 64)
    Me.Label8.TabIndex = 7
    Me.Label8.Text = resources.GetString("Label8.Text")
    '
    'DbiMeterStylesImages
    '
    Me.DbiMeterStylesImages.BackColorFrom = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.BorderColor = System.Drawing.Color.Blue
    Me.DbiMeterStylesImages.BorderType = Dbi.enumBorderType.DoubleRounded
    Me.DbiMeterStylesImages.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeterStylesImages.ForeColor = System.Drawing.Color.Black
    Me.DbiMeterStylesImages.ImageAfter = CType(resources.GetObject("DbiMeterStylesImages.ImageAfter"), System.Drawing.Image)
    Me.DbiMeterStylesImages.ImageBefore = CType(resources.GetObject("DbiMeterStylesImages.ImageBefore"), System.Drawing.Image)
    Me.DbiMeterStylesImages.Location = New System.Drawing.Point(130, 239)
    Me.DbiMeterStylesImages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeterStylesImages.MaskColor = System.Drawing.Color.Yellow
    Me.DbiMeterStylesImages.Maximum = 120
    Me.DbiMeterStylesImages.Name = "DbiMeterStylesImages"
    Me.DbiMeterStylesImages.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesImages.Size = New System.Drawing.Size(251, 52)
    Me.DbiMeterStylesImages.TabIndex = 6
    Me.DbiMeterStylesImages.Text = "** feet"
    Me.DbiMeterStylesImages.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.DbiMeterStylesImages.TextType = Dbi.WinControl.Meter.enumTextType.None
    Me.DbiMeterStylesImages.Value = 50
    Me.DbiMeterStylesImages.Visible = False
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(515, 356)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(74, 19)
    Me.Label7.TabIndex = 5
    Me.Label7.Text = "Text Type:"
    '
    'ComboBoxTextType
    '
    Me.ComboBoxTextType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
    Me.ComboBoxTextType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
    Me.ComboBoxTextType.FormattingEnabled = True
    Me.ComboBoxTextType.Items.AddRange(New Object() {"None", "Percentage", "Text"})
    Me.ComboBoxTextType.Location = New System.Drawing.Point(592, 356)
    Me.ComboBoxTextType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ComboBoxTextType.Name = "ComboBoxTextType"
    Me.ComboBoxTextType.Size = New System.Drawing.Size(147, 27)
    Me.ComboBoxTextType.TabIndex = 4
    Me.ComboBoxTextType.Text = "None"
    '
    'DbiMeterStylesHorizontal
    '
    Me.DbiMeterStylesHorizontal.BackColor = System.Drawing.Color.Transparent
    Me.DbiMeterStylesHorizontal.BackColorFrom = System.Drawing.Color.White
    Me.DbiMeterStylesHorizontal.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(162, Byte), Integer))
    Me.DbiMeterStylesHorizontal.BlockColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterStylesHorizontal.BorderColor = System.Drawing.SystemColors.ActiveBorder
    Me.DbiMeterStylesHorizontal.BorderType = Dbi.enumBorderType.DoubleRounded
    Me.DbiMeterStylesHorizontal.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.ChangeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterStylesHorizontal.ChangeColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterStylesHorizontal.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.DisplayText = False
    Me.DbiMeterStylesHorizontal.FillType = Dbi.enumFillType.Horizontal
    Me.DbiMeterStylesHorizontal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeterStylesHorizontal.ForeColor = System.Drawing.SystemColors.ControlText
    Me.DbiMeterStylesHorizontal.Location = New System.Drawing.Point(67, 307)
    Me.DbiMeterStylesHorizontal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeterStylesHorizontal.MaskColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.Maximum = 120
    Me.DbiMeterStylesHorizontal.Name = "DbiMeterStylesHorizontal"
    Me.DbiMeterStylesHorizontal.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesHorizontal.Size = New System.Drawing.Size(314, 45)
    Me.DbiMeterStylesHorizontal.TabIndex = 0
    Me.DbiMeterStylesHorizontal.Text = "Value: "
    Me.DbiMeterStylesHorizontal.Value = 50
    '
    'GroupBoxOrientation
    '
    Me.GroupBoxOrientation.Controls.Add(Me.RadioButtonImages)
    Me.GroupBoxOrientation.Controls.Add(Me.RadioButtonVertical)
    Me.GroupBoxOrientation.Controls.Add(Me.RadioButtonHorizontal)
    Me.GroupBoxOrientation.Location = New System.Drawing.Point(510, 239)
    Me.GroupBoxOrientation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBoxOrientation.Name = "GroupBoxOrientation"
    Me.GroupBoxOrientation.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBoxOrientation.Size = New System.Drawing.Size(229, 92)
    Me.GroupBoxOrientation.TabIndex = 3
    Me.GroupBoxOrientation.TabStop = False
    Me.GroupBoxOrientation.Text = "Orientation"
    '
    'RadioButtonImages
    '
    Me.RadioButtonImages.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonImages.Location = New System.Drawing.Point(49, 60)
    Me.RadioButtonImages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonImages.Name = "RadioButtonImages"
    Me.RadioButtonImages.Size = New System.Drawing.Size(131, 26)
    Me.RadioButtonImages.TabIndex = 4
    Me.RadioButtonImages.Text = "Empty/Full Image"
    Me.RadioButtonImages.UseVisualStyleBackColor = True
    '
    'RadioButtonVertical
    '
    Me.RadioButtonVertical.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonVertical.Location = New System.Drawing.Point(144, 26)
    Me.RadioButtonVertical.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonVertical.Name = "RadioButtonVertical"
    Me.RadioButtonVertical.Size = New System.Drawing.Size(69, 26)
    Me.RadioButtonVertical.TabIndex = 1
    Me.RadioButtonVertical.Text = "Vertical"
    Me.RadioButtonVertical.UseVisualStyleBackColor = True
    '
    'RadioButtonHorizontal
    '
    Me.RadioButtonHorizontal.Checked = True
    Me.RadioButtonHorizontal.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonHorizontal.Location = New System.Drawing.Point(19, 26)
    Me.RadioButtonHorizontal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonHorizontal.Name = "RadioButtonHorizontal"
    Me.RadioButtonHorizontal.Size = New System.Drawing.Size(86, 26)
    Me.RadioButtonHorizontal.TabIndex = 0
    Me.RadioButtonHorizontal.TabStop = True
    Me.RadioButtonHorizontal.Text = "Horizontal"
    Me.RadioButtonHorizontal.UseVisualStyleBackColor = True
    '
    'DbiMeterStylesVertical
    '
    Me.DbiMeterStylesVertical.BackColor = System.Drawing.Color.Transparent
    Me.DbiMeterStylesVertical.BackColorFrom = System.Drawing.SystemColors.ActiveCaptionText
    Me.DbiMeterStylesVertical.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(162, Byte), Integer))
    Me.DbiMeterStylesVertical.BlockColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterStylesVertical.BorderColor = System.Drawing.SystemColors.ActiveBorder
    Me.DbiMeterStylesVertical.BorderType = Dbi.enumBorderType.DoubleRounded
    Me.DbiMeterStylesVertical.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.ChangeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterStylesVertical.ChangeColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterStylesVertical.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.DisplayStyle = Dbi.WinControl.Meter.enumDisplayStyle.Bar
    Me.DbiMeterStylesVertical.DisplayText = False
    Me.DbiMeterStylesVertical.FillType = Dbi.enumFillType.Vertical
    Me.DbiMeterStylesVertical.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeterStylesVertical.ForeColor = System.Drawing.SystemColors.ControlText
    Me.DbiMeterStylesVertical.Location = New System.Drawing.Point(346, 148)
    Me.DbiMeterStylesVertical.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeterStylesVertical.MaskColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.Maximum = 120
    Me.DbiMeterStylesVertical.Name = "DbiMeterStylesVertical"
    Me.DbiMeterStylesVertical.Orientation = Dbi.WinControl.Meter.enumOrientation.Vertical
    Me.DbiMeterStylesVertical.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterStylesVertical.Size = New System.Drawing.Size(35, 342)
    Me.DbiMeterStylesVertical.TabIndex = 3
    Me.DbiMeterStylesVertical.Text = "Value: "
    Me.DbiMeterStylesVertical.Value = 50
    Me.DbiMeterStylesVertical.Visible = False
    '
    'GroupBoxStyle
    '
    Me.GroupBoxStyle.Controls.Add(Me.RadioButtonBar)
    Me.GroupBoxStyle.Controls.Add(Me.RadioButtonBlocks)
    Me.GroupBoxStyle.Controls.Add(Me.RadioButtonBarRegular)
    Me.GroupBoxStyle.Location = New System.Drawing.Point(510, 174)
    Me.GroupBoxStyle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBoxStyle.Name = "GroupBoxStyle"
    Me.GroupBoxStyle.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBoxStyle.Size = New System.Drawing.Size(229, 57)
    Me.GroupBoxStyle.TabIndex = 2
    Me.GroupBoxStyle.TabStop = False
    Me.GroupBoxStyle.Text = "Meter Style"
    '
    'RadioButtonBar
    '
    Me.RadioButtonBar.AutoSize = True
    Me.RadioButtonBar.Checked = True
    Me.RadioButtonBar.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonBar.Location = New System.Drawing.Point(162, 26)
    Me.RadioButtonBar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonBar.Name = "RadioButtonBar"
    Me.RadioButtonBar.Size = New System.Drawing.Size(55, 24)
    Me.RadioButtonBar.TabIndex = 2
    Me.RadioButtonBar.TabStop = True
    Me.RadioButtonBar.Text = "Bar"
    Me.RadioButtonBar.UseVisualStyleBackColor = True
    '
    'RadioButtonBlocks
    '
    Me.RadioButtonBlocks.AutoSize = True
    Me.RadioButtonBlocks.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonBlocks.Location = New System.Drawing.Point(90, 26)
    Me.RadioButtonBlocks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonBlocks.Name = "RadioButtonBlocks"
    Me.RadioButtonBlocks.Size = New System.Drawing.Size(75, 24)
    Me.RadioButtonBlocks.TabIndex = 1
    Me.RadioButtonBlocks.Text = "Blocks"
    Me.RadioButtonBlocks.UseVisualStyleBackColor = True
    '
    'RadioButtonBarRegular
    '
    Me.RadioButtonBarRegular.AutoSize = True
    Me.RadioButtonBarRegular.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.RadioButtonBarRegular.Location = New System.Drawing.Point(7, 26)
    Me.RadioButtonBarRegular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.RadioButtonBarRegular.Name = "RadioButtonBarRegular"
    Me.RadioButtonBarRegular.Size = New System.Drawing.Size(83, 24)
    Me.RadioButtonBarRegular.TabIndex = 0
    Me.RadioButtonBarRegular.Text = "Regular"
    Me.RadioButtonBarRegular.UseVisualStyleBackColor = True
    '
    'ButtonAnimateMeters
    '
    Me.ButtonAnimateMeters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonAnimateMeters.Location = New System.Drawing.Point(577, 411)
    Me.ButtonAnimateMeters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ButtonAnimateMeters.Name = "ButtonAnimateMeters"
    Me.ButtonAnimateMeters.Size = New System.Drawing.Size(107, 32)
    Me.ButtonAnimateMeters.TabIndex = 1
    Me.ButtonAnimateMeters.Text = "Start"
    Me.ButtonAnimateMeters.UseVisualStyleBackColor = True
    '
    'TabPage2
    '
    Me.TabPage2.Controls.Add(Me.Label16)
    Me.TabPage2.Controls.Add(Me.DbiMeterProperties)
    Me.TabPage2.Controls.Add(Me.PropertyGridDBIMeter)
    Me.TabPage2.Location = New System.Drawing.Point(4, 28)
    Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.TabPage2.Size = New System.Drawing.Size(873, 516)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Property Grid"
    Me.TabPage2.UseVisualStyleBackColor = True
    '
    'Label16
    '
    Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.Location = New System.Drawing.Point(11, 27)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(486, 227)
    Me.Label16.TabIndex = 22
    Me.Label16.Text = resources.GetString("Label16.Text")
    '
    'DbiMeterProperties
    '
    Me.DbiMeterProperties.BackColor = System.Drawing.Color.Transparent
    Me.DbiMeterProperties.BackColorFrom = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterProperties.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterProperties.BlockColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterProperties.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterProperties.BorderType = Dbi.enumBorderType.RaisedDoubleRectangle
    Me.DbiMeterProperties.CenterBackColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.CenterBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.ChangeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterProperties.ChangeColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.DbiMeterProperties.ChangeFillType = Dbi.enumFillType.LinearBlend270Percent
    Me.DbiMeterProperties.CircleBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.FillType = Dbi.enumFillType.Vertical
    Me.DbiMeterProperties.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DbiMeterProperties.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.DbiMeterProperties.Location = New System.Drawing.Point(95, 309)
    Me.DbiMeterProperties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.DbiMeterProperties.MaskColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.Name = "DbiMeterProperties"
    Me.DbiMeterProperties.PathBackColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.PathBorderColor = System.Drawing.Color.Empty
    Me.DbiMeterProperties.Size = New System.Drawing.Size(293, 49)
    Me.DbiMeterProperties.StyleFile = "Styles\propertiesDefault.xml"
    Me.DbiMeterProperties.TabIndex = 1
    Me.DbiMeterProperties.Text = "DbiMeter2"
    '
    'PropertyGridDBIMeter
    '
    Me.PropertyGridDBIMeter.Location = New System.Drawing.Point(511, 8)
    Me.PropertyGridDBIMeter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.PropertyGridDBIMeter.Name = "PropertyGridDBIMeter"
    Me.PropertyGridDBIMeter.SelectedObject = Me.DbiMeterProperties
    Me.PropertyGridDBIMeter.Size = New System.Drawing.Size(354, 495)
    Me.PropertyGridDBIMeter.TabIndex = 0
    Me.PropertyGridDBIMeter.ToolbarVisible = False
    '
    'Label2
    '
    Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(316, 9)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(571, 83)
    Me.Label2.TabIndex = 30
    Me.Label2.Text = resources.GetString("Label2.Text")
    '
    'ButtonClose
    '
    Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonClose.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonClose.Location = New System.Drawing.Point(780, 723)
    Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ButtonClose.Name = "ButtonClose"
    Me.ButtonClose.Size = New System.Drawing.Size(107, 32)
    Me.ButtonClose.TabIndex = 32
    Me.ButtonClose.Text = "Close"
    Me.ButtonClose.UseVisualStyleBackColor = True
    '
    'ButtonFeatures
    '
    Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonFeatures.Location = New System.Drawing.Point(667, 723)
    Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ButtonFeatures.Name = "ButtonFeatures"
    Me.ButtonFeatures.Size = New System.Drawing.Size(107, 32)
    Me.ButtonFeatures.TabIndex = 31
    Me.ButtonFeatures.Text = "Features"
    Me.ButtonFeatures.UseVisualStyleBackColor = True
    '
    'TimerSimulateProcess
    '
    Me.TimerSimulateProcess.Interval = 1000
    '
    'TimerStyles
    '
    Me.TimerStyles.Interval = 500
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
    Me.Label20.Location = New System.Drawing.Point(127, 36)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(177, 49)
    Me.Label20.TabIndex = 90
    Me.Label20.Text = "dbiMeter"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = Global.dbiMeter_General_Demo.My.Resources.Resources.SCNetLogo
    Me.PictureBox1.Location = New System.Drawing.Point(10, 11)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 89
    Me.PictureBox1.TabStop = False
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(905, 768)
    Me.Controls.Add(Me.Label20)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.ButtonClose)
    Me.Controls.Add(Me.ButtonFeatures)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.TabControl1)
    Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MinimumSize = New System.Drawing.Size(921, 807)
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Studio Controls for .NET - dbiMeter.dll demo"
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.TabPage1.PerformLayout
    Me.TabPage3.ResumeLayout(False)
    Me.TabPage3.PerformLayout
    Me.GroupBoxOrientation.ResumeLayout(False)
    Me.GroupBoxStyle.ResumeLayout(False)
    Me.GroupBoxStyle.PerformLayout
    Me.TabPage2.ResumeLayout(False)
    CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
    Me.ResumeLayout(False)
    Me.PerformLayout

End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents DbiMeterProperties As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents PropertyGridDBIMeter As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiMeter1 As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents ButtonStartProcess As System.Windows.Forms.Button
    Friend WithEvents TimerSimulateProcess As System.Windows.Forms.Timer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DbiMeterStylesHorizontal As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents DbiMeterThermometer As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents LabelThermoBottom As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAnimateMeters As System.Windows.Forms.Button
    Friend WithEvents GroupBoxStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonBarRegular As System.Windows.Forms.RadioButton
    Friend WithEvents DbiMeterStylesVertical As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents GroupBoxOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonHorizontal As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonVertical As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBar As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBlocks As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxTextType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TimerStyles As System.Windows.Forms.Timer
    Friend WithEvents DbiMeterStylesImages As Dbi.WinControl.Meter.dbiMeter
    Friend WithEvents RadioButtonImages As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
