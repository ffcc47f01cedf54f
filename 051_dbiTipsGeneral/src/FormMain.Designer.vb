<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.LinkLabelSendFeedBack = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelCTNETWebsite = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LinkLabeldbiTipsProperties = New System.Windows.Forms.LinkLabel()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBoxHeaderSettings = New System.Windows.Forms.GroupBox()
        Me.GroupBoxHeaderImage = New System.Windows.Forms.GroupBox()
        Me.RadioButtonImageNone = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonImage0 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxHeaderVisible = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxHeaderText = New System.Windows.Forms.TextBox()
        Me.ButtonHeaderFont = New System.Windows.Forms.Button()
        Me.ButtonHeaderForeColorSelect = New System.Windows.Forms.Button()
        Me.PanelHeaderForeColor = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBoxFooterSettings = New System.Windows.Forms.GroupBox()
        Me.GroupBoxFooterImage = New System.Windows.Forms.GroupBox()
        Me.RadioButtonFImageNone = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage8 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage7 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage6 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage5 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFImage0 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxFooterVisible = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxFooterText = New System.Windows.Forms.TextBox()
        Me.ButtonFooterFont = New System.Windows.Forms.Button()
        Me.ButtonFooterForeColorSelect = New System.Windows.Forms.Button()
        Me.PanelFooterForeColor = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxBodySettings = New System.Windows.Forms.GroupBox()
        Me.ButtonBodyFont = New System.Windows.Forms.Button()
        Me.ButtonBodyForeColorSelect = New System.Windows.Forms.Button()
        Me.PanelBodyForeColor = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBoxProgramming = New System.Windows.Forms.GroupBox()
        Me.CheckBoxUserDrawnTip = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.buttonTipObject = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnFeatures = New System.Windows.Forms.Button()
        Me.GroupBoxGeneral = New System.Windows.Forms.GroupBox()
        Me.CheckBoxShadowbox = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBoxBorderStyle = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBoxControlStyle = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFillType = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonBackColorSelect = New System.Windows.Forms.Button()
        Me.PanelBackColor = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelBackColorTo = New System.Windows.Forms.Panel()
        Me.ButtonBackColorToSelect = New System.Windows.Forms.Button()
        Me.ButtonBorderColorSelect = New System.Windows.Forms.Button()
        Me.PanelBorderColor = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiTips1 = New Global.Dbi.WinControl.Tips.dbiTips()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DbiTips2 = New Global.Dbi.WinControl.Tips.dbiTips()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxHeaderSettings.SuspendLayout()
        Me.GroupBoxHeaderImage.SuspendLayout()
        Me.GroupBoxFooterSettings.SuspendLayout()
        Me.GroupBoxFooterImage.SuspendLayout()
        Me.GroupBoxBodySettings.SuspendLayout()
        Me.GroupBoxProgramming.SuspendLayout()
        Me.GroupBoxGeneral.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabelSendFeedBack
        '
        Me.LinkLabelSendFeedBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelSendFeedBack.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.LinkLabelSendFeedBack, "Send feedback to dbi support about this demo.")
        Me.LinkLabelSendFeedBack.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelSendFeedBack.Location = New System.Drawing.Point(341, 713)
        Me.LinkLabelSendFeedBack.Name = "LinkLabelSendFeedBack"
        Me.LinkLabelSendFeedBack.Size = New System.Drawing.Size(101, 18)
        Me.LinkLabelSendFeedBack.TabIndex = 41
        Me.LinkLabelSendFeedBack.TabStop = True
        Me.LinkLabelSendFeedBack.Text = "Send Feedback"
        Me.LinkLabelSendFeedBack.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabelCTNETWebsite
        '
        Me.LinkLabelCTNETWebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelCTNETWebsite.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.LinkLabelCTNETWebsite, "Navigate to the Studio Controls for .NET product page.")
        Me.LinkLabelCTNETWebsite.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelCTNETWebsite.Location = New System.Drawing.Point(471, 713)
        Me.LinkLabelCTNETWebsite.Name = "LinkLabelCTNETWebsite"
        Me.LinkLabelCTNETWebsite.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabelCTNETWebsite.TabIndex = 40
        Me.LinkLabelCTNETWebsite.TabStop = True
        Me.LinkLabelCTNETWebsite.Text = "Studio Controls for .NET website"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBox3, "The dbiTips General Functionality Demo illustrates the capability of the dbiTips c" & _
        "ontrol.")
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(318, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(849, 161)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiTips General Functionality"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(842, 134)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabeldbiTipsProperties
        '
        Me.LinkLabeldbiTipsProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabeldbiTipsProperties.AutoSize = True
        Me.LinkLabeldbiTipsProperties.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabeldbiTipsProperties.Location = New System.Drawing.Point(708, 713)
        Me.LinkLabeldbiTipsProperties.Name = "LinkLabeldbiTipsProperties"
        Me.LinkLabeldbiTipsProperties.Size = New System.Drawing.Size(208, 18)
        Me.LinkLabeldbiTipsProperties.TabIndex = 58
        Me.LinkLabeldbiTipsProperties.TabStop = True
        Me.LinkLabeldbiTipsProperties.Text = "Show dbiTips Property Inspector"
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.ButtonExit, "Click to exit the dbiTips General Demo.")
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(1074, 707)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(93, 30)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "Close"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "dbi.ico")
        Me.ImageList1.Images.SetKeyName(1, "028.ico")
        Me.ImageList1.Images.SetKeyName(2, "025.ico")
        Me.ImageList1.Images.SetKeyName(3, "026.ico")
        Me.ImageList1.Images.SetKeyName(4, "027.ico")
        Me.ImageList1.Images.SetKeyName(5, "Tasks.ico")
        Me.ImageList1.Images.SetKeyName(6, "PushpinHS.png")
        Me.ImageList1.Images.SetKeyName(7, "Meeting.ico")
        Me.ImageList1.Images.SetKeyName(8, "Personal.ico")
        Me.ImageList1.Images.SetKeyName(9, "ExpirationHS.png")
        Me.ImageList1.Images.SetKeyName(10, "QuestionMark1.png")
        '
        'GroupBoxHeaderSettings
        '
        Me.GroupBoxHeaderSettings.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxHeaderSettings.BackColor = System.Drawing.Color.White
        Me.GroupBoxHeaderSettings.Controls.Add(Me.GroupBoxHeaderImage)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.CheckBoxHeaderVisible)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.Label1)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.TextBoxHeaderText)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.ButtonHeaderFont)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.ButtonHeaderForeColorSelect)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.PanelHeaderForeColor)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.Label11)
        Me.GroupBoxHeaderSettings.Controls.Add(Me.Label15)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBoxHeaderSettings, "Define the ToolTips Header Presentation.")
        Me.GroupBoxHeaderSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxHeaderSettings.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxHeaderSettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxHeaderSettings.Location = New System.Drawing.Point(555, 169)
        Me.GroupBoxHeaderSettings.Name = "GroupBoxHeaderSettings"
        Me.GroupBoxHeaderSettings.Size = New System.Drawing.Size(612, 208)
        Me.GroupBoxHeaderSettings.TabIndex = 2
        Me.GroupBoxHeaderSettings.TabStop = False
        Me.GroupBoxHeaderSettings.Text = "Header"
        '
        'GroupBoxHeaderImage
        '
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImageNone)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage7)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage6)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage5)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage4)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage3)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage2)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage1)
        Me.GroupBoxHeaderImage.Controls.Add(Me.RadioButtonImage0)
        Me.GroupBoxHeaderImage.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxHeaderImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxHeaderImage.Location = New System.Drawing.Point(237, 100)
        Me.GroupBoxHeaderImage.Name = "GroupBoxHeaderImage"
        Me.GroupBoxHeaderImage.Size = New System.Drawing.Size(360, 100)
        Me.GroupBoxHeaderImage.TabIndex = 4
        Me.GroupBoxHeaderImage.TabStop = False
        Me.GroupBoxHeaderImage.Tag = "-1"
        Me.GroupBoxHeaderImage.Text = "Image"
        '
        'RadioButtonImageNone
        '
        Me.RadioButtonImageNone.AutoSize = True
        Me.RadioButtonImageNone.Checked = True
        Me.RadioButtonImageNone.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonImageNone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImageNone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImageNone.Location = New System.Drawing.Point(12, 74)
        Me.RadioButtonImageNone.Name = "RadioButtonImageNone"
        Me.RadioButtonImageNone.Size = New System.Drawing.Size(85, 22)
        Me.RadioButtonImageNone.TabIndex = 8
        Me.RadioButtonImageNone.TabStop = True
        Me.RadioButtonImageNone.Tag = "-1"
        Me.RadioButtonImageNone.Text = "No Image"
        '
        'RadioButtonImage7
        '
        Me.RadioButtonImage7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage7.ImageIndex = 7
        Me.RadioButtonImage7.ImageList = Me.ImageList1
        Me.RadioButtonImage7.Location = New System.Drawing.Point(299, 45)
        Me.RadioButtonImage7.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage7.Name = "RadioButtonImage7"
        Me.RadioButtonImage7.Size = New System.Drawing.Size(49, 30)
        Me.RadioButtonImage7.TabIndex = 7
        Me.RadioButtonImage7.Tag = "7"
        '
        'RadioButtonImage6
        '
        Me.RadioButtonImage6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage6.ImageIndex = 6
        Me.RadioButtonImage6.ImageList = Me.ImageList1
        Me.RadioButtonImage6.Location = New System.Drawing.Point(299, 17)
        Me.RadioButtonImage6.Name = "RadioButtonImage6"
        Me.RadioButtonImage6.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage6.TabIndex = 6
        Me.RadioButtonImage6.Tag = "6"
        '
        'RadioButtonImage5
        '
        Me.RadioButtonImage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage5.ImageIndex = 5
        Me.RadioButtonImage5.ImageList = Me.ImageList1
        Me.RadioButtonImage5.Location = New System.Drawing.Point(203, 45)
        Me.RadioButtonImage5.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage5.Name = "RadioButtonImage5"
        Me.RadioButtonImage5.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage5.TabIndex = 5
        Me.RadioButtonImage5.Tag = "5"
        '
        'RadioButtonImage4
        '
        Me.RadioButtonImage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage4.ImageIndex = 4
        Me.RadioButtonImage4.ImageList = Me.ImageList1
        Me.RadioButtonImage4.Location = New System.Drawing.Point(203, 17)
        Me.RadioButtonImage4.Name = "RadioButtonImage4"
        Me.RadioButtonImage4.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage4.TabIndex = 4
        Me.RadioButtonImage4.Tag = "4"
        '
        'RadioButtonImage3
        '
        Me.RadioButtonImage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage3.ImageIndex = 3
        Me.RadioButtonImage3.ImageList = Me.ImageList1
        Me.RadioButtonImage3.Location = New System.Drawing.Point(107, 45)
        Me.RadioButtonImage3.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage3.Name = "RadioButtonImage3"
        Me.RadioButtonImage3.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage3.TabIndex = 3
        Me.RadioButtonImage3.Tag = "3"
        '
        'RadioButtonImage2
        '
        Me.RadioButtonImage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage2.ImageIndex = 2
        Me.RadioButtonImage2.ImageList = Me.ImageList1
        Me.RadioButtonImage2.Location = New System.Drawing.Point(107, 17)
        Me.RadioButtonImage2.Name = "RadioButtonImage2"
        Me.RadioButtonImage2.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage2.TabIndex = 2
        Me.RadioButtonImage2.Tag = "2"
        '
        'RadioButtonImage1
        '
        Me.RadioButtonImage1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage1.ImageIndex = 1
        Me.RadioButtonImage1.ImageList = Me.ImageList1
        Me.RadioButtonImage1.Location = New System.Drawing.Point(12, 45)
        Me.RadioButtonImage1.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonImage1.Name = "RadioButtonImage1"
        Me.RadioButtonImage1.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage1.TabIndex = 1
        Me.RadioButtonImage1.Tag = "1"
        '
        'RadioButtonImage0
        '
        Me.RadioButtonImage0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonImage0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonImage0.ImageIndex = 0
        Me.RadioButtonImage0.ImageList = Me.ImageList1
        Me.RadioButtonImage0.Location = New System.Drawing.Point(12, 17)
        Me.RadioButtonImage0.Name = "RadioButtonImage0"
        Me.RadioButtonImage0.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonImage0.TabIndex = 0
        Me.RadioButtonImage0.Tag = "0"
        '
        'CheckBoxHeaderVisible
        '
        Me.CheckBoxHeaderVisible.AutoSize = True
        Me.CheckBoxHeaderVisible.Checked = True
        Me.CheckBoxHeaderVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxHeaderVisible.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxHeaderVisible.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxHeaderVisible.Location = New System.Drawing.Point(239, 16)
        Me.CheckBoxHeaderVisible.Name = "CheckBoxHeaderVisible"
        Me.CheckBoxHeaderVisible.Size = New System.Drawing.Size(118, 22)
        Me.CheckBoxHeaderVisible.TabIndex = 0
        Me.CheckBoxHeaderVisible.Text = "Header Visible"
        Me.CheckBoxHeaderVisible.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(234, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 18)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Text:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxHeaderText
        '
        Me.TextBoxHeaderText.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeaderText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxHeaderText.Location = New System.Drawing.Point(280, 43)
        Me.TextBoxHeaderText.Multiline = True
        Me.TextBoxHeaderText.Name = "TextBoxHeaderText"
        Me.TextBoxHeaderText.Size = New System.Drawing.Size(317, 21)
        Me.TextBoxHeaderText.TabIndex = 1
        Me.TextBoxHeaderText.Text = "dbiTips General Functionality Demo"
        Me.TextBoxHeaderText.WordWrap = False
        '
        'ButtonHeaderFont
        '
        Me.ButtonHeaderFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHeaderFont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHeaderFont.Location = New System.Drawing.Point(489, 70)
        Me.ButtonHeaderFont.Name = "ButtonHeaderFont"
        Me.ButtonHeaderFont.Size = New System.Drawing.Size(93, 30)
        Me.ButtonHeaderFont.TabIndex = 3
        Me.ButtonHeaderFont.Text = "Font"
        '
        'ButtonHeaderForeColorSelect
        '
        Me.ButtonHeaderForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHeaderForeColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonHeaderForeColorSelect.Location = New System.Drawing.Point(406, 70)
        Me.ButtonHeaderForeColorSelect.Name = "ButtonHeaderForeColorSelect"
        Me.ButtonHeaderForeColorSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonHeaderForeColorSelect.TabIndex = 2
        Me.ButtonHeaderForeColorSelect.Text = "..."
        '
        'PanelHeaderForeColor
        '
        Me.PanelHeaderForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.PanelHeaderForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHeaderForeColor.Location = New System.Drawing.Point(323, 70)
        Me.PanelHeaderForeColor.Name = "PanelHeaderForeColor"
        Me.PanelHeaderForeColor.Size = New System.Drawing.Size(45, 30)
        Me.PanelHeaderForeColor.TabIndex = 85
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(235, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 18)
        Me.Label11.TabIndex = 84
        Me.Label11.Text = "Fore Color:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(15, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(215, 114)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "The header properties define the style and content of the header of the tooltip. " & _
    " Headers provide the developer with an option for consistent branding/titling fo" & _
    "r the tooltip content."
        '
        'GroupBoxFooterSettings
        '
        Me.GroupBoxFooterSettings.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxFooterSettings.BackColor = System.Drawing.Color.White
        Me.GroupBoxFooterSettings.Controls.Add(Me.GroupBoxFooterImage)
        Me.GroupBoxFooterSettings.Controls.Add(Me.CheckBoxFooterVisible)
        Me.GroupBoxFooterSettings.Controls.Add(Me.Label2)
        Me.GroupBoxFooterSettings.Controls.Add(Me.TextBoxFooterText)
        Me.GroupBoxFooterSettings.Controls.Add(Me.ButtonFooterFont)
        Me.GroupBoxFooterSettings.Controls.Add(Me.ButtonFooterForeColorSelect)
        Me.GroupBoxFooterSettings.Controls.Add(Me.PanelFooterForeColor)
        Me.GroupBoxFooterSettings.Controls.Add(Me.Label3)
        Me.GroupBoxFooterSettings.Controls.Add(Me.Label4)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBoxFooterSettings, "Define the ToolTips Footer Presentation.  ")
        Me.GroupBoxFooterSettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxFooterSettings.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFooterSettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxFooterSettings.Location = New System.Drawing.Point(555, 475)
        Me.GroupBoxFooterSettings.Name = "GroupBoxFooterSettings"
        Me.GroupBoxFooterSettings.Size = New System.Drawing.Size(612, 210)
        Me.GroupBoxFooterSettings.TabIndex = 4
        Me.GroupBoxFooterSettings.TabStop = False
        Me.GroupBoxFooterSettings.Text = "Footer"
        '
        'GroupBoxFooterImage
        '
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImageNone)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage8)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage7)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage6)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage5)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage4)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage3)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage2)
        Me.GroupBoxFooterImage.Controls.Add(Me.RadioButtonFImage0)
        Me.GroupBoxFooterImage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFooterImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.GroupBoxFooterImage.Location = New System.Drawing.Point(240, 104)
        Me.GroupBoxFooterImage.Name = "GroupBoxFooterImage"
        Me.GroupBoxFooterImage.Size = New System.Drawing.Size(360, 100)
        Me.GroupBoxFooterImage.TabIndex = 4
        Me.GroupBoxFooterImage.TabStop = False
        Me.GroupBoxFooterImage.Tag = "-1"
        Me.GroupBoxFooterImage.Text = "Image"
        '
        'RadioButtonFImageNone
        '
        Me.RadioButtonFImageNone.AutoSize = True
        Me.RadioButtonFImageNone.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonFImageNone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImageNone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImageNone.Location = New System.Drawing.Point(12, 74)
        Me.RadioButtonFImageNone.Name = "RadioButtonFImageNone"
        Me.RadioButtonFImageNone.Size = New System.Drawing.Size(85, 22)
        Me.RadioButtonFImageNone.TabIndex = 8
        Me.RadioButtonFImageNone.Tag = "-1"
        Me.RadioButtonFImageNone.Text = "No Image"
        '
        'RadioButtonFImage8
        '
        Me.RadioButtonFImage8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage8.ImageIndex = 7
        Me.RadioButtonFImage8.ImageList = Me.ImageList1
        Me.RadioButtonFImage8.Location = New System.Drawing.Point(299, 45)
        Me.RadioButtonFImage8.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonFImage8.Name = "RadioButtonFImage8"
        Me.RadioButtonFImage8.Size = New System.Drawing.Size(49, 30)
        Me.RadioButtonFImage8.TabIndex = 7
        Me.RadioButtonFImage8.Tag = "7"
        '
        'RadioButtonFImage7
        '
        Me.RadioButtonFImage7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage7.ImageIndex = 6
        Me.RadioButtonFImage7.ImageList = Me.ImageList1
        Me.RadioButtonFImage7.Location = New System.Drawing.Point(299, 17)
        Me.RadioButtonFImage7.Name = "RadioButtonFImage7"
        Me.RadioButtonFImage7.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage7.TabIndex = 6
        Me.RadioButtonFImage7.Tag = "6"
        '
        'RadioButtonFImage6
        '
        Me.RadioButtonFImage6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage6.ImageIndex = 5
        Me.RadioButtonFImage6.ImageList = Me.ImageList1
        Me.RadioButtonFImage6.Location = New System.Drawing.Point(203, 45)
        Me.RadioButtonFImage6.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonFImage6.Name = "RadioButtonFImage6"
        Me.RadioButtonFImage6.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage6.TabIndex = 5
        Me.RadioButtonFImage6.Tag = "5"
        '
        'RadioButtonFImage5
        '
        Me.RadioButtonFImage5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage5.ImageIndex = 4
        Me.RadioButtonFImage5.ImageList = Me.ImageList1
        Me.RadioButtonFImage5.Location = New System.Drawing.Point(203, 17)
        Me.RadioButtonFImage5.Name = "RadioButtonFImage5"
        Me.RadioButtonFImage5.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage5.TabIndex = 4
        Me.RadioButtonFImage5.Tag = "4"
        '
        'RadioButtonFImage4
        '
        Me.RadioButtonFImage4.Checked = True
        Me.RadioButtonFImage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage4.ImageIndex = 10
        Me.RadioButtonFImage4.ImageList = Me.ImageList1
        Me.RadioButtonFImage4.Location = New System.Drawing.Point(107, 45)
        Me.RadioButtonFImage4.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonFImage4.Name = "RadioButtonFImage4"
        Me.RadioButtonFImage4.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage4.TabIndex = 3
        Me.RadioButtonFImage4.TabStop = True
        Me.RadioButtonFImage4.Tag = "3"
        '
        'RadioButtonFImage3
        '
        Me.RadioButtonFImage3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage3.ImageIndex = 2
        Me.RadioButtonFImage3.ImageList = Me.ImageList1
        Me.RadioButtonFImage3.Location = New System.Drawing.Point(107, 17)
        Me.RadioButtonFImage3.Name = "RadioButtonFImage3"
        Me.RadioButtonFImage3.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage3.TabIndex = 2
        Me.RadioButtonFImage3.Tag = "2"
        '
        'RadioButtonFImage2
        '
        Me.RadioButtonFImage2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage2.ImageIndex = 1
        Me.RadioButtonFImage2.ImageList = Me.ImageList1
        Me.RadioButtonFImage2.Location = New System.Drawing.Point(12, 45)
        Me.RadioButtonFImage2.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonFImage2.Name = "RadioButtonFImage2"
        Me.RadioButtonFImage2.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage2.TabIndex = 1
        Me.RadioButtonFImage2.Tag = "1"
        '
        'RadioButtonFImage0
        '
        Me.RadioButtonFImage0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RadioButtonFImage0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadioButtonFImage0.ImageIndex = 0
        Me.RadioButtonFImage0.ImageList = Me.ImageList1
        Me.RadioButtonFImage0.Location = New System.Drawing.Point(12, 17)
        Me.RadioButtonFImage0.Name = "RadioButtonFImage0"
        Me.RadioButtonFImage0.Size = New System.Drawing.Size(54, 30)
        Me.RadioButtonFImage0.TabIndex = 0
        Me.RadioButtonFImage0.Tag = "0"
        '
        'CheckBoxFooterVisible
        '
        Me.CheckBoxFooterVisible.AutoSize = True
        Me.CheckBoxFooterVisible.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxFooterVisible.Checked = True
        Me.CheckBoxFooterVisible.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxFooterVisible.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxFooterVisible.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxFooterVisible.Location = New System.Drawing.Point(239, 14)
        Me.CheckBoxFooterVisible.Name = "CheckBoxFooterVisible"
        Me.CheckBoxFooterVisible.Size = New System.Drawing.Size(114, 22)
        Me.CheckBoxFooterVisible.TabIndex = 0
        Me.CheckBoxFooterVisible.Text = "Footer Visible"
        Me.CheckBoxFooterVisible.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxFooterVisible.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(239, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 18)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "Text:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBoxFooterText
        '
        Me.TextBoxFooterText.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFooterText.Location = New System.Drawing.Point(284, 43)
        Me.TextBoxFooterText.Name = "TextBoxFooterText"
        Me.TextBoxFooterText.Size = New System.Drawing.Size(317, 23)
        Me.TextBoxFooterText.TabIndex = 1
        Me.TextBoxFooterText.Text = "Visit www.vendor.example for more information"
        '
        'ButtonFooterFont
        '
        Me.ButtonFooterFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFooterFont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFooterFont.Location = New System.Drawing.Point(497, 74)
        Me.ButtonFooterFont.Name = "ButtonFooterFont"
        Me.ButtonFooterFont.Size = New System.Drawing.Size(93, 30)
        Me.ButtonFooterFont.TabIndex = 3
        Me.ButtonFooterFont.Text = "Font"
        '
        'ButtonFooterForeColorSelect
        '
        Me.ButtonFooterForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFooterForeColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFooterForeColorSelect.Location = New System.Drawing.Point(414, 74)
        Me.ButtonFooterForeColorSelect.Name = "ButtonFooterForeColorSelect"
        Me.ButtonFooterForeColorSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonFooterForeColorSelect.TabIndex = 2
        Me.ButtonFooterForeColorSelect.Text = "..."
        '
        'PanelFooterForeColor
        '
        Me.PanelFooterForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.PanelFooterForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFooterForeColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.PanelFooterForeColor.Location = New System.Drawing.Point(331, 74)
        Me.PanelFooterForeColor.Name = "PanelFooterForeColor"
        Me.PanelFooterForeColor.Size = New System.Drawing.Size(45, 30)
        Me.PanelFooterForeColor.TabIndex = 85
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(242, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 18)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Fore Color:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(15, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 140)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "The footer properties define the style and content of the footer of the tooltip. " & _
    " Footers provide the developer with an option for consistent presentation of the" & _
    " source or reason for the tooltip."
        '
        'GroupBoxBodySettings
        '
        Me.GroupBoxBodySettings.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxBodySettings.BackColor = System.Drawing.Color.White
        Me.GroupBoxBodySettings.Controls.Add(Me.ButtonBodyFont)
        Me.GroupBoxBodySettings.Controls.Add(Me.ButtonBodyForeColorSelect)
        Me.GroupBoxBodySettings.Controls.Add(Me.PanelBodyForeColor)
        Me.GroupBoxBodySettings.Controls.Add(Me.Label5)
        Me.GroupBoxBodySettings.Controls.Add(Me.Label7)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBoxBodySettings, "Define the ToolTips Body Presentation.")
        Me.GroupBoxBodySettings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxBodySettings.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBodySettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxBodySettings.Location = New System.Drawing.Point(555, 379)
        Me.GroupBoxBodySettings.Name = "GroupBoxBodySettings"
        Me.GroupBoxBodySettings.Size = New System.Drawing.Size(612, 90)
        Me.GroupBoxBodySettings.TabIndex = 3
        Me.GroupBoxBodySettings.TabStop = False
        Me.GroupBoxBodySettings.Text = "Body"
        '
        'ButtonBodyFont
        '
        Me.ButtonBodyFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBodyFont.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBodyFont.Location = New System.Drawing.Point(505, 31)
        Me.ButtonBodyFont.Name = "ButtonBodyFont"
        Me.ButtonBodyFont.Size = New System.Drawing.Size(93, 30)
        Me.ButtonBodyFont.TabIndex = 1
        Me.ButtonBodyFont.Text = "Font"
        '
        'ButtonBodyForeColorSelect
        '
        Me.ButtonBodyForeColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBodyForeColorSelect.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBodyForeColorSelect.Location = New System.Drawing.Point(422, 31)
        Me.ButtonBodyForeColorSelect.Name = "ButtonBodyForeColorSelect"
        Me.ButtonBodyForeColorSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonBodyForeColorSelect.TabIndex = 0
        Me.ButtonBodyForeColorSelect.Text = "..."
        '
        'PanelBodyForeColor
        '
        Me.PanelBodyForeColor.BackColor = System.Drawing.Color.Black
        Me.PanelBodyForeColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBodyForeColor.Location = New System.Drawing.Point(339, 31)
        Me.PanelBodyForeColor.Name = "PanelBodyForeColor"
        Me.PanelBodyForeColor.Size = New System.Drawing.Size(45, 30)
        Me.PanelBodyForeColor.TabIndex = 89
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(254, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 18)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Fore Color:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(15, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(233, 62)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "The body properties define the presentation of the body area of the tooltip."
        '
        'GroupBoxProgramming
        '
        Me.GroupBoxProgramming.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxProgramming.BackColor = System.Drawing.Color.White
        Me.GroupBoxProgramming.Controls.Add(Me.CheckBoxUserDrawnTip)
        Me.GroupBoxProgramming.Controls.Add(Me.Label18)
        Me.GroupBoxProgramming.Controls.Add(Me.buttonTipObject)
        Me.GroupBoxProgramming.Controls.Add(Me.Label19)
        Me.DbiTips1.SetdbiTipsText(Me.GroupBoxProgramming, "Click on the button in the bottom" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "right hand corner o" & _
        "f this group box" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to view the code used to generate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the custom toolt" & _
        "ip.")
        Me.GroupBoxProgramming.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxProgramming.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxProgramming.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxProgramming.Location = New System.Drawing.Point(12, 469)
        Me.GroupBoxProgramming.Name = "GroupBoxProgramming"
        Me.GroupBoxProgramming.Size = New System.Drawing.Size(511, 214)
        Me.GroupBoxProgramming.TabIndex = 1
        Me.GroupBoxProgramming.TabStop = False
        Me.GroupBoxProgramming.Text = "Programming The dbiTips Control"
        '
        'CheckBoxUserDrawnTip
        '
        Me.CheckBoxUserDrawnTip.AutoSize = True
        Me.CheckBoxUserDrawnTip.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxUserDrawnTip.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxUserDrawnTip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxUserDrawnTip.Location = New System.Drawing.Point(385, 132)
        Me.CheckBoxUserDrawnTip.Name = "CheckBoxUserDrawnTip"
        Me.CheckBoxUserDrawnTip.Size = New System.Drawing.Size(120, 22)
        Me.CheckBoxUserDrawnTip.TabIndex = 92
        Me.CheckBoxUserDrawnTip.Text = "User Drawn Tip"
        Me.CheckBoxUserDrawnTip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxUserDrawnTip.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(7, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(370, 62)
        Me.Label18.TabIndex = 91
        Me.Label18.Text = "Hover the mouse over the button to the right to view custom dbiToolTip object and" & _
    " click the button to view the code behind the MouseHover event." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'buttonTipObject
        '
        Me.buttonTipObject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonTipObject.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonTipObject.Location = New System.Drawing.Point(408, 165)
        Me.buttonTipObject.Name = "buttonTipObject"
        Me.buttonTipObject.Size = New System.Drawing.Size(93, 30)
        Me.buttonTipObject.TabIndex = 0
        Me.buttonTipObject.Text = "Tip Object"
        Me.buttonTipObject.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(7, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(495, 115)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'btnFeatures
        '
        Me.btnFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFeatures.AutoSize = True
        Me.DbiTips1.SetdbiTipsText(Me.btnFeatures, "Navigate to the Studio Controls for .NET - dbiTips product page.")
        Me.btnFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeatures.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeatures.Location = New System.Drawing.Point(975, 707)
        Me.btnFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFeatures.Name = "btnFeatures"
        Me.btnFeatures.Size = New System.Drawing.Size(93, 30)
        Me.btnFeatures.TabIndex = 87
        Me.btnFeatures.Text = "Features"
        Me.btnFeatures.UseVisualStyleBackColor = False
        '
        'GroupBoxGeneral
        '
        Me.GroupBoxGeneral.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBoxGeneral.BackColor = System.Drawing.Color.White
        Me.GroupBoxGeneral.Controls.Add(Me.CheckBoxShadowbox)
        Me.GroupBoxGeneral.Controls.Add(Me.Label17)
        Me.GroupBoxGeneral.Controls.Add(Me.ComboBoxBorderStyle)
        Me.GroupBoxGeneral.Controls.Add(Me.Label16)
        Me.GroupBoxGeneral.Controls.Add(Me.Label10)
        Me.GroupBoxGeneral.Controls.Add(Me.ComboBoxControlStyle)
        Me.GroupBoxGeneral.Controls.Add(Me.ComboBoxFillType)
        Me.GroupBoxGeneral.Controls.Add(Me.Label12)
        Me.GroupBoxGeneral.Controls.Add(Me.ButtonBackColorSelect)
        Me.GroupBoxGeneral.Controls.Add(Me.PanelBackColor)
        Me.GroupBoxGeneral.Controls.Add(Me.Label14)
        Me.GroupBoxGeneral.Controls.Add(Me.Label13)
        Me.GroupBoxGeneral.Controls.Add(Me.PanelBackColorTo)
        Me.GroupBoxGeneral.Controls.Add(Me.ButtonBackColorToSelect)
        Me.GroupBoxGeneral.Controls.Add(Me.ButtonBorderColorSelect)
        Me.GroupBoxGeneral.Controls.Add(Me.PanelBorderColor)
        Me.GroupBoxGeneral.Controls.Add(Me.Label6)
        Me.GroupBoxGeneral.Controls.Add(Me.Label9)
        Me.GroupBoxGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxGeneral.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxGeneral.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.GroupBoxGeneral.Location = New System.Drawing.Point(12, 172)
        Me.GroupBoxGeneral.Name = "GroupBoxGeneral"
        Me.GroupBoxGeneral.Size = New System.Drawing.Size(513, 266)
        Me.GroupBoxGeneral.TabIndex = 0
        Me.GroupBoxGeneral.TabStop = False
        Me.GroupBoxGeneral.Text = "General Properties"
        '
        'CheckBoxShadowbox
        '
        Me.CheckBoxShadowbox.AutoSize = True
        Me.CheckBoxShadowbox.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxShadowbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckBoxShadowbox.Location = New System.Drawing.Point(230, 238)
        Me.CheckBoxShadowbox.Name = "CheckBoxShadowbox"
        Me.CheckBoxShadowbox.Size = New System.Drawing.Size(102, 22)
        Me.CheckBoxShadowbox.TabIndex = 6
        Me.CheckBoxShadowbox.Text = "Shadow Box"
        Me.CheckBoxShadowbox.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(229, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(268, 1)
        Me.Label17.TabIndex = 102
        '
        'ComboBoxBorderStyle
        '
        Me.ComboBoxBorderStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxBorderStyle.Location = New System.Drawing.Point(332, 171)
        Me.ComboBoxBorderStyle.Name = "ComboBoxBorderStyle"
        Me.ComboBoxBorderStyle.Size = New System.Drawing.Size(170, 26)
        Me.ComboBoxBorderStyle.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(230, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 18)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "Border Style:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(230, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 18)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "Control Style:"
        '
        'ComboBoxControlStyle
        '
        Me.ComboBoxControlStyle.FormattingEnabled = True
        Me.ComboBoxControlStyle.Location = New System.Drawing.Point(352, 24)
        Me.ComboBoxControlStyle.Name = "ComboBoxControlStyle"
        Me.ComboBoxControlStyle.Size = New System.Drawing.Size(146, 26)
        Me.ComboBoxControlStyle.TabIndex = 0
        '
        'ComboBoxFillType
        '
        Me.ComboBoxFillType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ComboBoxFillType.Items.AddRange(New Object() {"Solid", "Horizontal", "Vertical", "Diagonal", "Reverse Diagonal", "Horizontal Bump", "Vertical Bump", "Diamond", "Pyramid", "Circle", "Ellipse", "HorizontalEdge", "VerticalEdge"})
        Me.ComboBoxFillType.Location = New System.Drawing.Point(332, 140)
        Me.ComboBoxFillType.Name = "ComboBoxFillType"
        Me.ComboBoxFillType.Size = New System.Drawing.Size(170, 26)
        Me.ComboBoxFillType.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(230, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 18)
        Me.Label12.TabIndex = 97
        Me.Label12.Text = "Fill Type:"
        '
        'ButtonBackColorSelect
        '
        Me.ButtonBackColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorSelect.Location = New System.Drawing.Point(385, 67)
        Me.ButtonBackColorSelect.Name = "ButtonBackColorSelect"
        Me.ButtonBackColorSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonBackColorSelect.TabIndex = 1
        Me.ButtonBackColorSelect.Tag = ""
        Me.ButtonBackColorSelect.Text = "..."
        '
        'PanelBackColor
        '
        Me.PanelBackColor.BackColor = System.Drawing.Color.White
        Me.PanelBackColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColor.ForeColor = System.Drawing.Color.Orange
        Me.PanelBackColor.Location = New System.Drawing.Point(332, 67)
        Me.PanelBackColor.Name = "PanelBackColor"
        Me.PanelBackColor.Size = New System.Drawing.Size(45, 30)
        Me.PanelBackColor.TabIndex = 93
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(230, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 18)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Back Color:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(230, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 18)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "Back Color To:"
        '
        'PanelBackColorTo
        '
        Me.PanelBackColorTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.PanelBackColorTo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBackColorTo.Location = New System.Drawing.Point(332, 103)
        Me.PanelBackColorTo.Name = "PanelBackColorTo"
        Me.PanelBackColorTo.Size = New System.Drawing.Size(45, 30)
        Me.PanelBackColorTo.TabIndex = 95
        '
        'ButtonBackColorToSelect
        '
        Me.ButtonBackColorToSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBackColorToSelect.Location = New System.Drawing.Point(384, 103)
        Me.ButtonBackColorToSelect.Name = "ButtonBackColorToSelect"
        Me.ButtonBackColorToSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonBackColorToSelect.TabIndex = 2
        Me.ButtonBackColorToSelect.Text = "..."
        '
        'ButtonBorderColorSelect
        '
        Me.ButtonBorderColorSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonBorderColorSelect.Location = New System.Drawing.Point(384, 205)
        Me.ButtonBorderColorSelect.Name = "ButtonBorderColorSelect"
        Me.ButtonBorderColorSelect.Size = New System.Drawing.Size(45, 30)
        Me.ButtonBorderColorSelect.TabIndex = 5
        Me.ButtonBorderColorSelect.Text = "..."
        '
        'PanelBorderColor
        '
        Me.PanelBorderColor.BackColor = System.Drawing.SystemColors.ControlText
        Me.PanelBorderColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBorderColor.Location = New System.Drawing.Point(332, 205)
        Me.PanelBorderColor.Name = "PanelBorderColor"
        Me.PanelBorderColor.Size = New System.Drawing.Size(45, 30)
        Me.PanelBorderColor.TabIndex = 89
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(230, 211)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Border Color:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(7, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(217, 216)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(138, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(141, 49)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "dbiTips"
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGrid1.Location = New System.Drawing.Point(555, 163)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiTips1
        Me.PropertyGrid1.Size = New System.Drawing.Size(598, 522)
        Me.PropertyGrid1.TabIndex = 86
        Me.PropertyGrid1.Visible = False
        '
        'DbiTips1
        '
        Me.DbiTips1.AutoPopDelay = 10000
        Me.DbiTips1.BackColor = System.Drawing.Color.White
        Me.DbiTips1.BackColorTo = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DbiTips1.BodyFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips1.BodyForeColor = System.Drawing.Color.Black
        Me.DbiTips1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.DbiTips1.BorderStyle = Global.Dbi.WinControl.Tips.enumBorderStyle.Regular
        Me.DbiTips1.FillType = Global.Dbi.enumFillType.Vertical
        Me.DbiTips1.FooterFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips1.FooterForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.DbiTips1.FooterImage = My.Resources.Resources.QuestionMark1
        Me.DbiTips1.FooterLineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.DbiTips1.FooterText = "Visit www.vendor.example for more information"
        Me.DbiTips1.HeaderFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.DbiTips1.HeaderText = "dbi Tips General Functionality Demo"
        Me.DbiTips1.ImageInText = True
        Me.DbiTips1.ImageList = Me.ImageList1
        Me.DbiTips1.MaskColor = System.Drawing.Color.Empty
        Me.DbiTips1.ShadowBox = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(12, 35)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'DbiTips2
        '
        Me.DbiTips2.BackColor = System.Drawing.Color.Transparent
        Me.DbiTips2.BackColorTo = System.Drawing.Color.Transparent
        Me.DbiTips2.BodyFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips2.BodyForeColor = System.Drawing.Color.Transparent
        Me.DbiTips2.BorderColor = System.Drawing.Color.Transparent
        Me.DbiTips2.FooterFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips2.FooterForeColor = System.Drawing.Color.Transparent
        Me.DbiTips2.FooterLineColor = System.Drawing.Color.Transparent
        Me.DbiTips2.FooterVisible = False
        Me.DbiTips2.HeaderFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiTips2.HeaderForeColor = System.Drawing.Color.Transparent
        Me.DbiTips2.HeaderVisible = False
        Me.DbiTips2.MaskColor = System.Drawing.Color.Empty
        Me.DbiTips2.ShadowBox = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1179, 746)
        Me.Controls.Add(Me.btnFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBoxProgramming)
        Me.Controls.Add(Me.GroupBoxGeneral)
        Me.Controls.Add(Me.LinkLabeldbiTipsProperties)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LinkLabelSendFeedBack)
        Me.Controls.Add(Me.LinkLabelCTNETWebsite)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBoxFooterSettings)
        Me.Controls.Add(Me.GroupBoxHeaderSettings)
        Me.Controls.Add(Me.GroupBoxBodySettings)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1195, 785)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiTips General Demo"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxHeaderSettings.ResumeLayout(False)
        Me.GroupBoxHeaderSettings.PerformLayout()
        Me.GroupBoxHeaderImage.ResumeLayout(False)
        Me.GroupBoxHeaderImage.PerformLayout()
        Me.GroupBoxFooterSettings.ResumeLayout(False)
        Me.GroupBoxFooterSettings.PerformLayout()
        Me.GroupBoxFooterImage.ResumeLayout(False)
        Me.GroupBoxFooterImage.PerformLayout()
        Me.GroupBoxBodySettings.ResumeLayout(False)
        Me.GroupBoxBodySettings.PerformLayout()
        Me.GroupBoxProgramming.ResumeLayout(False)
        Me.GroupBoxProgramming.PerformLayout()
        Me.GroupBoxGeneral.ResumeLayout(False)
        Me.GroupBoxGeneral.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabelSendFeedBack As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelCTNETWebsite As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LinkLabeldbiTipsProperties As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents DbiTips1 As Global.Dbi.WinControl.Tips.dbiTips
    Private WithEvents GroupBoxHeaderSettings As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxHeaderImage As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonImageNone As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonImage0 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxHeaderVisible As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeaderText As System.Windows.Forms.TextBox
    Friend WithEvents ButtonHeaderFont As System.Windows.Forms.Button
    Friend WithEvents ButtonHeaderForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelHeaderForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private WithEvents GroupBoxFooterSettings As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxFooterVisible As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFooterText As System.Windows.Forms.TextBox
    Friend WithEvents ButtonFooterFont As System.Windows.Forms.Button
    Friend WithEvents ButtonFooterForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelFooterForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxFooterImage As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonFImageNone As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFImage0 As System.Windows.Forms.RadioButton
    Private WithEvents GroupBoxBodySettings As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonBodyFont As System.Windows.Forms.Button
    Friend WithEvents ButtonBodyForeColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBodyForeColor As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents GroupBoxGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxControlStyle As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxFillType As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBackColor As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelBackColorTo As System.Windows.Forms.Panel
    Friend WithEvents ButtonBackColorToSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonBorderColorSelect As System.Windows.Forms.Button
    Friend WithEvents PanelBorderColor As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBorderStyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxShadowbox As System.Windows.Forms.CheckBox
    Private WithEvents GroupBoxProgramming As System.Windows.Forms.GroupBox
    Friend WithEvents buttonTipObject As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents btnFeatures As System.Windows.Forms.Button
    Friend WithEvents CheckBoxUserDrawnTip As System.Windows.Forms.CheckBox
    Friend WithEvents DbiTips2 As Global.Dbi.WinControl.Tips.dbiTips

End Class
