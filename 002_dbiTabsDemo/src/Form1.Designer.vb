<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DbiTabs1 = New Dbi.WinControl.Tabs.dbiTabs()
        Me.TabPage1 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage4 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage5 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage6 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DbiTabs2 = New Dbi.WinControl.Tabs.dbiTabs()
        Me.TabPage7 = New Dbi.WinControl.Tabs.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.optHotTrackingOff = New System.Windows.Forms.RadioButton()
        Me.optHotTrackingOn = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.optColorTabOff = New System.Windows.Forms.RadioButton()
        Me.optColorTabOn = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.optControlAreaOff = New System.Windows.Forms.RadioButton()
        Me.optControlAreaOn = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.optSelTab6 = New System.Windows.Forms.RadioButton()
        Me.optSelTab5 = New System.Windows.Forms.RadioButton()
        Me.optSelTab4 = New System.Windows.Forms.RadioButton()
        Me.optSelTab3 = New System.Windows.Forms.RadioButton()
        Me.optSelTab2 = New System.Windows.Forms.RadioButton()
        Me.optSelTab1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.optLevel2 = New System.Windows.Forms.RadioButton()
        Me.optLevel1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optRight = New System.Windows.Forms.RadioButton()
        Me.optLeft = New System.Windows.Forms.RadioButton()
        Me.optBottom = New System.Windows.Forms.RadioButton()
        Me.optTop = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optUserDrawn = New System.Windows.Forms.RadioButton()
        Me.optStudio = New System.Windows.Forms.RadioButton()
        Me.optAngled = New System.Windows.Forms.RadioButton()
        Me.optIDE = New System.Windows.Forms.RadioButton()
        Me.optFlat = New System.Windows.Forms.RadioButton()
        Me.optRegular = New System.Windows.Forms.RadioButton()
        Me.TabPage8 = New Dbi.WinControl.Tabs.TabPage()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.TabPage9 = New Dbi.WinControl.Tabs.TabPage()
        Me.DbiTabs3 = New Dbi.WinControl.Tabs.dbiTabs()
        Me.TabPage10 = New Dbi.WinControl.Tabs.TabPage()
        Me.TabPage11 = New Dbi.WinControl.Tabs.TabPage()
        Me.TabPage12 = New Dbi.WinControl.Tabs.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DbiTabs1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.DbiTabs2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.DbiTabs3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DbiTabs1
        '
        Me.DbiTabs1.ActiveColor = System.Drawing.Color.Green
        Me.DbiTabs1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DbiTabs1.BorderColor = System.Drawing.Color.Black
        Me.DbiTabs1.Controls.Add(Me.TabPage1)
        Me.DbiTabs1.Controls.Add(Me.TabPage2)
        Me.DbiTabs1.Controls.Add(Me.TabPage3)
        Me.DbiTabs1.Controls.Add(Me.TabPage4)
        Me.DbiTabs1.Controls.Add(Me.TabPage5)
        Me.DbiTabs1.Controls.Add(Me.TabPage6)
        Me.DbiTabs1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs1.ForeColor = System.Drawing.Color.Green
        Me.DbiTabs1.HighlightColorFrom = System.Drawing.Color.Empty
        Me.DbiTabs1.HighlightColorTo = System.Drawing.Color.Empty
        Me.DbiTabs1.HotTextColor = System.Drawing.Color.DarkRed
        Me.DbiTabs1.Location = New System.Drawing.Point(12, 98)
        Me.DbiTabs1.MaskColor = System.Drawing.Color.Fuchsia
        Me.DbiTabs1.Name = "DbiTabs1"
        Me.DbiTabs1.PageBorder = Dbi.WinControl.Tabs.enumPageBorder.None
        Me.DbiTabs1.PageOffset = New Dbi.WinControl.Tabs.OffsetRect(0, 0, 0, 0)
        Me.DbiTabs1.SelectedBackColor = System.Drawing.Color.Empty
        Me.DbiTabs1.SelectedBorderColor = System.Drawing.Color.Empty
        Me.DbiTabs1.SelectedFont = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs1.SelectedForeColor = System.Drawing.Color.Green
        Me.DbiTabs1.ShadowColorDark = System.Drawing.Color.White
        Me.DbiTabs1.ShadowColorLight = System.Drawing.Color.White
        Me.DbiTabs1.Size = New System.Drawing.Size(910, 516)
        Me.DbiTabs1.TabBackColor = System.Drawing.Color.White
        Me.DbiTabs1.TabBackColorTo = System.Drawing.Color.White
        Me.DbiTabs1.TabBorder = Dbi.WinControl.Tabs.enumTabBorder.Flat
        Me.DbiTabs1.TabBorderColor = System.Drawing.Color.Empty
        Me.DbiTabs1.TabHeight = 44
        Me.DbiTabs1.TabIndex = 0
        Me.DbiTabs1.Tabs.Add(Me.TabPage1)
        Me.DbiTabs1.Tabs.Add(Me.TabPage2)
        Me.DbiTabs1.Tabs.Add(Me.TabPage3)
        Me.DbiTabs1.Tabs.Add(Me.TabPage4)
        Me.DbiTabs1.Tabs.Add(Me.TabPage5)
        Me.DbiTabs1.Tabs.Add(Me.TabPage6)
        Me.DbiTabs1.TabWidth = 150
        Me.DbiTabs1.TextWrap = True
        '
        'TabPage1
        '
        Me.TabPage1.AutoSize = True
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.Navy
        Me.TabPage1.Location = New System.Drawing.Point(2, 47)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(906, 467)
        Me.TabPage1.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage1.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage1.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage1.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage1.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage1.TabImage = My.Resources.Resources.Accounts32
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Title = "Accounts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(56, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(261, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Accounts Tab Page"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(2, 47)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(906, 467)
        Me.TabPage2.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage2.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage2.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage2.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage2.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage2.TabImage = My.Resources.Resources.Devices32
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Title = "Devices"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(56, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 39)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Devices Tab Page"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(2, 47)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(906, 467)
        Me.TabPage3.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage3.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage3.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage3.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage3.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage3.TabImage = My.Resources.Resources.NetworkInternet32
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Title = "Network Internet"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(56, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(378, 39)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Network/Internet Tab Page"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Location = New System.Drawing.Point(2, 47)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(906, 467)
        Me.TabPage4.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage4.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage4.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage4.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage4.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage4.TabImage = My.Resources.Resources.Personaliztion32
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Title = "Personalization"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(56, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(345, 39)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Personalization Tab Page"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Location = New System.Drawing.Point(2, 47)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(906, 467)
        Me.TabPage5.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage5.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage5.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage5.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage5.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage5.TabImage = My.Resources.Resources.System32
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Title = "System"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(56, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 39)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "System Tab Page"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Location = New System.Drawing.Point(2, 47)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(906, 467)
        Me.TabPage6.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage6.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage6.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage6.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage6.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage6.TabImage = My.Resources.Resources.TimeLanguage32
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Title = "Time/Language"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(56, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(347, 39)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Time/Language Tab Page"
        '
        'DbiTabs2
        '
        Me.DbiTabs2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiTabs2.BackColor = System.Drawing.Color.White
        Me.DbiTabs2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiTabs2.Controls.Add(Me.TabPage7)
        Me.DbiTabs2.Controls.Add(Me.TabPage8)
        Me.DbiTabs2.Controls.Add(Me.TabPage9)
        Me.DbiTabs2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs2.HighlightColorFrom = System.Drawing.Color.Empty
        Me.DbiTabs2.HighlightColorTo = System.Drawing.Color.Empty
        Me.DbiTabs2.Location = New System.Drawing.Point(939, 145)
        Me.DbiTabs2.MaskColor = System.Drawing.Color.Empty
        Me.DbiTabs2.Name = "DbiTabs2"
        Me.DbiTabs2.PageBorder = Dbi.WinControl.Tabs.enumPageBorder.None
        Me.DbiTabs2.SelectedBackColor = System.Drawing.Color.Empty
        Me.DbiTabs2.SelectedBorderColor = System.Drawing.Color.Empty
        Me.DbiTabs2.SelectedFont = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs2.SelectedForeColor = System.Drawing.Color.Empty
        Me.DbiTabs2.Size = New System.Drawing.Size(306, 469)
        Me.DbiTabs2.SizeMode = Dbi.WinControl.Tabs.enumSizeMode.FillAlwaysTabs
        Me.DbiTabs2.TabBackColor = System.Drawing.Color.White
        Me.DbiTabs2.TabBackColorTo = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.DbiTabs2.TabBorder = Dbi.WinControl.Tabs.enumTabBorder.Raised
        Me.DbiTabs2.TabBorderColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.DbiTabs2.TabFillType = Dbi.enumFillType.eft_Studio
        Me.DbiTabs2.TabHeight = 24
        Me.DbiTabs2.TabIndex = 1
        Me.DbiTabs2.TabPosition = Dbi.WinControl.Tabs.enumTabPosition.tpBottom
        Me.DbiTabs2.Tabs.Add(Me.TabPage7)
        Me.DbiTabs2.Tabs.Add(Me.TabPage8)
        Me.DbiTabs2.Tabs.Add(Me.TabPage9)
        Me.DbiTabs2.TabStyle = Dbi.WinControl.Tabs.enumTabStyle.tsFlat
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Controls.Add(Me.GroupBox6)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Controls.Add(Me.GroupBox4)
        Me.TabPage7.Controls.Add(Me.GroupBox3)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(298, 436)
        Me.TabPage7.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage7.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage7.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage7.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage7.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Title = "General"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.optHotTrackingOff)
        Me.GroupBox7.Controls.Add(Me.optHotTrackingOn)
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(160, 371)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(124, 45)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Hot Tracking"
        '
        'optHotTrackingOff
        '
        Me.optHotTrackingOff.AutoSize = True
        Me.optHotTrackingOff.Checked = True
        Me.optHotTrackingOff.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optHotTrackingOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optHotTrackingOff.Location = New System.Drawing.Point(69, 18)
        Me.optHotTrackingOff.Name = "optHotTrackingOff"
        Me.optHotTrackingOff.Size = New System.Drawing.Size(45, 22)
        Me.optHotTrackingOff.TabIndex = 1
        Me.optHotTrackingOff.TabStop = True
        Me.optHotTrackingOff.Text = "Off"
        Me.optHotTrackingOff.UseVisualStyleBackColor = True
        '
        'optHotTrackingOn
        '
        Me.optHotTrackingOn.AutoSize = True
        Me.optHotTrackingOn.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optHotTrackingOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optHotTrackingOn.Location = New System.Drawing.Point(10, 18)
        Me.optHotTrackingOn.Name = "optHotTrackingOn"
        Me.optHotTrackingOn.Size = New System.Drawing.Size(44, 22)
        Me.optHotTrackingOn.TabIndex = 0
        Me.optHotTrackingOn.TabStop = True
        Me.optHotTrackingOn.Text = "On"
        Me.optHotTrackingOn.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.optColorTabOff)
        Me.GroupBox6.Controls.Add(Me.optColorTabOn)
        Me.GroupBox6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox6.Location = New System.Drawing.Point(160, 319)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(124, 45)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Color Tabs"
        '
        'optColorTabOff
        '
        Me.optColorTabOff.AutoSize = True
        Me.optColorTabOff.Checked = True
        Me.optColorTabOff.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optColorTabOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optColorTabOff.Location = New System.Drawing.Point(69, 18)
        Me.optColorTabOff.Name = "optColorTabOff"
        Me.optColorTabOff.Size = New System.Drawing.Size(45, 22)
        Me.optColorTabOff.TabIndex = 1
        Me.optColorTabOff.TabStop = True
        Me.optColorTabOff.Text = "Off"
        Me.optColorTabOff.UseVisualStyleBackColor = True
        '
        'optColorTabOn
        '
        Me.optColorTabOn.AutoSize = True
        Me.optColorTabOn.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optColorTabOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optColorTabOn.Location = New System.Drawing.Point(10, 18)
        Me.optColorTabOn.Name = "optColorTabOn"
        Me.optColorTabOn.Size = New System.Drawing.Size(44, 22)
        Me.optColorTabOn.TabIndex = 0
        Me.optColorTabOn.TabStop = True
        Me.optColorTabOn.Text = "On"
        Me.optColorTabOn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.optControlAreaOff)
        Me.GroupBox5.Controls.Add(Me.optControlAreaOn)
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(160, 268)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(124, 45)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Control Area"
        '
        'optControlAreaOff
        '
        Me.optControlAreaOff.AutoSize = True
        Me.optControlAreaOff.Checked = True
        Me.optControlAreaOff.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optControlAreaOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optControlAreaOff.Location = New System.Drawing.Point(69, 18)
        Me.optControlAreaOff.Name = "optControlAreaOff"
        Me.optControlAreaOff.Size = New System.Drawing.Size(45, 22)
        Me.optControlAreaOff.TabIndex = 1
        Me.optControlAreaOff.TabStop = True
        Me.optControlAreaOff.Text = "Off"
        Me.optControlAreaOff.UseVisualStyleBackColor = True
        '
        'optControlAreaOn
        '
        Me.optControlAreaOn.AutoSize = True
        Me.optControlAreaOn.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optControlAreaOn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optControlAreaOn.Location = New System.Drawing.Point(10, 18)
        Me.optControlAreaOn.Name = "optControlAreaOn"
        Me.optControlAreaOn.Size = New System.Drawing.Size(44, 22)
        Me.optControlAreaOn.TabIndex = 0
        Me.optControlAreaOn.Text = "On"
        Me.optControlAreaOn.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.optSelTab6)
        Me.GroupBox4.Controls.Add(Me.optSelTab5)
        Me.GroupBox4.Controls.Add(Me.optSelTab4)
        Me.GroupBox4.Controls.Add(Me.optSelTab3)
        Me.GroupBox4.Controls.Add(Me.optSelTab2)
        Me.GroupBox4.Controls.Add(Me.optSelTab1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(11, 208)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(137, 208)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Set Selected Tab"
        '
        'optSelTab6
        '
        Me.optSelTab6.AutoSize = True
        Me.optSelTab6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab6.Location = New System.Drawing.Point(9, 178)
        Me.optSelTab6.Name = "optSelTab6"
        Me.optSelTab6.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab6.TabIndex = 5
        Me.optSelTab6.TabStop = True
        Me.optSelTab6.Text = "6"
        Me.optSelTab6.UseVisualStyleBackColor = True
        '
        'optSelTab5
        '
        Me.optSelTab5.AutoSize = True
        Me.optSelTab5.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab5.Location = New System.Drawing.Point(9, 147)
        Me.optSelTab5.Name = "optSelTab5"
        Me.optSelTab5.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab5.TabIndex = 4
        Me.optSelTab5.TabStop = True
        Me.optSelTab5.Text = "5"
        Me.optSelTab5.UseVisualStyleBackColor = True
        '
        'optSelTab4
        '
        Me.optSelTab4.AutoSize = True
        Me.optSelTab4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab4.Location = New System.Drawing.Point(9, 116)
        Me.optSelTab4.Name = "optSelTab4"
        Me.optSelTab4.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab4.TabIndex = 3
        Me.optSelTab4.TabStop = True
        Me.optSelTab4.Text = "4"
        Me.optSelTab4.UseVisualStyleBackColor = True
        '
        'optSelTab3
        '
        Me.optSelTab3.AutoSize = True
        Me.optSelTab3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab3.Location = New System.Drawing.Point(9, 85)
        Me.optSelTab3.Name = "optSelTab3"
        Me.optSelTab3.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab3.TabIndex = 2
        Me.optSelTab3.TabStop = True
        Me.optSelTab3.Text = "3"
        Me.optSelTab3.UseVisualStyleBackColor = True
        '
        'optSelTab2
        '
        Me.optSelTab2.AutoSize = True
        Me.optSelTab2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab2.Location = New System.Drawing.Point(9, 54)
        Me.optSelTab2.Name = "optSelTab2"
        Me.optSelTab2.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab2.TabIndex = 1
        Me.optSelTab2.TabStop = True
        Me.optSelTab2.Text = "2"
        Me.optSelTab2.UseVisualStyleBackColor = True
        '
        'optSelTab1
        '
        Me.optSelTab1.AutoSize = True
        Me.optSelTab1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSelTab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optSelTab1.Location = New System.Drawing.Point(9, 23)
        Me.optSelTab1.Name = "optSelTab1"
        Me.optSelTab1.Size = New System.Drawing.Size(33, 22)
        Me.optSelTab1.TabIndex = 0
        Me.optSelTab1.TabStop = True
        Me.optSelTab1.Text = "1"
        Me.optSelTab1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.optLevel2)
        Me.GroupBox3.Controls.Add(Me.optLevel1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(160, 208)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(124, 45)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Levels"
        '
        'optLevel2
        '
        Me.optLevel2.AutoSize = True
        Me.optLevel2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLevel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optLevel2.Location = New System.Drawing.Point(69, 18)
        Me.optLevel2.Name = "optLevel2"
        Me.optLevel2.Size = New System.Drawing.Size(33, 22)
        Me.optLevel2.TabIndex = 1
        Me.optLevel2.Text = "2"
        Me.optLevel2.UseVisualStyleBackColor = True
        '
        'optLevel1
        '
        Me.optLevel1.AutoSize = True
        Me.optLevel1.Checked = True
        Me.optLevel1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLevel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optLevel1.Location = New System.Drawing.Point(10, 18)
        Me.optLevel1.Name = "optLevel1"
        Me.optLevel1.Size = New System.Drawing.Size(33, 22)
        Me.optLevel1.TabIndex = 0
        Me.optLevel1.TabStop = True
        Me.optLevel1.Text = "1"
        Me.optLevel1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optRight)
        Me.GroupBox2.Controls.Add(Me.optLeft)
        Me.GroupBox2.Controls.Add(Me.optBottom)
        Me.GroupBox2.Controls.Add(Me.optTop)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(160, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 161)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tab Position"
        '
        'optRight
        '
        Me.optRight.AutoSize = True
        Me.optRight.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optRight.Location = New System.Drawing.Point(13, 130)
        Me.optRight.Name = "optRight"
        Me.optRight.Size = New System.Drawing.Size(58, 22)
        Me.optRight.TabIndex = 3
        Me.optRight.TabStop = True
        Me.optRight.Text = "Right"
        Me.optRight.UseVisualStyleBackColor = True
        '
        'optLeft
        '
        Me.optLeft.AutoSize = True
        Me.optLeft.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLeft.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optLeft.Location = New System.Drawing.Point(13, 95)
        Me.optLeft.Name = "optLeft"
        Me.optLeft.Size = New System.Drawing.Size(49, 22)
        Me.optLeft.TabIndex = 2
        Me.optLeft.TabStop = True
        Me.optLeft.Text = "Left"
        Me.optLeft.UseVisualStyleBackColor = True
        '
        'optBottom
        '
        Me.optBottom.AutoSize = True
        Me.optBottom.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBottom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optBottom.Location = New System.Drawing.Point(13, 60)
        Me.optBottom.Name = "optBottom"
        Me.optBottom.Size = New System.Drawing.Size(72, 22)
        Me.optBottom.TabIndex = 1
        Me.optBottom.TabStop = True
        Me.optBottom.Text = "Bottom"
        Me.optBottom.UseVisualStyleBackColor = True
        '
        'optTop
        '
        Me.optTop.AutoSize = True
        Me.optTop.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optTop.Location = New System.Drawing.Point(13, 25)
        Me.optTop.Name = "optTop"
        Me.optTop.Size = New System.Drawing.Size(48, 22)
        Me.optTop.TabIndex = 0
        Me.optTop.TabStop = True
        Me.optTop.Text = "Top"
        Me.optTop.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optUserDrawn)
        Me.GroupBox1.Controls.Add(Me.optStudio)
        Me.GroupBox1.Controls.Add(Me.optAngled)
        Me.GroupBox1.Controls.Add(Me.optIDE)
        Me.GroupBox1.Controls.Add(Me.optFlat)
        Me.GroupBox1.Controls.Add(Me.optRegular)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 184)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tab Style"
        '
        'optUserDrawn
        '
        Me.optUserDrawn.AutoSize = True
        Me.optUserDrawn.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUserDrawn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optUserDrawn.Location = New System.Drawing.Point(9, 158)
        Me.optUserDrawn.Name = "optUserDrawn"
        Me.optUserDrawn.Size = New System.Drawing.Size(97, 22)
        Me.optUserDrawn.TabIndex = 5
        Me.optUserDrawn.TabStop = True
        Me.optUserDrawn.Text = "User Drawn"
        Me.optUserDrawn.UseVisualStyleBackColor = True
        '
        'optStudio
        '
        Me.optStudio.AutoSize = True
        Me.optStudio.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStudio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optStudio.Location = New System.Drawing.Point(9, 130)
        Me.optStudio.Name = "optStudio"
        Me.optStudio.Size = New System.Drawing.Size(66, 22)
        Me.optStudio.TabIndex = 4
        Me.optStudio.TabStop = True
        Me.optStudio.Text = "Studio"
        Me.optStudio.UseVisualStyleBackColor = True
        '
        'optAngled
        '
        Me.optAngled.AutoSize = True
        Me.optAngled.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAngled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optAngled.Location = New System.Drawing.Point(9, 105)
        Me.optAngled.Name = "optAngled"
        Me.optAngled.Size = New System.Drawing.Size(70, 22)
        Me.optAngled.TabIndex = 3
        Me.optAngled.TabStop = True
        Me.optAngled.Text = "Angled"
        Me.optAngled.UseVisualStyleBackColor = True
        '
        'optIDE
        '
        Me.optIDE.AutoSize = True
        Me.optIDE.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIDE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optIDE.Location = New System.Drawing.Point(9, 78)
        Me.optIDE.Name = "optIDE"
        Me.optIDE.Size = New System.Drawing.Size(46, 22)
        Me.optIDE.TabIndex = 2
        Me.optIDE.TabStop = True
        Me.optIDE.Text = "IDE"
        Me.optIDE.UseVisualStyleBackColor = True
        '
        'optFlat
        '
        Me.optFlat.AutoSize = True
        Me.optFlat.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFlat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optFlat.Location = New System.Drawing.Point(9, 51)
        Me.optFlat.Name = "optFlat"
        Me.optFlat.Size = New System.Drawing.Size(49, 22)
        Me.optFlat.TabIndex = 1
        Me.optFlat.TabStop = True
        Me.optFlat.Text = "Flat"
        Me.optFlat.UseVisualStyleBackColor = True
        '
        'optRegular
        '
        Me.optRegular.AutoSize = True
        Me.optRegular.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRegular.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.optRegular.Location = New System.Drawing.Point(9, 26)
        Me.optRegular.Name = "optRegular"
        Me.optRegular.Size = New System.Drawing.Size(73, 22)
        Me.optRegular.TabIndex = 0
        Me.optRegular.TabStop = True
        Me.optRegular.Text = "Regular"
        Me.optRegular.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.PropertyGrid1)
        Me.TabPage8.Location = New System.Drawing.Point(4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(298, 436)
        Me.TabPage8.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage8.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage8.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage8.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage8.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Title = "Properties"
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Location = New System.Drawing.Point(3, 3)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiTabs1
        Me.PropertyGrid1.Size = New System.Drawing.Size(289, 430)
        Me.PropertyGrid1.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.DbiTabs3)
        Me.TabPage9.Controls.Add(Me.Label9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 4)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(298, 436)
        Me.TabPage9.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage9.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage9.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage9.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage9.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Title = "Tab Strip"
        '
        'DbiTabs3
        '
        Me.DbiTabs3.BorderColor = System.Drawing.SystemColors.ControlText
        Me.DbiTabs3.Controls.Add(Me.TabPage10)
        Me.DbiTabs3.Controls.Add(Me.TabPage11)
        Me.DbiTabs3.Controls.Add(Me.TabPage12)
        Me.DbiTabs3.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiTabs3.HighlightColorFrom = System.Drawing.Color.Empty
        Me.DbiTabs3.HighlightColorTo = System.Drawing.Color.Empty
        Me.DbiTabs3.ImagePosition = System.Drawing.ContentAlignment.MiddleCenter
        Me.DbiTabs3.Location = New System.Drawing.Point(18, 260)
        Me.DbiTabs3.MaskColor = System.Drawing.Color.Fuchsia
        Me.DbiTabs3.Name = "DbiTabs3"
        Me.DbiTabs3.SelectedBackColor = System.Drawing.Color.White
        Me.DbiTabs3.SelectedBackColorTo = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiTabs3.SelectedBorderColor = System.Drawing.Color.Empty
        Me.DbiTabs3.SelectedFont = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTabs3.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiTabs3.SelectedStyle = Dbi.WinControl.Tabs.enumSelectedStyle.ImageOverColor
        Me.DbiTabs3.ShadowColorDark = System.Drawing.SystemColors.ControlLightLight
        Me.DbiTabs3.Size = New System.Drawing.Size(257, 35)
        Me.DbiTabs3.SizeMode = Dbi.WinControl.Tabs.enumSizeMode.SameSize
        Me.DbiTabs3.TabBackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.DbiTabs3.TabBackColorTo = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.DbiTabs3.TabBorder = Dbi.WinControl.Tabs.enumTabBorder.Raised
        Me.DbiTabs3.TabBorderColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.DbiTabs3.TabIndex = 1
        Me.DbiTabs3.TabPosition = Dbi.WinControl.Tabs.enumTabPosition.tpBottom
        Me.DbiTabs3.Tabs.Add(Me.TabPage10)
        Me.DbiTabs3.Tabs.Add(Me.TabPage11)
        Me.DbiTabs3.Tabs.Add(Me.TabPage12)
        Me.DbiTabs3.TabStrip = True
        Me.DbiTabs3.TabStyle = Dbi.WinControl.Tabs.enumTabStyle.tsStudio
        Me.DbiTabs3.TextOffset = New System.Drawing.Point(0, 1)
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 4)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1, 1)
        Me.TabPage10.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage10.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage10.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage10.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage10.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Title = "Page 1"
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 4)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1, 1)
        Me.TabPage11.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage11.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage11.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage11.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage11.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Title = "Page 2"
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 4)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1, 1)
        Me.TabPage12.TabBackColor = System.Drawing.Color.Empty
        Me.TabPage12.TabBackColorTo = System.Drawing.Color.Empty
        Me.TabPage12.TabBorderColor = System.Drawing.Color.Empty
        Me.TabPage12.TabFillType = Dbi.enumFillType.eft_None
        Me.TabPage12.TabForeColor = System.Drawing.Color.Empty
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Title = "Page 3"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(14, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(261, 148)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoSize = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1195, 626)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.AutoSize = True
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1106, 626)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Features"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(321, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(924, 79)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(139, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 49)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "dbiTabs"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(12, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1276, 659)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DbiTabs2)
        Me.Controls.Add(Me.DbiTabs1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(1292, 698)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiTabs.dll demo"
        Me.DbiTabs1.ResumeLayout(False)
        Me.DbiTabs1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.DbiTabs2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.DbiTabs3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbiTabs1 As Dbi.WinControl.Tabs.dbiTabs
    Friend WithEvents TabPage1 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage2 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage3 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage4 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage5 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage6 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents DbiTabs2 As Dbi.WinControl.Tabs.dbiTabs
    Friend WithEvents TabPage7 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage8 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optStudio As System.Windows.Forms.RadioButton
    Friend WithEvents optAngled As System.Windows.Forms.RadioButton
    Friend WithEvents optIDE As System.Windows.Forms.RadioButton
    Friend WithEvents optFlat As System.Windows.Forms.RadioButton
    Friend WithEvents optRegular As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optRight As System.Windows.Forms.RadioButton
    Friend WithEvents optLeft As System.Windows.Forms.RadioButton
    Friend WithEvents optBottom As System.Windows.Forms.RadioButton
    Friend WithEvents optTop As System.Windows.Forms.RadioButton
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optLevel1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents optLevel2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage9 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DbiTabs3 As Dbi.WinControl.Tabs.dbiTabs
    Friend WithEvents TabPage10 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage11 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents TabPage12 As Dbi.WinControl.Tabs.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents optSelTab6 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelTab5 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelTab4 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelTab3 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelTab2 As System.Windows.Forms.RadioButton
    Friend WithEvents optSelTab1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents optHotTrackingOff As System.Windows.Forms.RadioButton
    Friend WithEvents optHotTrackingOn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents optColorTabOff As System.Windows.Forms.RadioButton
    Friend WithEvents optColorTabOn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents optControlAreaOff As System.Windows.Forms.RadioButton
    Friend WithEvents optControlAreaOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents optUserDrawn As System.Windows.Forms.RadioButton

End Class
