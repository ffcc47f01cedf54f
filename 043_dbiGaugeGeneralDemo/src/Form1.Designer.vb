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
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxDeferred = New System.Windows.Forms.TextBox()
        Me.TextBoxBookings = New System.Windows.Forms.TextBox()
        Me.TextBoxRevenue = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DbiGaugeDeferred = New Dbi.WinControl.Gauge.dbiGauge()
        Me.DbiGaugeBookings = New Dbi.WinControl.Gauge.dbiGauge()
        Me.DbiGaugeRevenue = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ButtonStartPolling = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NumericUpDownRPM = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPressure = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownVU = New System.Windows.Forms.NumericUpDown()
        Me.DbiGaugeRPM = New Dbi.WinControl.Gauge.dbiGauge()
        Me.DbiGaugePressure = New Dbi.WinControl.Gauge.dbiGauge()
        Me.DbiGaugeVU = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DbiGaugeProperties = New Dbi.WinControl.Gauge.dbiGauge()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimerInstrumentation = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDownRPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVU, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(10, 107)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(881, 562)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.TextBoxDeferred)
        Me.TabPage3.Controls.Add(Me.TextBoxBookings)
        Me.TabPage3.Controls.Add(Me.TextBoxRevenue)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.DbiGaugeDeferred)
        Me.TabPage3.Controls.Add(Me.DbiGaugeBookings)
        Me.TabPage3.Controls.Add(Me.DbiGaugeRevenue)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(873, 530)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Digital Dashboard"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(46, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(801, 75)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'TextBoxDeferred
        '
        Me.TextBoxDeferred.BackColor = System.Drawing.Color.White
        Me.TextBoxDeferred.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDeferred.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDeferred.Location = New System.Drawing.Point(695, 320)
        Me.TextBoxDeferred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDeferred.Name = "TextBoxDeferred"
        Me.TextBoxDeferred.ReadOnly = True
        Me.TextBoxDeferred.Size = New System.Drawing.Size(66, 19)
        Me.TextBoxDeferred.TabIndex = 9
        Me.TextBoxDeferred.Text = "$1,558"
        Me.TextBoxDeferred.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxBookings
        '
        Me.TextBoxBookings.BackColor = System.Drawing.Color.White
        Me.TextBoxBookings.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxBookings.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBookings.Location = New System.Drawing.Point(403, 320)
        Me.TextBoxBookings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxBookings.Name = "TextBoxBookings"
        Me.TextBoxBookings.ReadOnly = True
        Me.TextBoxBookings.Size = New System.Drawing.Size(66, 19)
        Me.TextBoxBookings.TabIndex = 8
        Me.TextBoxBookings.Text = "$4,295"
        Me.TextBoxBookings.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRevenue
        '
        Me.TextBoxRevenue.BackColor = System.Drawing.Color.White
        Me.TextBoxRevenue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxRevenue.Font = New System.Drawing.Font("Lucida Sans", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRevenue.Location = New System.Drawing.Point(131, 320)
        Me.TextBoxRevenue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxRevenue.Name = "TextBoxRevenue"
        Me.TextBoxRevenue.ReadOnly = True
        Me.TextBoxRevenue.Size = New System.Drawing.Size(66, 19)
        Me.TextBoxRevenue.TabIndex = 7
        Me.TextBoxRevenue.Text = "$7,453"
        Me.TextBoxRevenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(673, 223)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 26)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Deferred"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(391, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 26)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Bookings"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(120, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Revenue"
        '
        'DbiGaugeDeferred
        '
        Me.DbiGaugeDeferred.AngleEnd = 220
        Me.DbiGaugeDeferred.AngleStart = 320
        Me.DbiGaugeDeferred.BackgroundImage = CType(resources.GetObject("DbiGaugeDeferred.BackgroundImage"), System.Drawing.Image)
        Me.DbiGaugeDeferred.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DbiGaugeDeferred.BorderType = Dbi.enumBorderType.Circle
        Me.DbiGaugeDeferred.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeDeferred.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeDeferred.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeDeferred.Location = New System.Drawing.Point(624, 253)
        Me.DbiGaugeDeferred.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeDeferred.MaskColor = System.Drawing.Color.White
        Me.DbiGaugeDeferred.Maximum = 10000
        Me.DbiGaugeDeferred.Name = "DbiGaugeDeferred"
        Me.DbiGaugeDeferred.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeDeferred.NeedleColor = System.Drawing.Color.Red
        Me.DbiGaugeDeferred.NeedleHeight = 62
        Me.DbiGaugeDeferred.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.LineTrim
        Me.DbiGaugeDeferred.NeedleWidth = 8
        Me.DbiGaugeDeferred.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeDeferred.Size = New System.Drawing.Size(189, 164)
        Me.DbiGaugeDeferred.TabIndex = 3
        Me.DbiGaugeDeferred.Value = 1558
        '
        'DbiGaugeBookings
        '
        Me.DbiGaugeBookings.AngleEnd = 220
        Me.DbiGaugeBookings.AngleStart = 320
        Me.DbiGaugeBookings.BackgroundImage = CType(resources.GetObject("DbiGaugeBookings.BackgroundImage"), System.Drawing.Image)
        Me.DbiGaugeBookings.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DbiGaugeBookings.BorderType = Dbi.enumBorderType.Circle
        Me.DbiGaugeBookings.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeBookings.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeBookings.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeBookings.Location = New System.Drawing.Point(342, 253)
        Me.DbiGaugeBookings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeBookings.MaskColor = System.Drawing.Color.White
        Me.DbiGaugeBookings.Maximum = 10000
        Me.DbiGaugeBookings.Name = "DbiGaugeBookings"
        Me.DbiGaugeBookings.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeBookings.NeedleColor = System.Drawing.Color.Yellow
        Me.DbiGaugeBookings.NeedleHeight = 62
        Me.DbiGaugeBookings.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.LineTrim
        Me.DbiGaugeBookings.NeedleWidth = 8
        Me.DbiGaugeBookings.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeBookings.Size = New System.Drawing.Size(189, 164)
        Me.DbiGaugeBookings.TabIndex = 2
        Me.DbiGaugeBookings.Value = 4295
        '
        'DbiGaugeRevenue
        '
        Me.DbiGaugeRevenue.AngleEnd = 220
        Me.DbiGaugeRevenue.AngleStart = 320
        Me.DbiGaugeRevenue.BackgroundImage = CType(resources.GetObject("DbiGaugeRevenue.BackgroundImage"), System.Drawing.Image)
        Me.DbiGaugeRevenue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DbiGaugeRevenue.BorderType = Dbi.enumBorderType.Circle
        Me.DbiGaugeRevenue.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRevenue.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeRevenue.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeRevenue.Location = New System.Drawing.Point(70, 253)
        Me.DbiGaugeRevenue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeRevenue.MaskColor = System.Drawing.Color.White
        Me.DbiGaugeRevenue.Maximum = 10000
        Me.DbiGaugeRevenue.Name = "DbiGaugeRevenue"
        Me.DbiGaugeRevenue.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRevenue.NeedleColor = System.Drawing.Color.LimeGreen
        Me.DbiGaugeRevenue.NeedleHeight = 62
        Me.DbiGaugeRevenue.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.LineTrim
        Me.DbiGaugeRevenue.NeedleWidth = 8
        Me.DbiGaugeRevenue.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRevenue.Size = New System.Drawing.Size(189, 164)
        Me.DbiGaugeRevenue.TabIndex = 0
        Me.DbiGaugeRevenue.Value = 7453
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(46, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(801, 272)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Revenue Forecast"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonStartPolling)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.NumericUpDownRPM)
        Me.TabPage1.Controls.Add(Me.NumericUpDownPressure)
        Me.TabPage1.Controls.Add(Me.NumericUpDownVU)
        Me.TabPage1.Controls.Add(Me.DbiGaugeRPM)
        Me.TabPage1.Controls.Add(Me.DbiGaugePressure)
        Me.TabPage1.Controls.Add(Me.DbiGaugeVU)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(873, 530)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Instrumentation Demo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ButtonStartPolling
        '
        Me.ButtonStartPolling.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStartPolling.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartPolling.Location = New System.Drawing.Point(659, 401)
        Me.ButtonStartPolling.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonStartPolling.Name = "ButtonStartPolling"
        Me.ButtonStartPolling.Size = New System.Drawing.Size(113, 39)
        Me.ButtonStartPolling.TabIndex = 15
        Me.ButtonStartPolling.Text = "Start Polling"
        Me.ButtonStartPolling.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(463, 401)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(190, 54)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Press the Start Polling Button to simulate input from a signal ..."
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(17, 401)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(441, 54)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Click the spinner or enter a value in the appropriate text box below the dbiGaug" & _
    "e to change the value represented in the related instance."
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(870, 54)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Instrumentation UI presents critical information in a visually intuitive interfac" & _
    "e.  dbiGauge adapts easily to different UI requirements through its rich design " & _
    "time and run time features.  "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(706, 313)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 26)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Tachometer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(464, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 26)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Pressure Gauge"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(158, 313)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 26)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "VU Meter"
        '
        'NumericUpDownRPM
        '
        Me.NumericUpDownRPM.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownRPM.Location = New System.Drawing.Point(724, 271)
        Me.NumericUpDownRPM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDownRPM.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.NumericUpDownRPM.Name = "NumericUpDownRPM"
        Me.NumericUpDownRPM.Size = New System.Drawing.Size(78, 27)
        Me.NumericUpDownRPM.TabIndex = 8
        Me.NumericUpDownRPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownRPM.Value = New Decimal(New Integer() {4500, 0, 0, 0})
        '
        'NumericUpDownPressure
        '
        Me.NumericUpDownPressure.Location = New System.Drawing.Point(498, 271)
        Me.NumericUpDownPressure.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDownPressure.Maximum = New Decimal(New Integer() {140, 0, 0, 0})
        Me.NumericUpDownPressure.Name = "NumericUpDownPressure"
        Me.NumericUpDownPressure.Size = New System.Drawing.Size(78, 27)
        Me.NumericUpDownPressure.TabIndex = 7
        Me.NumericUpDownPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPressure.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'NumericUpDownVU
        '
        Me.NumericUpDownVU.Location = New System.Drawing.Point(167, 271)
        Me.NumericUpDownVU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDownVU.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDownVU.Name = "NumericUpDownVU"
        Me.NumericUpDownVU.Size = New System.Drawing.Size(78, 27)
        Me.NumericUpDownVU.TabIndex = 5
        Me.NumericUpDownVU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownVU.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'DbiGaugeRPM
        '
        Me.DbiGaugeRPM.AngleStart = 270
        Me.DbiGaugeRPM.BackColor = System.Drawing.Color.Black
        Me.DbiGaugeRPM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DbiGaugeRPM.BackImage = CType(resources.GetObject("DbiGaugeRPM.BackImage"), System.Drawing.Image)
        Me.DbiGaugeRPM.BorderType = Dbi.enumBorderType.Circle
        Me.DbiGaugeRPM.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.Location = New System.Drawing.Point(674, 107)
        Me.DbiGaugeRPM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeRPM.MaskColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.Maximum = 8500
        Me.DbiGaugeRPM.Name = "DbiGaugeRPM"
        Me.DbiGaugeRPM.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.NeedleColor = System.Drawing.Color.DarkOrange
        Me.DbiGaugeRPM.NeedleHeight = 52
        Me.DbiGaugeRPM.NeedleOffset = New System.Drawing.Point(-5, -5)
        Me.DbiGaugeRPM.NeedleType = Dbi.WinControl.Gauge.enumNeedleType.LineTrim
        Me.DbiGaugeRPM.NeedleWidth = 7
        Me.DbiGaugeRPM.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeRPM.PinColor = System.Drawing.Color.Black
        Me.DbiGaugeRPM.PinOffset = New System.Drawing.Point(5, 3)
        Me.DbiGaugeRPM.PinPosition = Dbi.WinControl.Gauge.enumPinPosition.Center
        Me.DbiGaugeRPM.PinSize = New System.Drawing.Size(12, 12)
        Me.DbiGaugeRPM.Size = New System.Drawing.Size(173, 156)
        Me.DbiGaugeRPM.TabIndex = 2
        Me.DbiGaugeRPM.Value = 4500
        '
        'DbiGaugePressure
        '
        Me.DbiGaugePressure.AngleEnd = 200
        Me.DbiGaugePressure.AngleStart = 340
        Me.DbiGaugePressure.BackColor = System.Drawing.Color.Black
        Me.DbiGaugePressure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DbiGaugePressure.BackImage = CType(resources.GetObject("DbiGaugePressure.BackImage"), System.Drawing.Image)
        Me.DbiGaugePressure.BorderType = Dbi.enumBorderType.Circle
        Me.DbiGaugePressure.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugePressure.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugePressure.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugePressure.Location = New System.Drawing.Point(406, 110)
        Me.DbiGaugePressure.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugePressure.MaskColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DbiGaugePressure.Maximum = 140
        Me.DbiGaugePressure.Name = "DbiGaugePressure"
        Me.DbiGaugePressure.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugePressure.NeedleColor = System.Drawing.Color.White
        Me.DbiGaugePressure.NeedleHeight = 100
        Me.DbiGaugePressure.NeedleOffset = New System.Drawing.Point(0, 35)
        Me.DbiGaugePressure.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugePressure.PinColor = System.Drawing.Color.Black
        Me.DbiGaugePressure.PinPosition = Dbi.WinControl.Gauge.enumPinPosition.Center
        Me.DbiGaugePressure.Size = New System.Drawing.Size(262, 153)
        Me.DbiGaugePressure.TabIndex = 1
        Me.DbiGaugePressure.Value = 55
        '
        'DbiGaugeVU
        '
        Me.DbiGaugeVU.AngleEnd = 140
        Me.DbiGaugeVU.AngleStart = 38
        Me.DbiGaugeVU.BackgroundImage = CType(resources.GetObject("DbiGaugeVU.BackgroundImage"), System.Drawing.Image)
        Me.DbiGaugeVU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DbiGaugeVU.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.GaugeAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DbiGaugeVU.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.Location = New System.Drawing.Point(60, 126)
        Me.DbiGaugeVU.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeVU.MaskColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.Maximum = 150
        Me.DbiGaugeVU.Name = "DbiGaugeVU"
        Me.DbiGaugeVU.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.NeedleColor = System.Drawing.Color.Red
        Me.DbiGaugeVU.NeedleHeight = 150
        Me.DbiGaugeVU.NeedleOffset = New System.Drawing.Point(0, 30)
        Me.DbiGaugeVU.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeVU.Size = New System.Drawing.Size(293, 137)
        Me.DbiGaugeVU.TabIndex = 0
        Me.DbiGaugeVU.Value = 40
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(856, 307)
        Me.Label3.TabIndex = 6
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.DbiGaugeProperties)
        Me.TabPage2.Controls.Add(Me.PropertyGrid1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(873, 530)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Property Grid"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(18, 76)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(337, 110)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'DbiGaugeProperties
        '
        Me.DbiGaugeProperties.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.ExtensionColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.GaugeColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.Location = New System.Drawing.Point(109, 237)
        Me.DbiGaugeProperties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiGaugeProperties.MaskColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.Name = "DbiGaugeProperties"
        Me.DbiGaugeProperties.NeedleBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.PinBorderColor = System.Drawing.Color.Empty
        Me.DbiGaugeProperties.Size = New System.Drawing.Size(152, 153)
        Me.DbiGaugeProperties.TabIndex = 1
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Location = New System.Drawing.Point(362, 8)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.PropertyGrid1.SelectedObject = Me.DbiGaugeProperties
        Me.PropertyGrid1.Size = New System.Drawing.Size(505, 518)
        Me.PropertyGrid1.TabIndex = 0
        Me.PropertyGrid1.ToolbarVisible = False
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonClose.Location = New System.Drawing.Point(814, 685)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(79, 31)
        Me.ButtonClose.TabIndex = 30
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(724, 685)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 31)
        Me.ButtonFeatures.TabIndex = 29
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(316, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(582, 85)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(151, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 39)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "dbiGauge"
        '
        'TimerInstrumentation
        '
        Me.TimerInstrumentation.Interval = 250
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(10, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(905, 729)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(921, 768)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiGauge.dll demo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDownRPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPressure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVU, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiGaugeProperties As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents DbiGaugeRPM As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents DbiGaugePressure As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents DbiGaugeVU As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents NumericUpDownVU As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownRPM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPressure As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents DbiGaugeRevenue As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DbiGaugeDeferred As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents DbiGaugeBookings As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDeferred As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBookings As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRevenue As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonStartPolling As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TimerInstrumentation As System.Windows.Forms.Timer
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
