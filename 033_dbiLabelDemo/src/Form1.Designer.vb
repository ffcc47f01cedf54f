<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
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
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Me.trackBar1 = New System.Windows.Forms.TrackBar()
        Me.dbiLabel1 = New Dbi.WinControl.Label.dbiLabel()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.button1 = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.checkBrush = New System.Windows.Forms.CheckBox()
        Me.checkMnemonic = New System.Windows.Forms.CheckBox()
        Me.checkEllipsis = New System.Windows.Forms.CheckBox()
        Me.checkWordWrap = New System.Windows.Forms.CheckBox()
        Me.checkShadow = New System.Windows.Forms.CheckBox()
        Me.checkBorder = New System.Windows.Forms.CheckBox()
        Me.comboAlign = New System.Windows.Forms.ComboBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.dbiLabel2 = New Dbi.WinControl.Label.dbiLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'trackBar1
        '
        Me.trackBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.trackBar1.Location = New System.Drawing.Point(487, 209)
        Me.trackBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.trackBar1.Maximum = 360
        Me.trackBar1.Name = "trackBar1"
        Me.trackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trackBar1.Size = New System.Drawing.Size(45, 319)
        Me.trackBar1.TabIndex = 31
        Me.trackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'dbiLabel1
        '
        Me.dbiLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.dbiLabel1.BorderType = Dbi.enumBorderType.[Single]
        Me.dbiLabel1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiLabel1.ForeColorTo = System.Drawing.Color.Blue
        Me.dbiLabel1.Location = New System.Drawing.Point(23, 209)
        Me.dbiLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.dbiLabel1.MaskColor = System.Drawing.Color.Empty
        Me.dbiLabel1.Name = "dbiLabel1"
        Me.dbiLabel1.Size = New System.Drawing.Size(456, 319)
        Me.dbiLabel1.TabIndex = 29
        Me.dbiLabel1.Text = "dbi&Label Demonstration"
        Me.dbiLabel1.TextBorderColor = System.Drawing.Color.Empty
        '
        'textBox1
        '
        Me.textBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.textBox1.Location = New System.Drawing.Point(115, 540)
        Me.textBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(309, 27)
        Me.textBox1.TabIndex = 28
        Me.textBox1.Text = "dbi&Label Demonstration"
        '
        'label4
        '
        Me.label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(42, 540)
        Me.label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(44, 19)
        Me.label4.TabIndex = 27
        Me.label4.Text = "Text :"
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(821, 592)
        Me.button1.Margin = New System.Windows.Forms.Padding(4)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 29)
        Me.button1.TabIndex = 26
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label3.ForeColor = System.Drawing.Color.Navy
        Me.label3.Location = New System.Drawing.Point(535, 459)
        Me.label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(200, 26)
        Me.label3.TabIndex = 25
        Me.label3.Text = "Move track bar to rotate text"
        '
        'checkBrush
        '
        Me.checkBrush.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkBrush.AutoSize = True
        Me.checkBrush.Location = New System.Drawing.Point(760, 406)
        Me.checkBrush.Margin = New System.Windows.Forms.Padding(4)
        Me.checkBrush.Name = "checkBrush"
        Me.checkBrush.Size = New System.Drawing.Size(125, 23)
        Me.checkBrush.TabIndex = 24
        Me.checkBrush.Text = "Textured Brush"
        Me.checkBrush.UseVisualStyleBackColor = True
        '
        'checkMnemonic
        '
        Me.checkMnemonic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkMnemonic.AutoSize = True
        Me.checkMnemonic.Checked = True
        Me.checkMnemonic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkMnemonic.Location = New System.Drawing.Point(539, 406)
        Me.checkMnemonic.Margin = New System.Windows.Forms.Padding(4)
        Me.checkMnemonic.Name = "checkMnemonic"
        Me.checkMnemonic.Size = New System.Drawing.Size(125, 23)
        Me.checkMnemonic.TabIndex = 23
        Me.checkMnemonic.Text = "Use Mnemonic"
        Me.checkMnemonic.UseVisualStyleBackColor = True
        '
        'checkEllipsis
        '
        Me.checkEllipsis.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkEllipsis.AutoSize = True
        Me.checkEllipsis.Location = New System.Drawing.Point(760, 352)
        Me.checkEllipsis.Margin = New System.Windows.Forms.Padding(4)
        Me.checkEllipsis.Name = "checkEllipsis"
        Me.checkEllipsis.Size = New System.Drawing.Size(109, 23)
        Me.checkEllipsis.TabIndex = 22
        Me.checkEllipsis.Text = "Auto-Ellipsis"
        Me.checkEllipsis.UseVisualStyleBackColor = True
        '
        'checkWordWrap
        '
        Me.checkWordWrap.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkWordWrap.AutoSize = True
        Me.checkWordWrap.Location = New System.Drawing.Point(539, 352)
        Me.checkWordWrap.Margin = New System.Windows.Forms.Padding(4)
        Me.checkWordWrap.Name = "checkWordWrap"
        Me.checkWordWrap.Size = New System.Drawing.Size(101, 23)
        Me.checkWordWrap.TabIndex = 21
        Me.checkWordWrap.Text = "Word Wrap"
        Me.checkWordWrap.UseVisualStyleBackColor = True
        '
        'checkShadow
        '
        Me.checkShadow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkShadow.AutoSize = True
        Me.checkShadow.Location = New System.Drawing.Point(760, 301)
        Me.checkShadow.Margin = New System.Windows.Forms.Padding(4)
        Me.checkShadow.Name = "checkShadow"
        Me.checkShadow.Size = New System.Drawing.Size(109, 23)
        Me.checkShadow.TabIndex = 20
        Me.checkShadow.Text = "Shadow Text"
        Me.checkShadow.UseVisualStyleBackColor = True
        '
        'checkBorder
        '
        Me.checkBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.checkBorder.AutoSize = True
        Me.checkBorder.Location = New System.Drawing.Point(539, 301)
        Me.checkBorder.Margin = New System.Windows.Forms.Padding(4)
        Me.checkBorder.Name = "checkBorder"
        Me.checkBorder.Size = New System.Drawing.Size(102, 23)
        Me.checkBorder.TabIndex = 19
        Me.checkBorder.Text = "Text Border"
        Me.checkBorder.UseVisualStyleBackColor = True
        '
        'comboAlign
        '
        Me.comboAlign.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.comboAlign.FormattingEnabled = True
        Me.comboAlign.Location = New System.Drawing.Point(650, 237)
        Me.comboAlign.Margin = New System.Windows.Forms.Padding(4)
        Me.comboAlign.Name = "comboAlign"
        Me.comboAlign.Size = New System.Drawing.Size(196, 27)
        Me.comboAlign.TabIndex = 18
        '
        'label2
        '
        Me.label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(535, 237)
        Me.label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(81, 19)
        Me.label2.TabIndex = 17
        Me.label2.Text = "Text Align :"
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(319, 11)
        Me.label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(573, 82)
        Me.label1.TabIndex = 16
        Me.label1.Text = "dbiLabel is an enhanced text label control. It supports options such as text alig" & _
    "nment, word wrapping, text angles, textured, gradient, and alpha fills, text bord" & _
    "ers, auto ellipsis, and more."
        '
        'dbiLabel2
        '
        Me.dbiLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dbiLabel2.BackColor = System.Drawing.Color.White
        Me.dbiLabel2.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dbiLabel2.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiLabel2.ForeImage = My.Resources.Resources.Ground
        Me.dbiLabel2.Location = New System.Drawing.Point(23, 97)
        Me.dbiLabel2.Margin = New System.Windows.Forms.Padding(4)
        Me.dbiLabel2.MaskColor = System.Drawing.Color.Empty
        Me.dbiLabel2.Name = "dbiLabel2"
        Me.dbiLabel2.ShadowText = True
        Me.dbiLabel2.Size = New System.Drawing.Size(456, 104)
        Me.dbiLabel2.TabIndex = 30
        Me.dbiLabel2.Text = "dbiLabel Demo"
        Me.dbiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dbiLabel2.TextAngle = 355
        Me.dbiLabel2.TextBorderColor = System.Drawing.Color.DimGray
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 82
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(128, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(162, 49)
        Me.Label20.TabIndex = 83
        Me.Label20.Text = "dbiLabel"
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(724, 592)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 84
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(913, 634)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.trackBar1)
        Me.Controls.Add(Me.dbiLabel2)
        Me.Controls.Add(Me.dbiLabel1)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.checkBrush)
        Me.Controls.Add(Me.checkMnemonic)
        Me.Controls.Add(Me.checkEllipsis)
        Me.Controls.Add(Me.checkWordWrap)
        Me.Controls.Add(Me.checkShadow)
        Me.Controls.Add(Me.checkBorder)
        Me.Controls.Add(Me.comboAlign)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(929, 673)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiLabel Text Label Control Demo"
        CType(Me.trackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents trackBar1 As System.Windows.Forms.TrackBar
    Private WithEvents dbiLabel2 As Dbi.WinControl.Label.dbiLabel
    Private WithEvents dbiLabel1 As Dbi.WinControl.Label.dbiLabel
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents checkBrush As System.Windows.Forms.CheckBox
    Private WithEvents checkMnemonic As System.Windows.Forms.CheckBox
    Private WithEvents checkEllipsis As System.Windows.Forms.CheckBox
    Private WithEvents checkWordWrap As System.Windows.Forms.CheckBox
    Private WithEvents checkShadow As System.Windows.Forms.CheckBox
    Private WithEvents checkBorder As System.Windows.Forms.CheckBox
    Private WithEvents comboAlign As System.Windows.Forms.ComboBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
