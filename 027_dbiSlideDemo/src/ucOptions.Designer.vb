<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOptions
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.cboToolTipPosition = New System.Windows.Forms.ComboBox()
        Me.LabelToolTipPosition = New System.Windows.Forms.Label()
        Me.NumericUpDownSliderValue = New System.Windows.Forms.NumericUpDown()
        Me.DbiSlideStandardHorz = New Dbi.WinControl.Slide.dbiSlide()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DbiSlideStandardVert = New Dbi.WinControl.Slide.dbiSlide()
        Me.GroupBoxOrientation = New System.Windows.Forms.GroupBox()
        Me.RadVertical = New System.Windows.Forms.RadioButton()
        Me.RadHorizontal = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radTopThumb = New System.Windows.Forms.RadioButton()
        Me.radBotThumb = New System.Windows.Forms.RadioButton()
        Me.radRegThumb = New System.Windows.Forms.RadioButton()
        Me.GroupBoxInnerOptions = New System.Windows.Forms.GroupBox()
        Me.LabelTrackType = New System.Windows.Forms.Label()
        Me.GroupBoxTrackType = New System.Windows.Forms.GroupBox()
        Me.RadioButtonTTMarks = New System.Windows.Forms.RadioButton()
        Me.RadioButtonTTRuler = New System.Windows.Forms.RadioButton()
        Me.LabelFore = New System.Windows.Forms.Label()
        Me.LabelForeColor = New System.Windows.Forms.Label()
        Me.ButtonSlideForeColor = New System.Windows.Forms.Button()
        Me.cboInnerBorderType = New System.Windows.Forms.ComboBox()
        Me.LabelInnerBorderType = New System.Windows.Forms.Label()
        Me.CheckBoxGCTTransparent = New System.Windows.Forms.CheckBox()
        Me.CheckBoxICTransparent = New System.Windows.Forms.CheckBox()
        Me.LabelInnerColorTo = New System.Windows.Forms.Label()
        Me.LabelSlideInnerBackColor = New System.Windows.Forms.Label()
        Me.LabelInnerBack_Color = New System.Windows.Forms.Label()
        Me.ButtonSlideInnerBackColor = New System.Windows.Forms.Button()
        Me.ButtonSlideInnerGradTo = New System.Windows.Forms.Button()
        Me.LabelGradientColor = New System.Windows.Forms.Label()
        Me.LabelFillType = New System.Windows.Forms.Label()
        Me.cboInnerFillType = New System.Windows.Forms.ComboBox()
        Me.GroupBoxOuterOptions = New System.Windows.Forms.GroupBox()
        Me.LabelOuterBorder_Color = New System.Windows.Forms.Label()
        Me.ButtonSlideOuterBorderColor = New System.Windows.Forms.Button()
        Me.LabelBorderColor = New System.Windows.Forms.Label()
        Me.cboBorderType = New System.Windows.Forms.ComboBox()
        Me.LabelOuter_BackColor = New System.Windows.Forms.Label()
        Me.CheckBoxOuterBackTrans = New System.Windows.Forms.CheckBox()
        Me.LabelBorderType = New System.Windows.Forms.Label()
        Me.ButtonOuterBackColor = New System.Windows.Forms.Button()
        Me.Label_OuterBackColor = New System.Windows.Forms.Label()
        Me.ColorDialogSlide = New System.Windows.Forms.ColorDialog()
        Me.GroupBoxToolTipType = New System.Windows.Forms.GroupBox()
        Me.RadAdvanced = New System.Windows.Forms.RadioButton()
        Me.RadRegular = New System.Windows.Forms.RadioButton()
        CType(Me.NumericUpDownSliderValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOrientation.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxInnerOptions.SuspendLayout()
        Me.GroupBoxTrackType.SuspendLayout()
        Me.GroupBoxOuterOptions.SuspendLayout()
        Me.GroupBoxToolTipType.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboToolTipPosition
        '
        Me.cboToolTipPosition.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboToolTipPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboToolTipPosition.FormattingEnabled = True
        Me.cboToolTipPosition.Items.AddRange(New Object() {"None", "Top", "Left", "Bottom", "Right"})
        Me.cboToolTipPosition.Location = New System.Drawing.Point(165, 344)
        Me.cboToolTipPosition.Name = "cboToolTipPosition"
        Me.cboToolTipPosition.Size = New System.Drawing.Size(78, 26)
        Me.cboToolTipPosition.TabIndex = 40
        Me.cboToolTipPosition.Text = "Top"
        '
        'LabelToolTipPosition
        '
        Me.LabelToolTipPosition.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelToolTipPosition.AutoSize = True
        Me.LabelToolTipPosition.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelToolTipPosition.Location = New System.Drawing.Point(50, 347)
        Me.LabelToolTipPosition.Name = "LabelToolTipPosition"
        Me.LabelToolTipPosition.Size = New System.Drawing.Size(109, 18)
        Me.LabelToolTipPosition.TabIndex = 41
        Me.LabelToolTipPosition.Text = "Tool Tip Position"
        '
        'NumericUpDownSliderValue
        '
        Me.NumericUpDownSliderValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDownSliderValue.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSliderValue.Location = New System.Drawing.Point(138, 245)
        Me.NumericUpDownSliderValue.Name = "NumericUpDownSliderValue"
        Me.NumericUpDownSliderValue.Size = New System.Drawing.Size(56, 26)
        Me.NumericUpDownSliderValue.TabIndex = 39
        Me.NumericUpDownSliderValue.Tag = "Horizontal"
        Me.NumericUpDownSliderValue.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'DbiSlideStandardHorz
        '
        Me.DbiSlideStandardHorz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiSlideStandardHorz.BackColor = System.Drawing.Color.White
        Me.DbiSlideStandardHorz.BarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardHorz.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardHorz.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideStandardHorz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardHorz.Location = New System.Drawing.Point(42, 90)
        Me.DbiSlideStandardHorz.MaskColor = System.Drawing.Color.Empty
        Me.DbiSlideStandardHorz.Maximum = 10
        Me.DbiSlideStandardHorz.Name = "DbiSlideStandardHorz"
        Me.DbiSlideStandardHorz.ShowDivisions = 1
        Me.DbiSlideStandardHorz.ShowMax = 10
        Me.DbiSlideStandardHorz.Size = New System.Drawing.Size(390, 69)
        Me.DbiSlideStandardHorz.TabIndex = 32
        Me.DbiSlideStandardHorz.TickLineColor = System.Drawing.Color.Empty
        Me.DbiSlideStandardHorz.ToolTipAdvancedBackColor = System.Drawing.Color.Blue
        Me.DbiSlideStandardHorz.ToolTipAdvancedBorderColor = System.Drawing.Color.Blue
        Me.DbiSlideStandardHorz.ToolTipAdvancedFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideStandardHorz.ToolTipAdvancedForeColor = System.Drawing.Color.White
        Me.DbiSlideStandardHorz.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpTop
        Me.DbiSlideStandardHorz.Value = 5
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 18)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Slider Value"
        '
        'DbiSlideStandardVert
        '
        Me.DbiSlideStandardVert.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiSlideStandardVert.BackColor = System.Drawing.Color.White
        Me.DbiSlideStandardVert.BarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardVert.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardVert.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideStandardVert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideStandardVert.Location = New System.Drawing.Point(335, 27)
        Me.DbiSlideStandardVert.MaskColor = System.Drawing.Color.Empty
        Me.DbiSlideStandardVert.Maximum = 25
        Me.DbiSlideStandardVert.Name = "DbiSlideStandardVert"
        Me.DbiSlideStandardVert.Orientation = Dbi.WinControl.Slide.enumOrientation.Vertical
        Me.DbiSlideStandardVert.ShowDivisions = 0
        Me.DbiSlideStandardVert.ShowIncrement = 5
        Me.DbiSlideStandardVert.ShowMax = 25
        Me.DbiSlideStandardVert.Size = New System.Drawing.Size(64, 382)
        Me.DbiSlideStandardVert.TabIndex = 37
        Me.DbiSlideStandardVert.TickLineColor = System.Drawing.Color.Empty
        Me.DbiSlideStandardVert.ToolTipAdvancedBackColor = System.Drawing.Color.Blue
        Me.DbiSlideStandardVert.ToolTipAdvancedBorderColor = System.Drawing.Color.Blue
        Me.DbiSlideStandardVert.ToolTipAdvancedFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideStandardVert.ToolTipAdvancedForeColor = System.Drawing.Color.White
        Me.DbiSlideStandardVert.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpTop
        Me.DbiSlideStandardVert.TrackType = Dbi.WinControl.Slide.enumTrackType.Ruler
        Me.DbiSlideStandardVert.Value = 10
        Me.DbiSlideStandardVert.Visible = False
        '
        'GroupBoxOrientation
        '
        Me.GroupBoxOrientation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxOrientation.Controls.Add(Me.RadVertical)
        Me.GroupBoxOrientation.Controls.Add(Me.RadHorizontal)
        Me.GroupBoxOrientation.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOrientation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxOrientation.Location = New System.Drawing.Point(53, 276)
        Me.GroupBoxOrientation.Name = "GroupBoxOrientation"
        Me.GroupBoxOrientation.Size = New System.Drawing.Size(214, 54)
        Me.GroupBoxOrientation.TabIndex = 36
        Me.GroupBoxOrientation.TabStop = False
        Me.GroupBoxOrientation.Text = "Orientation"
        '
        'RadVertical
        '
        Me.RadVertical.AutoSize = True
        Me.RadVertical.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadVertical.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadVertical.Location = New System.Drawing.Point(119, 20)
        Me.RadVertical.Name = "RadVertical"
        Me.RadVertical.Size = New System.Drawing.Size(72, 22)
        Me.RadVertical.TabIndex = 1
        Me.RadVertical.TabStop = True
        Me.RadVertical.Text = "Vertical"
        Me.RadVertical.UseVisualStyleBackColor = True
        '
        'RadHorizontal
        '
        Me.RadHorizontal.AutoSize = True
        Me.RadHorizontal.Checked = True
        Me.RadHorizontal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadHorizontal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadHorizontal.Location = New System.Drawing.Point(10, 20)
        Me.RadHorizontal.Name = "RadHorizontal"
        Me.RadHorizontal.Size = New System.Drawing.Size(90, 22)
        Me.RadHorizontal.TabIndex = 0
        Me.RadHorizontal.TabStop = True
        Me.RadHorizontal.Text = "Horizontal"
        Me.RadHorizontal.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.radTopThumb)
        Me.GroupBox1.Controls.Add(Me.radBotThumb)
        Me.GroupBox1.Controls.Add(Me.radRegThumb)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(53, 183)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 48)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Thumb Style"
        '
        'radTopThumb
        '
        Me.radTopThumb.AutoSize = True
        Me.radTopThumb.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radTopThumb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.radTopThumb.Location = New System.Drawing.Point(160, 18)
        Me.radTopThumb.Name = "radTopThumb"
        Me.radTopThumb.Size = New System.Drawing.Size(48, 22)
        Me.radTopThumb.TabIndex = 2
        Me.radTopThumb.Text = "Top"
        Me.radTopThumb.UseVisualStyleBackColor = True
        '
        'radBotThumb
        '
        Me.radBotThumb.AutoSize = True
        Me.radBotThumb.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radBotThumb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.radBotThumb.Location = New System.Drawing.Point(85, 18)
        Me.radBotThumb.Name = "radBotThumb"
        Me.radBotThumb.Size = New System.Drawing.Size(72, 22)
        Me.radBotThumb.TabIndex = 1
        Me.radBotThumb.Text = "Bottom"
        Me.radBotThumb.UseVisualStyleBackColor = True
        '
        'radRegThumb
        '
        Me.radRegThumb.AutoSize = True
        Me.radRegThumb.Checked = True
        Me.radRegThumb.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radRegThumb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.radRegThumb.Location = New System.Drawing.Point(7, 18)
        Me.radRegThumb.Name = "radRegThumb"
        Me.radRegThumb.Size = New System.Drawing.Size(73, 22)
        Me.radRegThumb.TabIndex = 0
        Me.radRegThumb.TabStop = True
        Me.radRegThumb.Text = "Regular"
        Me.radRegThumb.UseVisualStyleBackColor = True
        '
        'GroupBoxInnerOptions
        '
        Me.GroupBoxInnerOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelTrackType)
        Me.GroupBoxInnerOptions.Controls.Add(Me.GroupBoxTrackType)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelFore)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelForeColor)
        Me.GroupBoxInnerOptions.Controls.Add(Me.ButtonSlideForeColor)
        Me.GroupBoxInnerOptions.Controls.Add(Me.cboInnerBorderType)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelInnerBorderType)
        Me.GroupBoxInnerOptions.Controls.Add(Me.CheckBoxGCTTransparent)
        Me.GroupBoxInnerOptions.Controls.Add(Me.CheckBoxICTransparent)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelInnerColorTo)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelSlideInnerBackColor)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelInnerBack_Color)
        Me.GroupBoxInnerOptions.Controls.Add(Me.ButtonSlideInnerBackColor)
        Me.GroupBoxInnerOptions.Controls.Add(Me.ButtonSlideInnerGradTo)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelGradientColor)
        Me.GroupBoxInnerOptions.Controls.Add(Me.LabelFillType)
        Me.GroupBoxInnerOptions.Controls.Add(Me.cboInnerFillType)
        Me.GroupBoxInnerOptions.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInnerOptions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxInnerOptions.Location = New System.Drawing.Point(516, 183)
        Me.GroupBoxInnerOptions.Name = "GroupBoxInnerOptions"
        Me.GroupBoxInnerOptions.Size = New System.Drawing.Size(349, 235)
        Me.GroupBoxInnerOptions.TabIndex = 34
        Me.GroupBoxInnerOptions.TabStop = False
        Me.GroupBoxInnerOptions.Text = "Inner Options"
        '
        'LabelTrackType
        '
        Me.LabelTrackType.AutoSize = True
        Me.LabelTrackType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrackType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelTrackType.Location = New System.Drawing.Point(13, 191)
        Me.LabelTrackType.Name = "LabelTrackType"
        Me.LabelTrackType.Size = New System.Drawing.Size(71, 18)
        Me.LabelTrackType.TabIndex = 30
        Me.LabelTrackType.Text = "Track Type"
        '
        'GroupBoxTrackType
        '
        Me.GroupBoxTrackType.Controls.Add(Me.RadioButtonTTMarks)
        Me.GroupBoxTrackType.Controls.Add(Me.RadioButtonTTRuler)
        Me.GroupBoxTrackType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTrackType.Location = New System.Drawing.Point(119, 178)
        Me.GroupBoxTrackType.Name = "GroupBoxTrackType"
        Me.GroupBoxTrackType.Size = New System.Drawing.Size(161, 43)
        Me.GroupBoxTrackType.TabIndex = 29
        Me.GroupBoxTrackType.TabStop = False
        '
        'RadioButtonTTMarks
        '
        Me.RadioButtonTTMarks.AutoSize = True
        Me.RadioButtonTTMarks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTTMarks.Location = New System.Drawing.Point(87, 14)
        Me.RadioButtonTTMarks.Name = "RadioButtonTTMarks"
        Me.RadioButtonTTMarks.Size = New System.Drawing.Size(63, 22)
        Me.RadioButtonTTMarks.TabIndex = 1
        Me.RadioButtonTTMarks.Text = "Marks"
        Me.RadioButtonTTMarks.UseVisualStyleBackColor = True
        '
        'RadioButtonTTRuler
        '
        Me.RadioButtonTTRuler.AutoSize = True
        Me.RadioButtonTTRuler.Checked = True
        Me.RadioButtonTTRuler.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonTTRuler.Location = New System.Drawing.Point(14, 14)
        Me.RadioButtonTTRuler.Name = "RadioButtonTTRuler"
        Me.RadioButtonTTRuler.Size = New System.Drawing.Size(59, 22)
        Me.RadioButtonTTRuler.TabIndex = 0
        Me.RadioButtonTTRuler.TabStop = True
        Me.RadioButtonTTRuler.Text = "Ruler"
        Me.RadioButtonTTRuler.UseVisualStyleBackColor = True
        '
        'LabelFore
        '
        Me.LabelFore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFore.Location = New System.Drawing.Point(201, 152)
        Me.LabelFore.Name = "LabelFore"
        Me.LabelFore.Size = New System.Drawing.Size(23, 22)
        Me.LabelFore.TabIndex = 28
        '
        'LabelForeColor
        '
        Me.LabelForeColor.AutoSize = True
        Me.LabelForeColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelForeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelForeColor.Location = New System.Drawing.Point(13, 155)
        Me.LabelForeColor.Name = "LabelForeColor"
        Me.LabelForeColor.Size = New System.Drawing.Size(72, 18)
        Me.LabelForeColor.TabIndex = 27
        Me.LabelForeColor.Text = "Fore Color"
        '
        'ButtonSlideForeColor
        '
        Me.ButtonSlideForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlideForeColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlideForeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSlideForeColor.Location = New System.Drawing.Point(119, 151)
        Me.ButtonSlideForeColor.Name = "ButtonSlideForeColor"
        Me.ButtonSlideForeColor.Size = New System.Drawing.Size(65, 27)
        Me.ButtonSlideForeColor.TabIndex = 26
        Me.ButtonSlideForeColor.Text = "Select"
        Me.ButtonSlideForeColor.UseVisualStyleBackColor = True
        '
        'cboInnerBorderType
        '
        Me.cboInnerBorderType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInnerBorderType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboInnerBorderType.FormattingEnabled = True
        Me.cboInnerBorderType.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboInnerBorderType.Location = New System.Drawing.Point(119, 119)
        Me.cboInnerBorderType.Name = "cboInnerBorderType"
        Me.cboInnerBorderType.Size = New System.Drawing.Size(205, 26)
        Me.cboInnerBorderType.TabIndex = 24
        Me.cboInnerBorderType.Text = "None"
        '
        'LabelInnerBorderType
        '
        Me.LabelInnerBorderType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInnerBorderType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelInnerBorderType.Location = New System.Drawing.Point(13, 122)
        Me.LabelInnerBorderType.Name = "LabelInnerBorderType"
        Me.LabelInnerBorderType.Size = New System.Drawing.Size(86, 20)
        Me.LabelInnerBorderType.TabIndex = 25
        Me.LabelInnerBorderType.Text = "Border Type"
        '
        'CheckBoxGCTTransparent
        '
        Me.CheckBoxGCTTransparent.AutoSize = True
        Me.CheckBoxGCTTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCTTransparent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxGCTTransparent.Location = New System.Drawing.Point(238, 81)
        Me.CheckBoxGCTTransparent.Name = "CheckBoxGCTTransparent"
        Me.CheckBoxGCTTransparent.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxGCTTransparent.TabIndex = 23
        Me.CheckBoxGCTTransparent.Text = "Transparent"
        Me.CheckBoxGCTTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxICTransparent
        '
        Me.CheckBoxICTransparent.AutoSize = True
        Me.CheckBoxICTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxICTransparent.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxICTransparent.Location = New System.Drawing.Point(238, 50)
        Me.CheckBoxICTransparent.Name = "CheckBoxICTransparent"
        Me.CheckBoxICTransparent.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxICTransparent.TabIndex = 21
        Me.CheckBoxICTransparent.Text = "Transparent"
        Me.CheckBoxICTransparent.UseVisualStyleBackColor = True
        '
        'LabelInnerColorTo
        '
        Me.LabelInnerColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInnerColorTo.Location = New System.Drawing.Point(201, 84)
        Me.LabelInnerColorTo.Name = "LabelInnerColorTo"
        Me.LabelInnerColorTo.Size = New System.Drawing.Size(23, 22)
        Me.LabelInnerColorTo.TabIndex = 19
        '
        'LabelSlideInnerBackColor
        '
        Me.LabelSlideInnerBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelSlideInnerBackColor.Location = New System.Drawing.Point(201, 50)
        Me.LabelSlideInnerBackColor.Name = "LabelSlideInnerBackColor"
        Me.LabelSlideInnerBackColor.Size = New System.Drawing.Size(23, 22)
        Me.LabelSlideInnerBackColor.TabIndex = 17
        '
        'LabelInnerBack_Color
        '
        Me.LabelInnerBack_Color.AutoSize = True
        Me.LabelInnerBack_Color.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInnerBack_Color.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelInnerBack_Color.Location = New System.Drawing.Point(13, 55)
        Me.LabelInnerBack_Color.Name = "LabelInnerBack_Color"
        Me.LabelInnerBack_Color.Size = New System.Drawing.Size(72, 18)
        Me.LabelInnerBack_Color.TabIndex = 16
        Me.LabelInnerBack_Color.Text = "Back Color"
        '
        'ButtonSlideInnerBackColor
        '
        Me.ButtonSlideInnerBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlideInnerBackColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlideInnerBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSlideInnerBackColor.Location = New System.Drawing.Point(119, 49)
        Me.ButtonSlideInnerBackColor.Name = "ButtonSlideInnerBackColor"
        Me.ButtonSlideInnerBackColor.Size = New System.Drawing.Size(65, 27)
        Me.ButtonSlideInnerBackColor.TabIndex = 14
        Me.ButtonSlideInnerBackColor.Text = "Select"
        Me.ButtonSlideInnerBackColor.UseVisualStyleBackColor = True
        '
        'ButtonSlideInnerGradTo
        '
        Me.ButtonSlideInnerGradTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlideInnerGradTo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlideInnerGradTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSlideInnerGradTo.Location = New System.Drawing.Point(119, 81)
        Me.ButtonSlideInnerGradTo.Name = "ButtonSlideInnerGradTo"
        Me.ButtonSlideInnerGradTo.Size = New System.Drawing.Size(65, 27)
        Me.ButtonSlideInnerGradTo.TabIndex = 12
        Me.ButtonSlideInnerGradTo.Text = "To"
        Me.ButtonSlideInnerGradTo.UseVisualStyleBackColor = True
        '
        'LabelGradientColor
        '
        Me.LabelGradientColor.AutoSize = True
        Me.LabelGradientColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGradientColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelGradientColor.Location = New System.Drawing.Point(13, 88)
        Me.LabelGradientColor.Name = "LabelGradientColor"
        Me.LabelGradientColor.Size = New System.Drawing.Size(98, 18)
        Me.LabelGradientColor.TabIndex = 8
        Me.LabelGradientColor.Text = "Gradient Color"
        '
        'LabelFillType
        '
        Me.LabelFillType.AutoSize = True
        Me.LabelFillType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelFillType.Location = New System.Drawing.Point(13, 26)
        Me.LabelFillType.Name = "LabelFillType"
        Me.LabelFillType.Size = New System.Drawing.Size(59, 18)
        Me.LabelFillType.TabIndex = 6
        Me.LabelFillType.Text = "Fill Type"
        '
        'cboInnerFillType
        '
        Me.cboInnerFillType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboInnerFillType.FormattingEnabled = True
        Me.cboInnerFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical ", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.cboInnerFillType.Location = New System.Drawing.Point(119, 17)
        Me.cboInnerFillType.Name = "cboInnerFillType"
        Me.cboInnerFillType.Size = New System.Drawing.Size(206, 26)
        Me.cboInnerFillType.TabIndex = 0
        '
        'GroupBoxOuterOptions
        '
        Me.GroupBoxOuterOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxOuterOptions.Controls.Add(Me.LabelOuterBorder_Color)
        Me.GroupBoxOuterOptions.Controls.Add(Me.ButtonSlideOuterBorderColor)
        Me.GroupBoxOuterOptions.Controls.Add(Me.LabelBorderColor)
        Me.GroupBoxOuterOptions.Controls.Add(Me.cboBorderType)
        Me.GroupBoxOuterOptions.Controls.Add(Me.LabelOuter_BackColor)
        Me.GroupBoxOuterOptions.Controls.Add(Me.CheckBoxOuterBackTrans)
        Me.GroupBoxOuterOptions.Controls.Add(Me.LabelBorderType)
        Me.GroupBoxOuterOptions.Controls.Add(Me.ButtonOuterBackColor)
        Me.GroupBoxOuterOptions.Controls.Add(Me.Label_OuterBackColor)
        Me.GroupBoxOuterOptions.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOuterOptions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxOuterOptions.Location = New System.Drawing.Point(516, 27)
        Me.GroupBoxOuterOptions.Name = "GroupBoxOuterOptions"
        Me.GroupBoxOuterOptions.Size = New System.Drawing.Size(349, 127)
        Me.GroupBoxOuterOptions.TabIndex = 33
        Me.GroupBoxOuterOptions.TabStop = False
        Me.GroupBoxOuterOptions.Text = "Outer Options"
        '
        'LabelOuterBorder_Color
        '
        Me.LabelOuterBorder_Color.BackColor = System.Drawing.Color.Navy
        Me.LabelOuterBorder_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOuterBorder_Color.Location = New System.Drawing.Point(200, 60)
        Me.LabelOuterBorder_Color.Name = "LabelOuterBorder_Color"
        Me.LabelOuterBorder_Color.Size = New System.Drawing.Size(23, 22)
        Me.LabelOuterBorder_Color.TabIndex = 20
        '
        'ButtonSlideOuterBorderColor
        '
        Me.ButtonSlideOuterBorderColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSlideOuterBorderColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSlideOuterBorderColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonSlideOuterBorderColor.Location = New System.Drawing.Point(120, 58)
        Me.ButtonSlideOuterBorderColor.Name = "ButtonSlideOuterBorderColor"
        Me.ButtonSlideOuterBorderColor.Size = New System.Drawing.Size(65, 27)
        Me.ButtonSlideOuterBorderColor.TabIndex = 15
        Me.ButtonSlideOuterBorderColor.Text = "Select"
        Me.ButtonSlideOuterBorderColor.UseVisualStyleBackColor = True
        '
        'LabelBorderColor
        '
        Me.LabelBorderColor.AutoSize = True
        Me.LabelBorderColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBorderColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderColor.Location = New System.Drawing.Point(12, 63)
        Me.LabelBorderColor.Name = "LabelBorderColor"
        Me.LabelBorderColor.Size = New System.Drawing.Size(86, 18)
        Me.LabelBorderColor.TabIndex = 3
        Me.LabelBorderColor.Text = "Border Color"
        '
        'cboBorderType
        '
        Me.cboBorderType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBorderType.FormattingEnabled = True
        Me.cboBorderType.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboBorderType.Location = New System.Drawing.Point(120, 25)
        Me.cboBorderType.Name = "cboBorderType"
        Me.cboBorderType.Size = New System.Drawing.Size(204, 26)
        Me.cboBorderType.TabIndex = 0
        Me.cboBorderType.Text = "None"
        '
        'LabelOuter_BackColor
        '
        Me.LabelOuter_BackColor.AutoSize = True
        Me.LabelOuter_BackColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOuter_BackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelOuter_BackColor.Location = New System.Drawing.Point(12, 99)
        Me.LabelOuter_BackColor.Name = "LabelOuter_BackColor"
        Me.LabelOuter_BackColor.Size = New System.Drawing.Size(72, 18)
        Me.LabelOuter_BackColor.TabIndex = 23
        Me.LabelOuter_BackColor.Text = "Back Color"
        '
        'CheckBoxOuterBackTrans
        '
        Me.CheckBoxOuterBackTrans.AutoSize = True
        Me.CheckBoxOuterBackTrans.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxOuterBackTrans.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxOuterBackTrans.Location = New System.Drawing.Point(236, 95)
        Me.CheckBoxOuterBackTrans.Name = "CheckBoxOuterBackTrans"
        Me.CheckBoxOuterBackTrans.Size = New System.Drawing.Size(106, 23)
        Me.CheckBoxOuterBackTrans.TabIndex = 25
        Me.CheckBoxOuterBackTrans.Text = "Transparent"
        Me.CheckBoxOuterBackTrans.UseVisualStyleBackColor = True
        '
        'LabelBorderType
        '
        Me.LabelBorderType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBorderType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderType.Location = New System.Drawing.Point(12, 29)
        Me.LabelBorderType.Name = "LabelBorderType"
        Me.LabelBorderType.Size = New System.Drawing.Size(86, 20)
        Me.LabelBorderType.TabIndex = 2
        Me.LabelBorderType.Text = "Border Type"
        '
        'ButtonOuterBackColor
        '
        Me.ButtonOuterBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOuterBackColor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOuterBackColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonOuterBackColor.Location = New System.Drawing.Point(120, 93)
        Me.ButtonOuterBackColor.Name = "ButtonOuterBackColor"
        Me.ButtonOuterBackColor.Size = New System.Drawing.Size(65, 27)
        Me.ButtonOuterBackColor.TabIndex = 22
        Me.ButtonOuterBackColor.Text = "Select"
        Me.ButtonOuterBackColor.UseVisualStyleBackColor = True
        '
        'Label_OuterBackColor
        '
        Me.Label_OuterBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OuterBackColor.Location = New System.Drawing.Point(200, 95)
        Me.Label_OuterBackColor.Name = "Label_OuterBackColor"
        Me.Label_OuterBackColor.Size = New System.Drawing.Size(23, 22)
        Me.Label_OuterBackColor.TabIndex = 24
        '
        'GroupBoxToolTipType
        '
        Me.GroupBoxToolTipType.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxToolTipType.Controls.Add(Me.RadAdvanced)
        Me.GroupBoxToolTipType.Controls.Add(Me.RadRegular)
        Me.GroupBoxToolTipType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxToolTipType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxToolTipType.Location = New System.Drawing.Point(53, 376)
        Me.GroupBoxToolTipType.Name = "GroupBoxToolTipType"
        Me.GroupBoxToolTipType.Size = New System.Drawing.Size(214, 54)
        Me.GroupBoxToolTipType.TabIndex = 42
        Me.GroupBoxToolTipType.TabStop = False
        Me.GroupBoxToolTipType.Text = "Tool Tip Type"
        '
        'RadAdvanced
        '
        Me.RadAdvanced.AutoSize = True
        Me.RadAdvanced.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadAdvanced.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadAdvanced.Location = New System.Drawing.Point(119, 20)
        Me.RadAdvanced.Name = "RadAdvanced"
        Me.RadAdvanced.Size = New System.Drawing.Size(87, 22)
        Me.RadAdvanced.TabIndex = 1
        Me.RadAdvanced.TabStop = True
        Me.RadAdvanced.Text = "Advanced"
        Me.RadAdvanced.UseVisualStyleBackColor = True
        '
        'RadRegular
        '
        Me.RadRegular.AutoSize = True
        Me.RadRegular.Checked = True
        Me.RadRegular.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadRegular.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadRegular.Location = New System.Drawing.Point(10, 20)
        Me.RadRegular.Name = "RadRegular"
        Me.RadRegular.Size = New System.Drawing.Size(73, 22)
        Me.RadRegular.TabIndex = 0
        Me.RadRegular.TabStop = True
        Me.RadRegular.Text = "Regular"
        Me.RadRegular.UseVisualStyleBackColor = True
        '
        'ucOptions
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.GroupBoxToolTipType)
        Me.Controls.Add(Me.cboToolTipPosition)
        Me.Controls.Add(Me.LabelToolTipPosition)
        Me.Controls.Add(Me.NumericUpDownSliderValue)
        Me.Controls.Add(Me.DbiSlideStandardHorz)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DbiSlideStandardVert)
        Me.Controls.Add(Me.GroupBoxOrientation)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxInnerOptions)
        Me.Controls.Add(Me.GroupBoxOuterOptions)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucOptions"
        Me.Size = New System.Drawing.Size(947, 457)
        CType(Me.NumericUpDownSliderValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOrientation.ResumeLayout(False)
        Me.GroupBoxOrientation.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxInnerOptions.ResumeLayout(False)
        Me.GroupBoxInnerOptions.PerformLayout()
        Me.GroupBoxTrackType.ResumeLayout(False)
        Me.GroupBoxTrackType.PerformLayout()
        Me.GroupBoxOuterOptions.ResumeLayout(False)
        Me.GroupBoxOuterOptions.PerformLayout()
        Me.GroupBoxToolTipType.ResumeLayout(False)
        Me.GroupBoxToolTipType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboToolTipPosition As ComboBox
    Friend WithEvents LabelToolTipPosition As Label
    Friend WithEvents NumericUpDownSliderValue As NumericUpDown
    Friend WithEvents DbiSlideStandardHorz As Dbi.WinControl.Slide.dbiSlide
    Friend WithEvents Label6 As Label
    Friend WithEvents DbiSlideStandardVert As Dbi.WinControl.Slide.dbiSlide
    Friend WithEvents GroupBoxOrientation As GroupBox
    Friend WithEvents RadVertical As RadioButton
    Friend WithEvents RadHorizontal As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents radTopThumb As RadioButton
    Friend WithEvents radBotThumb As RadioButton
    Friend WithEvents radRegThumb As RadioButton
    Friend WithEvents GroupBoxInnerOptions As GroupBox
    Friend WithEvents LabelTrackType As Label
    Friend WithEvents GroupBoxTrackType As GroupBox
    Friend WithEvents RadioButtonTTMarks As RadioButton
    Friend WithEvents RadioButtonTTRuler As RadioButton
    Friend WithEvents LabelFore As Label
    Friend WithEvents LabelForeColor As Label
    Friend WithEvents ButtonSlideForeColor As Button
    Friend WithEvents cboInnerBorderType As ComboBox
    Friend WithEvents LabelInnerBorderType As Label
    Friend WithEvents CheckBoxGCTTransparent As CheckBox
    Friend WithEvents CheckBoxICTransparent As CheckBox
    Friend WithEvents LabelInnerColorTo As Label
    Friend WithEvents LabelSlideInnerBackColor As Label
    Friend WithEvents LabelInnerBack_Color As Label
    Friend WithEvents ButtonSlideInnerBackColor As Button
    Friend WithEvents ButtonSlideInnerGradTo As Button
    Friend WithEvents LabelGradientColor As Label
    Friend WithEvents LabelFillType As Label
    Friend WithEvents cboInnerFillType As ComboBox
    Friend WithEvents GroupBoxOuterOptions As GroupBox
    Friend WithEvents LabelOuterBorder_Color As Label
    Friend WithEvents ButtonSlideOuterBorderColor As Button
    Friend WithEvents LabelBorderColor As Label
    Friend WithEvents cboBorderType As ComboBox
    Friend WithEvents LabelOuter_BackColor As Label
    Friend WithEvents CheckBoxOuterBackTrans As CheckBox
    Friend WithEvents LabelBorderType As Label
    Friend WithEvents ButtonOuterBackColor As Button
    Friend WithEvents Label_OuterBackColor As Label
    Friend WithEvents ColorDialogSlide As ColorDialog
    Friend WithEvents GroupBoxToolTipType As GroupBox
    Friend WithEvents RadAdvanced As RadioButton
    Friend WithEvents RadRegular As RadioButton
End Class
