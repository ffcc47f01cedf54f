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
        Me.GroupBoxCalendarDisplay = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBoxWeekNumbers = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBoxWeekRule = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBoxWeekLine = New System.Windows.Forms.CheckBox()
        Me.LabelExtendedView = New System.Windows.Forms.Label()
        Me.CheckBoxExtendedView = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxDateBorder = New System.Windows.Forms.ComboBox()
        Me.ButtonFont = New System.Windows.Forms.Button()
        Me.ButtonForeColorSelect = New System.Windows.Forms.Button()
        Me.PanelForeColor = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxFillType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonBackColorToSelect = New System.Windows.Forms.Button()
        Me.ComboBoxTodayStyle = New System.Windows.Forms.ComboBox()
        Me.PanelBackColorTo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxBorderStyle = New System.Windows.Forms.ComboBox()
        Me.ButtonBackColorSelect = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelBackColor = New System.Windows.Forms.Panel()
        Me.ComboBoxControlStyle = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelShowPropertyInspector = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.DbiDate1 = New Dbi.WinControl.Date.dbiDate()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBoxOne.SuspendLayout()
        Me.GroupBoxCalendarDisplay.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxOne
        '
        Me.GroupBoxOne.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxOne.BackColor = System.Drawing.Color.White
        Me.GroupBoxOne.Controls.Add(Me.GroupBoxCalendarDisplay)
        Me.GroupBoxOne.Controls.Add(Me.LabelExtendedView)
        Me.GroupBoxOne.Controls.Add(Me.CheckBoxExtendedView)
        Me.GroupBoxOne.Controls.Add(Me.Label6)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxDateBorder)
        Me.GroupBoxOne.Controls.Add(Me.ButtonFont)
        Me.GroupBoxOne.Controls.Add(Me.ButtonForeColorSelect)
        Me.GroupBoxOne.Controls.Add(Me.PanelForeColor)
        Me.GroupBoxOne.Controls.Add(Me.Label11)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxFillType)
        Me.GroupBoxOne.Controls.Add(Me.Label2)
        Me.GroupBoxOne.Controls.Add(Me.Label10)
        Me.GroupBoxOne.Controls.Add(Me.ButtonBackColorToSelect)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxTodayStyle)
        Me.GroupBoxOne.Controls.Add(Me.PanelBackColorTo)
        Me.GroupBoxOne.Controls.Add(Me.Label3)
        Me.GroupBoxOne.Controls.Add(Me.Label5)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxBorderStyle)
        Me.GroupBoxOne.Controls.Add(Me.ButtonBackColorSelect)
        Me.GroupBoxOne.Controls.Add(Me.Label4)
        Me.GroupBoxOne.Controls.Add(Me.PanelBackColor)
        Me.GroupBoxOne.Controls.Add(Me.ComboBoxControlStyle)
        Me.GroupBoxOne.Controls.Add(Me.Label14)
        Me.GroupBoxOne.Controls.Add(Me.Label1)
        Me.GroupBoxOne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxOne.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxOne.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxOne.Location = New System.Drawing.Point(565, 129)
        Me.GroupBoxOne.Name = "GroupBoxOne"
        Me.GroupBoxOne.Size = New System.Drawing.Size(451, 518)
        Me.GroupBoxOne.TabIndex = 0
        Me.GroupBoxOne.TabStop = False
        Me.GroupBoxOne.Text = "Presentation"
        '
        'GroupBoxCalendarDisplay
        '
        Me.GroupBoxCalendarDisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxCalendarDisplay.BackColor = System.Drawing.Color.White
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label15)
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.ComboBoxWeekNumbers)
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label12)
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.ComboBoxWeekRule)
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.Label13)
        Me.GroupBoxCalendarDisplay.Controls.Add(Me.CheckBoxWeekLine)
        Me.GroupBoxCalendarDisplay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxCalendarDisplay.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCalendarDisplay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxCalendarDisplay.Location = New System.Drawing.Point(12, 366)
        Me.GroupBoxCalendarDisplay.Name = "GroupBoxCalendarDisplay"
        Me.GroupBoxCalendarDisplay.Size = New System.Drawing.Size(420, 144)
        Me.GroupBoxCalendarDisplay.TabIndex = 10
        Me.GroupBoxCalendarDisplay.TabStop = False
        Me.GroupBoxCalendarDisplay.Text = "Week Numbers"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(9, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(405, 40)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "The dbiDate control is capable of presenting week numbers.  Select a format for w" & _
            "eek numbers below."
        '
        'ComboBoxWeekNumbers
        '
        Me.ComboBoxWeekNumbers.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWeekNumbers.FormattingEnabled = True
        Me.ComboBoxWeekNumbers.Location = New System.Drawing.Point(128, 59)
        Me.ComboBoxWeekNumbers.Name = "ComboBoxWeekNumbers"
        Me.ComboBoxWeekNumbers.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxWeekNumbers.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxWeekNumbers, "Select the position for the display of week numbers within the dbiDate control.")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(11, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 18)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Week Numbers:"
        '
        'ComboBoxWeekRule
        '
        Me.ComboBoxWeekRule.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWeekRule.FormattingEnabled = True
        Me.ComboBoxWeekRule.Location = New System.Drawing.Point(128, 91)
        Me.ComboBoxWeekRule.Name = "ComboBoxWeekRule"
        Me.ComboBoxWeekRule.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxWeekRule.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxWeekRule, "Select the rule to calculate the week numbers in the dbiDate control.")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(11, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 18)
        Me.Label13.TabIndex = 80
        Me.Label13.Text = "Week Rule:"
        '
        'CheckBoxWeekLine
        '
        Me.CheckBoxWeekLine.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxWeekLine.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWeekLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxWeekLine.Location = New System.Drawing.Point(11, 118)
        Me.CheckBoxWeekLine.Name = "CheckBoxWeekLine"
        Me.CheckBoxWeekLine.Size = New System.Drawing.Size(133, 22)
        Me.CheckBoxWeekLine.TabIndex = 2
        Me.CheckBoxWeekLine.Text = "Week Line:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWeekLine, "Turn on/off the line separating the week numbers in the dbiDate control.")
        Me.CheckBoxWeekLine.UseVisualStyleBackColor = True
        '
        'LabelExtendedView
        '
        Me.LabelExtendedView.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelExtendedView.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelExtendedView.Location = New System.Drawing.Point(148, 331)
        Me.LabelExtendedView.Name = "LabelExtendedView"
        Me.LabelExtendedView.Size = New System.Drawing.Size(297, 37)
        Me.LabelExtendedView.TabIndex = 101
        Me.LabelExtendedView.Text = "(Extended Navigation for selecting a date. Click on header once for month, twice " & _
            "for year.)"
        '
        'CheckBoxExtendedView
        '
        Me.CheckBoxExtendedView.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxExtendedView.Checked = True
        Me.CheckBoxExtendedView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxExtendedView.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxExtendedView.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxExtendedView.Location = New System.Drawing.Point(9, 331)
        Me.CheckBoxExtendedView.Name = "CheckBoxExtendedView"
        Me.CheckBoxExtendedView.Size = New System.Drawing.Size(135, 22)
        Me.CheckBoxExtendedView.TabIndex = 9
        Me.CheckBoxExtendedView.Text = "Extended View:"
        Me.ToolTip1.SetToolTip(Me.CheckBoxExtendedView, resources.GetString("CheckBoxExtendedView.ToolTip"))
        Me.CheckBoxExtendedView.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(9, 301)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 18)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Date Border:"
        '
        'ComboBoxDateBorder
        '
        Me.ComboBoxDateBorder.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDateBorder.FormattingEnabled = True
        Me.ComboBoxDateBorder.Location = New System.Drawing.Point(128, 297)
        Me.ComboBoxDateBorder.Name = "ComboBoxDateBorder"
        Me.ComboBoxDateBorder.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxDateBorder.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.ComboBoxDateBorder, "Select the border style for the dates in the dbiDate control.")
        '
        'ButtonFont
        '
        Me.ButtonFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFont.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFont.Location = New System.Drawing.Point(216, 263)
        Me.ButtonFont.Name = "ButtonFont"
        Me.ButtonFont.Size = New System.Drawing.Size(106, 29)
        Me.ButtonFont.TabIndex = 7
        Me.ButtonFont.Text = "Font"
        Me.ToolTip1.SetToolTip(Me.ButtonFont, "Select the font for the text in the dbiDate control.")
        '
        'ButtonForeColorSelect
        '
        Me.ButtonForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonForeColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonForeColorSelect.Location = New System.Drawing.Point(178, 266)
        Me.ButtonForeColorSelect.Name = "ButtonForeColorSelect"
        Me.ButtonForeColorSelect.Size = New System.Drawing.Size(32, 24)
        Me.ButtonForeColorSelect.TabIndex = 6
        Me.ButtonForeColorSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonForeColorSelect, "Select the Fore Color (font color) for the date text in the dbiDate control.")
        '
        'PanelForeColor
        '
        Me.PanelForeColor.BackColor = System.Drawing.Color.DarkOrange
        Me.PanelForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelForeColor.Location = New System.Drawing.Point(128, 266)
        Me.PanelForeColor.Name = "PanelForeColor"
        Me.PanelForeColor.Size = New System.Drawing.Size(45, 24)
        Me.PanelForeColor.TabIndex = 97
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(9, 265)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 18)
        Me.Label11.TabIndex = 96
        Me.Label11.Text = "Fore Color:"
        '
        'ComboBoxFillType
        '
        Me.ComboBoxFillType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxFillType.Location = New System.Drawing.Point(128, 233)
        Me.ComboBoxFillType.Name = "ComboBoxFillType"
        Me.ComboBoxFillType.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxFillType.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxFillType, "Select the Fill Type for the dbiDate control.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 18)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Fill Type:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(9, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 18)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "Today Style:"
        '
        'ButtonBackColorToSelect
        '
        Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorToSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(178, 203)
        Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
        Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(32, 24)
        Me.ButtonBackColorToSelect.TabIndex = 4
        Me.ButtonBackColorToSelect.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorToSelect, "Select the Back Color To (gradient fill ""To"" color) for the dbiDate control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOT" & _
                "E: Not used when Fill Type is set to Solid.")
        '
        'ComboBoxTodayStyle
        '
        Me.ComboBoxTodayStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTodayStyle.FormattingEnabled = True
        Me.ComboBoxTodayStyle.Location = New System.Drawing.Point(128, 142)
        Me.ComboBoxTodayStyle.Name = "ComboBoxTodayStyle"
        Me.ComboBoxTodayStyle.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxTodayStyle.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ComboBoxTodayStyle, "Select the Today format for the dbiDate control.")
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(128, 203)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(45, 24)
        Me.PanelBackColorTo.TabIndex = 94
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 18)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Border Style:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 18)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Back Color To:"
        '
        'ComboBoxBorderStyle
        '
        Me.ComboBoxBorderStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBorderStyle.FormattingEnabled = True
        Me.ComboBoxBorderStyle.Location = New System.Drawing.Point(128, 111)
        Me.ComboBoxBorderStyle.Name = "ComboBoxBorderStyle"
        Me.ComboBoxBorderStyle.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxBorderStyle.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBoxBorderStyle, "Set the Border Style for the dbiDate control.")
        '
        'ButtonBackColorSelect
        '
        Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBackColorSelect.Location = New System.Drawing.Point(178, 174)
        Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
        Me.ButtonBackColorSelect.Size = New System.Drawing.Size(32, 24)
        Me.ButtonBackColorSelect.TabIndex = 3
        Me.ButtonBackColorSelect.Tag = ""
        Me.ButtonBackColorSelect.Text = "..."
        Me.ButtonBackColorSelect.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonBackColorSelect, "Select the Back Color (gradient fill ""From"" color) for the dbiDate control.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 18)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Control Style:"
        '
        'PanelBackColor
        '
        Me.PanelBackColor.BackColor = System.Drawing.Color.White
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.Location = New System.Drawing.Point(128, 175)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(45, 24)
        Me.PanelBackColor.TabIndex = 92
        '
        'ComboBoxControlStyle
        '
        Me.ComboBoxControlStyle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxControlStyle.FormattingEnabled = True
        Me.ComboBoxControlStyle.Location = New System.Drawing.Point(128, 80)
        Me.ComboBoxControlStyle.Name = "ComboBoxControlStyle"
        Me.ComboBoxControlStyle.Size = New System.Drawing.Size(149, 26)
        Me.ComboBoxControlStyle.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ComboBoxControlStyle, "Automatically set the borders and colors to display the dbiDate control in a pres" & _
                "et style.  ")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(9, 179)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 18)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Back Color:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 58)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "The dbiDate control provides many properties to allow the developer simple and/or" & _
            " detailed control over the calendar presentation."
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
        Me.GroupBox3.Location = New System.Drawing.Point(318, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(698, 115)
        Me.GroupBox3.TabIndex = 39
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiDate General Functionality and Presentation"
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
        Me.Label8.Size = New System.Drawing.Size(680, 82)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonExit.Location = New System.Drawing.Point(925, 654)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(91, 30)
        Me.ButtonExit.TabIndex = 28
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
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(403, 666)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 26
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        Me.ToolTip1.SetToolTip(Me.LinkLabelCTNETWebsite, "http://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
        '
        'LinkLabelShowPropertyInspector
        '
        Me.LinkLabelShowPropertyInspector.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelShowPropertyInspector.AutoSize = True
        Me.LinkLabelShowPropertyInspector.Location = New System.Drawing.Point(649, 666)
        Me.LinkLabelShowPropertyInspector.Name = "LinkLabelShowPropertyInspector"
        Me.LinkLabelShowPropertyInspector.Size = New System.Drawing.Size(212, 18)
        Me.LinkLabelShowPropertyInspector.TabIndex = 24
        Me.LinkLabelShowPropertyInspector.TabStop = True
        Me.LinkLabelShowPropertyInspector.Text = "Show dbiDate Property Inspector"
        Me.ToolTip1.SetToolTip(Me.LinkLabelShowPropertyInspector, "View/Hide the property grid for the dbiDate control.")
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(264, 666)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 27
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelSendFeedBack, "Email Feedback to dbi Support")
        '
        'DbiDate1
        '
        Me.DbiDate1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiDate1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.DbiDate1.BorderType = Dbi.enumBorderType.Outset
        Me.DbiDate1.ButtonArrowColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDate1.ButtonArrowColorDown = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonArrowColorOver = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonBackColor = System.Drawing.Color.Transparent
        Me.DbiDate1.ButtonBackColorDown = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonBackColorDownTo = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonBackColorOver = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonBackColorOverTo = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonBackColorTo = System.Drawing.Color.Transparent
        Me.DbiDate1.ButtonBorderDown = Dbi.enumBorderType.Flat
        Me.DbiDate1.ButtonBorderType = Dbi.enumBorderType.Flat
        Me.DbiDate1.ButtonMaskColor = System.Drawing.Color.Empty
        Me.DbiDate1.ButtonNext.PosOffset = New System.Drawing.Point(-3, -3)
        Me.DbiDate1.ButtonNext.SizeOffset = New System.Drawing.Size(8, 8)
        Me.DbiDate1.ButtonPrev.PosOffset = New System.Drawing.Point(-3, -3)
        Me.DbiDate1.ButtonPrev.SizeOffset = New System.Drawing.Size(8, 8)
        Me.DbiDate1.Date = New Date(2008, 7, 10, 0, 0, 0, 0)
        Me.DbiDate1.DateFormat = "MM/dd/yyyy"
        Me.DbiDate1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDate1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DbiDate1.HeaderBackColor = System.Drawing.Color.Empty
        Me.DbiDate1.HeaderBackColorTo = System.Drawing.SystemColors.Window
        Me.DbiDate1.HeaderForeColor = System.Drawing.SystemColors.WindowText
        Me.DbiDate1.HeaderHeight = 24
        Me.DbiDate1.HeaderLineColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.DbiDate1.Location = New System.Drawing.Point(52, 139)
        Me.DbiDate1.MaskColor = System.Drawing.Color.Empty
        Me.DbiDate1.Name = "DbiDate1"
        Me.DbiDate1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.DbiDate1.SelectedBackColorTo = System.Drawing.Color.Transparent
        Me.DbiDate1.SelectedBorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.DbiDate1.SelectedForeColor = System.Drawing.SystemColors.WindowText
        Me.DbiDate1.SelectedType = Dbi.enumSelectType.Date
        Me.DbiDate1.ShowDate = New Date(2008, 7, 10, 0, 0, 0, 0)
        Me.DbiDate1.Size = New System.Drawing.Size(458, 508)
        Me.DbiDate1.TabIndex = 57
        Me.DbiDate1.TabStop = False
        Me.DbiDate1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiDate1.TitleBackColorTo = System.Drawing.Color.Transparent
        Me.DbiDate1.TitleFont = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDate1.TitleForeColor = System.Drawing.SystemColors.WindowText
        Me.DbiDate1.TitleHeight = 24
        Me.DbiDate1.TodayCircle = False
        Me.DbiDate1.TodayColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(3, Byte), Integer))
        Me.ToolTip1.SetToolTip(Me.DbiDate1, "Click on the calendar header for Extended View functionality.")
        Me.DbiDate1.WeekFont = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertyGrid1.Location = New System.Drawing.Point(565, 129)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiDate1
        Me.PropertyGrid1.Size = New System.Drawing.Size(451, 518)
        Me.PropertyGrid1.TabIndex = 84
        Me.ToolTip1.SetToolTip(Me.PropertyGrid1, "Double Click on image in top left of form to Hide Property Inspector.")
        Me.PropertyGrid1.Visible = False
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(133, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 49)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "dbiDate"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 28)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 82
        Me.PictureBox1.TabStop = False
        '
        'FormMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1035, 699)
        Me.Controls.Add(Me.GroupBoxOne)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox1)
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
        Me.MinimumSize = New System.Drawing.Size(1043, 733)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiDate General Functionality"
        Me.GroupBoxOne.ResumeLayout(False)
        Me.GroupBoxOne.PerformLayout()
        Me.GroupBoxCalendarDisplay.ResumeLayout(False)
        Me.GroupBoxCalendarDisplay.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelShowPropertyInspector As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents DbiDate1 As Dbi.WinControl.Date.dbiDate
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxControlStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBorderStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTodayStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxWeekRule As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxWeekNumbers As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxWeekLine As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonFont As System.Windows.Forms.Button
    Friend WithEvents ButtonForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFillType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorToSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDateBorder As System.Windows.Forms.ComboBox
    Friend WithEvents LabelExtendedView As System.Windows.Forms.Label
    Friend WithEvents CheckBoxExtendedView As System.Windows.Forms.CheckBox
    Private WithEvents GroupBoxCalendarDisplay As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid

End Class
