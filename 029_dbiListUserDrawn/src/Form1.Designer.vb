Imports System.ComponentModel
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
    Private components As IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Listsettings1 As Dbi.WinControl.List.dbiPageSettings = New Dbi.WinControl.List.dbiPageSettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.dbiList1 = New Dbi.WinControl.List.dbiList()
        Me.button1 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.groupBoxOptions = New System.Windows.Forms.GroupBox()
        Me.checkBoxUDNodes = New System.Windows.Forms.CheckBox()
        Me.checkBoxUDTitle = New System.Windows.Forms.CheckBox()
        Me.checkBoxUDCells = New System.Windows.Forms.CheckBox()
        Me.checkBoxUDColumnHeaders = New System.Windows.Forms.CheckBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.groupBoxOptions.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dbiList1
        '
        Me.dbiList1.AltColorEven = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.AltColorOdd = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.dbiList1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dbiList1.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.dbiList1.BodyFont = New System.Drawing.Font("Calibri", 11.0!)
        Me.dbiList1.BodyForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.dbiList1.BorderType = Dbi.enumBorderType.dbiBorderFull
        Me.dbiList1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.dbiList1.DateFormat = "d"
        Me.dbiList1.DisplayTitle = True
        Me.dbiList1.FillList = False
        Me.dbiList1.FocusColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.dbiList1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiList1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.HeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.dbiList1.HeaderBackColorTo = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.dbiList1.HeaderBorder = Dbi.enumBorderType.dbiBorderInset
        Me.dbiList1.HeaderFont = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiList1.HeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.HeaderTextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.dbiList1.HorzGridColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.dbiList1.InactiveBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.dbiList1.InactiveForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.ItemBorder = Dbi.enumBorderType.dbiBorderInset
        Me.dbiList1.ItemDragColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.ItemHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.dbiList1.ItemHeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.ItemHeightOffset = 30
        Me.dbiList1.LineColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.dbiList1.Location = New System.Drawing.Point(16, 117)
        Me.dbiList1.Name = "dbiList1"
        Me.dbiList1.PreColumnBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.dbiList1.PreColumnBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.PreColumnBorder = Dbi.enumBorderType.dbiBorderInset
        Me.dbiList1.PreColumnFont = New System.Drawing.Font("Calibri", 11.0!)
        Me.dbiList1.PreColumnForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.PreSelectBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.PreSelectBorder = Dbi.enumBorderType.dbiBorderInset
        Me.dbiList1.PreSelectForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.PrintHeaderBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.dbiList1.PrintHeaderForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dbiList1.PrintItemBackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.dbiList1.PrintItemForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Listsettings1.Color = True
        Listsettings1.Landscape = False
        Listsettings1.Margins = New System.Drawing.Printing.Margins(1, 1, 1, 1)
        Listsettings1.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Listsettings1.PaperName = "Letter"
        Listsettings1.PaperSize = New System.Drawing.Size(850, 1100)
        Me.dbiList1.PrintPageSettings = Listsettings1
        Me.dbiList1.PrintTitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.PrintTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.SelectedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.SelectedFont = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiList1.SelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.Size = New System.Drawing.Size(535, 444)
        Me.dbiList1.TabIndex = 15
        Me.dbiList1.TextAntiAlias = True
        Me.dbiList1.TitleBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.dbiList1.TitleBackColorTo = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.TitleBorder = Dbi.enumBorderType.dbiBorderInset
        Me.dbiList1.TitleFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dbiList1.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbiList1.VertGridColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.dbiList1.VertThumbTrack = True
        '
        'button1
        '
        Me.button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button1.Location = New System.Drawing.Point(899, 596)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(79, 29)
        Me.button1.TabIndex = 21
        Me.button1.Text = "Close"
        Me.button1.UseVisualStyleBackColor = False
        '
        'groupBox1
        '
        Me.groupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.groupBox1.Location = New System.Drawing.Point(331, 7)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(649, 90)
        Me.groupBox1.TabIndex = 20
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "User Drawn List"
        '
        'label2
        '
        Me.label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.Black
        Me.label2.Location = New System.Drawing.Point(3, 27)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(643, 60)
        Me.label2.TabIndex = 4
        Me.label2.Text = resources.GetString("label2.Text")
        '
        'groupBoxOptions
        '
        Me.groupBoxOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.groupBoxOptions.Controls.Add(Me.checkBoxUDNodes)
        Me.groupBoxOptions.Controls.Add(Me.checkBoxUDTitle)
        Me.groupBoxOptions.Controls.Add(Me.checkBoxUDCells)
        Me.groupBoxOptions.Controls.Add(Me.checkBoxUDColumnHeaders)
        Me.groupBoxOptions.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.groupBoxOptions.Location = New System.Drawing.Point(16, 567)
        Me.groupBoxOptions.Name = "groupBoxOptions"
        Me.groupBoxOptions.Size = New System.Drawing.Size(543, 51)
        Me.groupBoxOptions.TabIndex = 19
        Me.groupBoxOptions.TabStop = False
        Me.groupBoxOptions.Text = "User Drawn Options"
        '
        'checkBoxUDNodes
        '
        Me.checkBoxUDNodes.AutoSize = True
        Me.checkBoxUDNodes.Checked = True
        Me.checkBoxUDNodes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxUDNodes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkBoxUDNodes.ForeColor = System.Drawing.Color.Black
        Me.checkBoxUDNodes.Location = New System.Drawing.Point(10, 20)
        Me.checkBoxUDNodes.Name = "checkBoxUDNodes"
        Me.checkBoxUDNodes.Size = New System.Drawing.Size(64, 22)
        Me.checkBoxUDNodes.TabIndex = 8
        Me.checkBoxUDNodes.Text = "Nodes"
        Me.checkBoxUDNodes.UseVisualStyleBackColor = True
        '
        'checkBoxUDTitle
        '
        Me.checkBoxUDTitle.AutoSize = True
        Me.checkBoxUDTitle.Checked = True
        Me.checkBoxUDTitle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxUDTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkBoxUDTitle.ForeColor = System.Drawing.Color.Black
        Me.checkBoxUDTitle.Location = New System.Drawing.Point(210, 20)
        Me.checkBoxUDTitle.Name = "checkBoxUDTitle"
        Me.checkBoxUDTitle.Size = New System.Drawing.Size(52, 22)
        Me.checkBoxUDTitle.TabIndex = 11
        Me.checkBoxUDTitle.Text = "Title"
        Me.checkBoxUDTitle.UseVisualStyleBackColor = True
        '
        'checkBoxUDCells
        '
        Me.checkBoxUDCells.AutoSize = True
        Me.checkBoxUDCells.Checked = True
        Me.checkBoxUDCells.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxUDCells.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkBoxUDCells.ForeColor = System.Drawing.Color.Black
        Me.checkBoxUDCells.Location = New System.Drawing.Point(115, 20)
        Me.checkBoxUDCells.Name = "checkBoxUDCells"
        Me.checkBoxUDCells.Size = New System.Drawing.Size(54, 22)
        Me.checkBoxUDCells.TabIndex = 9
        Me.checkBoxUDCells.Text = "Cells"
        Me.checkBoxUDCells.UseVisualStyleBackColor = True
        '
        'checkBoxUDColumnHeaders
        '
        Me.checkBoxUDColumnHeaders.AutoSize = True
        Me.checkBoxUDColumnHeaders.Checked = True
        Me.checkBoxUDColumnHeaders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkBoxUDColumnHeaders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.checkBoxUDColumnHeaders.ForeColor = System.Drawing.Color.Black
        Me.checkBoxUDColumnHeaders.Location = New System.Drawing.Point(303, 20)
        Me.checkBoxUDColumnHeaders.Name = "checkBoxUDColumnHeaders"
        Me.checkBoxUDColumnHeaders.Size = New System.Drawing.Size(126, 22)
        Me.checkBoxUDColumnHeaders.TabIndex = 10
        Me.checkBoxUDColumnHeaders.Text = "Column Headers"
        Me.checkBoxUDColumnHeaders.UseVisualStyleBackColor = True
        '
        'label5
        '
        Me.label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(567, 425)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(408, 52)
        Me.label5.TabIndex = 18
        Me.label5.Text = "Click on a button to change its state. Click on a parent node's text label to sta" & _
    "rt the edit procedure."
        '
        'label4
        '
        Me.label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(567, 277)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(408, 102)
        Me.label4.TabIndex = 17
        Me.label4.Text = resources.GetString("label4.Text")
        '
        'label3
        '
        Me.label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(567, 117)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(408, 136)
        Me.label3.TabIndex = 16
        Me.label3.Text = resources.GetString("label3.Text")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(133, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(131, 49)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "dbiList"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.SCNetLogo
        Me.PictureBox1.Location = New System.Drawing.Point(16, 7)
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
        Me.ButtonFeatures.Location = New System.Drawing.Point(814, 596)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 101
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(992, 637)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.dbiList1)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBoxOptions)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimumSize = New System.Drawing.Size(1008, 676)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dbiList User Drawn Items"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBoxOptions.ResumeLayout(False)
        Me.groupBoxOptions.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents dbiList1 As Dbi.WinControl.List.dbiList
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents groupBoxOptions As System.Windows.Forms.GroupBox
    Private WithEvents checkBoxUDNodes As System.Windows.Forms.CheckBox
    Private WithEvents checkBoxUDTitle As System.Windows.Forms.CheckBox
    Private WithEvents checkBoxUDCells As System.Windows.Forms.CheckBox
    Private WithEvents checkBoxUDColumnHeaders As System.Windows.Forms.CheckBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button

End Class
