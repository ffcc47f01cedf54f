<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucImagesSounds
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucImagesSounds))
        Me.CheckBoxDisabled = New System.Windows.Forms.CheckBox()
        Me.DbiButtonImages = New Dbi.WinControl.Button.dbiButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBoxSelect = New System.Windows.Forms.GroupBox()
        Me.RadioButtonNetwork = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPrint = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHelp = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboPicPosition = New System.Windows.Forms.ComboBox()
        Me.cboTextPosition = New System.Windows.Forms.ComboBox()
        Me.DbiButtonImage = New Dbi.WinControl.Button.dbiButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DbiButton3 = New Dbi.WinControl.Button.dbiButton()
        Me.DbiButton2 = New Dbi.WinControl.Button.dbiButton()
        Me.DbiButton1 = New Dbi.WinControl.Button.dbiButton()
        Me.GroupBoxSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxDisabled
        '
        Me.CheckBoxDisabled.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxDisabled.AutoSize = True
        Me.CheckBoxDisabled.Location = New System.Drawing.Point(326, 84)
        Me.CheckBoxDisabled.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBoxDisabled.Name = "CheckBoxDisabled"
        Me.CheckBoxDisabled.Size = New System.Drawing.Size(81, 22)
        Me.CheckBoxDisabled.TabIndex = 35
        Me.CheckBoxDisabled.Text = "Disabled"
        Me.CheckBoxDisabled.UseVisualStyleBackColor = True
        '
        'DbiButtonImages
        '
        Me.DbiButtonImages.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonImages.BackColor = System.Drawing.Color.White
        Me.DbiButtonImages.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonImages.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonImages.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImages.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonImages.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImages.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonImages.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonImages.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonImages.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Standard
        Me.DbiButtonImages.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonImages.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonImages.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonImages.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImages.Location = New System.Drawing.Point(332, 12)
        Me.DbiButtonImages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonImages.MaskColor = System.Drawing.Color.White
        Me.DbiButtonImages.Name = "DbiButtonImages"
        Me.DbiButtonImages.PicOnly = True
        Me.DbiButtonImages.Picture = CType(resources.GetObject("DbiButtonImages.Picture"), System.Drawing.Image)
        Me.DbiButtonImages.PictureDisable = CType(resources.GetObject("DbiButtonImages.PictureDisable"), System.Drawing.Image)
        Me.DbiButtonImages.PictureDown = CType(resources.GetObject("DbiButtonImages.PictureDown"), System.Drawing.Image)
        Me.DbiButtonImages.PictureOver = CType(resources.GetObject("DbiButtonImages.PictureOver"), System.Drawing.Image)
        Me.DbiButtonImages.Size = New System.Drawing.Size(64, 64)
        Me.DbiButtonImages.SoundClick = ""
        Me.DbiButtonImages.SoundOver = ""
        Me.DbiButtonImages.TabIndex = 34
        Me.DbiButtonImages.Text = "DbiButton4"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.Location = New System.Drawing.Point(16, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(433, 49)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Images and text can be configured in the design surface or programmatically at ru" & _
    "n time."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(13, 112)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(436, 1)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "Label21"
        '
        'GroupBoxSelect
        '
        Me.GroupBoxSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxSelect.Controls.Add(Me.RadioButtonNetwork)
        Me.GroupBoxSelect.Controls.Add(Me.RadioButtonPrint)
        Me.GroupBoxSelect.Controls.Add(Me.RadioButtonHelp)
        Me.GroupBoxSelect.Location = New System.Drawing.Point(333, 173)
        Me.GroupBoxSelect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxSelect.Name = "GroupBoxSelect"
        Me.GroupBoxSelect.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBoxSelect.Size = New System.Drawing.Size(94, 125)
        Me.GroupBoxSelect.TabIndex = 31
        Me.GroupBoxSelect.TabStop = False
        Me.GroupBoxSelect.Text = "Select"
        '
        'RadioButtonNetwork
        '
        Me.RadioButtonNetwork.AutoSize = True
        Me.RadioButtonNetwork.Location = New System.Drawing.Point(8, 88)
        Me.RadioButtonNetwork.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonNetwork.Name = "RadioButtonNetwork"
        Me.RadioButtonNetwork.Size = New System.Drawing.Size(80, 22)
        Me.RadioButtonNetwork.TabIndex = 2
        Me.RadioButtonNetwork.Text = "Network"
        Me.RadioButtonNetwork.UseVisualStyleBackColor = True
        '
        'RadioButtonPrint
        '
        Me.RadioButtonPrint.AutoSize = True
        Me.RadioButtonPrint.Location = New System.Drawing.Point(8, 56)
        Me.RadioButtonPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonPrint.Name = "RadioButtonPrint"
        Me.RadioButtonPrint.Size = New System.Drawing.Size(56, 22)
        Me.RadioButtonPrint.TabIndex = 1
        Me.RadioButtonPrint.Text = "Print"
        Me.RadioButtonPrint.UseVisualStyleBackColor = True
        '
        'RadioButtonHelp
        '
        Me.RadioButtonHelp.AutoSize = True
        Me.RadioButtonHelp.Checked = True
        Me.RadioButtonHelp.Location = New System.Drawing.Point(8, 25)
        Me.RadioButtonHelp.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonHelp.Name = "RadioButtonHelp"
        Me.RadioButtonHelp.Size = New System.Drawing.Size(55, 22)
        Me.RadioButtonHelp.TabIndex = 0
        Me.RadioButtonHelp.TabStop = True
        Me.RadioButtonHelp.Text = "Help"
        Me.RadioButtonHelp.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(62, 318)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 18)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Picture Position"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(62, 359)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 18)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Text Position"
        '
        'cboPicPosition
        '
        Me.cboPicPosition.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboPicPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPicPosition.FormattingEnabled = True
        Me.cboPicPosition.Items.AddRange(New Object() {"BottomCenter", "BottomLeft", "BottomRight", "MiddleCenter", "MiddleLeft", "MiddleRight", "TopCenter", "TopLeft", "TopRight"})
        Me.cboPicPosition.Location = New System.Drawing.Point(173, 314)
        Me.cboPicPosition.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboPicPosition.Name = "cboPicPosition"
        Me.cboPicPosition.Size = New System.Drawing.Size(202, 26)
        Me.cboPicPosition.TabIndex = 28
        Me.cboPicPosition.Text = "TopCenter"
        '
        'cboTextPosition
        '
        Me.cboTextPosition.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboTextPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTextPosition.FormattingEnabled = True
        Me.cboTextPosition.Items.AddRange(New Object() {"BottomCenter", "BottomLeft", "BottomRight", "MiddleCenter", "MiddleLeft", "MiddleRight", "TopCenter", "TopLeft", "TopRight"})
        Me.cboTextPosition.Location = New System.Drawing.Point(173, 353)
        Me.cboTextPosition.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTextPosition.Name = "cboTextPosition"
        Me.cboTextPosition.Size = New System.Drawing.Size(202, 26)
        Me.cboTextPosition.TabIndex = 27
        Me.cboTextPosition.Text = "BottomCenter"
        '
        'DbiButtonImage
        '
        Me.DbiButtonImage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonImage.BackColor = System.Drawing.Color.White
        Me.DbiButtonImage.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonImage.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonImage.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImage.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonImage.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImage.BorderDown = Dbi.enumBorderType.LineAll
        Me.DbiButtonImage.BorderType = Dbi.enumBorderType.LineAll
        Me.DbiButtonImage.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonImage.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonImage.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonImage.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Standard
        Me.DbiButtonImage.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonImage.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonImage.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonImage.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiButtonImage.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonImage.Location = New System.Drawing.Point(139, 192)
        Me.DbiButtonImage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonImage.MaskColor = System.Drawing.Color.White
        Me.DbiButtonImage.Name = "DbiButtonImage"
        Me.DbiButtonImage.PicOffset = New System.Drawing.Point(0, 10)
        Me.DbiButtonImage.PicPosition = System.Drawing.ContentAlignment.TopCenter
        Me.DbiButtonImage.Picture = CType(resources.GetObject("DbiButtonImage.Picture"), System.Drawing.Image)
        Me.DbiButtonImage.Size = New System.Drawing.Size(161, 90)
        Me.DbiButtonImage.SoundClick = ""
        Me.DbiButtonImage.SoundOver = ""
        Me.DbiButtonImage.TabIndex = 26
        Me.DbiButtonImage.Text = "Help"
        Me.DbiButtonImage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DbiButtonImage.TextAntiAlias = True
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.Location = New System.Drawing.Point(13, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(275, 65)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "dbiButton can display different images when the button is in a mouse-over state, " & _
    "mouse-down state or a disabled state."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(456, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1, 346)
        Me.Label15.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.Location = New System.Drawing.Point(721, 288)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 77)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Image Over, Image Down, Sound Over, and Sound Click"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(508, 314)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(146, 18)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Single image with text"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.Location = New System.Drawing.Point(570, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 41)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Power Button Image Down and Toggle"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DbiButton3
        '
        Me.DbiButton3.ActiveOnMask = False
        Me.DbiButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButton3.BackColor = System.Drawing.Color.Transparent
        Me.DbiButton3.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButton3.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButton3.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButton3.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButton3.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButton3.BorderDown = Dbi.enumBorderType.None
        Me.DbiButton3.BorderOver = Dbi.enumBorderType.None
        Me.DbiButton3.BorderType = Dbi.enumBorderType.None
        Me.DbiButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButton3.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButton3.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButton3.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButton3.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButton3.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButton3.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButton3.Location = New System.Drawing.Point(735, 192)
        Me.DbiButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButton3.MaskColor = System.Drawing.Color.White
        Me.DbiButton3.Name = "DbiButton3"
        Me.DbiButton3.PicOnly = True
        Me.DbiButton3.Picture = CType(resources.GetObject("DbiButton3.Picture"), System.Drawing.Image)
        Me.DbiButton3.PictureDown = CType(resources.GetObject("DbiButton3.PictureDown"), System.Drawing.Image)
        Me.DbiButton3.PictureMask = CType(resources.GetObject("DbiButton3.PictureMask"), System.Drawing.Image)
        Me.DbiButton3.PictureOver = CType(resources.GetObject("DbiButton3.PictureOver"), System.Drawing.Image)
        Me.DbiButton3.Size = New System.Drawing.Size(92, 90)
        Me.DbiButton3.SoundClick = "Ctclick.wav"
        Me.DbiButton3.SoundOver = "whoosh.wav"
        Me.DbiButton3.TabIndex = 20
        Me.DbiButton3.Text = "DbiButton3"
        '
        'DbiButton2
        '
        Me.DbiButton2.ActiveOnMask = False
        Me.DbiButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButton2.BackColor = System.Drawing.Color.Transparent
        Me.DbiButton2.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButton2.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButton2.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButton2.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButton2.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButton2.BorderDown = Dbi.enumBorderType.None
        Me.DbiButton2.BorderOver = Dbi.enumBorderType.None
        Me.DbiButton2.BorderType = Dbi.enumBorderType.None
        Me.DbiButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButton2.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButton2.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButton2.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButton2.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButton2.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButton2.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiButton2.FontOver = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiButton2.ForeColor = System.Drawing.Color.White
        Me.DbiButton2.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButton2.Location = New System.Drawing.Point(490, 198)
        Me.DbiButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButton2.MaskColor = System.Drawing.Color.White
        Me.DbiButton2.Name = "DbiButton2"
        Me.DbiButton2.Picture = CType(resources.GetObject("DbiButton2.Picture"), System.Drawing.Image)
        Me.DbiButton2.PictureMask = CType(resources.GetObject("DbiButton2.PictureMask"), System.Drawing.Image)
        Me.DbiButton2.Size = New System.Drawing.Size(174, 112)
        Me.DbiButton2.SoundClick = ""
        Me.DbiButton2.SoundOver = ""
        Me.DbiButton2.TabIndex = 19
        Me.DbiButton2.Text = "Click Here"
        Me.DbiButton2.TextAntiAlias = True
        '
        'DbiButton1
        '
        Me.DbiButton1.ActiveOnMask = False
        Me.DbiButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButton1.BackColor = System.Drawing.Color.Transparent
        Me.DbiButton1.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButton1.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButton1.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButton1.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButton1.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButton1.BorderDown = Dbi.enumBorderType.None
        Me.DbiButton1.BorderOver = Dbi.enumBorderType.None
        Me.DbiButton1.BorderType = Dbi.enumBorderType.None
        Me.DbiButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButton1.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButton1.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButton1.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButton1.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButton1.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButton1.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButton1.Location = New System.Drawing.Point(629, 29)
        Me.DbiButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButton1.MaskColor = System.Drawing.Color.White
        Me.DbiButton1.Name = "DbiButton1"
        Me.DbiButton1.PicOnly = True
        Me.DbiButton1.Picture = CType(resources.GetObject("DbiButton1.Picture"), System.Drawing.Image)
        Me.DbiButton1.PictureDown = CType(resources.GetObject("DbiButton1.PictureDown"), System.Drawing.Image)
        Me.DbiButton1.Size = New System.Drawing.Size(52, 51)
        Me.DbiButton1.SoundClick = ""
        Me.DbiButton1.SoundOver = ""
        Me.DbiButton1.TabIndex = 18
        Me.DbiButton1.Text = "DbiButton1"
        Me.DbiButton1.Toggle = True
        '
        'ucImagesSounds
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CheckBoxDisabled)
        Me.Controls.Add(Me.DbiButtonImages)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBoxSelect)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.cboPicPosition)
        Me.Controls.Add(Me.cboTextPosition)
        Me.Controls.Add(Me.DbiButtonImage)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DbiButton3)
        Me.Controls.Add(Me.DbiButton2)
        Me.Controls.Add(Me.DbiButton1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucImagesSounds"
        Me.Size = New System.Drawing.Size(860, 390)
        Me.GroupBoxSelect.ResumeLayout(False)
        Me.GroupBoxSelect.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents DbiButtonImages As Dbi.WinControl.Button.dbiButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSelect As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonNetwork As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPrint As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHelp As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboPicPosition As System.Windows.Forms.ComboBox
    Friend WithEvents cboTextPosition As System.Windows.Forms.ComboBox
    Friend WithEvents DbiButtonImage As Dbi.WinControl.Button.dbiButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DbiButton3 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents DbiButton2 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents DbiButton1 As Dbi.WinControl.Button.dbiButton

End Class
