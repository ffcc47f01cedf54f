Imports Dbi.WinControl.List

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
        Dim dbiPageSettings1 As Dbi.WinControl.List.dbiPageSettings = New Dbi.WinControl.List.dbiPageSettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.button1 = New System.Windows.Forms.Button()
        Me.DbiList1 = New Dbi.WinControl.List.dbiList()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.NumericUpDownBodyTextIndent = New System.Windows.Forms.NumericUpDown()
        Me.label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownBodyColumnStart = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxLockLineHeight = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.groupBox2.SuspendLayout()
        CType(Me.NumericUpDownBodyTextIndent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownBodyColumnStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(847, 624)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 29)
        Me.button1.TabIndex = 25
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = False
        '
        'DbiList1
        '
        Me.DbiList1.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.DbiList1.AlternateColor = True
        Me.DbiList1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiList1.BodyColumnEnd = 5
        Me.DbiList1.BodyColumnStart = 4
        Me.DbiList1.BodyFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.BorderColor = System.Drawing.Color.White
        Me.DbiList1.BorderType = Dbi.enumBorderType.HorzLines
        Me.DbiList1.DisplayTitle = True
        Me.DbiList1.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.DbiList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.HeaderBackColor = System.Drawing.Color.Transparent
        Me.DbiList1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.DbiList1.HeaderBorder = Dbi.enumBorderType.all
        Me.DbiList1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.HeaderHeight = 30
        Me.DbiList1.HeaderStyle = Dbi.WinControl.enumStyle.Flat
        Me.DbiList1.ImageList = Me.ImageList1
        Me.DbiList1.ListType = Dbi.WinControl.enumListType.mediumBusinessList
        Me.DbiList1.Location = New System.Drawing.Point(10, 232)
        Me.DbiList1.LockLineHeight = False
        Me.DbiList1.Name = "DbiList1"
        Me.DbiList1.PreColumnBackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DbiList1.PreColumnBackColorTo = System.Drawing.SystemColors.InactiveCaptionText
        Me.DbiList1.PreColumnBorder = Dbi.enumBorderType.horzOutside
        Me.DbiList1.PreColumnFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DbiList1.PrintPageFooterFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dbiPageSettings1.Color = True
        dbiPageSettings1.Landscape = False
        dbiPageSettings1.Margins = New System.Drawing.Printing.Margins(17, 20, 19, 20)
        dbiPageSettings1.PaperKind = System.Drawing.Printing.PaperKind.Letter
        dbiPageSettings1.PaperName = "Letter"
        dbiPageSettings1.PaperSize = New System.Drawing.Size(850, 1100)
        Me.DbiList1.PrintPageSettings = dbiPageSettings1
        Me.DbiList1.PrintPageSubTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintPageTitleFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.PrintReportType = Dbi.WinControl.enumPrintReportType.selectedReport
        Me.DbiList1.SelectedFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DbiList1.Size = New System.Drawing.Size(916, 385)
        Me.DbiList1.TabIndex = 23
        Me.DbiList1.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiList1.TitleBackColor = System.Drawing.Color.White
        Me.DbiList1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiList1.TitleBorder = Dbi.enumBorderType.HorzLines
        Me.DbiList1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiList1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiList1.TitleText = "Inbox"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Blue
        Me.ImageList1.Images.SetKeyName(0, "Urgent2.png")
        Me.ImageList1.Images.SetKeyName(1, "Page2.png")
        Me.ImageList1.Images.SetKeyName(2, "Flag2.png")
        Me.ImageList1.Images.SetKeyName(3, "Attach2.png")
        Me.ImageList1.Images.SetKeyName(4, "Reply4.png")
        Me.ImageList1.Images.SetKeyName(5, "ReplyAll.png")
        Me.ImageList1.Images.SetKeyName(6, "Email.png")
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Controls.Add(Me.NumericUpDownBodyTextIndent)
        Me.groupBox2.Controls.Add(Me.label4)
        Me.groupBox2.Controls.Add(Me.NumericUpDownBodyColumnStart)
        Me.groupBox2.Controls.Add(Me.CheckBoxLockLineHeight)
        Me.groupBox2.Controls.Add(Me.CheckBox1)
        Me.groupBox2.Font = New System.Drawing.Font("Calibri", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(10, 170)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(915, 54)
        Me.groupBox2.TabIndex = 24
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Options"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(738, 19)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(117, 19)
        Me.label2.TabIndex = 11
        Me.label2.Text = "Body Text Indent"
        '
        'NumericUpDownBodyTextIndent
        '
        Me.NumericUpDownBodyTextIndent.Font = New System.Drawing.Font("Calibri", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownBodyTextIndent.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownBodyTextIndent.Location = New System.Drawing.Point(859, 18)
        Me.NumericUpDownBodyTextIndent.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownBodyTextIndent.Name = "NumericUpDownBodyTextIndent"
        Me.NumericUpDownBodyTextIndent.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDownBodyTextIndent.TabIndex = 10
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(537, 19)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(128, 19)
        Me.label4.TabIndex = 9
        Me.label4.Text = "Body Column Start"
        '
        'NumericUpDownBodyColumnStart
        '
        Me.NumericUpDownBodyColumnStart.Font = New System.Drawing.Font("Calibri", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownBodyColumnStart.Location = New System.Drawing.Point(668, 18)
        Me.NumericUpDownBodyColumnStart.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownBodyColumnStart.Name = "NumericUpDownBodyColumnStart"
        Me.NumericUpDownBodyColumnStart.Size = New System.Drawing.Size(50, 26)
        Me.NumericUpDownBodyColumnStart.TabIndex = 8
        '
        'CheckBoxLockLineHeight
        '
        Me.CheckBoxLockLineHeight.AutoSize = True
        Me.CheckBoxLockLineHeight.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxLockLineHeight.Checked = True
        Me.CheckBoxLockLineHeight.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLockLineHeight.Location = New System.Drawing.Point(206, 19)
        Me.CheckBoxLockLineHeight.Name = "CheckBoxLockLineHeight"
        Me.CheckBoxLockLineHeight.Size = New System.Drawing.Size(258, 23)
        Me.CheckBoxLockLineHeight.TabIndex = 7
        Me.CheckBoxLockLineHeight.Text = "Allow Resizing of Items with mouse"
        Me.CheckBoxLockLineHeight.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(127, 23)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Show Body text"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.label1)
        Me.groupBox1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.groupBox1.Location = New System.Drawing.Point(316, 10)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(610, 157)
        Me.groupBox1.TabIndex = 22
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Body Text"
        '
        'label1
        '
        Me.label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.Black
        Me.label1.Location = New System.Drawing.Point(6, 22)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(598, 127)
        Me.label1.TabIndex = 2
        Me.label1.Text = resources.GetString("label1.Text")
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(127, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 88
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(10, 21)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 87
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(751, 624)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 89
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(935, 665)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.DbiList1)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox1)
        Me.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(951, 704)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList Body Text Demo"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        CType(Me.NumericUpDownBodyTextIndent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownBodyColumnStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents button1 As System.Windows.Forms.Button
    Friend WithEvents DbiList1 As Dbi.WinControl.List.dbiList
    Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownBodyTextIndent As System.Windows.Forms.NumericUpDown
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownBodyColumnStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBoxLockLineHeight As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
End Class
