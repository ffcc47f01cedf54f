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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DbiColumnItem28 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem29 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem30 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem31 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem32 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem33 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim DbiColumnItem34 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Me.ContextMenuContactDetails = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemNewDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDeleteDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dataBindingDB = New dbiListDataBinding.DataBindingDB()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dbiListDetails = New Dbi.WinControl.List.dbiList()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.dbiListContacts = New Dbi.WinControl.List.dbiList()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.ContextMenuContactDetails.SuspendLayout()
        CType(Me.dataBindingDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuContactDetails
        '
        Me.ContextMenuContactDetails.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemNewDetail, Me.ToolStripMenuItemDeleteDetail})
        Me.ContextMenuContactDetails.Name = "ContextMenuContactDetails"
        Me.ContextMenuContactDetails.Size = New System.Drawing.Size(141, 48)
        Me.ContextMenuContactDetails.Text = "Contact Details"
        '
        'ToolStripMenuItemNewDetail
        '
        Me.ToolStripMenuItemNewDetail.Name = "ToolStripMenuItemNewDetail"
        Me.ToolStripMenuItemNewDetail.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItemNewDetail.Text = "New Detail"
        '
        'ToolStripMenuItemDeleteDetail
        '
        Me.ToolStripMenuItemDeleteDetail.Name = "ToolStripMenuItemDeleteDetail"
        Me.ToolStripMenuItemDeleteDetail.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItemDeleteDetail.Text = "Delete Detail"
        '
        'imageList1
        '
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imageList1.Images.SetKeyName(0, "Notes.png")
        '
        'dataBindingDB
        '
        Me.dataBindingDB.DataSetName = "DataBindingDB"
        Me.dataBindingDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(313, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(771, 138)
        Me.GroupBox3.TabIndex = 78
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiList Databinding Demo"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(755, 115)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dbiListDetails
        '
        Me.dbiListDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbiListDetails.ArrowOffset = New System.Drawing.Point(-5, 0)
        Me.dbiListDetails.BackColor = System.Drawing.Color.White
        Me.dbiListDetails.BodyFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListDetails.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListDetails.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListDetails.BorderType = Dbi.enumBorderType.Solid
        DbiColumnItem28.BackColor = System.Drawing.Color.Empty
        DbiColumnItem28.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem28.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem28.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem28.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem28.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem28.Text = "Subject"
        DbiColumnItem28.Width = 150
        DbiColumnItem29.BackColor = System.Drawing.Color.Empty
        DbiColumnItem29.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem29.DataType = Dbi.WinControl.enumDataType.DateTime
        DbiColumnItem29.EditType = Dbi.WinControl.enumEditType.Wheel
        DbiColumnItem29.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem29.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem29.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem29.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem29.Sortable = True
        DbiColumnItem29.Text = "Date"
        DbiColumnItem29.Width = 120
        DbiColumnItem30.BackColor = System.Drawing.Color.Empty
        DbiColumnItem30.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem30.EditType = Dbi.WinControl.enumEditType.Wheel
        DbiColumnItem30.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem30.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem30.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem30.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem30.Text = "Time"
        DbiColumnItem30.Width = 120
        DbiColumnItem31.BackColor = System.Drawing.Color.Empty
        DbiColumnItem31.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem31.EditType = Dbi.WinControl.enumEditType.Choice
        DbiColumnItem31.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem31.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem31.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem31.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem31.Text = "Type"
        DbiColumnItem31.Width = 100
        DbiColumnItem32.BackColor = System.Drawing.Color.Empty
        DbiColumnItem32.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem32.DataType = Dbi.WinControl.enumDataType.Boolean
        DbiColumnItem32.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem32.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem32.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem32.Format.CheckBox = Dbi.enumCheckBox.Square
        DbiColumnItem32.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem32.Text = "Follow Up?"
        DbiColumnItem32.Width = 80
        DbiColumnItem33.BackColor = System.Drawing.Color.Empty
        DbiColumnItem33.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem33.DataType = Dbi.WinControl.enumDataType.[Long]
        DbiColumnItem33.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem33.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem33.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem33.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem33.Sortable = True
        DbiColumnItem33.Text = "Sort"
        DbiColumnItem33.Visible = False
        DbiColumnItem33.Width = 150
        DbiColumnItem34.BackColor = System.Drawing.Color.Empty
        DbiColumnItem34.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem34.DataType = Dbi.WinControl.enumDataType.Note
        DbiColumnItem34.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem34.Format.BackColor = System.Drawing.Color.Empty
        DbiColumnItem34.Format.BackColorTo = System.Drawing.Color.Empty
        DbiColumnItem34.Format.ForeColor = System.Drawing.Color.Empty
        DbiColumnItem34.Text = "Notes"
        DbiColumnItem34.Width = 40
        Me.dbiListDetails.Columns.Add(DbiColumnItem28)
        Me.dbiListDetails.Columns.Add(DbiColumnItem29)
        Me.dbiListDetails.Columns.Add(DbiColumnItem30)
        Me.dbiListDetails.Columns.Add(DbiColumnItem31)
        Me.dbiListDetails.Columns.Add(DbiColumnItem32)
        Me.dbiListDetails.Columns.Add(DbiColumnItem33)
        Me.dbiListDetails.Columns.Add(DbiColumnItem34)
        Me.dbiListDetails.Culture = New System.Globalization.CultureInfo("en-US")
        Me.dbiListDetails.DateFormat = "MM/dd/yyyy"
        Me.dbiListDetails.DisplayTitle = True
        Me.dbiListDetails.EditAutoNavigate = True
        Me.dbiListDetails.Enabled = False
        Me.dbiListDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListDetails.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListDetails.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListDetails.HeaderBorder = Dbi.enumBorderType.Groove
        Me.dbiListDetails.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListDetails.HeaderForeColor = System.Drawing.Color.White
        Me.dbiListDetails.ImageList = Me.imageList1
        Me.dbiListDetails.LabelEdit = True
        Me.dbiListDetails.ListType = Dbi.WinControl.enumListType.Details
        Me.dbiListDetails.Location = New System.Drawing.Point(293, 150)
        Me.dbiListDetails.Name = "dbiListDetails"
        Me.dbiListDetails.Size = New System.Drawing.Size(650, 522)
        Me.dbiListDetails.TabIndex = 81
        Me.dbiListDetails.TextAntiAlias = True
        Me.dbiListDetails.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dbiListDetails.TitleBackColor = System.Drawing.Color.White
        Me.dbiListDetails.TitleBorder = Dbi.enumBorderType.Solid
        Me.dbiListDetails.TitleFont = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListDetails.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListDetails.TitleText = "Contact Details"
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(1002, 707)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(79, 30)
        Me.ButtonExit.TabIndex = 80
        Me.ButtonExit.Text = "Close"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'dbiListContacts
        '
        Me.dbiListContacts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dbiListContacts.BackColor = System.Drawing.Color.White
        Me.dbiListContacts.BodyFont = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListContacts.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListContacts.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListContacts.BorderType = Dbi.enumBorderType.Solid
        Me.dbiListContacts.DisplayTitle = True
        Me.dbiListContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListContacts.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListContacts.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListContacts.HeaderBorder = Dbi.enumBorderType.Groove
        Me.dbiListContacts.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dbiListContacts.Location = New System.Drawing.Point(12, 150)
        Me.dbiListContacts.Name = "dbiListContacts"
        Me.dbiListContacts.PlusMinusStyle = Dbi.WinControl.enumPlusMinusStyle.Both
        Me.dbiListContacts.Size = New System.Drawing.Size(275, 522)
        Me.dbiListContacts.TabIndex = 79
        Me.dbiListContacts.TextAntiAlias = True
        Me.dbiListContacts.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dbiListContacts.TitleBackColor = System.Drawing.Color.White
        Me.dbiListContacts.TitleBorder = Dbi.enumBorderType.Solid
        Me.dbiListContacts.TitleFont = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiListContacts.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiListContacts.TitleText = "Customer Contacts"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(129, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(906, 708)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 93
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1096, 747)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.dbiListDetails)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.dbiListContacts)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1112, 786)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList DataBinding Demo"
        Me.ContextMenuContactDetails.ResumeLayout(False)
        CType(Me.dataBindingDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContextMenuContactDetails As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemNewDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDeleteDetail As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents imageList1 As System.Windows.Forms.ImageList
    Private WithEvents dataBindingDB As dbiListDataBinding.DataBindingDB
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents dbiListDetails As Dbi.WinControl.List.dbiList
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Private WithEvents dbiListContacts As Dbi.WinControl.List.dbiList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
