Imports Dbi.WinControl.Meter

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
    Me.label2 = New System.Windows.Forms.Label()
    Me.trackBar1 = New System.Windows.Forms.TrackBar()
    Me.dbiMeter3 = New Dbi.WinControl.Meter.dbiMeter()
    Me.dbiMeter2 = New Dbi.WinControl.Meter.dbiMeter()
    Me.dbiMeter1 = New Dbi.WinControl.Meter.dbiMeter()
    Me.label1 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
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
    Me.button1.Location = New System.Drawing.Point(721, 398)
    Me.button1.Name = "button1"
    Me.button1.Size = New System.Drawing.Size(107, 32)
    Me.button1.TabIndex = 13
    Me.button1.Text = "Close"
    Me.button1.UseVisualStyleBackColor = True
    '
    'label2
    '
    Me.label2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.label2.AutoSize = True
    Me.label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label2.Location = New System.Drawing.Point(288, 347)
    Me.label2.Name = "label2"
    Me.label2.Size = New System.Drawing.Size(262, 19)
    Me.label2.TabIndex = 12
    Me.label2.Text = "Move track bar to change circle meters"
    '
    'trackBar1
    '
    Me.trackBar1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.trackBar1.Location = New System.Drawing.Point(236, 321)
    Me.trackBar1.Maximum = 100
    Me.trackBar1.Name = "trackBar1"
    Me.trackBar1.Size = New System.Drawing.Size(361, 45)
    Me.trackBar1.TabIndex = 11
    Me.trackBar1.TickStyle = System.Windows.Forms.TickStyle.None
    Me.trackBar1.Value = 50
    '
    'dbiMeter3
    '
    Me.dbiMeter3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.dbiMeter3.BackColorFrom = System.Drawing.Color.Empty
    Me.dbiMeter3.BorderType = Dbi.enumBorderType.ThreeDe
    Me.dbiMeter3.CenterBackColor = System.Drawing.Color.Empty
    Me.dbiMeter3.CenterBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter3.CircleBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter3.DisplayStyle = Dbi.WinControl.Meter.enumDisplayStyle.Percent
    Me.dbiMeter3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dbiMeter3.Location = New System.Drawing.Point(536, 143)
    Me.dbiMeter3.MaskColor = System.Drawing.Color.Empty
    Me.dbiMeter3.Name = "dbiMeter3"
    Me.dbiMeter3.PathBackColor = System.Drawing.Color.Empty
    Me.dbiMeter3.PathBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter3.Size = New System.Drawing.Size(137, 137)
    Me.dbiMeter3.TabIndex = 10
    Me.dbiMeter3.Text = "dbiMeter3"
    Me.dbiMeter3.Value = 50
    '
    'dbiMeter2
    '
    Me.dbiMeter2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.dbiMeter2.BackColorFrom = System.Drawing.Color.Empty
    Me.dbiMeter2.BorderType = Dbi.enumBorderType.ThreeDe
    Me.dbiMeter2.CenterBackColor = System.Drawing.Color.Empty
    Me.dbiMeter2.CenterBackImage = My.Resources.Resources.Building1
    Me.dbiMeter2.CenterBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter2.CircleBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter2.DisplayStyle = Dbi.WinControl.Meter.enumDisplayStyle.Percent
    Me.dbiMeter2.Location = New System.Drawing.Point(353, 143)
    Me.dbiMeter2.MaskColor = System.Drawing.Color.Empty
    Me.dbiMeter2.Name = "dbiMeter2"
    Me.dbiMeter2.PathBackColor = System.Drawing.Color.Empty
    Me.dbiMeter2.PathBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter2.Size = New System.Drawing.Size(137, 137)
    Me.dbiMeter2.TabIndex = 9
    Me.dbiMeter2.Text = "dbiMeter2"
    Me.dbiMeter2.Value = 50
    '
    'dbiMeter1
    '
    Me.dbiMeter1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.dbiMeter1.BackColorFrom = System.Drawing.Color.Empty
    Me.dbiMeter1.BorderType = Dbi.enumBorderType.ThreeDe
    Me.dbiMeter1.CenterBackColor = System.Drawing.Color.Empty
    Me.dbiMeter1.CenterBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter1.CircleBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter1.DisplayStyle = Dbi.WinControl.Meter.enumDisplayStyle.Percent
    Me.dbiMeter1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.dbiMeter1.Location = New System.Drawing.Point(161, 143)
    Me.dbiMeter1.MaskColor = System.Drawing.Color.Empty
    Me.dbiMeter1.Name = "dbiMeter1"
    Me.dbiMeter1.PathBackColor = System.Drawing.Color.Empty
    Me.dbiMeter1.PathBorderColor = System.Drawing.Color.Empty
    Me.dbiMeter1.Size = New System.Drawing.Size(137, 137)
    Me.dbiMeter1.TabIndex = 8
    Me.dbiMeter1.Text = "dbiMeter1"
    Me.dbiMeter1.Value = 50
    '
    'label1
    '
    Me.label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.label1.ForeColor = System.Drawing.Color.Navy
    Me.label1.Location = New System.Drawing.Point(318, 11)
    Me.label1.Name = "label1"
    Me.label1.Size = New System.Drawing.Size(518, 98)
    Me.label1.TabIndex = 7
    Me.label1.Text = resources.GetString("label1.Text")
    '
    'Label20
    '
    Me.Label20.AutoSize = True
    Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
    Me.Label20.Location = New System.Drawing.Point(129, 36)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(177, 49)
    Me.Label20.TabIndex = 92
    Me.Label20.Text = "dbiMeter"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
    Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 91
    Me.PictureBox1.TabStop = False
    '
    'ButtonFeatures
    '
    Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.ButtonFeatures.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ButtonFeatures.Location = New System.Drawing.Point(608, 398)
    Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.ButtonFeatures.Name = "ButtonFeatures"
    Me.ButtonFeatures.Size = New System.Drawing.Size(107, 32)
    Me.ButtonFeatures.TabIndex = 93
    Me.ButtonFeatures.Text = "Features"
    Me.ButtonFeatures.UseVisualStyleBackColor = True
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(840, 442)
    Me.Controls.Add(Me.ButtonFeatures)
    Me.Controls.Add(Me.Label20)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.button1)
    Me.Controls.Add(Me.label2)
    Me.Controls.Add(Me.trackBar1)
    Me.Controls.Add(Me.dbiMeter3)
    Me.Controls.Add(Me.dbiMeter2)
    Me.Controls.Add(Me.dbiMeter1)
    Me.Controls.Add(Me.label1)
    Me.MinimumSize = New System.Drawing.Size(856, 481)
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "dbiMeter Circular Meter Demo"
    CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Private WithEvents button1 As System.Windows.Forms.Button
  Private WithEvents label2 As System.Windows.Forms.Label
  Private WithEvents trackBar1 As System.Windows.Forms.TrackBar
  Private WithEvents dbiMeter3 As dbiMeter
  Private WithEvents dbiMeter2 As dbiMeter
  Private WithEvents dbiMeter1 As dbiMeter
  Private WithEvents label1 As System.Windows.Forms.Label
  Friend WithEvents Label20 As System.Windows.Forms.Label
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
