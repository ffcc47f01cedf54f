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
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.trackBar1 = New System.Windows.Forms.TrackBar()
        Me.dbiGauge1 = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.Location = New System.Drawing.Point(821, 528)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(99, 29)
        Me.button1.TabIndex = 13
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(432, 315)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(488, 101)
        Me.label4.TabIndex = 12
        Me.label4.Text = resources.GetString("label4.Text")
        '
        'label3
        '
        Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(432, 170)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(488, 138)
        Me.label3.TabIndex = 11
        Me.label3.Text = resources.GetString("label3.Text")
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.Navy
        Me.label2.Location = New System.Drawing.Point(355, 11)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(586, 83)
        Me.label2.TabIndex = 10
        Me.label2.Text = resources.GetString("label2.Text")
        '
        'label1
        '
        Me.label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(102, 526)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(217, 19)
        Me.label1.TabIndex = 9
        Me.label1.Text = "Move track bar to move needles"
        '
        'trackBar1
        '
        Me.trackBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackBar1.Location = New System.Drawing.Point(32, 478)
        Me.trackBar1.Maximum = 360
        Me.trackBar1.Name = "trackBar1"
        Me.trackBar1.Size = New System.Drawing.Size(365, 45)
        Me.trackBar1.TabIndex = 8
        '
        'dbiGauge1
        '
        Me.dbiGauge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiGauge1.BorderType = Dbi.enumBorderType.eBottomRight
        Me.dbiGauge1.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.ExtensionColor = System.Drawing.Color.Empty
        Me.dbiGauge1.GaugeColor = System.Drawing.Color.Empty
        Me.dbiGauge1.GaugeImage = Global.dbiGaugeCompass.My.Resources.Resources.Gauge_Compass
        Me.dbiGauge1.Location = New System.Drawing.Point(32, 123)
        Me.dbiGauge1.MaskColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Name = "dbiGauge1"
        Me.dbiGauge1.NeedleBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.PinBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.PinPosition = Dbi.WinControl.Gauge.enumPinPosition.ePC
        Me.dbiGauge1.PinSize = New System.Drawing.Size(8, 8)
        Me.dbiGauge1.Size = New System.Drawing.Size(365, 349)
        Me.dbiGauge1.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(153, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 39)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "dbiGauge"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dbiGaugeCompass.My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 95
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(691, 528)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(99, 29)
        Me.ButtonFeatures.TabIndex = 99
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(953, 581)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.trackBar1)
        Me.Controls.Add(Me.dbiGauge1)
        Me.MinimumSize = New System.Drawing.Size(969, 620)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiGauge Compass Demo"
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents trackBar1 As System.Windows.Forms.TrackBar
    Private WithEvents dbiGauge1 As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
