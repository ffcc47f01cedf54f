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
        Dim dbiColumnItem1 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim dbiColumnItem2 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim dbiColumnItem3 As Dbi.WinControl.dbiColumnItem = New Dbi.WinControl.dbiColumnItem()
        Dim dbiPageSettings1 As Dbi.WinControl.List.dbiPageSettings = New Dbi.WinControl.List.dbiPageSettings()
        Me.DateTimePickerSearchDate = New System.Windows.Forms.DateTimePicker()
        Me.NumericUpDownSearchNumber = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxSearchText = New System.Windows.Forms.TextBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DbiListSearchSort = New Dbi.WinControl.List.dbiList()
        Me.searchSortDB = New SearchSortDB()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        CType(Me.NumericUpDownSearchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.searchSortDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimePickerSearchDate
        '
        Me.DateTimePickerSearchDate.Location = New System.Drawing.Point(331, 226)
        Me.DateTimePickerSearchDate.Name = "DateTimePickerSearchDate"
        Me.DateTimePickerSearchDate.Size = New System.Drawing.Size(325, 26)
        Me.DateTimePickerSearchDate.TabIndex = 89
        '
        'NumericUpDownSearchNumber
        '
        Me.NumericUpDownSearchNumber.Location = New System.Drawing.Point(241, 226)
        Me.NumericUpDownSearchNumber.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownSearchNumber.Name = "NumericUpDownSearchNumber"
        Me.NumericUpDownSearchNumber.Size = New System.Drawing.Size(86, 26)
        Me.NumericUpDownSearchNumber.TabIndex = 88
        '
        'TextBoxSearchText
        '
        Me.TextBoxSearchText.Location = New System.Drawing.Point(15, 226)
        Me.TextBoxSearchText.Name = "TextBoxSearchText"
        Me.TextBoxSearchText.Size = New System.Drawing.Size(220, 26)
        Me.TextBoxSearchText.TabIndex = 87
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.textBox1)
        Me.groupBox1.Location = New System.Drawing.Point(690, 217)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(243, 218)
        Me.groupBox1.TabIndex = 86
        Me.groupBox1.TabStop = False
        '
        'textBox1
        '
        Me.textBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textBox1.Location = New System.Drawing.Point(6, 19)
        Me.textBox1.Multiline = True
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(229, 187)
        Me.textBox1.TabIndex = 0
        Me.textBox1.Text = resources.GetString("textBox1.Text")
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonExit.AutoSize = True
        Me.ButtonExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonExit.Location = New System.Drawing.Point(853, 673)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(79, 30)
        Me.ButtonExit.TabIndex = 84
        Me.ButtonExit.Text = "Close"
        Me.ButtonExit.UseVisualStyleBackColor = False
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
        Me.GroupBox3.Location = New System.Drawing.Point(321, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(612, 208)
        Me.GroupBox3.TabIndex = 83
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "dbiList Search/Sort Demo"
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
        Me.Label8.Size = New System.Drawing.Size(596, 185)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DbiListSearchSort
        '
        Me.DbiListSearchSort.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DbiListSearchSort.ArrowOffset = New System.Drawing.Point(-5, 0)
        Me.DbiListSearchSort.BackColor = System.Drawing.Color.White
        Me.DbiListSearchSort.BodyFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListSearchSort.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiListSearchSort.BorderColor = System.Drawing.Color.White
        Me.DbiListSearchSort.BorderType = Dbi.enumBorderType.None
        dbiColumnItem1.BackColor = System.Drawing.Color.Empty
        dbiColumnItem1.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem1.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem1.Format.BackColor = System.Drawing.Color.Empty
        dbiColumnItem1.Format.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem1.Format.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem1.Sortable = True
        dbiColumnItem1.Text = "Text"
        dbiColumnItem1.Width = 225
        dbiColumnItem2.BackColor = System.Drawing.Color.Empty
        dbiColumnItem2.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem2.DataType = Dbi.WinControl.enumDataType.Number
        dbiColumnItem2.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem2.Format.BackColor = System.Drawing.Color.Empty
        dbiColumnItem2.Format.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem2.Format.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem2.Format.TextAlign = Dbi.WinControl.enumAlignment.MiddleRight
        dbiColumnItem2.Sortable = True
        dbiColumnItem2.Text = "Number"
        dbiColumnItem2.TextAlign = Dbi.WinControl.enumAlignment.MiddleRight
        dbiColumnItem2.Width = 90
        dbiColumnItem3.BackColor = System.Drawing.Color.Empty
        dbiColumnItem3.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem3.DataType = Dbi.WinControl.enumDataType.Date
        dbiColumnItem3.EditType = Dbi.WinControl.enumEditType.Date
        dbiColumnItem3.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem3.Format.BackColor = System.Drawing.Color.Empty
        dbiColumnItem3.Format.BackColorTo = System.Drawing.Color.Empty
        dbiColumnItem3.Format.ForeColor = System.Drawing.Color.Empty
        dbiColumnItem3.Format.TextAlign = Dbi.WinControl.enumAlignment.TopRight
        dbiColumnItem3.Sortable = True
        dbiColumnItem3.Text = "Date"
        dbiColumnItem3.TextAlign = Dbi.WinControl.enumAlignment.TopRight
        dbiColumnItem3.Width = 150
        Me.DbiListSearchSort.Columns.Add(dbiColumnItem1)
        Me.DbiListSearchSort.Columns.Add(dbiColumnItem2)
        Me.DbiListSearchSort.Columns.Add(dbiColumnItem3)
        Me.DbiListSearchSort.DateFormat = "MM/dd/yyyy"
        Me.DbiListSearchSort.EditAutoSize = False
        Me.DbiListSearchSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListSearchSort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiListSearchSort.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiListSearchSort.HeaderBorder = Dbi.enumBorderType.None
        Me.DbiListSearchSort.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListSearchSort.HeaderForeColor = System.Drawing.Color.White
        Me.DbiListSearchSort.ListType = Dbi.WinControl.enumListType.dbiListStd
        Me.DbiListSearchSort.Location = New System.Drawing.Point(15, 258)
        Me.DbiListSearchSort.Name = "DbiListSearchSort"
        dbiPageSettings1.Color = False
        dbiPageSettings1.Landscape = False
        dbiPageSettings1.Margins = New System.Drawing.Printing.Margins(19, 20, 19, 19)
        dbiPageSettings1.PaperKind = System.Drawing.Printing.PaperKind.A4
        dbiPageSettings1.PaperName = "A4"
        dbiPageSettings1.PaperSize = New System.Drawing.Size(827, 1169)
        Me.DbiListSearchSort.PrintPageSettings = dbiPageSettings1
        Me.DbiListSearchSort.Size = New System.Drawing.Size(641, 395)
        Me.DbiListSearchSort.TabIndex = 90
        Me.DbiListSearchSort.TextAntiAlias = True
        Me.DbiListSearchSort.TitleAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DbiListSearchSort.TitleBackColor = System.Drawing.Color.White
        Me.DbiListSearchSort.TitleBorder = Dbi.enumBorderType.Bottom
        Me.DbiListSearchSort.TitleFont = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiListSearchSort.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.DbiListSearchSort.TitleText = "Search and Sort Data"
        '
        'searchSortDB
        '
        Me.searchSortDB.DataSetName = "SearchSortDB"
        Me.searchSortDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(132, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(15, 6)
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
        Me.ButtonFeatures.Location = New System.Drawing.Point(768, 674)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 100
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(945, 715)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DbiListSearchSort)
        Me.Controls.Add(Me.DateTimePickerSearchDate)
        Me.Controls.Add(Me.NumericUpDownSearchNumber)
        Me.Controls.Add(Me.TextBoxSearchText)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(961, 754)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList Search and Sorting Demo"
        CType(Me.NumericUpDownSearchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.searchSortDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents DateTimePickerSearchDate As System.Windows.Forms.DateTimePicker
    Private WithEvents NumericUpDownSearchNumber As System.Windows.Forms.NumericUpDown
    Private WithEvents TextBoxSearchText As System.Windows.Forms.TextBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents DbiListSearchSort As Dbi.WinControl.List.dbiList
    Private WithEvents searchSortDB As SearchSortDB
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
