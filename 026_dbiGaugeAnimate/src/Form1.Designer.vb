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
        Me.btnDecrease = New System.Windows.Forms.Button()
        Me.btnIncrease = New System.Windows.Forms.Button()
        Me.label5 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.dbiGauge1 = New Dbi.WinControl.Gauge.dbiGauge()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDecrease
        '
        Me.btnDecrease.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDecrease.Enabled = False
        Me.btnDecrease.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDecrease.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecrease.Location = New System.Drawing.Point(194, 519)
        Me.btnDecrease.Name = "btnDecrease"
        Me.btnDecrease.Size = New System.Drawing.Size(144, 30)
        Me.btnDecrease.TabIndex = 17
        Me.btnDecrease.Text = "Decrease Gauge Value"
        Me.btnDecrease.UseVisualStyleBackColor = True
        '
        'btnIncrease
        '
        Me.btnIncrease.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnIncrease.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIncrease.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncrease.Location = New System.Drawing.Point(27, 519)
        Me.btnIncrease.Name = "btnIncrease"
        Me.btnIncrease.Size = New System.Drawing.Size(144, 30)
        Me.btnIncrease.TabIndex = 16
        Me.btnIncrease.Text = "Increase Gauge Value"
        Me.btnIncrease.UseVisualStyleBackColor = True
        '
        'label5
        '
        Me.label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.label5.Location = New System.Drawing.Point(131, 482)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(109, 19)
        Me.label5.TabIndex = 15
        Me.label5.Text = "Start Animation"
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.Location = New System.Drawing.Point(878, 526)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(101, 30)
        Me.button1.TabIndex = 14
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(388, 325)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(593, 89)
        Me.label4.TabIndex = 13
        Me.label4.Text = resources.GetString("label4.Text")
        '
        'label3
        '
        Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(388, 209)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(593, 102)
        Me.label3.TabIndex = 12
        Me.label3.Text = resources.GetString("label3.Text")
        '
        'label2
        '
        Me.label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(388, 131)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(593, 64)
        Me.label2.TabIndex = 11
        Me.label2.Text = resources.GetString("label2.Text")
        '
        'label1
        '
        Me.label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Navy
        Me.label1.Location = New System.Drawing.Point(386, 8)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(593, 86)
        Me.label1.TabIndex = 10
        Me.label1.Text = resources.GetString("label1.Text")
        '
        'dbiGauge1
        '
        Me.dbiGauge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiGauge1.BorderType = Dbi.enumBorderType.FlatFrame
        Me.dbiGauge1.ExtensionBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.ExtensionColor = System.Drawing.Color.Empty
        Me.dbiGauge1.GaugeColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Location = New System.Drawing.Point(14, 106)
        Me.dbiGauge1.MaskColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Name = "dbiGauge1"
        Me.dbiGauge1.NeedleBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.PinBorderColor = System.Drawing.Color.Empty
        Me.dbiGauge1.Size = New System.Drawing.Size(353, 353)
        Me.dbiGauge1.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(153, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(143, 39)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "dbiGauge"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 86
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFeatures.Location = New System.Drawing.Point(761, 526)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(101, 30)
        Me.ButtonFeatures.TabIndex = 87
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(991, 568)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnDecrease)
        Me.Controls.Add(Me.btnIncrease)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.dbiGauge1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MinimumSize = New System.Drawing.Size(1007, 607)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiGauge Control Animation and Miscellaneous Features Demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents btnDecrease As System.Windows.Forms.Button
    Private WithEvents btnIncrease As System.Windows.Forms.Button
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents dbiGauge1 As Dbi.WinControl.Gauge.dbiGauge
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
