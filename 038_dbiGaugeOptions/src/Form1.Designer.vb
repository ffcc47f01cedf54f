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
        Me.button1 = New System.Windows.Forms.Button()
        Me.trackTextHeight = New System.Windows.Forms.TrackBar()
        Me.lblTextHeight = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.chkDisplayText = New System.Windows.Forms.CheckBox()
        Me.trackMinorOffset = New System.Windows.Forms.TrackBar()
        Me.lblMinorOffset = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.lblMinorWidth = New System.Windows.Forms.Label()
        Me.trackMinorWidth = New System.Windows.Forms.TrackBar()
        Me.label8 = New System.Windows.Forms.Label()
        Me.trackMinorHeight = New System.Windows.Forms.TrackBar()
        Me.lblMinorHeight = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.lblMinorTicks = New System.Windows.Forms.Label()
        Me.trackMinorTicks = New System.Windows.Forms.TrackBar()
        Me.label6 = New System.Windows.Forms.Label()
        Me.trackMajorOffset = New System.Windows.Forms.TrackBar()
        Me.lblMajorOffset = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.lblMajorWidth = New System.Windows.Forms.Label()
        Me.trackMajorWidth = New System.Windows.Forms.TrackBar()
        Me.label9 = New System.Windows.Forms.Label()
        Me.lblMajorHeight = New System.Windows.Forms.Label()
        Me.trackMajorHeight = New System.Windows.Forms.TrackBar()
        Me.label7 = New System.Windows.Forms.Label()
        Me.lblMajorTicks = New System.Windows.Forms.Label()
        Me.trackMajorTicks = New System.Windows.Forms.TrackBar()
        Me.label5 = New System.Windows.Forms.Label()
        Me.lblWidth = New System.Windows.Forms.Label()
        Me.trackWidth = New System.Windows.Forms.TrackBar()
        Me.label4 = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.trackHeight = New System.Windows.Forms.TrackBar()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.radioButton8 = New System.Windows.Forms.RadioButton()
        Me.radioButton7 = New System.Windows.Forms.RadioButton()
        Me.radioButton6 = New System.Windows.Forms.RadioButton()
        Me.radioButton5 = New System.Windows.Forms.RadioButton()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.radioButton4 = New System.Windows.Forms.RadioButton()
        Me.radioButton3 = New System.Windows.Forms.RadioButton()
        Me.radioButton2 = New System.Windows.Forms.RadioButton()
        Me.radioButton1 = New System.Windows.Forms.RadioButton()
        Me.label1 = New System.Windows.Forms.Label()
        Me.dbiGauge1 = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.trackTextHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMinorOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMinorWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMinorHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMinorTicks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMajorOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMajorWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMajorHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackMajorTicks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(1201, 598)
        Me.button1.Margin = New System.Windows.Forms.Padding(4)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(99, 29)
        Me.button1.TabIndex = 79
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'trackTextHeight
        '
        Me.trackTextHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackTextHeight.Enabled = False
        Me.trackTextHeight.Location = New System.Drawing.Point(1032, 551)
        Me.trackTextHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.trackTextHeight.Maximum = 150
        Me.trackTextHeight.Minimum = -50
        Me.trackTextHeight.Name = "trackTextHeight"
        Me.trackTextHeight.Size = New System.Drawing.Size(236, 45)
        Me.trackTextHeight.TabIndex = 78
        Me.trackTextHeight.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackTextHeight.Value = 150
        '
        'lblTextHeight
        '
        Me.lblTextHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTextHeight.AutoSize = True
        Me.lblTextHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTextHeight.Location = New System.Drawing.Point(1276, 557)
        Me.lblTextHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTextHeight.Name = "lblTextHeight"
        Me.lblTextHeight.Size = New System.Drawing.Size(28, 13)
        Me.lblTextHeight.TabIndex = 77
        Me.lblTextHeight.Text = "150"
        '
        'label12
        '
        Me.label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(894, 557)
        Me.label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(137, 19)
        Me.label12.TabIndex = 76
        Me.label12.Text = "Gauge Text Height :"
        '
        'chkDisplayText
        '
        Me.chkDisplayText.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkDisplayText.AutoSize = True
        Me.chkDisplayText.Enabled = False
        Me.chkDisplayText.Location = New System.Drawing.Point(468, 551)
        Me.chkDisplayText.Margin = New System.Windows.Forms.Padding(4)
        Me.chkDisplayText.Name = "chkDisplayText"
        Me.chkDisplayText.Size = New System.Drawing.Size(153, 23)
        Me.chkDisplayText.TabIndex = 75
        Me.chkDisplayText.Text = "Display Gauge Text"
        Me.chkDisplayText.UseVisualStyleBackColor = True
        '
        'trackMinorOffset
        '
        Me.trackMinorOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMinorOffset.Enabled = False
        Me.trackMinorOffset.Location = New System.Drawing.Point(1032, 510)
        Me.trackMinorOffset.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMinorOffset.Maximum = 50
        Me.trackMinorOffset.Minimum = -100
        Me.trackMinorOffset.Name = "trackMinorOffset"
        Me.trackMinorOffset.Size = New System.Drawing.Size(237, 45)
        Me.trackMinorOffset.TabIndex = 74
        Me.trackMinorOffset.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lblMinorOffset
        '
        Me.lblMinorOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMinorOffset.AutoSize = True
        Me.lblMinorOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinorOffset.Location = New System.Drawing.Point(1277, 510)
        Me.lblMinorOffset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinorOffset.Name = "lblMinorOffset"
        Me.lblMinorOffset.Size = New System.Drawing.Size(14, 13)
        Me.lblMinorOffset.TabIndex = 73
        Me.lblMinorOffset.Text = "0"
        '
        'label13
        '
        Me.label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(894, 510)
        Me.label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(129, 19)
        Me.label13.TabIndex = 72
        Me.label13.Text = "Minor Tick Offset :"
        '
        'lblMinorWidth
        '
        Me.lblMinorWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMinorWidth.AutoSize = True
        Me.lblMinorWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinorWidth.Location = New System.Drawing.Point(841, 510)
        Me.lblMinorWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinorWidth.Name = "lblMinorWidth"
        Me.lblMinorWidth.Size = New System.Drawing.Size(14, 13)
        Me.lblMinorWidth.TabIndex = 71
        Me.lblMinorWidth.Text = "1"
        '
        'trackMinorWidth
        '
        Me.trackMinorWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMinorWidth.Enabled = False
        Me.trackMinorWidth.Location = New System.Drawing.Point(599, 510)
        Me.trackMinorWidth.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMinorWidth.Maximum = 5
        Me.trackMinorWidth.Minimum = 1
        Me.trackMinorWidth.Name = "trackMinorWidth"
        Me.trackMinorWidth.Size = New System.Drawing.Size(235, 45)
        Me.trackMinorWidth.TabIndex = 70
        Me.trackMinorWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackMinorWidth.Value = 1
        '
        'label8
        '
        Me.label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(464, 510)
        Me.label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(128, 19)
        Me.label8.TabIndex = 69
        Me.label8.Text = "Minor Tick Width :"
        '
        'trackMinorHeight
        '
        Me.trackMinorHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMinorHeight.Enabled = False
        Me.trackMinorHeight.Location = New System.Drawing.Point(1032, 463)
        Me.trackMinorHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMinorHeight.Maximum = 15
        Me.trackMinorHeight.Minimum = 1
        Me.trackMinorHeight.Name = "trackMinorHeight"
        Me.trackMinorHeight.Size = New System.Drawing.Size(236, 45)
        Me.trackMinorHeight.TabIndex = 68
        Me.trackMinorHeight.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackMinorHeight.Value = 5
        '
        'lblMinorHeight
        '
        Me.lblMinorHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMinorHeight.AutoSize = True
        Me.lblMinorHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinorHeight.Location = New System.Drawing.Point(1276, 466)
        Me.lblMinorHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinorHeight.Name = "lblMinorHeight"
        Me.lblMinorHeight.Size = New System.Drawing.Size(14, 13)
        Me.lblMinorHeight.TabIndex = 67
        Me.lblMinorHeight.Text = "5"
        '
        'label10
        '
        Me.label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(894, 466)
        Me.label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(132, 19)
        Me.label10.TabIndex = 66
        Me.label10.Text = "Minor Tick Height :"
        '
        'lblMinorTicks
        '
        Me.lblMinorTicks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMinorTicks.AutoSize = True
        Me.lblMinorTicks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinorTicks.Location = New System.Drawing.Point(841, 463)
        Me.lblMinorTicks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinorTicks.Name = "lblMinorTicks"
        Me.lblMinorTicks.Size = New System.Drawing.Size(14, 13)
        Me.lblMinorTicks.TabIndex = 65
        Me.lblMinorTicks.Text = "0"
        '
        'trackMinorTicks
        '
        Me.trackMinorTicks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMinorTicks.Enabled = False
        Me.trackMinorTicks.Location = New System.Drawing.Point(597, 463)
        Me.trackMinorTicks.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMinorTicks.Maximum = 6
        Me.trackMinorTicks.Name = "trackMinorTicks"
        Me.trackMinorTicks.Size = New System.Drawing.Size(236, 45)
        Me.trackMinorTicks.TabIndex = 64
        Me.trackMinorTicks.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'label6
        '
        Me.label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(465, 463)
        Me.label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(129, 19)
        Me.label6.TabIndex = 63
        Me.label6.Text = "Minor Tick Marks :"
        '
        'trackMajorOffset
        '
        Me.trackMajorOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMajorOffset.Location = New System.Drawing.Point(1032, 416)
        Me.trackMajorOffset.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMajorOffset.Maximum = 50
        Me.trackMajorOffset.Minimum = -100
        Me.trackMajorOffset.Name = "trackMajorOffset"
        Me.trackMajorOffset.Size = New System.Drawing.Size(236, 45)
        Me.trackMajorOffset.TabIndex = 62
        Me.trackMajorOffset.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lblMajorOffset
        '
        Me.lblMajorOffset.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMajorOffset.AutoSize = True
        Me.lblMajorOffset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajorOffset.Location = New System.Drawing.Point(1276, 416)
        Me.lblMajorOffset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMajorOffset.Name = "lblMajorOffset"
        Me.lblMajorOffset.Size = New System.Drawing.Size(14, 13)
        Me.lblMajorOffset.TabIndex = 61
        Me.lblMajorOffset.Text = "0"
        '
        'label11
        '
        Me.label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(894, 416)
        Me.label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(129, 19)
        Me.label11.TabIndex = 60
        Me.label11.Text = "Major Tick Offset :"
        '
        'lblMajorWidth
        '
        Me.lblMajorWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMajorWidth.AutoSize = True
        Me.lblMajorWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajorWidth.Location = New System.Drawing.Point(841, 416)
        Me.lblMajorWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMajorWidth.Name = "lblMajorWidth"
        Me.lblMajorWidth.Size = New System.Drawing.Size(14, 13)
        Me.lblMajorWidth.TabIndex = 59
        Me.lblMajorWidth.Text = "1"
        '
        'trackMajorWidth
        '
        Me.trackMajorWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMajorWidth.Location = New System.Drawing.Point(599, 416)
        Me.trackMajorWidth.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMajorWidth.Maximum = 5
        Me.trackMajorWidth.Minimum = 1
        Me.trackMajorWidth.Name = "trackMajorWidth"
        Me.trackMajorWidth.Size = New System.Drawing.Size(235, 45)
        Me.trackMajorWidth.TabIndex = 58
        Me.trackMajorWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackMajorWidth.Value = 1
        '
        'label9
        '
        Me.label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(465, 416)
        Me.label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(128, 19)
        Me.label9.TabIndex = 57
        Me.label9.Text = "Major Tick Width :"
        '
        'lblMajorHeight
        '
        Me.lblMajorHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMajorHeight.AutoSize = True
        Me.lblMajorHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajorHeight.Location = New System.Drawing.Point(1276, 370)
        Me.lblMajorHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMajorHeight.Name = "lblMajorHeight"
        Me.lblMajorHeight.Size = New System.Drawing.Size(21, 13)
        Me.lblMajorHeight.TabIndex = 56
        Me.lblMajorHeight.Text = "10"
        '
        'trackMajorHeight
        '
        Me.trackMajorHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMajorHeight.Location = New System.Drawing.Point(1032, 370)
        Me.trackMajorHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMajorHeight.Maximum = 15
        Me.trackMajorHeight.Minimum = 1
        Me.trackMajorHeight.Name = "trackMajorHeight"
        Me.trackMajorHeight.Size = New System.Drawing.Size(236, 45)
        Me.trackMajorHeight.TabIndex = 55
        Me.trackMajorHeight.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackMajorHeight.Value = 10
        '
        'label7
        '
        Me.label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(894, 370)
        Me.label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(132, 19)
        Me.label7.TabIndex = 54
        Me.label7.Text = "Major Tick Height :"
        '
        'lblMajorTicks
        '
        Me.lblMajorTicks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMajorTicks.AutoSize = True
        Me.lblMajorTicks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMajorTicks.Location = New System.Drawing.Point(841, 370)
        Me.lblMajorTicks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMajorTicks.Name = "lblMajorTicks"
        Me.lblMajorTicks.Size = New System.Drawing.Size(14, 13)
        Me.lblMajorTicks.TabIndex = 53
        Me.lblMajorTicks.Text = "0"
        '
        'trackMajorTicks
        '
        Me.trackMajorTicks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackMajorTicks.Location = New System.Drawing.Point(597, 370)
        Me.trackMajorTicks.Margin = New System.Windows.Forms.Padding(4)
        Me.trackMajorTicks.Maximum = 9
        Me.trackMajorTicks.Name = "trackMajorTicks"
        Me.trackMajorTicks.Size = New System.Drawing.Size(236, 45)
        Me.trackMajorTicks.TabIndex = 52
        Me.trackMajorTicks.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'label5
        '
        Me.label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(464, 370)
        Me.label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(129, 19)
        Me.label5.TabIndex = 51
        Me.label5.Text = "Major Tick Marks :"
        '
        'lblWidth
        '
        Me.lblWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblWidth.AutoSize = True
        Me.lblWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.Location = New System.Drawing.Point(1276, 320)
        Me.lblWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(14, 13)
        Me.lblWidth.TabIndex = 50
        Me.lblWidth.Text = "5"
        '
        'trackWidth
        '
        Me.trackWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackWidth.Location = New System.Drawing.Point(1032, 320)
        Me.trackWidth.Margin = New System.Windows.Forms.Padding(4)
        Me.trackWidth.Minimum = 1
        Me.trackWidth.Name = "trackWidth"
        Me.trackWidth.Size = New System.Drawing.Size(236, 45)
        Me.trackWidth.TabIndex = 49
        Me.trackWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackWidth.Value = 5
        '
        'label4
        '
        Me.label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(894, 321)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(102, 19)
        Me.label4.TabIndex = 48
        Me.label4.Text = "Gauge Width :"
        '
        'lblHeight
        '
        Me.lblHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblHeight.AutoSize = True
        Me.lblHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(841, 321)
        Me.lblHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(28, 13)
        Me.lblHeight.TabIndex = 47
        Me.lblHeight.Text = "100"
        '
        'trackHeight
        '
        Me.trackHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackHeight.Location = New System.Drawing.Point(597, 320)
        Me.trackHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.trackHeight.Maximum = 150
        Me.trackHeight.Name = "trackHeight"
        Me.trackHeight.Size = New System.Drawing.Size(236, 45)
        Me.trackHeight.TabIndex = 46
        Me.trackHeight.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackHeight.Value = 100
        '
        'label3
        '
        Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(464, 321)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(106, 19)
        Me.label3.TabIndex = 45
        Me.label3.Text = "Gauge Height :"
        '
        'label2
        '
        Me.label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(729, 106)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(481, 71)
        Me.label2.TabIndex = 44
        Me.label2.Text = resources.GetString("label2.Text")
        '
        'groupBox2
        '
        Me.groupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.groupBox2.Controls.Add(Me.radioButton8)
        Me.groupBox2.Controls.Add(Me.radioButton7)
        Me.groupBox2.Controls.Add(Me.radioButton6)
        Me.groupBox2.Controls.Add(Me.radioButton5)
        Me.groupBox2.Location = New System.Drawing.Point(599, 106)
        Me.groupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.groupBox2.Size = New System.Drawing.Size(97, 181)
        Me.groupBox2.TabIndex = 43
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Angle End"
        '
        'radioButton8
        '
        Me.radioButton8.AutoSize = True
        Me.radioButton8.Location = New System.Drawing.Point(23, 129)
        Me.radioButton8.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton8.Name = "radioButton8"
        Me.radioButton8.Size = New System.Drawing.Size(51, 23)
        Me.radioButton8.TabIndex = 3
        Me.radioButton8.Text = "270"
        Me.radioButton8.UseVisualStyleBackColor = True
        '
        'radioButton7
        '
        Me.radioButton7.AutoSize = True
        Me.radioButton7.Location = New System.Drawing.Point(23, 95)
        Me.radioButton7.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton7.Name = "radioButton7"
        Me.radioButton7.Size = New System.Drawing.Size(51, 23)
        Me.radioButton7.TabIndex = 2
        Me.radioButton7.Text = "180"
        Me.radioButton7.UseVisualStyleBackColor = True
        '
        'radioButton6
        '
        Me.radioButton6.AutoSize = True
        Me.radioButton6.Checked = True
        Me.radioButton6.Location = New System.Drawing.Point(23, 61)
        Me.radioButton6.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton6.Name = "radioButton6"
        Me.radioButton6.Size = New System.Drawing.Size(43, 23)
        Me.radioButton6.TabIndex = 1
        Me.radioButton6.TabStop = True
        Me.radioButton6.Text = "90"
        Me.radioButton6.UseVisualStyleBackColor = True
        '
        'radioButton5
        '
        Me.radioButton5.AutoSize = True
        Me.radioButton5.Location = New System.Drawing.Point(23, 28)
        Me.radioButton5.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton5.Name = "radioButton5"
        Me.radioButton5.Size = New System.Drawing.Size(35, 23)
        Me.radioButton5.TabIndex = 0
        Me.radioButton5.Text = "0"
        Me.radioButton5.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.groupBox1.Controls.Add(Me.radioButton4)
        Me.groupBox1.Controls.Add(Me.radioButton3)
        Me.groupBox1.Controls.Add(Me.radioButton2)
        Me.groupBox1.Controls.Add(Me.radioButton1)
        Me.groupBox1.Location = New System.Drawing.Point(468, 106)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Size = New System.Drawing.Size(97, 181)
        Me.groupBox1.TabIndex = 42
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Angle Start"
        '
        'radioButton4
        '
        Me.radioButton4.AutoSize = True
        Me.radioButton4.Location = New System.Drawing.Point(25, 129)
        Me.radioButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton4.Name = "radioButton4"
        Me.radioButton4.Size = New System.Drawing.Size(51, 23)
        Me.radioButton4.TabIndex = 3
        Me.radioButton4.Text = "270"
        Me.radioButton4.UseVisualStyleBackColor = True
        '
        'radioButton3
        '
        Me.radioButton3.AutoSize = True
        Me.radioButton3.Location = New System.Drawing.Point(25, 95)
        Me.radioButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton3.Name = "radioButton3"
        Me.radioButton3.Size = New System.Drawing.Size(51, 23)
        Me.radioButton3.TabIndex = 2
        Me.radioButton3.Text = "180"
        Me.radioButton3.UseVisualStyleBackColor = True
        '
        'radioButton2
        '
        Me.radioButton2.AutoSize = True
        Me.radioButton2.Checked = True
        Me.radioButton2.Location = New System.Drawing.Point(25, 61)
        Me.radioButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton2.Name = "radioButton2"
        Me.radioButton2.Size = New System.Drawing.Size(43, 23)
        Me.radioButton2.TabIndex = 1
        Me.radioButton2.TabStop = True
        Me.radioButton2.Text = "90"
        Me.radioButton2.UseVisualStyleBackColor = True
        '
        'radioButton1
        '
        Me.radioButton1.AutoSize = True
        Me.radioButton1.Location = New System.Drawing.Point(25, 28)
        Me.radioButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Size = New System.Drawing.Size(35, 23)
        Me.radioButton1.TabIndex = 0
        Me.radioButton1.Text = "0"
        Me.radioButton1.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(320, 9)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(977, 69)
        Me.label1.TabIndex = 41
        Me.label1.Text = resources.GetString("label1.Text")
        '
        'dbiGauge1
        '
        Me.dbiGauge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiGauge1.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.ExtensionColor = System.Drawing.Color.Empty
        Me.dbiGauge1.GaugeColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Location = New System.Drawing.Point(13, 106)
        Me.dbiGauge1.Margin = New System.Windows.Forms.Padding(4)
        Me.dbiGauge1.MaskColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Name = "dbiGauge1"
        Me.dbiGauge1.NeedleBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.PinBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Size = New System.Drawing.Size(428, 469)
        Me.dbiGauge1.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(130, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(179, 49)
        Me.Label20.TabIndex = 84
        Me.Label20.Text = "dbiGauge"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(13, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(1080, 598)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(99, 29)
        Me.ButtonFeatures.TabIndex = 100
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1313, 640)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.trackTextHeight)
        Me.Controls.Add(Me.lblTextHeight)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.chkDisplayText)
        Me.Controls.Add(Me.trackMinorOffset)
        Me.Controls.Add(Me.lblMinorOffset)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.lblMinorWidth)
        Me.Controls.Add(Me.trackMinorWidth)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.trackMinorHeight)
        Me.Controls.Add(Me.lblMinorHeight)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.lblMinorTicks)
        Me.Controls.Add(Me.trackMinorTicks)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.trackMajorOffset)
        Me.Controls.Add(Me.lblMajorOffset)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.lblMajorWidth)
        Me.Controls.Add(Me.trackMajorWidth)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.lblMajorHeight)
        Me.Controls.Add(Me.trackMajorHeight)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.lblMajorTicks)
        Me.Controls.Add(Me.trackMajorTicks)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.lblWidth)
        Me.Controls.Add(Me.trackWidth)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.trackHeight)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.dbiGauge1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1329, 679)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiGauge Gauge Options Demo"
        CType(Me.trackTextHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMinorOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMinorWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMinorHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMinorTicks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMajorOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMajorWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMajorHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackMajorTicks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents trackTextHeight As System.Windows.Forms.TrackBar
    Private WithEvents lblTextHeight As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents chkDisplayText As System.Windows.Forms.CheckBox
    Private WithEvents trackMinorOffset As System.Windows.Forms.TrackBar
    Private WithEvents lblMinorOffset As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents lblMinorWidth As System.Windows.Forms.Label
    Private WithEvents trackMinorWidth As System.Windows.Forms.TrackBar
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents trackMinorHeight As System.Windows.Forms.TrackBar
    Private WithEvents lblMinorHeight As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents lblMinorTicks As System.Windows.Forms.Label
    Private WithEvents trackMinorTicks As System.Windows.Forms.TrackBar
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents trackMajorOffset As System.Windows.Forms.TrackBar
    Private WithEvents lblMajorOffset As System.Windows.Forms.Label
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents lblMajorWidth As System.Windows.Forms.Label
    Private WithEvents trackMajorWidth As System.Windows.Forms.TrackBar
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents lblMajorHeight As System.Windows.Forms.Label
    Private WithEvents trackMajorHeight As System.Windows.Forms.TrackBar
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents lblMajorTicks As System.Windows.Forms.Label
    Private WithEvents trackMajorTicks As System.Windows.Forms.TrackBar
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents lblWidth As System.Windows.Forms.Label
    Private WithEvents trackWidth As System.Windows.Forms.TrackBar
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents lblHeight As System.Windows.Forms.Label
    Private WithEvents trackHeight As System.Windows.Forms.TrackBar
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents radioButton8 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton7 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton6 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton5 As System.Windows.Forms.RadioButton
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents radioButton4 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton3 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Private WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents dbiGauge1 As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
