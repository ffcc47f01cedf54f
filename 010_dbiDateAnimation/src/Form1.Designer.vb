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
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.label1 = New System.Windows.Forms.Label
        Me.groupBox8 = New System.Windows.Forms.GroupBox
        Me.groupBox4 = New System.Windows.Forms.GroupBox
        Me.radioBackNone = New System.Windows.Forms.RadioButton
        Me.radioBackBody = New System.Windows.Forms.RadioButton
        Me.radioBackAll = New System.Windows.Forms.RadioButton
        Me.groupBox5 = New System.Windows.Forms.GroupBox
        Me.radioImageTile = New System.Windows.Forms.RadioButton
        Me.radioImageStretch = New System.Windows.Forms.RadioButton
        Me.radioImageNone = New System.Windows.Forms.RadioButton
        Me.radioImageCenter = New System.Windows.Forms.RadioButton
        Me.groupBox7 = New System.Windows.Forms.GroupBox
        Me.NumInterval = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumIncrement = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.optFade = New System.Windows.Forms.RadioButton
        Me.optZoom = New System.Windows.Forms.RadioButton
        Me.optHorz = New System.Windows.Forms.RadioButton
        Me.optVert = New System.Windows.Forms.RadioButton
        Me.optNone = New System.Windows.Forms.RadioButton
        Me.groupBox6 = New System.Windows.Forms.GroupBox
        Me.radioAreaBody = New System.Windows.Forms.RadioButton
        Me.radioAreaAll = New System.Windows.Forms.RadioButton
        Me.chkType = New System.Windows.Forms.CheckBox
        Me.chkRev = New System.Windows.Forms.CheckBox
        Me.button1 = New System.Windows.Forms.Button
        Me.dbiDate1 = New Dbi.WinControl.Date.dbiDate
        Me.pictureDec = New System.Windows.Forms.PictureBox
        Me.pictureNov = New System.Windows.Forms.PictureBox
        Me.pictureOct = New System.Windows.Forms.PictureBox
        Me.pictureSept = New System.Windows.Forms.PictureBox
        Me.pictureAug = New System.Windows.Forms.PictureBox
        Me.pictureJuly = New System.Windows.Forms.PictureBox
        Me.pictureJune = New System.Windows.Forms.PictureBox
        Me.pictureMay = New System.Windows.Forms.PictureBox
        Me.pictureApril = New System.Windows.Forms.PictureBox
        Me.pictureMarch = New System.Windows.Forms.PictureBox
        Me.pictureFeb = New System.Windows.Forms.PictureBox
        Me.pictureJan = New System.Windows.Forms.PictureBox
        Me.groupBox2.SuspendLayout()
        Me.groupBox8.SuspendLayout()
        Me.groupBox4.SuspendLayout()
        Me.groupBox5.SuspendLayout()
        Me.groupBox7.SuspendLayout()
        CType(Me.NumInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumIncrement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.groupBox6.SuspendLayout()
        CType(Me.pictureDec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureNov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureOct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureSept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureAug, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureJuly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureJune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureMay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureApril, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureMarch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureFeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureJan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupBox2
        '
        Me.groupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox2.Controls.Add(Me.label1)
        Me.groupBox2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(22, 12)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(728, 117)
        Me.groupBox2.TabIndex = 63
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "dbiDate Animation and Background Image Demo"
        '
        'label1
        '
        Me.label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(6, 27)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(712, 86)
        Me.label1.TabIndex = 1
        Me.label1.Text = resources.GetString("label1.Text")
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupBox8
        '
        Me.groupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox8.Controls.Add(Me.groupBox4)
        Me.groupBox8.Controls.Add(Me.groupBox5)
        Me.groupBox8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox8.Location = New System.Drawing.Point(407, 394)
        Me.groupBox8.Name = "groupBox8"
        Me.groupBox8.Size = New System.Drawing.Size(343, 180)
        Me.groupBox8.TabIndex = 61
        Me.groupBox8.TabStop = False
        Me.groupBox8.Text = "Background Images"
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.radioBackNone)
        Me.groupBox4.Controls.Add(Me.radioBackBody)
        Me.groupBox4.Controls.Add(Me.radioBackAll)
        Me.groupBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox4.Location = New System.Drawing.Point(14, 32)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(153, 111)
        Me.groupBox4.TabIndex = 21
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "BackImage Area"
        '
        'radioBackNone
        '
        Me.radioBackNone.AutoSize = True
        Me.radioBackNone.Location = New System.Drawing.Point(21, 28)
        Me.radioBackNone.Name = "radioBackNone"
        Me.radioBackNone.Size = New System.Drawing.Size(61, 23)
        Me.radioBackNone.TabIndex = 2
        Me.radioBackNone.Text = "None"
        Me.radioBackNone.UseVisualStyleBackColor = True
        '
        'radioBackBody
        '
        Me.radioBackBody.AutoSize = True
        Me.radioBackBody.Location = New System.Drawing.Point(21, 74)
        Me.radioBackBody.Name = "radioBackBody"
        Me.radioBackBody.Size = New System.Drawing.Size(59, 23)
        Me.radioBackBody.TabIndex = 1
        Me.radioBackBody.Text = "Body"
        Me.radioBackBody.UseVisualStyleBackColor = True
        '
        'radioBackAll
        '
        Me.radioBackAll.AutoSize = True
        Me.radioBackAll.Location = New System.Drawing.Point(21, 51)
        Me.radioBackAll.Name = "radioBackAll"
        Me.radioBackAll.Size = New System.Drawing.Size(44, 23)
        Me.radioBackAll.TabIndex = 0
        Me.radioBackAll.Text = "All"
        Me.radioBackAll.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.radioImageTile)
        Me.groupBox5.Controls.Add(Me.radioImageStretch)
        Me.groupBox5.Controls.Add(Me.radioImageNone)
        Me.groupBox5.Controls.Add(Me.radioImageCenter)
        Me.groupBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox5.Location = New System.Drawing.Point(187, 32)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(144, 134)
        Me.groupBox5.TabIndex = 22
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "BackImage Layout"
        '
        'radioImageTile
        '
        Me.radioImageTile.AutoSize = True
        Me.radioImageTile.Location = New System.Drawing.Point(21, 97)
        Me.radioImageTile.Name = "radioImageTile"
        Me.radioImageTile.Size = New System.Drawing.Size(51, 23)
        Me.radioImageTile.TabIndex = 3
        Me.radioImageTile.Text = "Tile"
        Me.radioImageTile.UseVisualStyleBackColor = True
        '
        'radioImageStretch
        '
        Me.radioImageStretch.AutoSize = True
        Me.radioImageStretch.Location = New System.Drawing.Point(21, 74)
        Me.radioImageStretch.Name = "radioImageStretch"
        Me.radioImageStretch.Size = New System.Drawing.Size(72, 23)
        Me.radioImageStretch.TabIndex = 2
        Me.radioImageStretch.Text = "Stretch"
        Me.radioImageStretch.UseVisualStyleBackColor = True
        '
        'radioImageNone
        '
        Me.radioImageNone.AutoSize = True
        Me.radioImageNone.Location = New System.Drawing.Point(21, 28)
        Me.radioImageNone.Name = "radioImageNone"
        Me.radioImageNone.Size = New System.Drawing.Size(61, 23)
        Me.radioImageNone.TabIndex = 1
        Me.radioImageNone.Text = "None"
        Me.radioImageNone.UseVisualStyleBackColor = True
        '
        'radioImageCenter
        '
        Me.radioImageCenter.AutoSize = True
        Me.radioImageCenter.Location = New System.Drawing.Point(21, 51)
        Me.radioImageCenter.Name = "radioImageCenter"
        Me.radioImageCenter.Size = New System.Drawing.Size(70, 23)
        Me.radioImageCenter.TabIndex = 0
        Me.radioImageCenter.Text = "Center"
        Me.radioImageCenter.UseVisualStyleBackColor = True
        '
        'groupBox7
        '
        Me.groupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox7.Controls.Add(Me.NumInterval)
        Me.groupBox7.Controls.Add(Me.Label4)
        Me.groupBox7.Controls.Add(Me.NumIncrement)
        Me.groupBox7.Controls.Add(Me.Label3)
        Me.groupBox7.Controls.Add(Me.label2)
        Me.groupBox7.Controls.Add(Me.groupBox1)
        Me.groupBox7.Controls.Add(Me.groupBox6)
        Me.groupBox7.Controls.Add(Me.chkType)
        Me.groupBox7.Controls.Add(Me.chkRev)
        Me.groupBox7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox7.Location = New System.Drawing.Point(407, 148)
        Me.groupBox7.Name = "groupBox7"
        Me.groupBox7.Size = New System.Drawing.Size(343, 245)
        Me.groupBox7.TabIndex = 60
        Me.groupBox7.TabStop = False
        Me.groupBox7.Text = "Animation"
        '
        'NumInterval
        '
        Me.NumInterval.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.NumInterval.Location = New System.Drawing.Point(249, 210)
        Me.NumInterval.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumInterval.Name = "NumInterval"
        Me.NumInterval.Size = New System.Drawing.Size(51, 27)
        Me.NumInterval.TabIndex = 27
        Me.NumInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(174, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 39)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Animation Interval"
        '
        'NumIncrement
        '
        Me.NumIncrement.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.NumIncrement.Location = New System.Drawing.Point(85, 210)
        Me.NumIncrement.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumIncrement.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumIncrement.Name = "NumIncrement"
        Me.NumIncrement.Size = New System.Drawing.Size(55, 27)
        Me.NumIncrement.TabIndex = 26
        Me.NumIncrement.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 39)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Animation Increment"
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(174, 142)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(157, 36)
        Me.label2.TabIndex = 24
        Me.label2.Text = "Determine the animation algorithm used."
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.optFade)
        Me.groupBox1.Controls.Add(Me.optZoom)
        Me.groupBox1.Controls.Add(Me.optHorz)
        Me.groupBox1.Controls.Add(Me.optVert)
        Me.groupBox1.Controls.Add(Me.optNone)
        Me.groupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(14, 18)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(153, 160)
        Me.groupBox1.TabIndex = 19
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Animation Effect"
        '
        'optFade
        '
        Me.optFade.AutoSize = True
        Me.optFade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFade.Location = New System.Drawing.Point(21, 120)
        Me.optFade.Name = "optFade"
        Me.optFade.Size = New System.Drawing.Size(58, 23)
        Me.optFade.TabIndex = 4
        Me.optFade.Text = "Fade"
        Me.optFade.UseVisualStyleBackColor = True
        '
        'optZoom
        '
        Me.optZoom.AutoSize = True
        Me.optZoom.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optZoom.Location = New System.Drawing.Point(21, 97)
        Me.optZoom.Name = "optZoom"
        Me.optZoom.Size = New System.Drawing.Size(63, 23)
        Me.optZoom.TabIndex = 3
        Me.optZoom.Text = "Zoom"
        Me.optZoom.UseVisualStyleBackColor = True
        '
        'optHorz
        '
        Me.optHorz.AutoSize = True
        Me.optHorz.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optHorz.Location = New System.Drawing.Point(21, 74)
        Me.optHorz.Name = "optHorz"
        Me.optHorz.Size = New System.Drawing.Size(93, 23)
        Me.optHorz.TabIndex = 2
        Me.optHorz.Text = "Horizontal"
        Me.optHorz.UseVisualStyleBackColor = True
        '
        'optVert
        '
        Me.optVert.AutoSize = True
        Me.optVert.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVert.Location = New System.Drawing.Point(21, 51)
        Me.optVert.Name = "optVert"
        Me.optVert.Size = New System.Drawing.Size(77, 23)
        Me.optVert.TabIndex = 1
        Me.optVert.Text = "Vertical"
        Me.optVert.UseVisualStyleBackColor = True
        '
        'optNone
        '
        Me.optNone.AutoSize = True
        Me.optNone.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNone.Location = New System.Drawing.Point(21, 28)
        Me.optNone.Name = "optNone"
        Me.optNone.Size = New System.Drawing.Size(61, 23)
        Me.optNone.TabIndex = 0
        Me.optNone.Text = "None"
        Me.optNone.UseVisualStyleBackColor = True
        '
        'groupBox6
        '
        Me.groupBox6.Controls.Add(Me.radioAreaBody)
        Me.groupBox6.Controls.Add(Me.radioAreaAll)
        Me.groupBox6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox6.Location = New System.Drawing.Point(178, 18)
        Me.groupBox6.Name = "groupBox6"
        Me.groupBox6.Size = New System.Drawing.Size(153, 91)
        Me.groupBox6.TabIndex = 23
        Me.groupBox6.TabStop = False
        Me.groupBox6.Text = "Animation Area"
        '
        'radioAreaBody
        '
        Me.radioAreaBody.AutoSize = True
        Me.radioAreaBody.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAreaBody.Location = New System.Drawing.Point(21, 51)
        Me.radioAreaBody.Name = "radioAreaBody"
        Me.radioAreaBody.Size = New System.Drawing.Size(59, 23)
        Me.radioAreaBody.TabIndex = 1
        Me.radioAreaBody.Text = "Body"
        Me.radioAreaBody.UseVisualStyleBackColor = True
        '
        'radioAreaAll
        '
        Me.radioAreaAll.AutoSize = True
        Me.radioAreaAll.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioAreaAll.Location = New System.Drawing.Point(21, 28)
        Me.radioAreaAll.Name = "radioAreaAll"
        Me.radioAreaAll.Size = New System.Drawing.Size(44, 23)
        Me.radioAreaAll.TabIndex = 0
        Me.radioAreaAll.Text = "All"
        Me.radioAreaAll.UseVisualStyleBackColor = True
        '
        'chkType
        '
        Me.chkType.AutoSize = True
        Me.chkType.Checked = True
        Me.chkType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkType.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkType.Location = New System.Drawing.Point(178, 116)
        Me.chkType.Name = "chkType"
        Me.chkType.Size = New System.Drawing.Size(155, 23)
        Me.chkType.TabIndex = 20
        Me.chkType.Text = "Animation as Pixels"
        '
        'chkRev
        '
        Me.chkRev.AutoSize = True
        Me.chkRev.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.chkRev.Location = New System.Drawing.Point(20, 177)
        Me.chkRev.Name = "chkRev"
        Me.chkRev.Size = New System.Drawing.Size(150, 23)
        Me.chkRev.TabIndex = 25
        Me.chkRev.Text = "Reverse Animation"
        Me.chkRev.UseVisualStyleBackColor = True
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button1.Location = New System.Drawing.Point(619, 581)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(131, 34)
        Me.button1.TabIndex = 48
        Me.button1.Text = "Exit"
        Me.button1.UseVisualStyleBackColor = True
        '
        'dbiDate1
        '
        Me.dbiDate1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dbiDate1.AnimationArea = Dbi.WinControl.Date.enumAnimationArea.All
        Me.dbiDate1.ButtonAlign = Dbi.WinControl.Date.enumButtonAlign.Both
        Me.dbiDate1.ButtonArrowColorDown = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonArrowColorOver = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonBackColorDown = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonBackColorDownTo = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonBackColorOver = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonBackColorOverTo = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonBackColorTo = System.Drawing.Color.Empty
        Me.dbiDate1.ButtonMaskColor = System.Drawing.Color.Empty
        Me.dbiDate1.Date = New Date(2024, 2, 24, 20, 14, 59, 819)
        Me.dbiDate1.DateFormat = "MM/dd/yyyy"
        Me.dbiDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiDate1.HeaderBackColor = System.Drawing.Color.Empty
        Me.dbiDate1.HeaderBackColorTo = System.Drawing.SystemColors.Window
        Me.dbiDate1.Location = New System.Drawing.Point(22, 135)
        Me.dbiDate1.MaskColor = System.Drawing.Color.Empty
        Me.dbiDate1.Name = "dbiDate1"
        Me.dbiDate1.SelectedImage = Global.dbiDateAnimation.My.Resources.Resources.SelectedDateBack
        Me.dbiDate1.ShowDate = New Date(2024, 2, 25, 0, 0, 0, 0)
        Me.dbiDate1.Size = New System.Drawing.Size(364, 435)
        Me.dbiDate1.TabIndex = 64
        Me.dbiDate1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiDate1.TitleTextOffset = New System.Drawing.Point(4, 0)
        '
        'pictureDec
        '
        Me.pictureDec.Image = Global.dbiDateAnimation.My.Resources.Resources.DecemberImage
        Me.pictureDec.Location = New System.Drawing.Point(128, 532)
        Me.pictureDec.Name = "pictureDec"
        Me.pictureDec.Size = New System.Drawing.Size(31, 83)
        Me.pictureDec.TabIndex = 76
        Me.pictureDec.TabStop = False
        Me.pictureDec.Visible = False
        '
        'pictureNov
        '
        Me.pictureNov.Image = Global.dbiDateAnimation.My.Resources.Resources.NovImage
        Me.pictureNov.Location = New System.Drawing.Point(117, 532)
        Me.pictureNov.Name = "pictureNov"
        Me.pictureNov.Size = New System.Drawing.Size(27, 84)
        Me.pictureNov.TabIndex = 75
        Me.pictureNov.TabStop = False
        Me.pictureNov.Visible = False
        '
        'pictureOct
        '
        Me.pictureOct.Image = Global.dbiDateAnimation.My.Resources.Resources.OctImage
        Me.pictureOct.Location = New System.Drawing.Point(107, 532)
        Me.pictureOct.Name = "pictureOct"
        Me.pictureOct.Size = New System.Drawing.Size(27, 84)
        Me.pictureOct.TabIndex = 74
        Me.pictureOct.TabStop = False
        Me.pictureOct.Visible = False
        '
        'pictureSept
        '
        Me.pictureSept.Image = Global.dbiDateAnimation.My.Resources.Resources.SeptImage
        Me.pictureSept.Location = New System.Drawing.Point(98, 532)
        Me.pictureSept.Name = "pictureSept"
        Me.pictureSept.Size = New System.Drawing.Size(27, 84)
        Me.pictureSept.TabIndex = 73
        Me.pictureSept.TabStop = False
        Me.pictureSept.Visible = False
        '
        'pictureAug
        '
        Me.pictureAug.Image = Global.dbiDateAnimation.My.Resources.Resources.AugImage
        Me.pictureAug.Location = New System.Drawing.Point(98, 532)
        Me.pictureAug.Name = "pictureAug"
        Me.pictureAug.Size = New System.Drawing.Size(27, 84)
        Me.pictureAug.TabIndex = 72
        Me.pictureAug.TabStop = False
        Me.pictureAug.Visible = False
        '
        'pictureJuly
        '
        Me.pictureJuly.Image = Global.dbiDateAnimation.My.Resources.Resources.JulyImage
        Me.pictureJuly.Location = New System.Drawing.Point(86, 532)
        Me.pictureJuly.Name = "pictureJuly"
        Me.pictureJuly.Size = New System.Drawing.Size(39, 84)
        Me.pictureJuly.TabIndex = 71
        Me.pictureJuly.TabStop = False
        Me.pictureJuly.Visible = False
        '
        'pictureJune
        '
        Me.pictureJune.Image = Global.dbiDateAnimation.My.Resources.Resources.JuneImage
        Me.pictureJune.Location = New System.Drawing.Point(75, 532)
        Me.pictureJune.Name = "pictureJune"
        Me.pictureJune.Size = New System.Drawing.Size(47, 84)
        Me.pictureJune.TabIndex = 70
        Me.pictureJune.TabStop = False
        Me.pictureJune.Visible = False
        '
        'pictureMay
        '
        Me.pictureMay.Image = Global.dbiDateAnimation.My.Resources.Resources.MayImage
        Me.pictureMay.Location = New System.Drawing.Point(64, 532)
        Me.pictureMay.Name = "pictureMay"
        Me.pictureMay.Size = New System.Drawing.Size(47, 84)
        Me.pictureMay.TabIndex = 69
        Me.pictureMay.TabStop = False
        Me.pictureMay.Visible = False
        '
        'pictureApril
        '
        Me.pictureApril.Image = Global.dbiDateAnimation.My.Resources.Resources.AprilImage
        Me.pictureApril.Location = New System.Drawing.Point(54, 532)
        Me.pictureApril.Name = "pictureApril"
        Me.pictureApril.Size = New System.Drawing.Size(47, 84)
        Me.pictureApril.TabIndex = 68
        Me.pictureApril.TabStop = False
        Me.pictureApril.Visible = False
        '
        'pictureMarch
        '
        Me.pictureMarch.Image = Global.dbiDateAnimation.My.Resources.Resources.MarchImage
        Me.pictureMarch.Location = New System.Drawing.Point(43, 532)
        Me.pictureMarch.Name = "pictureMarch"
        Me.pictureMarch.Size = New System.Drawing.Size(37, 84)
        Me.pictureMarch.TabIndex = 67
        Me.pictureMarch.TabStop = False
        Me.pictureMarch.Visible = False
        '
        'pictureFeb
        '
        Me.pictureFeb.Image = Global.dbiDateAnimation.My.Resources.Resources.FebImage
        Me.pictureFeb.Location = New System.Drawing.Point(33, 532)
        Me.pictureFeb.Name = "pictureFeb"
        Me.pictureFeb.Size = New System.Drawing.Size(47, 84)
        Me.pictureFeb.TabIndex = 66
        Me.pictureFeb.TabStop = False
        Me.pictureFeb.Visible = False
        '
        'pictureJan
        '
        Me.pictureJan.Image = Global.dbiDateAnimation.My.Resources.Resources.JanImage
        Me.pictureJan.Location = New System.Drawing.Point(22, 532)
        Me.pictureJan.Name = "pictureJan"
        Me.pictureJan.Size = New System.Drawing.Size(47, 84)
        Me.pictureJan.TabIndex = 65
        Me.pictureJan.TabStop = False
        Me.pictureJan.Visible = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(773, 624)
        Me.Controls.Add(Me.pictureDec)
        Me.Controls.Add(Me.pictureNov)
        Me.Controls.Add(Me.pictureOct)
        Me.Controls.Add(Me.pictureSept)
        Me.Controls.Add(Me.pictureAug)
        Me.Controls.Add(Me.pictureJuly)
        Me.Controls.Add(Me.pictureJune)
        Me.Controls.Add(Me.pictureMay)
        Me.Controls.Add(Me.pictureApril)
        Me.Controls.Add(Me.pictureMarch)
        Me.Controls.Add(Me.pictureFeb)
        Me.Controls.Add(Me.pictureJan)
        Me.Controls.Add(Me.dbiDate1)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.groupBox8)
        Me.Controls.Add(Me.groupBox7)
        Me.Controls.Add(Me.button1)
        Me.Name = "Form1"
        Me.Text = "dbiDate Animation and Image Demo"
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox8.ResumeLayout(False)
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.groupBox5.ResumeLayout(False)
        Me.groupBox5.PerformLayout()
        Me.groupBox7.ResumeLayout(False)
        Me.groupBox7.PerformLayout()
        CType(Me.NumInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumIncrement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox6.ResumeLayout(False)
        Me.groupBox6.PerformLayout()
        CType(Me.pictureDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureNov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureOct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureSept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureAug, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureJuly, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureJune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureMay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureApril, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureMarch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureFeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureJan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents groupBox8 As System.Windows.Forms.GroupBox
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents radioBackNone As System.Windows.Forms.RadioButton
    Private WithEvents radioBackBody As System.Windows.Forms.RadioButton
    Private WithEvents radioBackAll As System.Windows.Forms.RadioButton
    Private WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents radioImageTile As System.Windows.Forms.RadioButton
    Private WithEvents radioImageStretch As System.Windows.Forms.RadioButton
    Private WithEvents radioImageNone As System.Windows.Forms.RadioButton
    Private WithEvents radioImageCenter As System.Windows.Forms.RadioButton
    Private WithEvents groupBox7 As System.Windows.Forms.GroupBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents optFade As System.Windows.Forms.RadioButton
    Private WithEvents optZoom As System.Windows.Forms.RadioButton
    Private WithEvents optHorz As System.Windows.Forms.RadioButton
    Private WithEvents optVert As System.Windows.Forms.RadioButton
    Private WithEvents optNone As System.Windows.Forms.RadioButton
    Private WithEvents groupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents radioAreaBody As System.Windows.Forms.RadioButton
    Private WithEvents radioAreaAll As System.Windows.Forms.RadioButton
    Private WithEvents chkType As System.Windows.Forms.CheckBox
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents dbiDate1 As Dbi.WinControl.Date.dbiDate
    Private WithEvents pictureDec As System.Windows.Forms.PictureBox
    Private WithEvents pictureNov As System.Windows.Forms.PictureBox
    Private WithEvents pictureOct As System.Windows.Forms.PictureBox
    Private WithEvents pictureSept As System.Windows.Forms.PictureBox
    Private WithEvents pictureAug As System.Windows.Forms.PictureBox
    Private WithEvents pictureJuly As System.Windows.Forms.PictureBox
    Private WithEvents pictureJune As System.Windows.Forms.PictureBox
    Private WithEvents pictureMay As System.Windows.Forms.PictureBox
    Private WithEvents pictureApril As System.Windows.Forms.PictureBox
    Private WithEvents pictureMarch As System.Windows.Forms.PictureBox
    Private WithEvents pictureFeb As System.Windows.Forms.PictureBox
    Private WithEvents pictureJan As System.Windows.Forms.PictureBox
    Friend WithEvents chkRev As System.Windows.Forms.CheckBox
    Friend WithEvents NumInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumIncrement As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
