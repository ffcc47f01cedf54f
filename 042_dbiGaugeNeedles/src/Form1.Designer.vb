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
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.button1 = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.trackAngle = New System.Windows.Forms.TrackBar()
        Me.lblExtend = New System.Windows.Forms.Label()
        Me.trackExtend = New System.Windows.Forms.TrackBar()
        Me.Needle = New System.Windows.Forms.Label()
        Me.lblWidth = New System.Windows.Forms.Label()
        Me.trackWidth = New System.Windows.Forms.TrackBar()
        Me.label4 = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.trackHeight = New System.Windows.Forms.TrackBar()
        Me.label2 = New System.Windows.Forms.Label()
        Me.chkBorder = New System.Windows.Forms.CheckBox()
        Me.chkPin = New System.Windows.Forms.CheckBox()
        Me.chkMarker = New System.Windows.Forms.CheckBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.optMarker = New System.Windows.Forms.RadioButton()
        Me.optRadial = New System.Windows.Forms.RadioButton()
        Me.optArrow3 = New System.Windows.Forms.RadioButton()
        Me.optArrow2 = New System.Windows.Forms.RadioButton()
        Me.optArrow1 = New System.Windows.Forms.RadioButton()
        Me.optLine = New System.Windows.Forms.RadioButton()
        Me.label1 = New System.Windows.Forms.Label()
        Me.dbiGauge1 = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackExtend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pictureBox1
        '
        Me.pictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pictureBox1.Image = Global.dbiGaugeNeedles.My.Resources.Resources.ExplBtn2
        Me.pictureBox1.Location = New System.Drawing.Point(417, 495)
        Me.pictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(18, 17)
        Me.pictureBox1.TabIndex = 37
        Me.pictureBox1.TabStop = False
        Me.pictureBox1.Visible = False
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(1076, 498)
        Me.button1.Margin = New System.Windows.Forms.Padding(4)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(99, 29)
        Me.button1.TabIndex = 36
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(413, 471)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(113, 19)
        Me.label3.TabIndex = 35
        Me.label3.Text = "<- Needle Angle"
        '
        'trackAngle
        '
        Me.trackAngle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackAngle.AutoSize = False
        Me.trackAngle.Location = New System.Drawing.Point(341, 122)
        Me.trackAngle.Margin = New System.Windows.Forms.Padding(4)
        Me.trackAngle.Maximum = 100
        Me.trackAngle.Name = "trackAngle"
        Me.trackAngle.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackAngle.Size = New System.Drawing.Size(35, 380)
        Me.trackAngle.TabIndex = 34
        Me.trackAngle.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lblExtend
        '
        Me.lblExtend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblExtend.AutoSize = True
        Me.lblExtend.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtend.Location = New System.Drawing.Point(1113, 288)
        Me.lblExtend.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblExtend.Name = "lblExtend"
        Me.lblExtend.Size = New System.Drawing.Size(17, 19)
        Me.lblExtend.TabIndex = 33
        Me.lblExtend.Text = "0"
        '
        'trackExtend
        '
        Me.trackExtend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackExtend.Location = New System.Drawing.Point(748, 288)
        Me.trackExtend.Margin = New System.Windows.Forms.Padding(4)
        Me.trackExtend.Maximum = 100
        Me.trackExtend.Minimum = -50
        Me.trackExtend.Name = "trackExtend"
        Me.trackExtend.Size = New System.Drawing.Size(348, 45)
        Me.trackExtend.TabIndex = 32
        Me.trackExtend.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Needle
        '
        Me.Needle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Needle.AutoSize = True
        Me.Needle.Location = New System.Drawing.Point(612, 288)
        Me.Needle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Needle.Name = "Needle"
        Me.Needle.Size = New System.Drawing.Size(130, 19)
        Me.Needle.TabIndex = 31
        Me.Needle.Text = "Needle Extension :"
        '
        'lblWidth
        '
        Me.lblWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblWidth.AutoSize = True
        Me.lblWidth.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidth.Location = New System.Drawing.Point(1111, 223)
        Me.lblWidth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(17, 19)
        Me.lblWidth.TabIndex = 30
        Me.lblWidth.Text = "1"
        '
        'trackWidth
        '
        Me.trackWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackWidth.Location = New System.Drawing.Point(741, 223)
        Me.trackWidth.Margin = New System.Windows.Forms.Padding(4)
        Me.trackWidth.Maximum = 20
        Me.trackWidth.Minimum = 1
        Me.trackWidth.Name = "trackWidth"
        Me.trackWidth.Size = New System.Drawing.Size(355, 45)
        Me.trackWidth.TabIndex = 29
        Me.trackWidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackWidth.Value = 1
        '
        'label4
        '
        Me.label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(612, 223)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(106, 19)
        Me.label4.TabIndex = 28
        Me.label4.Text = "Needle Width :"
        '
        'lblHeight
        '
        Me.lblHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblHeight.AutoSize = True
        Me.lblHeight.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeight.Location = New System.Drawing.Point(1113, 154)
        Me.lblHeight.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(25, 19)
        Me.lblHeight.TabIndex = 27
        Me.lblHeight.Text = "50"
        '
        'trackHeight
        '
        Me.trackHeight.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackHeight.Location = New System.Drawing.Point(741, 154)
        Me.trackHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.trackHeight.Maximum = 100
        Me.trackHeight.Name = "trackHeight"
        Me.trackHeight.Size = New System.Drawing.Size(355, 45)
        Me.trackHeight.TabIndex = 26
        Me.trackHeight.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trackHeight.Value = 50
        '
        'label2
        '
        Me.label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(612, 154)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(110, 19)
        Me.label2.TabIndex = 25
        Me.label2.Text = "Needle Height :"
        '
        'chkBorder
        '
        Me.chkBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBorder.AutoSize = True
        Me.chkBorder.Enabled = False
        Me.chkBorder.Location = New System.Drawing.Point(985, 363)
        Me.chkBorder.Margin = New System.Windows.Forms.Padding(4)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(121, 23)
        Me.chkBorder.TabIndex = 24
        Me.chkBorder.Text = "Needle Border"
        Me.chkBorder.UseVisualStyleBackColor = True
        '
        'chkPin
        '
        Me.chkPin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkPin.AutoSize = True
        Me.chkPin.Location = New System.Drawing.Point(816, 363)
        Me.chkPin.Margin = New System.Windows.Forms.Padding(4)
        Me.chkPin.Name = "chkPin"
        Me.chkPin.Size = New System.Drawing.Size(100, 23)
        Me.chkPin.TabIndex = 23
        Me.chkPin.Text = "Display Pin"
        Me.chkPin.UseVisualStyleBackColor = True
        '
        'chkMarker
        '
        Me.chkMarker.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMarker.AutoSize = True
        Me.chkMarker.Enabled = False
        Me.chkMarker.Location = New System.Drawing.Point(613, 363)
        Me.chkMarker.Margin = New System.Windows.Forms.Padding(4)
        Me.chkMarker.Name = "chkMarker"
        Me.chkMarker.Size = New System.Drawing.Size(146, 23)
        Me.chkMarker.TabIndex = 22
        Me.chkMarker.Text = "Use Marker Image"
        Me.chkMarker.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.groupBox1.Controls.Add(Me.optMarker)
        Me.groupBox1.Controls.Add(Me.optRadial)
        Me.groupBox1.Controls.Add(Me.optArrow3)
        Me.groupBox1.Controls.Add(Me.optArrow2)
        Me.groupBox1.Controls.Add(Me.optArrow1)
        Me.groupBox1.Controls.Add(Me.optLine)
        Me.groupBox1.Location = New System.Drawing.Point(385, 138)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.groupBox1.Size = New System.Drawing.Size(197, 266)
        Me.groupBox1.TabIndex = 21
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Needle Type"
        '
        'optMarker
        '
        Me.optMarker.AutoSize = True
        Me.optMarker.Location = New System.Drawing.Point(32, 209)
        Me.optMarker.Margin = New System.Windows.Forms.Padding(4)
        Me.optMarker.Name = "optMarker"
        Me.optMarker.Size = New System.Drawing.Size(72, 23)
        Me.optMarker.TabIndex = 5
        Me.optMarker.TabStop = True
        Me.optMarker.Text = "Marker"
        Me.optMarker.UseVisualStyleBackColor = True
        '
        'optRadial
        '
        Me.optRadial.AutoSize = True
        Me.optRadial.Location = New System.Drawing.Point(32, 175)
        Me.optRadial.Margin = New System.Windows.Forms.Padding(4)
        Me.optRadial.Name = "optRadial"
        Me.optRadial.Size = New System.Drawing.Size(68, 23)
        Me.optRadial.TabIndex = 4
        Me.optRadial.TabStop = True
        Me.optRadial.Text = "Radial"
        Me.optRadial.UseVisualStyleBackColor = True
        '
        'optArrow3
        '
        Me.optArrow3.AutoSize = True
        Me.optArrow3.Location = New System.Drawing.Point(32, 142)
        Me.optArrow3.Margin = New System.Windows.Forms.Padding(4)
        Me.optArrow3.Name = "optArrow3"
        Me.optArrow3.Size = New System.Drawing.Size(136, 23)
        Me.optArrow3.TabIndex = 3
        Me.optArrow3.Text = "Arrow 3 (5 point)"
        Me.optArrow3.UseVisualStyleBackColor = True
        '
        'optArrow2
        '
        Me.optArrow2.AutoSize = True
        Me.optArrow2.Location = New System.Drawing.Point(32, 108)
        Me.optArrow2.Margin = New System.Windows.Forms.Padding(4)
        Me.optArrow2.Name = "optArrow2"
        Me.optArrow2.Size = New System.Drawing.Size(136, 23)
        Me.optArrow2.TabIndex = 2
        Me.optArrow2.Text = "Arrow 2 (4 point)"
        Me.optArrow2.UseVisualStyleBackColor = True
        '
        'optArrow1
        '
        Me.optArrow1.AutoSize = True
        Me.optArrow1.Location = New System.Drawing.Point(32, 75)
        Me.optArrow1.Margin = New System.Windows.Forms.Padding(4)
        Me.optArrow1.Name = "optArrow1"
        Me.optArrow1.Size = New System.Drawing.Size(136, 23)
        Me.optArrow1.TabIndex = 1
        Me.optArrow1.Text = "Arrow 1 (3 point)"
        Me.optArrow1.UseVisualStyleBackColor = True
        '
        'optLine
        '
        Me.optLine.AutoSize = True
        Me.optLine.Checked = True
        Me.optLine.Location = New System.Drawing.Point(32, 41)
        Me.optLine.Margin = New System.Windows.Forms.Padding(4)
        Me.optLine.Name = "optLine"
        Me.optLine.Size = New System.Drawing.Size(54, 23)
        Me.optLine.TabIndex = 0
        Me.optLine.TabStop = True
        Me.optLine.Text = "Line"
        Me.optLine.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Navy
        Me.label1.Location = New System.Drawing.Point(351, 11)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(809, 83)
        Me.label1.TabIndex = 20
        Me.label1.Text = resources.GetString("label1.Text")
        '
        'dbiGauge1
        '
        Me.dbiGauge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiGauge1.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.ExtensionColor = System.Drawing.Color.Empty
        Me.dbiGauge1.GaugeColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Location = New System.Drawing.Point(12, 138)
        Me.dbiGauge1.Margin = New System.Windows.Forms.Padding(4)
        Me.dbiGauge1.MaskColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Name = "dbiGauge1"
        Me.dbiGauge1.NeedleBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.PinBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Size = New System.Drawing.Size(321, 352)
        Me.dbiGauge1.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(153, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 39)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = "dbiGauge"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.dbiGaugeNeedles.My.Resources.Resources.SCNetLogo
        Me.PictureBox2.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 99
        Me.PictureBox2.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(955, 498)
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
        Me.ClientSize = New System.Drawing.Size(1188, 540)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.trackAngle)
        Me.Controls.Add(Me.lblExtend)
        Me.Controls.Add(Me.trackExtend)
        Me.Controls.Add(Me.Needle)
        Me.Controls.Add(Me.lblWidth)
        Me.Controls.Add(Me.trackWidth)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.trackHeight)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.chkBorder)
        Me.Controls.Add(Me.chkPin)
        Me.Controls.Add(Me.chkMarker)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.dbiGauge1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1204, 579)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiGauge Control Needle Options Demo"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackExtend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackHeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents trackAngle As System.Windows.Forms.TrackBar
    Private WithEvents lblExtend As System.Windows.Forms.Label
    Private WithEvents trackExtend As System.Windows.Forms.TrackBar
    Private WithEvents Needle As System.Windows.Forms.Label
    Private WithEvents lblWidth As System.Windows.Forms.Label
    Private WithEvents trackWidth As System.Windows.Forms.TrackBar
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents lblHeight As System.Windows.Forms.Label
    Private WithEvents trackHeight As System.Windows.Forms.TrackBar
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents chkBorder As System.Windows.Forms.CheckBox
    Private WithEvents chkPin As System.Windows.Forms.CheckBox
    Private WithEvents chkMarker As System.Windows.Forms.CheckBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents optMarker As System.Windows.Forms.RadioButton
    Private WithEvents optRadial As System.Windows.Forms.RadioButton
    Private WithEvents optArrow3 As System.Windows.Forms.RadioButton
    Private WithEvents optArrow2 As System.Windows.Forms.RadioButton
    Private WithEvents optArrow1 As System.Windows.Forms.RadioButton
    Private WithEvents optLine As System.Windows.Forms.RadioButton
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents dbiGauge1 As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
