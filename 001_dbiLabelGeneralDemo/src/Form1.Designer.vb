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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnLabelRefresh = New System.Windows.Forms.Button()
        Me.GroupBoxBorderOptions = New System.Windows.Forms.GroupBox()
        Me.LabelBorder_Color = New System.Windows.Forms.Label()
        Me.ButtonLabelBorderColor = New System.Windows.Forms.Button()
        Me.LabelBorderColor = New System.Windows.Forms.Label()
        Me.cboBorderType = New System.Windows.Forms.ComboBox()
        Me.LabelBorderType = New System.Windows.Forms.Label()
        Me.GroupBoxLabelOptions = New System.Windows.Forms.GroupBox()
        Me.CheckBoxGCTTransparent = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBCTransparent = New System.Windows.Forms.CheckBox()
        Me.LabelColorTo = New System.Windows.Forms.Label()
        Me.LabelBackColor = New System.Windows.Forms.Label()
        Me.LabelBack_Color = New System.Windows.Forms.Label()
        Me.ButtonLabelBackColor = New System.Windows.Forms.Button()
        Me.ButtonLabelGradTo = New System.Windows.Forms.Button()
        Me.LabelGradientColor = New System.Windows.Forms.Label()
        Me.LabelFillType = New System.Windows.Forms.Label()
        Me.cboFillType = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelOutlineTextColor = New System.Windows.Forms.Label()
        Me.LabelShadowTextColor = New System.Windows.Forms.Label()
        Me.ButtonOutlineColour = New System.Windows.Forms.Button()
        Me.ButtonShadowColour = New System.Windows.Forms.Button()
        Me.LabelOutlineText = New System.Windows.Forms.Label()
        Me.CheckBoxShadowText = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxMasking = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboMasking = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PropertyGridDbiLabel = New System.Windows.Forms.PropertyGrid()
        Me.DbiLabelProperty = New Dbi.WinControl.Label.dbiLabel()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ColorDialogLabel = New System.Windows.Forms.ColorDialog()
        Me.lblDesc = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DbiLabelStandard = New Dbi.WinControl.Label.dbiLabel()
        Me.DbiLabelMasking = New Dbi.WinControl.Label.dbiLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DbiLabel1 = New Dbi.WinControl.Label.dbiLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxBorderOptions.SuspendLayout()
        Me.GroupBoxLabelOptions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBoxMasking.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(10, 94)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(888, 537)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnLabelRefresh)
        Me.TabPage1.Controls.Add(Me.GroupBoxBorderOptions)
        Me.TabPage1.Controls.Add(Me.GroupBoxLabelOptions)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.DbiLabelStandard)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(880, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Defining Styles"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnLabelRefresh
        '
        Me.btnLabelRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLabelRefresh.Location = New System.Drawing.Point(14, 454)
        Me.btnLabelRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLabelRefresh.Name = "btnLabelRefresh"
        Me.btnLabelRefresh.Size = New System.Drawing.Size(79, 27)
        Me.btnLabelRefresh.TabIndex = 5
        Me.btnLabelRefresh.Text = "Refresh Label"
        Me.btnLabelRefresh.UseVisualStyleBackColor = True
        '
        'GroupBoxBorderOptions
        '
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorder_Color)
        Me.GroupBoxBorderOptions.Controls.Add(Me.ButtonLabelBorderColor)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderColor)
        Me.GroupBoxBorderOptions.Controls.Add(Me.cboBorderType)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderType)
        Me.GroupBoxBorderOptions.Location = New System.Drawing.Point(451, 364)
        Me.GroupBoxBorderOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxBorderOptions.Name = "GroupBoxBorderOptions"
        Me.GroupBoxBorderOptions.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxBorderOptions.Size = New System.Drawing.Size(314, 117)
        Me.GroupBoxBorderOptions.TabIndex = 4
        Me.GroupBoxBorderOptions.TabStop = False
        Me.GroupBoxBorderOptions.Text = "Border Options"
        '
        'LabelBorder_Color
        '
        Me.LabelBorder_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBorder_Color.Location = New System.Drawing.Point(271, 75)
        Me.LabelBorder_Color.Name = "LabelBorder_Color"
        Me.LabelBorder_Color.Size = New System.Drawing.Size(26, 28)
        Me.LabelBorder_Color.TabIndex = 20
        '
        'ButtonLabelBorderColor
        '
        Me.ButtonLabelBorderColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLabelBorderColor.Location = New System.Drawing.Point(115, 73)
        Me.ButtonLabelBorderColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonLabelBorderColor.Name = "ButtonLabelBorderColor"
        Me.ButtonLabelBorderColor.Size = New System.Drawing.Size(79, 27)
        Me.ButtonLabelBorderColor.TabIndex = 15
        Me.ButtonLabelBorderColor.Text = "Select"
        Me.ButtonLabelBorderColor.UseVisualStyleBackColor = True
        '
        'LabelBorderColor
        '
        Me.LabelBorderColor.AutoSize = True
        Me.LabelBorderColor.Location = New System.Drawing.Point(14, 79)
        Me.LabelBorderColor.Name = "LabelBorderColor"
        Me.LabelBorderColor.Size = New System.Drawing.Size(90, 19)
        Me.LabelBorderColor.TabIndex = 3
        Me.LabelBorderColor.Text = "Border Color"
        '
        'cboBorderType
        '
        Me.cboBorderType.FormattingEnabled = True
        Me.cboBorderType.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboBorderType.Location = New System.Drawing.Point(115, 31)
        Me.cboBorderType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboBorderType.Name = "cboBorderType"
        Me.cboBorderType.Size = New System.Drawing.Size(180, 27)
        Me.cboBorderType.TabIndex = 0
        Me.cboBorderType.Text = "None"
        '
        'LabelBorderType
        '
        Me.LabelBorderType.Location = New System.Drawing.Point(14, 37)
        Me.LabelBorderType.Name = "LabelBorderType"
        Me.LabelBorderType.Size = New System.Drawing.Size(98, 26)
        Me.LabelBorderType.TabIndex = 2
        Me.LabelBorderType.Text = "Border Type"
        '
        'GroupBoxLabelOptions
        '
        Me.GroupBoxLabelOptions.Controls.Add(Me.CheckBoxGCTTransparent)
        Me.GroupBoxLabelOptions.Controls.Add(Me.CheckBoxBCTransparent)
        Me.GroupBoxLabelOptions.Controls.Add(Me.LabelColorTo)
        Me.GroupBoxLabelOptions.Controls.Add(Me.LabelBackColor)
        Me.GroupBoxLabelOptions.Controls.Add(Me.LabelBack_Color)
        Me.GroupBoxLabelOptions.Controls.Add(Me.ButtonLabelBackColor)
        Me.GroupBoxLabelOptions.Controls.Add(Me.ButtonLabelGradTo)
        Me.GroupBoxLabelOptions.Controls.Add(Me.LabelGradientColor)
        Me.GroupBoxLabelOptions.Controls.Add(Me.LabelFillType)
        Me.GroupBoxLabelOptions.Controls.Add(Me.cboFillType)
        Me.GroupBoxLabelOptions.Location = New System.Drawing.Point(451, 8)
        Me.GroupBoxLabelOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxLabelOptions.Name = "GroupBoxLabelOptions"
        Me.GroupBoxLabelOptions.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxLabelOptions.Size = New System.Drawing.Size(417, 198)
        Me.GroupBoxLabelOptions.TabIndex = 3
        Me.GroupBoxLabelOptions.TabStop = False
        Me.GroupBoxLabelOptions.Text = "Label Options"
        '
        'CheckBoxGCTTransparent
        '
        Me.CheckBoxGCTTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCTTransparent.Location = New System.Drawing.Point(296, 115)
        Me.CheckBoxGCTTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGCTTransparent.Name = "CheckBoxGCTTransparent"
        Me.CheckBoxGCTTransparent.Size = New System.Drawing.Size(114, 27)
        Me.CheckBoxGCTTransparent.TabIndex = 23
        Me.CheckBoxGCTTransparent.Text = "Transparent"
        Me.CheckBoxGCTTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxBCTransparent
        '
        Me.CheckBoxBCTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxBCTransparent.Location = New System.Drawing.Point(296, 73)
        Me.CheckBoxBCTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxBCTransparent.Name = "CheckBoxBCTransparent"
        Me.CheckBoxBCTransparent.Size = New System.Drawing.Size(114, 27)
        Me.CheckBoxBCTransparent.TabIndex = 21
        Me.CheckBoxBCTransparent.Text = "Transparent"
        Me.CheckBoxBCTransparent.UseVisualStyleBackColor = True
        '
        'LabelColorTo
        '
        Me.LabelColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColorTo.Location = New System.Drawing.Point(257, 116)
        Me.LabelColorTo.Name = "LabelColorTo"
        Me.LabelColorTo.Size = New System.Drawing.Size(26, 28)
        Me.LabelColorTo.TabIndex = 19
        '
        'LabelBackColor
        '
        Me.LabelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBackColor.Location = New System.Drawing.Point(257, 73)
        Me.LabelBackColor.Name = "LabelBackColor"
        Me.LabelBackColor.Size = New System.Drawing.Size(26, 28)
        Me.LabelBackColor.TabIndex = 17
        '
        'LabelBack_Color
        '
        Me.LabelBack_Color.AutoSize = True
        Me.LabelBack_Color.Location = New System.Drawing.Point(11, 77)
        Me.LabelBack_Color.Name = "LabelBack_Color"
        Me.LabelBack_Color.Size = New System.Drawing.Size(78, 19)
        Me.LabelBack_Color.TabIndex = 16
        Me.LabelBack_Color.Text = "Back Color"
        '
        'ButtonLabelBackColor
        '
        Me.ButtonLabelBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLabelBackColor.Location = New System.Drawing.Point(171, 72)
        Me.ButtonLabelBackColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonLabelBackColor.Name = "ButtonLabelBackColor"
        Me.ButtonLabelBackColor.Size = New System.Drawing.Size(79, 27)
        Me.ButtonLabelBackColor.TabIndex = 14
        Me.ButtonLabelBackColor.Text = "Select"
        Me.ButtonLabelBackColor.UseVisualStyleBackColor = True
        '
        'ButtonLabelGradTo
        '
        Me.ButtonLabelGradTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLabelGradTo.Location = New System.Drawing.Point(171, 115)
        Me.ButtonLabelGradTo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonLabelGradTo.Name = "ButtonLabelGradTo"
        Me.ButtonLabelGradTo.Size = New System.Drawing.Size(79, 27)
        Me.ButtonLabelGradTo.TabIndex = 12
        Me.ButtonLabelGradTo.Text = "Select"
        Me.ButtonLabelGradTo.UseVisualStyleBackColor = True
        '
        'LabelGradientColor
        '
        Me.LabelGradientColor.AutoSize = True
        Me.LabelGradientColor.Location = New System.Drawing.Point(11, 119)
        Me.LabelGradientColor.Name = "LabelGradientColor"
        Me.LabelGradientColor.Size = New System.Drawing.Size(97, 19)
        Me.LabelGradientColor.TabIndex = 8
        Me.LabelGradientColor.Text = "Back Color To"
        '
        'LabelFillType
        '
        Me.LabelFillType.AutoSize = True
        Me.LabelFillType.Location = New System.Drawing.Point(11, 41)
        Me.LabelFillType.Name = "LabelFillType"
        Me.LabelFillType.Size = New System.Drawing.Size(62, 19)
        Me.LabelFillType.TabIndex = 6
        Me.LabelFillType.Text = "Fill Type"
        '
        'cboFillType
        '
        Me.cboFillType.FormattingEnabled = True
        Me.cboFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical ", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge", "VerticalEdge2", "StarBurst"})
        Me.cboFillType.Location = New System.Drawing.Point(171, 31)
        Me.cboFillType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboFillType.Name = "cboFillType"
        Me.cboFillType.Size = New System.Drawing.Size(235, 27)
        Me.cboFillType.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelOutlineTextColor)
        Me.GroupBox1.Controls.Add(Me.LabelShadowTextColor)
        Me.GroupBox1.Controls.Add(Me.ButtonOutlineColour)
        Me.GroupBox1.Controls.Add(Me.ButtonShadowColour)
        Me.GroupBox1.Controls.Add(Me.LabelOutlineText)
        Me.GroupBox1.Controls.Add(Me.CheckBoxShadowText)
        Me.GroupBox1.Location = New System.Drawing.Point(451, 220)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(392, 121)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Text Options"
        '
        'LabelOutlineTextColor
        '
        Me.LabelOutlineTextColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOutlineTextColor.Location = New System.Drawing.Point(315, 81)
        Me.LabelOutlineTextColor.Name = "LabelOutlineTextColor"
        Me.LabelOutlineTextColor.Size = New System.Drawing.Size(26, 28)
        Me.LabelOutlineTextColor.TabIndex = 20
        '
        'LabelShadowTextColor
        '
        Me.LabelShadowTextColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelShadowTextColor.Location = New System.Drawing.Point(315, 39)
        Me.LabelShadowTextColor.Name = "LabelShadowTextColor"
        Me.LabelShadowTextColor.Size = New System.Drawing.Size(26, 28)
        Me.LabelShadowTextColor.TabIndex = 19
        '
        'ButtonOutlineColour
        '
        Me.ButtonOutlineColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOutlineColour.Location = New System.Drawing.Point(160, 79)
        Me.ButtonOutlineColour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOutlineColour.Name = "ButtonOutlineColour"
        Me.ButtonOutlineColour.Size = New System.Drawing.Size(134, 30)
        Me.ButtonOutlineColour.TabIndex = 3
        Me.ButtonOutlineColour.Text = "Outline Colour"
        Me.ButtonOutlineColour.UseVisualStyleBackColor = True
        '
        'ButtonShadowColour
        '
        Me.ButtonShadowColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonShadowColour.Location = New System.Drawing.Point(160, 39)
        Me.ButtonShadowColour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonShadowColour.Name = "ButtonShadowColour"
        Me.ButtonShadowColour.Size = New System.Drawing.Size(134, 30)
        Me.ButtonShadowColour.TabIndex = 2
        Me.ButtonShadowColour.Text = "Shadow Colour"
        Me.ButtonShadowColour.UseVisualStyleBackColor = True
        '
        'LabelOutlineText
        '
        Me.LabelOutlineText.AutoSize = True
        Me.LabelOutlineText.Location = New System.Drawing.Point(15, 84)
        Me.LabelOutlineText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelOutlineText.Name = "LabelOutlineText"
        Me.LabelOutlineText.Size = New System.Drawing.Size(88, 19)
        Me.LabelOutlineText.TabIndex = 1
        Me.LabelOutlineText.Text = "Outline Text"
        '
        'CheckBoxShadowText
        '
        Me.CheckBoxShadowText.AutoSize = True
        Me.CheckBoxShadowText.Location = New System.Drawing.Point(15, 41)
        Me.CheckBoxShadowText.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxShadowText.Name = "CheckBoxShadowText"
        Me.CheckBoxShadowText.Size = New System.Drawing.Size(109, 23)
        Me.CheckBoxShadowText.TabIndex = 0
        Me.CheckBoxShadowText.Text = "Shadow Text"
        Me.CheckBoxShadowText.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.GroupBoxMasking)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.DbiLabel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(880, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Image Masking"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBoxMasking
        '
        Me.GroupBoxMasking.Controls.Add(Me.Label5)
        Me.GroupBoxMasking.Controls.Add(Me.cboMasking)
        Me.GroupBoxMasking.Controls.Add(Me.DbiLabelMasking)
        Me.GroupBoxMasking.Location = New System.Drawing.Point(223, 201)
        Me.GroupBoxMasking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxMasking.Name = "GroupBoxMasking"
        Me.GroupBoxMasking.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxMasking.Size = New System.Drawing.Size(399, 198)
        Me.GroupBoxMasking.TabIndex = 8
        Me.GroupBoxMasking.TabStop = False
        Me.GroupBoxMasking.Text = "Masking Colors"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(265, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 130)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "You can mask different colors of the image to create different effects with your " &
    "labels."
        '
        'cboMasking
        '
        Me.cboMasking.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMasking.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboMasking.FormattingEnabled = True
        Me.cboMasking.Items.AddRange(New Object() {"Masked Blue", "Masked Black", "UnMasked Image"})
        Me.cboMasking.Location = New System.Drawing.Point(23, 140)
        Me.cboMasking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboMasking.Name = "cboMasking"
        Me.cboMasking.Size = New System.Drawing.Size(226, 27)
        Me.cboMasking.TabIndex = 7
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PropertyGridDbiLabel)
        Me.TabPage3.Controls.Add(Me.DbiLabelProperty)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(880, 505)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Property Grid"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PropertyGridDbiLabel
        '
        Me.PropertyGridDbiLabel.Location = New System.Drawing.Point(486, 4)
        Me.PropertyGridDbiLabel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGridDbiLabel.Name = "PropertyGridDbiLabel"
        Me.PropertyGridDbiLabel.SelectedObject = Me.DbiLabelProperty
        Me.PropertyGridDbiLabel.Size = New System.Drawing.Size(386, 491)
        Me.PropertyGridDbiLabel.TabIndex = 1
        '
        'DbiLabelProperty
        '
        Me.DbiLabelProperty.BackColor = System.Drawing.Color.Empty
        Me.DbiLabelProperty.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiLabelProperty.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiLabelProperty.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiLabelProperty.Location = New System.Drawing.Point(119, 190)
        Me.DbiLabelProperty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiLabelProperty.MaskColor = System.Drawing.Color.Empty
        Me.DbiLabelProperty.Name = "DbiLabelProperty"
        Me.DbiLabelProperty.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiLabelProperty.Size = New System.Drawing.Size(199, 64)
        Me.DbiLabelProperty.TabIndex = 0
        Me.DbiLabelProperty.Text = "DbiLabelProperty"
        Me.DbiLabelProperty.TextBorderColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.DbiLabelProperty.TextBorderWidth = 0.0!
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(723, 726)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 1
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Location = New System.Drawing.Point(813, 726)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(79, 29)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDesc.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc.Location = New System.Drawing.Point(10, 635)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(884, 82)
        Me.lblDesc.TabIndex = 4
        Me.lblDesc.Text = "Description"
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(316, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(588, 76)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'DbiLabelStandard
        '
        Me.DbiLabelStandard.BackColor = System.Drawing.Color.Transparent
        Me.DbiLabelStandard.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiLabelStandard.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiLabelStandard.Font = New System.Drawing.Font("Calibri", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiLabelStandard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DbiLabelStandard.Image = CType(resources.GetObject("DbiLabelStandard.Image"), System.Drawing.Image)
        Me.DbiLabelStandard.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbiLabelStandard.Location = New System.Drawing.Point(34, 186)
        Me.DbiLabelStandard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiLabelStandard.MaskColor = System.Drawing.Color.Transparent
        Me.DbiLabelStandard.Name = "DbiLabelStandard"
        Me.DbiLabelStandard.ShadowColor = System.Drawing.Color.Transparent
        Me.DbiLabelStandard.Size = New System.Drawing.Size(337, 111)
        Me.DbiLabelStandard.TabIndex = 0
        Me.DbiLabelStandard.Text = "DBILabel"
        Me.DbiLabelStandard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiLabelStandard.TextBorderColor = System.Drawing.Color.Transparent
        '
        'DbiLabelMasking
        '
        Me.DbiLabelMasking.BackColor = System.Drawing.Color.Empty
        Me.DbiLabelMasking.BorderType = Dbi.enumBorderType.BorderRoundedEdge
        Me.DbiLabelMasking.Image = CType(resources.GetObject("DbiLabelMasking.Image"), System.Drawing.Image)
        Me.DbiLabelMasking.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiLabelMasking.Location = New System.Drawing.Point(23, 41)
        Me.DbiLabelMasking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiLabelMasking.MaskColor = System.Drawing.Color.Empty
        Me.DbiLabelMasking.Name = "DbiLabelMasking"
        Me.DbiLabelMasking.Size = New System.Drawing.Size(234, 81)
        Me.DbiLabelMasking.TabIndex = 6
        Me.DbiLabelMasking.TextBorderColor = System.Drawing.Color.Empty
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(28, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(389, 78)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "standard label with regular border and no image mask transparency"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DbiLabel1
        '
        Me.DbiLabel1.BackColor = System.Drawing.Color.Empty
        Me.DbiLabel1.BorderType = Dbi.enumBorderType.BorderRoundedEdge
        Me.DbiLabel1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiLabel1.Image = CType(resources.GetObject("DbiLabel1.Image"), System.Drawing.Image)
        Me.DbiLabel1.Location = New System.Drawing.Point(468, 30)
        Me.DbiLabel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiLabel1.MaskColor = System.Drawing.Color.Transparent
        Me.DbiLabel1.Name = "DbiLabel1"
        Me.DbiLabel1.Size = New System.Drawing.Size(370, 79)
        Me.DbiLabel1.TabIndex = 0
        Me.DbiLabel1.Text = "dbiLabel with transparent mask on image and round edge border"
        Me.DbiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DbiLabel1.TextBorderColor = System.Drawing.Color.Empty
        Me.DbiLabel1.WordWrap = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(10, 5)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(127, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(162, 49)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "dbiLabel"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(905, 768)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(921, 807)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiLabel.dll demo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBoxBorderOptions.ResumeLayout(False)
        Me.GroupBoxBorderOptions.PerformLayout()
        Me.GroupBoxLabelOptions.ResumeLayout(False)
        Me.GroupBoxLabelOptions.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBoxMasking.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DbiLabelStandard As Dbi.WinControl.Label.dbiLabel
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PropertyGridDbiLabel As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiLabelProperty As Dbi.WinControl.Label.dbiLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelOutlineText As System.Windows.Forms.Label
    Friend WithEvents CheckBoxShadowText As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOutlineColour As System.Windows.Forms.Button
    Friend WithEvents ButtonShadowColour As System.Windows.Forms.Button
    Friend WithEvents ColorDialogLabel As System.Windows.Forms.ColorDialog
    Friend WithEvents GroupBoxLabelOptions As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxGCTTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBCTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents LabelColorTo As System.Windows.Forms.Label
    Friend WithEvents LabelBackColor As System.Windows.Forms.Label
    Friend WithEvents LabelBack_Color As System.Windows.Forms.Label
    Friend WithEvents ButtonLabelBackColor As System.Windows.Forms.Button
    Friend WithEvents ButtonLabelGradTo As System.Windows.Forms.Button
    Friend WithEvents LabelGradientColor As System.Windows.Forms.Label
    Friend WithEvents LabelFillType As System.Windows.Forms.Label
    Friend WithEvents cboFillType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxBorderOptions As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBorder_Color As System.Windows.Forms.Label
    Friend WithEvents ButtonLabelBorderColor As System.Windows.Forms.Button
    Friend WithEvents LabelBorderColor As System.Windows.Forms.Label
    Friend WithEvents cboBorderType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBorderType As System.Windows.Forms.Label
    Friend WithEvents LabelOutlineTextColor As System.Windows.Forms.Label
    Friend WithEvents LabelShadowTextColor As System.Windows.Forms.Label
    Friend WithEvents DbiLabel1 As Dbi.WinControl.Label.dbiLabel
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DbiLabelMasking As Dbi.WinControl.Label.dbiLabel
    Friend WithEvents cboMasking As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxMasking As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnLabelRefresh As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label

End Class
