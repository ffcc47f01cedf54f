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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ColumnItem1 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem2 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem3 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem4 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem5 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem6 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim ColumnItem7 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Me.reportsDemoDataSet = New ReportsDemoDB()
        Me.ImageListReporting = New System.Windows.Forms.ImageList(Me.components)
        Me.groupBoxPrintOptions = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxPrintPageBorder = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxPrintPageControl = New System.Windows.Forms.ComboBox()
        Me.CheckBoxPrintPreview = New System.Windows.Forms.CheckBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.ComboBoxReportType = New System.Windows.Forms.ComboBox()
        Me.ButtonPrintReport = New System.Windows.Forms.Button()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownPMRight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPMLeft = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericUpDownPMBottom = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDownPMTop = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.DbiListReports = New Dbi.WinControl.List.dbiList()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonNotesOptions = New System.Windows.Forms.Button()
        Me.RadioButtonWeeklySalesDetail = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAutomobileInventory = New System.Windows.Forms.RadioButton()
        Me.button1 = New System.Windows.Forms.Button()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.TextBoxNotes = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.reportsDemoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBoxPrintOptions.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        CType(Me.NumericUpDownPMRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPMLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPMBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPMTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'reportsDemoDataSet
        '
        Me.reportsDemoDataSet.DataSetName = "ReportsDemoDB"
        Me.reportsDemoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImageListReporting
        '
        Me.ImageListReporting.ImageStream = CType(resources.GetObject("ImageListReporting.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListReporting.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListReporting.Images.SetKeyName(0, "Magnify.png")
        '
        'groupBoxPrintOptions
        '
        Me.groupBoxPrintOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBoxPrintOptions.Controls.Add(Me.Label8)
        Me.groupBoxPrintOptions.Controls.Add(Me.ComboBoxPrintPageBorder)
        Me.groupBoxPrintOptions.Controls.Add(Me.Label7)
        Me.groupBoxPrintOptions.Controls.Add(Me.ComboBoxPrintPageControl)
        Me.groupBoxPrintOptions.Controls.Add(Me.CheckBoxPrintPreview)
        Me.groupBoxPrintOptions.Controls.Add(Me.label3)
        Me.groupBoxPrintOptions.Controls.Add(Me.ComboBoxReportType)
        Me.groupBoxPrintOptions.Controls.Add(Me.ButtonPrintReport)
        Me.groupBoxPrintOptions.Controls.Add(Me.groupBox4)
        Me.groupBoxPrintOptions.Location = New System.Drawing.Point(748, 291)
        Me.groupBoxPrintOptions.Name = "groupBoxPrintOptions"
        Me.groupBoxPrintOptions.Size = New System.Drawing.Size(192, 364)
        Me.groupBoxPrintOptions.TabIndex = 69
        Me.groupBoxPrintOptions.TabStop = False
        Me.groupBoxPrintOptions.Text = "Print Options"
        Me.groupBoxPrintOptions.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 259)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 15)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "Print Page Border:"
        '
        'ComboBoxPrintPageBorder
        '
        Me.ComboBoxPrintPageBorder.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPrintPageBorder.FormattingEnabled = True
        Me.ComboBoxPrintPageBorder.Items.AddRange(New Object() {"Default", "None", "Regular", "Raised", "Lowered", "Raised Thin", "Lowered Thin", "Rounded Edge"})
        Me.ComboBoxPrintPageBorder.Location = New System.Drawing.Point(15, 276)
        Me.ComboBoxPrintPageBorder.Name = "ComboBoxPrintPageBorder"
        Me.ComboBoxPrintPageBorder.Size = New System.Drawing.Size(152, 23)
        Me.ComboBoxPrintPageBorder.TabIndex = 79
        Me.ComboBoxPrintPageBorder.Text = "Rounded Edge"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 15)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "Print Page Control:"
        '
        'ComboBoxPrintPageControl
        '
        Me.ComboBoxPrintPageControl.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPrintPageControl.FormattingEnabled = True
        Me.ComboBoxPrintPageControl.Items.AddRange(New Object() {"As rendered (Use Colors in list)", "Use Print Color Properties"})
        Me.ComboBoxPrintPageControl.Location = New System.Drawing.Point(15, 220)
        Me.ComboBoxPrintPageControl.Name = "ComboBoxPrintPageControl"
        Me.ComboBoxPrintPageControl.Size = New System.Drawing.Size(152, 23)
        Me.ComboBoxPrintPageControl.TabIndex = 77
        Me.ComboBoxPrintPageControl.Text = "As rendered (Use Colors in list)"
        '
        'CheckBoxPrintPreview
        '
        Me.CheckBoxPrintPreview.AutoSize = True
        Me.CheckBoxPrintPreview.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPrintPreview.Location = New System.Drawing.Point(17, 304)
        Me.CheckBoxPrintPreview.Name = "CheckBoxPrintPreview"
        Me.CheckBoxPrintPreview.Size = New System.Drawing.Size(99, 19)
        Me.CheckBoxPrintPreview.TabIndex = 76
        Me.CheckBoxPrintPreview.Text = "Print Preview"
        Me.CheckBoxPrintPreview.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(16, 153)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(73, 15)
        Me.label3.TabIndex = 75
        Me.label3.Text = "Report Type:"
        '
        'ComboBoxReportType
        '
        Me.ComboBoxReportType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxReportType.FormattingEnabled = True
        Me.ComboBoxReportType.Items.AddRange(New Object() {"Current", "Page", "Full (All Pages)"})
        Me.ComboBoxReportType.Location = New System.Drawing.Point(15, 170)
        Me.ComboBoxReportType.Name = "ComboBoxReportType"
        Me.ComboBoxReportType.Size = New System.Drawing.Size(152, 23)
        Me.ComboBoxReportType.TabIndex = 74
        Me.ComboBoxReportType.Text = "Full (All Pages)"
        '
        'ButtonPrintReport
        '
        Me.ButtonPrintReport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.ButtonPrintReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPrintReport.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrintReport.Location = New System.Drawing.Point(57, 329)
        Me.ButtonPrintReport.Name = "ButtonPrintReport"
        Me.ButtonPrintReport.Size = New System.Drawing.Size(69, 25)
        Me.ButtonPrintReport.TabIndex = 73
        Me.ButtonPrintReport.Text = "Print Report"
        Me.ButtonPrintReport.UseVisualStyleBackColor = False
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.NumericUpDownPMRight)
        Me.groupBox4.Controls.Add(Me.NumericUpDownPMLeft)
        Me.groupBox4.Controls.Add(Me.Label6)
        Me.groupBox4.Controls.Add(Me.NumericUpDownPMBottom)
        Me.groupBox4.Controls.Add(Me.Label5)
        Me.groupBox4.Controls.Add(Me.NumericUpDownPMTop)
        Me.groupBox4.Controls.Add(Me.Label4)
        Me.groupBox4.Controls.Add(Me.label9)
        Me.groupBox4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox4.Location = New System.Drawing.Point(15, 23)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(162, 127)
        Me.groupBox4.TabIndex = 72
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Print Margins"
        '
        'NumericUpDownPMRight
        '
        Me.NumericUpDownPMRight.Location = New System.Drawing.Point(107, 59)
        Me.NumericUpDownPMRight.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownPMRight.Name = "NumericUpDownPMRight"
        Me.NumericUpDownPMRight.Size = New System.Drawing.Size(52, 23)
        Me.NumericUpDownPMRight.TabIndex = 12
        Me.NumericUpDownPMRight.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDownPMLeft
        '
        Me.NumericUpDownPMLeft.Location = New System.Drawing.Point(3, 59)
        Me.NumericUpDownPMLeft.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownPMLeft.Name = "NumericUpDownPMLeft"
        Me.NumericUpDownPMLeft.Size = New System.Drawing.Size(52, 23)
        Me.NumericUpDownPMLeft.TabIndex = 11
        Me.NumericUpDownPMLeft.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AllowDrop = True
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(57, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 15)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Bottom"
        '
        'NumericUpDownPMBottom
        '
        Me.NumericUpDownPMBottom.Location = New System.Drawing.Point(55, 85)
        Me.NumericUpDownPMBottom.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownPMBottom.Name = "NumericUpDownPMBottom"
        Me.NumericUpDownPMBottom.Size = New System.Drawing.Size(52, 23)
        Me.NumericUpDownPMBottom.TabIndex = 17
        Me.NumericUpDownPMBottom.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(64, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 15)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Top"
        '
        'NumericUpDownPMTop
        '
        Me.NumericUpDownPMTop.Location = New System.Drawing.Point(55, 34)
        Me.NumericUpDownPMTop.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDownPMTop.Name = "NumericUpDownPMTop"
        Me.NumericUpDownPMTop.Size = New System.Drawing.Size(52, 23)
        Me.NumericUpDownPMTop.TabIndex = 15
        Me.NumericUpDownPMTop.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(113, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Right"
        '
        'label9
        '
        Me.label9.Location = New System.Drawing.Point(1, 42)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(33, 15)
        Me.label9.TabIndex = 13
        Me.label9.Text = "Left"
        '
        'DbiListReports
        '
        Me.DbiListReports.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DbiListReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiListReports.BodyColumnEnd = 4
        Me.DbiListReports.BodyColumnStart = 1
        Me.DbiListReports.BodyFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.BorderColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.BorderType = Dbi.enumBorderType.Etched
        ColumnItem1.BackColor = System.Drawing.Color.Empty
        ColumnItem1.BackColorTo = System.Drawing.Color.Empty
        ColumnItem1.ForeColor = System.Drawing.Color.Empty
        ColumnItem1.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem1.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem1.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem1.Text = "Model"
        ColumnItem1.Width = 120
        ColumnItem2.BackColor = System.Drawing.Color.Empty
        ColumnItem2.BackColorTo = System.Drawing.Color.Empty
        ColumnItem2.DataType = Dbi.WinControl.enumDataType.Primitive
        ColumnItem2.ForeColor = System.Drawing.Color.Empty
        ColumnItem2.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem2.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem2.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem2.Text = "Year"
        ColumnItem2.Width = 50
        ColumnItem3.BackColor = System.Drawing.Color.Empty
        ColumnItem3.BackColorTo = System.Drawing.Color.Empty
        ColumnItem3.ForeColor = System.Drawing.Color.Empty
        ColumnItem3.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem3.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem3.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem3.Text = "Color"
        ColumnItem3.Width = 70
        ColumnItem4.BackColor = System.Drawing.Color.Empty
        ColumnItem4.BackColorTo = System.Drawing.Color.Empty
        ColumnItem4.DataType = Dbi.WinControl.enumDataType.Primitive
        ColumnItem4.ForeColor = System.Drawing.Color.Empty
        ColumnItem4.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem4.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem4.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem4.Text = "Mileage"
        ColumnItem4.Width = 80
        ColumnItem5.BackColor = System.Drawing.Color.Empty
        ColumnItem5.BackColorTo = System.Drawing.Color.Empty
        ColumnItem5.DataType = Dbi.WinControl.enumDataType.Primitive
        ColumnItem5.ForeColor = System.Drawing.Color.Empty
        ColumnItem5.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem5.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem5.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem5.Format.TextAlign = Dbi.WinControl.enumAlignment.MiddleRight
        ColumnItem5.Text = "Retail Price"
        ColumnItem5.TextAlign = Dbi.WinControl.enumAlignment.MiddleRight
        ColumnItem5.Width = 100
        ColumnItem6.BackColor = System.Drawing.Color.Empty
        ColumnItem6.BackColorTo = System.Drawing.Color.Empty
        ColumnItem6.ForeColor = System.Drawing.Color.Empty
        ColumnItem6.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem6.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem6.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem6.Text = "Stock ID"
        ColumnItem6.Width = 100
        ColumnItem7.BackColor = System.Drawing.Color.Empty
        ColumnItem7.BackColorTo = System.Drawing.Color.Empty
        ColumnItem7.DataType = Dbi.WinControl.enumDataType.Image
        ColumnItem7.ForeColor = System.Drawing.Color.Empty
        ColumnItem7.Format.BackColor = System.Drawing.Color.Empty
        ColumnItem7.Format.BackColorTo = System.Drawing.Color.Empty
        ColumnItem7.Format.ForeColor = System.Drawing.Color.Empty
        ColumnItem7.Text = "Image"
        ColumnItem7.Width = 60
        Me.DbiListReports.Columns.Add(ColumnItem1)
        Me.DbiListReports.Columns.Add(ColumnItem2)
        Me.DbiListReports.Columns.Add(ColumnItem3)
        Me.DbiListReports.Columns.Add(ColumnItem4)
        Me.DbiListReports.Columns.Add(ColumnItem5)
        Me.DbiListReports.Columns.Add(ColumnItem6)
        Me.DbiListReports.Columns.Add(ColumnItem7)
        Me.DbiListReports.DisplayTitle = True
        Me.DbiListReports.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiListReports.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DbiListReports.HeaderBorder = Dbi.enumBorderType.Flat
        Me.DbiListReports.HeaderFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.HeaderHeight = 20
        Me.DbiListReports.HeaderStyle = Dbi.WinControl.enumStyle.ThreeD
        Me.DbiListReports.ImageList = Me.ImageListReporting
        Me.DbiListReports.ItemHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.DbiListReports.ItemHeaderForeColor = System.Drawing.Color.Black
        Me.DbiListReports.ItemHeightType = Dbi.WinControl.enumItemHeightType.MultiLine
        Me.DbiListReports.ListType = Dbi.WinControl.enumListType.XmlStandard
        Me.DbiListReports.Location = New System.Drawing.Point(11, 155)
        Me.DbiListReports.LockLineHeight = False
        Me.DbiListReports.MinimumSize = New System.Drawing.Size(700, 558)
        Me.DbiListReports.Name = "DbiListReports"
        Me.DbiListReports.PreColumnBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.PreColumnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.PrintHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.DbiListReports.PrintHeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.PrintListFormat = Dbi.WinControl.enumPrintListFormat.Bordered
        Me.DbiListReports.PrintPageControl = False
        Me.DbiListReports.PrintPageSubTitle = False
        Me.DbiListReports.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.PrintPageTitle = False
        Me.DbiListReports.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.PrintReportType = Dbi.WinControl.enumPrintReportType.ActivePage
        Me.DbiListReports.PrintTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.PrintTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.DbiListReports.SelectedFont = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.Size = New System.Drawing.Size(725, 558)
        Me.DbiListReports.SortDirection = Dbi.WinControl.enumSortDirection.Ascending
        Me.DbiListReports.TabIndex = 68
        Me.DbiListReports.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.DbiListReports.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.TitleBorder = Dbi.enumBorderType.Double3D
        Me.DbiListReports.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListReports.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiListReports.TitleHeight = 30
        Me.DbiListReports.TitleText = "Automobile Inventory Report"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonNotesOptions)
        Me.GroupBox1.Controls.Add(Me.RadioButtonWeeklySalesDetail)
        Me.GroupBox1.Controls.Add(Me.RadioButtonAutomobileInventory)
        Me.GroupBox1.Location = New System.Drawing.Point(748, 155)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 119)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Report"
        '
        'ButtonNotesOptions
        '
        Me.ButtonNotesOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonNotesOptions.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.ButtonNotesOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNotesOptions.Location = New System.Drawing.Point(37, 75)
        Me.ButtonNotesOptions.Name = "ButtonNotesOptions"
        Me.ButtonNotesOptions.Size = New System.Drawing.Size(107, 27)
        Me.ButtonNotesOptions.TabIndex = 60
        Me.ButtonNotesOptions.Text = "Print Options"
        Me.ButtonNotesOptions.UseVisualStyleBackColor = False
        '
        'RadioButtonWeeklySalesDetail
        '
        Me.RadioButtonWeeklySalesDetail.AutoSize = True
        Me.RadioButtonWeeklySalesDetail.Location = New System.Drawing.Point(8, 47)
        Me.RadioButtonWeeklySalesDetail.Name = "RadioButtonWeeklySalesDetail"
        Me.RadioButtonWeeklySalesDetail.Size = New System.Drawing.Size(147, 22)
        Me.RadioButtonWeeklySalesDetail.TabIndex = 1
        Me.RadioButtonWeeklySalesDetail.Text = "Weekly Sales Detail"
        Me.RadioButtonWeeklySalesDetail.UseVisualStyleBackColor = True
        '
        'RadioButtonAutomobileInventory
        '
        Me.RadioButtonAutomobileInventory.AutoSize = True
        Me.RadioButtonAutomobileInventory.Location = New System.Drawing.Point(8, 22)
        Me.RadioButtonAutomobileInventory.Name = "RadioButtonAutomobileInventory"
        Me.RadioButtonAutomobileInventory.Size = New System.Drawing.Size(163, 22)
        Me.RadioButtonAutomobileInventory.TabIndex = 0
        Me.RadioButtonAutomobileInventory.Text = "Automobile Inventory"
        Me.RadioButtonAutomobileInventory.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(865, 717)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 29)
        Me.button1.TabIndex = 65
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = False
        '
        'groupBox2
        '
        Me.groupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.groupBox2.Location = New System.Drawing.Point(317, 2)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(623, 147)
        Me.groupBox2.TabIndex = 64
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "dbiList Reporting"
        '
        'label2
        '
        Me.label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.Black
        Me.label2.Location = New System.Drawing.Point(4, 24)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(614, 117)
        Me.label2.TabIndex = 17
        Me.label2.Text = resources.GetString("label2.Text")
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxNotes
        '
        Me.TextBoxNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxNotes.BackColor = System.Drawing.Color.White
        Me.TextBoxNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxNotes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNotes.Location = New System.Drawing.Point(748, 291)
        Me.TextBoxNotes.Multiline = True
        Me.TextBoxNotes.Name = "TextBoxNotes"
        Me.TextBoxNotes.ReadOnly = True
        Me.TextBoxNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNotes.Size = New System.Drawing.Size(192, 404)
        Me.TextBoxNotes.TabIndex = 67
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(128, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(11, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(780, 717)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 99
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(951, 756)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.groupBoxPrintOptions)
        Me.Controls.Add(Me.DbiListReports)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.TextBoxNotes)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(967, 795)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList Reporting Demo"
        CType(Me.reportsDemoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBoxPrintOptions.ResumeLayout(False)
        Me.groupBoxPrintOptions.PerformLayout()
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        CType(Me.NumericUpDownPMRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPMLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPMBottom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPMTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents reportsDemoDataSet As ReportsDemoDB
    Friend WithEvents ImageListReporting As System.Windows.Forms.ImageList
    Private WithEvents groupBoxPrintOptions As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPrintPageBorder As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxPrintPageControl As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxPrintPreview As System.Windows.Forms.CheckBox
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxReportType As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonPrintReport As System.Windows.Forms.Button
    Friend WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownPMRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPMLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPMBottom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPMTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents DbiListReports As Dbi.WinControl.List.dbiList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents ButtonNotesOptions As System.Windows.Forms.Button
    Friend WithEvents RadioButtonWeeklySalesDetail As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAutomobileInventory As System.Windows.Forms.RadioButton
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
