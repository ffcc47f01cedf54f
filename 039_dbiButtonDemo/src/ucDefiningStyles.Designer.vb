<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDefiningStyles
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
        Me.LabelBorderDisable = New System.Windows.Forms.Label
        Me.GroupBoxButtonOptions = New System.Windows.Forms.GroupBox
        Me.CheckBoxGCDTransparent = New System.Windows.Forms.CheckBox
        Me.LabelDownFrom = New System.Windows.Forms.Label
        Me.LabelDownGradientColor = New System.Windows.Forms.Label
        Me.ButtonDownGradFrom = New System.Windows.Forms.Button
        Me.LabelFore = New System.Windows.Forms.Label
        Me.LabelForeColor = New System.Windows.Forms.Label
        Me.ButtonForeColor = New System.Windows.Forms.Button
        Me.CheckBoxGCOTransparent = New System.Windows.Forms.CheckBox
        Me.CheckBoxGCTTransparent = New System.Windows.Forms.CheckBox
        Me.CheckBoxGCFTransparent = New System.Windows.Forms.CheckBox
        Me.CheckBoxBCTransparent = New System.Windows.Forms.CheckBox
        Me.LabelOverFrom = New System.Windows.Forms.Label
        Me.LabelColorTo = New System.Windows.Forms.Label
        Me.LabelColorFrom = New System.Windows.Forms.Label
        Me.LabelBackColor = New System.Windows.Forms.Label
        Me.LabelBack_Color = New System.Windows.Forms.Label
        Me.LabelOverGradientColor = New System.Windows.Forms.Label
        Me.ButtonBackColor = New System.Windows.Forms.Button
        Me.ButtonOverGradFrom = New System.Windows.Forms.Button
        Me.ButtonGradTo = New System.Windows.Forms.Button
        Me.ButtonGradFrom = New System.Windows.Forms.Button
        Me.LabelArrowType = New System.Windows.Forms.Label
        Me.LabelArrowDirection = New System.Windows.Forms.Label
        Me.LabelGradientColor = New System.Windows.Forms.Label
        Me.LabelDisplayStyle = New System.Windows.Forms.Label
        Me.LabelFillType = New System.Windows.Forms.Label
        Me.chkToggle = New System.Windows.Forms.CheckBox
        Me.cboArrowType = New System.Windows.Forms.ComboBox
        Me.cboArrowDirection = New System.Windows.Forms.ComboBox
        Me.cboFlatStyle = New System.Windows.Forms.ComboBox
        Me.cboFillType = New System.Windows.Forms.ComboBox
        Me.DbiButtonStandard = New Dbi.WinControl.Button.dbiButton
        Me.GroupBoxBorderOptions = New System.Windows.Forms.GroupBox
        Me.LabelBorder_Color = New System.Windows.Forms.Label
        Me.LabelBorderOver = New System.Windows.Forms.Label
        Me.cboBorderOver = New System.Windows.Forms.ComboBox
        Me.LabelBorderDown = New System.Windows.Forms.Label
        Me.cboBorderDown = New System.Windows.Forms.ComboBox
        Me.ButtonBorderColor = New System.Windows.Forms.Button
        Me.LabelBorderColor = New System.Windows.Forms.Label
        Me.cboBorderType = New System.Windows.Forms.ComboBox
        Me.LabelBorderType = New System.Windows.Forms.Label
        Me.ColorDialogGradColor = New System.Windows.Forms.ColorDialog
        Me.lblDesc = New System.Windows.Forms.Label
        Me.GroupBoxButtonOptions.SuspendLayout()
        Me.GroupBoxBorderOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelBorderDisable
        '
        Me.LabelBorderDisable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBorderDisable.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBorderDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.LabelBorderDisable.Location = New System.Drawing.Point(292, 215)
        Me.LabelBorderDisable.Name = "LabelBorderDisable"
        Me.LabelBorderDisable.Size = New System.Drawing.Size(117, 95)
        Me.LabelBorderDisable.TabIndex = 7
        Me.LabelBorderDisable.Text = "* Select a Display Style of Standard to change border options and over gradient c" & _
            "olor."
        '
        'GroupBoxButtonOptions
        '
        Me.GroupBoxButtonOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxButtonOptions.Controls.Add(Me.CheckBoxGCDTransparent)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelDownFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelDownGradientColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonDownGradFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelFore)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelForeColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonForeColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.CheckBoxGCOTransparent)
        Me.GroupBoxButtonOptions.Controls.Add(Me.CheckBoxGCTTransparent)
        Me.GroupBoxButtonOptions.Controls.Add(Me.CheckBoxGCFTransparent)
        Me.GroupBoxButtonOptions.Controls.Add(Me.CheckBoxBCTransparent)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelOverFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelColorTo)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelColorFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelBackColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelBack_Color)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelOverGradientColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonBackColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonOverGradFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonGradTo)
        Me.GroupBoxButtonOptions.Controls.Add(Me.ButtonGradFrom)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelArrowType)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelArrowDirection)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelGradientColor)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelDisplayStyle)
        Me.GroupBoxButtonOptions.Controls.Add(Me.LabelFillType)
        Me.GroupBoxButtonOptions.Controls.Add(Me.chkToggle)
        Me.GroupBoxButtonOptions.Controls.Add(Me.cboArrowType)
        Me.GroupBoxButtonOptions.Controls.Add(Me.cboArrowDirection)
        Me.GroupBoxButtonOptions.Controls.Add(Me.cboFlatStyle)
        Me.GroupBoxButtonOptions.Controls.Add(Me.cboFillType)
        Me.GroupBoxButtonOptions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxButtonOptions.Location = New System.Drawing.Point(421, 10)
        Me.GroupBoxButtonOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxButtonOptions.Name = "GroupBoxButtonOptions"
        Me.GroupBoxButtonOptions.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxButtonOptions.Size = New System.Drawing.Size(358, 415)
        Me.GroupBoxButtonOptions.TabIndex = 6
        Me.GroupBoxButtonOptions.TabStop = False
        Me.GroupBoxButtonOptions.Text = "Button Options"
        '
        'CheckBoxGCDTransparent
        '
        Me.CheckBoxGCDTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCDTransparent.Location = New System.Drawing.Point(254, 276)
        Me.CheckBoxGCDTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGCDTransparent.Name = "CheckBoxGCDTransparent"
        Me.CheckBoxGCDTransparent.Size = New System.Drawing.Size(98, 25)
        Me.CheckBoxGCDTransparent.TabIndex = 31
        Me.CheckBoxGCDTransparent.Text = "Transparent"
        Me.CheckBoxGCDTransparent.UseVisualStyleBackColor = True
        '
        'LabelDownFrom
        '
        Me.LabelDownFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDownFrom.Location = New System.Drawing.Point(221, 276)
        Me.LabelDownFrom.Name = "LabelDownFrom"
        Me.LabelDownFrom.Size = New System.Drawing.Size(23, 25)
        Me.LabelDownFrom.TabIndex = 30
        '
        'LabelDownGradientColor
        '
        Me.LabelDownGradientColor.AutoSize = True
        Me.LabelDownGradientColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDownGradientColor.Location = New System.Drawing.Point(10, 279)
        Me.LabelDownGradientColor.Name = "LabelDownGradientColor"
        Me.LabelDownGradientColor.Size = New System.Drawing.Size(137, 18)
        Me.LabelDownGradientColor.TabIndex = 29
        Me.LabelDownGradientColor.Text = "Down Gradient Color"
        '
        'ButtonDownGradFrom
        '
        Me.ButtonDownGradFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDownGradFrom.Location = New System.Drawing.Point(147, 274)
        Me.ButtonDownGradFrom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonDownGradFrom.Name = "ButtonDownGradFrom"
        Me.ButtonDownGradFrom.Size = New System.Drawing.Size(64, 29)
        Me.ButtonDownGradFrom.TabIndex = 28
        Me.ButtonDownGradFrom.Text = "Select"
        Me.ButtonDownGradFrom.UseVisualStyleBackColor = True
        '
        'LabelFore
        '
        Me.LabelFore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFore.Location = New System.Drawing.Point(221, 238)
        Me.LabelFore.Name = "LabelFore"
        Me.LabelFore.Size = New System.Drawing.Size(23, 25)
        Me.LabelFore.TabIndex = 27
        '
        'LabelForeColor
        '
        Me.LabelForeColor.AutoSize = True
        Me.LabelForeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelForeColor.Location = New System.Drawing.Point(10, 241)
        Me.LabelForeColor.Name = "LabelForeColor"
        Me.LabelForeColor.Size = New System.Drawing.Size(72, 18)
        Me.LabelForeColor.TabIndex = 26
        Me.LabelForeColor.Text = "Fore Color"
        '
        'ButtonForeColor
        '
        Me.ButtonForeColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForeColor.Location = New System.Drawing.Point(147, 236)
        Me.ButtonForeColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonForeColor.Name = "ButtonForeColor"
        Me.ButtonForeColor.Size = New System.Drawing.Size(64, 29)
        Me.ButtonForeColor.TabIndex = 25
        Me.ButtonForeColor.Text = "Select"
        Me.ButtonForeColor.UseVisualStyleBackColor = True
        '
        'CheckBoxGCOTransparent
        '
        Me.CheckBoxGCOTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCOTransparent.Location = New System.Drawing.Point(254, 202)
        Me.CheckBoxGCOTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGCOTransparent.Name = "CheckBoxGCOTransparent"
        Me.CheckBoxGCOTransparent.Size = New System.Drawing.Size(98, 25)
        Me.CheckBoxGCOTransparent.TabIndex = 24
        Me.CheckBoxGCOTransparent.Text = "Transparent"
        Me.CheckBoxGCOTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxGCTTransparent
        '
        Me.CheckBoxGCTTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCTTransparent.Location = New System.Drawing.Point(254, 165)
        Me.CheckBoxGCTTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGCTTransparent.Name = "CheckBoxGCTTransparent"
        Me.CheckBoxGCTTransparent.Size = New System.Drawing.Size(98, 25)
        Me.CheckBoxGCTTransparent.TabIndex = 23
        Me.CheckBoxGCTTransparent.Text = "Transparent"
        Me.CheckBoxGCTTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxGCFTransparent
        '
        Me.CheckBoxGCFTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxGCFTransparent.Location = New System.Drawing.Point(254, 130)
        Me.CheckBoxGCFTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxGCFTransparent.Name = "CheckBoxGCFTransparent"
        Me.CheckBoxGCFTransparent.Size = New System.Drawing.Size(98, 25)
        Me.CheckBoxGCFTransparent.TabIndex = 22
        Me.CheckBoxGCFTransparent.Text = "Transparent"
        Me.CheckBoxGCFTransparent.UseVisualStyleBackColor = True
        '
        'CheckBoxBCTransparent
        '
        Me.CheckBoxBCTransparent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBoxBCTransparent.Location = New System.Drawing.Point(254, 94)
        Me.CheckBoxBCTransparent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxBCTransparent.Name = "CheckBoxBCTransparent"
        Me.CheckBoxBCTransparent.Size = New System.Drawing.Size(98, 25)
        Me.CheckBoxBCTransparent.TabIndex = 21
        Me.CheckBoxBCTransparent.Text = "Transparent"
        Me.CheckBoxBCTransparent.UseVisualStyleBackColor = True
        '
        'LabelOverFrom
        '
        Me.LabelOverFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelOverFrom.Location = New System.Drawing.Point(221, 202)
        Me.LabelOverFrom.Name = "LabelOverFrom"
        Me.LabelOverFrom.Size = New System.Drawing.Size(23, 25)
        Me.LabelOverFrom.TabIndex = 20
        '
        'LabelColorTo
        '
        Me.LabelColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColorTo.Location = New System.Drawing.Point(221, 165)
        Me.LabelColorTo.Name = "LabelColorTo"
        Me.LabelColorTo.Size = New System.Drawing.Size(23, 25)
        Me.LabelColorTo.TabIndex = 19
        '
        'LabelColorFrom
        '
        Me.LabelColorFrom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelColorFrom.Location = New System.Drawing.Point(221, 130)
        Me.LabelColorFrom.Name = "LabelColorFrom"
        Me.LabelColorFrom.Size = New System.Drawing.Size(23, 25)
        Me.LabelColorFrom.TabIndex = 18
        '
        'LabelBackColor
        '
        Me.LabelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBackColor.Location = New System.Drawing.Point(221, 94)
        Me.LabelBackColor.Name = "LabelBackColor"
        Me.LabelBackColor.Size = New System.Drawing.Size(23, 25)
        Me.LabelBackColor.TabIndex = 17
        '
        'LabelBack_Color
        '
        Me.LabelBack_Color.AutoSize = True
        Me.LabelBack_Color.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBack_Color.Location = New System.Drawing.Point(10, 97)
        Me.LabelBack_Color.Name = "LabelBack_Color"
        Me.LabelBack_Color.Size = New System.Drawing.Size(72, 18)
        Me.LabelBack_Color.TabIndex = 16
        Me.LabelBack_Color.Text = "Back Color"
        '
        'LabelOverGradientColor
        '
        Me.LabelOverGradientColor.AutoSize = True
        Me.LabelOverGradientColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelOverGradientColor.Location = New System.Drawing.Point(10, 205)
        Me.LabelOverGradientColor.Name = "LabelOverGradientColor"
        Me.LabelOverGradientColor.Size = New System.Drawing.Size(131, 18)
        Me.LabelOverGradientColor.TabIndex = 15
        Me.LabelOverGradientColor.Text = "Over Gradient Color"
        '
        'ButtonBackColor
        '
        Me.ButtonBackColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColor.Location = New System.Drawing.Point(147, 92)
        Me.ButtonBackColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonBackColor.Name = "ButtonBackColor"
        Me.ButtonBackColor.Size = New System.Drawing.Size(64, 29)
        Me.ButtonBackColor.TabIndex = 14
        Me.ButtonBackColor.Text = "Select"
        Me.ButtonBackColor.UseVisualStyleBackColor = True
        '
        'ButtonOverGradFrom
        '
        Me.ButtonOverGradFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonOverGradFrom.Location = New System.Drawing.Point(147, 200)
        Me.ButtonOverGradFrom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonOverGradFrom.Name = "ButtonOverGradFrom"
        Me.ButtonOverGradFrom.Size = New System.Drawing.Size(64, 29)
        Me.ButtonOverGradFrom.TabIndex = 13
        Me.ButtonOverGradFrom.Text = "Select"
        Me.ButtonOverGradFrom.UseVisualStyleBackColor = True
        '
        'ButtonGradTo
        '
        Me.ButtonGradTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGradTo.Location = New System.Drawing.Point(147, 163)
        Me.ButtonGradTo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonGradTo.Name = "ButtonGradTo"
        Me.ButtonGradTo.Size = New System.Drawing.Size(64, 29)
        Me.ButtonGradTo.TabIndex = 12
        Me.ButtonGradTo.Text = "To"
        Me.ButtonGradTo.UseVisualStyleBackColor = True
        '
        'ButtonGradFrom
        '
        Me.ButtonGradFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonGradFrom.Location = New System.Drawing.Point(147, 128)
        Me.ButtonGradFrom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonGradFrom.Name = "ButtonGradFrom"
        Me.ButtonGradFrom.Size = New System.Drawing.Size(64, 29)
        Me.ButtonGradFrom.TabIndex = 11
        Me.ButtonGradFrom.Text = "From"
        Me.ButtonGradFrom.UseVisualStyleBackColor = True
        '
        'LabelArrowType
        '
        Me.LabelArrowType.AutoSize = True
        Me.LabelArrowType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelArrowType.Location = New System.Drawing.Point(10, 350)
        Me.LabelArrowType.Name = "LabelArrowType"
        Me.LabelArrowType.Size = New System.Drawing.Size(78, 18)
        Me.LabelArrowType.TabIndex = 10
        Me.LabelArrowType.Text = "Arrow Type"
        '
        'LabelArrowDirection
        '
        Me.LabelArrowDirection.AutoSize = True
        Me.LabelArrowDirection.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelArrowDirection.Location = New System.Drawing.Point(10, 316)
        Me.LabelArrowDirection.Name = "LabelArrowDirection"
        Me.LabelArrowDirection.Size = New System.Drawing.Size(105, 18)
        Me.LabelArrowDirection.TabIndex = 9
        Me.LabelArrowDirection.Text = "Arrow Direction"
        '
        'LabelGradientColor
        '
        Me.LabelGradientColor.AutoSize = True
        Me.LabelGradientColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelGradientColor.Location = New System.Drawing.Point(10, 133)
        Me.LabelGradientColor.Name = "LabelGradientColor"
        Me.LabelGradientColor.Size = New System.Drawing.Size(98, 18)
        Me.LabelGradientColor.TabIndex = 8
        Me.LabelGradientColor.Text = "Gradient Color"
        '
        'LabelDisplayStyle
        '
        Me.LabelDisplayStyle.AutoSize = True
        Me.LabelDisplayStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelDisplayStyle.Location = New System.Drawing.Point(10, 26)
        Me.LabelDisplayStyle.Name = "LabelDisplayStyle"
        Me.LabelDisplayStyle.Size = New System.Drawing.Size(87, 18)
        Me.LabelDisplayStyle.TabIndex = 7
        Me.LabelDisplayStyle.Text = "Display Style"
        '
        'LabelFillType
        '
        Me.LabelFillType.AutoSize = True
        Me.LabelFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelFillType.Location = New System.Drawing.Point(10, 61)
        Me.LabelFillType.Name = "LabelFillType"
        Me.LabelFillType.Size = New System.Drawing.Size(59, 18)
        Me.LabelFillType.TabIndex = 6
        Me.LabelFillType.Text = "Fill Type"
        '
        'chkToggle
        '
        Me.chkToggle.AutoSize = True
        Me.chkToggle.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkToggle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkToggle.Location = New System.Drawing.Point(7, 380)
        Me.chkToggle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkToggle.Name = "chkToggle"
        Me.chkToggle.Size = New System.Drawing.Size(150, 22)
        Me.chkToggle.TabIndex = 5
        Me.chkToggle.Text = "Set as toggle button"
        Me.chkToggle.UseVisualStyleBackColor = True
        '
        'cboArrowType
        '
        Me.cboArrowType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboArrowType.FormattingEnabled = True
        Me.cboArrowType.Items.AddRange(New Object() {"None", "Solid", "LineType1", "LineType2"})
        Me.cboArrowType.Location = New System.Drawing.Point(147, 346)
        Me.cboArrowType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboArrowType.Name = "cboArrowType"
        Me.cboArrowType.Size = New System.Drawing.Size(202, 26)
        Me.cboArrowType.TabIndex = 4
        '
        'cboArrowDirection
        '
        Me.cboArrowDirection.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboArrowDirection.FormattingEnabled = True
        Me.cboArrowDirection.Items.AddRange(New Object() {"Up", "Down", "Left", "Right"})
        Me.cboArrowDirection.Location = New System.Drawing.Point(147, 312)
        Me.cboArrowDirection.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboArrowDirection.Name = "cboArrowDirection"
        Me.cboArrowDirection.Size = New System.Drawing.Size(202, 26)
        Me.cboArrowDirection.TabIndex = 3
        '
        'cboFlatStyle
        '
        Me.cboFlatStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFlatStyle.FormattingEnabled = True
        Me.cboFlatStyle.Items.AddRange(New Object() {"Standard", "Modern"})
        Me.cboFlatStyle.Location = New System.Drawing.Point(147, 22)
        Me.cboFlatStyle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboFlatStyle.Name = "cboFlatStyle"
        Me.cboFlatStyle.Size = New System.Drawing.Size(202, 26)
        Me.cboFlatStyle.TabIndex = 1
        '
        'cboFillType
        '
        Me.cboFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFillType.FormattingEnabled = True
        Me.cboFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical ", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "Horizontal Edge", "Vertical Edge"})
        Me.cboFillType.Location = New System.Drawing.Point(147, 57)
        Me.cboFillType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboFillType.Name = "cboFillType"
        Me.cboFillType.Size = New System.Drawing.Size(202, 26)
        Me.cboFillType.TabIndex = 0
        '
        'DbiButtonStandard
        '
        Me.DbiButtonStandard.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonStandard.ArrowDirection = Dbi.enumArrowDirection.dbiRight
        Me.DbiButtonStandard.ArrowOffset = New System.Drawing.Point(100, 0)
        Me.DbiButtonStandard.BackColor = System.Drawing.Color.Transparent
        Me.DbiButtonStandard.BackColorDown = System.Drawing.Color.Transparent
        Me.DbiButtonStandard.BackColorFrom = System.Drawing.Color.Transparent
        Me.DbiButtonStandard.BackColorOver = System.Drawing.Color.Transparent
        Me.DbiButtonStandard.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiButtonStandard.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonStandard.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonStandard.BorderType = Dbi.enumBorderType.dbiRegular
        Me.DbiButtonStandard.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonStandard.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonStandard.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonStandard.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Modern
        Me.DbiButtonStandard.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonStandard.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonStandard.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonStandard.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiButtonStandard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiButtonStandard.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonStandard.Location = New System.Drawing.Point(26, 103)
        Me.DbiButtonStandard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonStandard.MaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiButtonStandard.Name = "DbiButtonStandard"
        Me.DbiButtonStandard.Size = New System.Drawing.Size(240, 53)
        Me.DbiButtonStandard.SoundClick = ""
        Me.DbiButtonStandard.SoundOver = ""
        Me.DbiButtonStandard.TabIndex = 5
        Me.DbiButtonStandard.Text = "DbiButton Control"
        Me.DbiButtonStandard.TextAntiAlias = True
        '
        'GroupBoxBorderOptions
        '
        Me.GroupBoxBorderOptions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorder_Color)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderOver)
        Me.GroupBoxBorderOptions.Controls.Add(Me.cboBorderOver)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderDown)
        Me.GroupBoxBorderOptions.Controls.Add(Me.cboBorderDown)
        Me.GroupBoxBorderOptions.Controls.Add(Me.ButtonBorderColor)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderColor)
        Me.GroupBoxBorderOptions.Controls.Add(Me.cboBorderType)
        Me.GroupBoxBorderOptions.Controls.Add(Me.LabelBorderType)
        Me.GroupBoxBorderOptions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBoxBorderOptions.Location = New System.Drawing.Point(8, 193)
        Me.GroupBoxBorderOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxBorderOptions.Name = "GroupBoxBorderOptions"
        Me.GroupBoxBorderOptions.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxBorderOptions.Size = New System.Drawing.Size(270, 184)
        Me.GroupBoxBorderOptions.TabIndex = 4
        Me.GroupBoxBorderOptions.TabStop = False
        Me.GroupBoxBorderOptions.Text = "Border Options"
        '
        'LabelBorder_Color
        '
        Me.LabelBorder_Color.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBorder_Color.Location = New System.Drawing.Point(232, 67)
        Me.LabelBorder_Color.Name = "LabelBorder_Color"
        Me.LabelBorder_Color.Size = New System.Drawing.Size(23, 25)
        Me.LabelBorder_Color.TabIndex = 20
        '
        'LabelBorderOver
        '
        Me.LabelBorderOver.AutoSize = True
        Me.LabelBorderOver.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderOver.Location = New System.Drawing.Point(9, 144)
        Me.LabelBorderOver.Name = "LabelBorderOver"
        Me.LabelBorderOver.Size = New System.Drawing.Size(83, 18)
        Me.LabelBorderOver.TabIndex = 19
        Me.LabelBorderOver.Text = "Border Over"
        '
        'cboBorderOver
        '
        Me.cboBorderOver.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBorderOver.FormattingEnabled = True
        Me.cboBorderOver.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboBorderOver.Location = New System.Drawing.Point(101, 140)
        Me.cboBorderOver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboBorderOver.Name = "cboBorderOver"
        Me.cboBorderOver.Size = New System.Drawing.Size(155, 26)
        Me.cboBorderOver.TabIndex = 18
        Me.cboBorderOver.Text = "Round Edge"
        '
        'LabelBorderDown
        '
        Me.LabelBorderDown.AutoSize = True
        Me.LabelBorderDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderDown.Location = New System.Drawing.Point(9, 107)
        Me.LabelBorderDown.Name = "LabelBorderDown"
        Me.LabelBorderDown.Size = New System.Drawing.Size(89, 18)
        Me.LabelBorderDown.TabIndex = 17
        Me.LabelBorderDown.Text = "Border Down"
        '
        'cboBorderDown
        '
        Me.cboBorderDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBorderDown.FormattingEnabled = True
        Me.cboBorderDown.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboBorderDown.Location = New System.Drawing.Point(101, 103)
        Me.cboBorderDown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboBorderDown.Name = "cboBorderDown"
        Me.cboBorderDown.Size = New System.Drawing.Size(155, 26)
        Me.cboBorderDown.TabIndex = 16
        Me.cboBorderDown.Text = "Round Edge"
        '
        'ButtonBorderColor
        '
        Me.ButtonBorderColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBorderColor.Location = New System.Drawing.Point(99, 65)
        Me.ButtonBorderColor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonBorderColor.Name = "ButtonBorderColor"
        Me.ButtonBorderColor.Size = New System.Drawing.Size(119, 29)
        Me.ButtonBorderColor.TabIndex = 15
        Me.ButtonBorderColor.Text = "Select"
        Me.ButtonBorderColor.UseVisualStyleBackColor = True
        '
        'LabelBorderColor
        '
        Me.LabelBorderColor.AutoSize = True
        Me.LabelBorderColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderColor.Location = New System.Drawing.Point(7, 70)
        Me.LabelBorderColor.Name = "LabelBorderColor"
        Me.LabelBorderColor.Size = New System.Drawing.Size(86, 18)
        Me.LabelBorderColor.TabIndex = 3
        Me.LabelBorderColor.Text = "Border Color"
        '
        'cboBorderType
        '
        Me.cboBorderType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBorderType.FormattingEnabled = True
        Me.cboBorderType.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Round Edge"})
        Me.cboBorderType.Location = New System.Drawing.Point(99, 30)
        Me.cboBorderType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboBorderType.Name = "cboBorderType"
        Me.cboBorderType.Size = New System.Drawing.Size(155, 26)
        Me.cboBorderType.TabIndex = 0
        Me.cboBorderType.Text = "Round Edge"
        '
        'LabelBorderType
        '
        Me.LabelBorderType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelBorderType.Location = New System.Drawing.Point(7, 32)
        Me.LabelBorderType.Name = "LabelBorderType"
        Me.LabelBorderType.Size = New System.Drawing.Size(85, 23)
        Me.LabelBorderType.TabIndex = 2
        Me.LabelBorderType.Text = "Border Type"
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDesc.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDesc.Location = New System.Drawing.Point(8, 436)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(771, 64)
        Me.lblDesc.TabIndex = 8
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucDefiningStyles
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.LabelBorderDisable)
        Me.Controls.Add(Me.GroupBoxButtonOptions)
        Me.Controls.Add(Me.DbiButtonStandard)
        Me.Controls.Add(Me.GroupBoxBorderOptions)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name = "ucDefiningStyles"
        Me.Size = New System.Drawing.Size(787, 512)
        Me.GroupBoxButtonOptions.ResumeLayout(False)
        Me.GroupBoxButtonOptions.PerformLayout()
        Me.GroupBoxBorderOptions.ResumeLayout(False)
        Me.GroupBoxBorderOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelBorderDisable As System.Windows.Forms.Label
    Friend WithEvents GroupBoxButtonOptions As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFore As System.Windows.Forms.Label
    Friend WithEvents LabelForeColor As System.Windows.Forms.Label
    Friend WithEvents ButtonForeColor As System.Windows.Forms.Button
    Friend WithEvents CheckBoxGCOTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGCTTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGCFTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBCTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents LabelOverFrom As System.Windows.Forms.Label
    Friend WithEvents LabelColorTo As System.Windows.Forms.Label
    Friend WithEvents LabelColorFrom As System.Windows.Forms.Label
    Friend WithEvents LabelBackColor As System.Windows.Forms.Label
    Friend WithEvents LabelBack_Color As System.Windows.Forms.Label
    Friend WithEvents LabelOverGradientColor As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColor As System.Windows.Forms.Button
    Friend WithEvents ButtonOverGradFrom As System.Windows.Forms.Button
    Friend WithEvents ButtonGradTo As System.Windows.Forms.Button
    Friend WithEvents ButtonGradFrom As System.Windows.Forms.Button
    Friend WithEvents LabelArrowType As System.Windows.Forms.Label
    Friend WithEvents LabelArrowDirection As System.Windows.Forms.Label
    Friend WithEvents LabelGradientColor As System.Windows.Forms.Label
    Friend WithEvents LabelDisplayStyle As System.Windows.Forms.Label
    Friend WithEvents LabelFillType As System.Windows.Forms.Label
    Friend WithEvents chkToggle As System.Windows.Forms.CheckBox
    Friend WithEvents cboArrowType As System.Windows.Forms.ComboBox
    Friend WithEvents cboArrowDirection As System.Windows.Forms.ComboBox
    Friend WithEvents cboFlatStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cboFillType As System.Windows.Forms.ComboBox
    Friend WithEvents DbiButtonStandard As Dbi.WinControl.Button.dbiButton
    Friend WithEvents GroupBoxBorderOptions As System.Windows.Forms.GroupBox
    Friend WithEvents LabelBorder_Color As System.Windows.Forms.Label
    Friend WithEvents LabelBorderOver As System.Windows.Forms.Label
    Friend WithEvents cboBorderOver As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBorderDown As System.Windows.Forms.Label
    Friend WithEvents cboBorderDown As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonBorderColor As System.Windows.Forms.Button
    Friend WithEvents LabelBorderColor As System.Windows.Forms.Label
    Friend WithEvents cboBorderType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBorderType As System.Windows.Forms.Label
    Friend WithEvents ColorDialogGradColor As System.Windows.Forms.ColorDialog
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGCDTransparent As System.Windows.Forms.CheckBox
    Friend WithEvents LabelDownFrom As System.Windows.Forms.Label
    Friend WithEvents LabelDownGradientColor As System.Windows.Forms.Label
    Friend WithEvents ButtonDownGradFrom As System.Windows.Forms.Button

End Class
