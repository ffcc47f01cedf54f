<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGeneral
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGeneral))
        Me.Label17 = New System.Windows.Forms.Label
        Me.NumericUpDownLineWidth = New System.Windows.Forms.NumericUpDown
        Me.DbiDigitPolling = New Dbi.WinControl.Digit.dbiDigit
        Me.Label14 = New System.Windows.Forms.Label
        Me.ButtonStartPolling = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericUpDownDigitSource = New System.Windows.Forms.NumericUpDown
        Me.DbiDigit1 = New Dbi.WinControl.Digit.dbiDigit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TimerPolling = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NumericUpDownLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDigitSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(421, 310)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 19)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Line Width"
        '
        'NumericUpDownLineWidth
        '
        Me.NumericUpDownLineWidth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDownLineWidth.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLineWidth.Location = New System.Drawing.Point(519, 308)
        Me.NumericUpDownLineWidth.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownLineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownLineWidth.Name = "NumericUpDownLineWidth"
        Me.NumericUpDownLineWidth.Size = New System.Drawing.Size(33, 27)
        Me.NumericUpDownLineWidth.TabIndex = 26
        Me.NumericUpDownLineWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DbiDigitPolling
        '
        Me.DbiDigitPolling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigitPolling.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DbiDigitPolling.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiDigitPolling.BackColorTo = System.Drawing.Color.Empty
        Me.DbiDigitPolling.BorderColor = System.Drawing.Color.Navy
        Me.DbiDigitPolling.BorderType = Dbi.enumBorderType.dbiRoundRect
        Me.DbiDigitPolling.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigitPolling.ForeColor = System.Drawing.Color.Navy
        Me.DbiDigitPolling.Location = New System.Drawing.Point(56, 258)
        Me.DbiDigitPolling.Name = "DbiDigitPolling"
        Me.DbiDigitPolling.Size = New System.Drawing.Size(324, 45)
        Me.DbiDigitPolling.TabIndex = 21
        Me.DbiDigitPolling.Text = "0"
        Me.DbiDigitPolling.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(50, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(730, 1)
        Me.Label14.TabIndex = 24
        '
        'ButtonStartPolling
        '
        Me.ButtonStartPolling.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonStartPolling.AutoSize = True
        Me.ButtonStartPolling.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStartPolling.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartPolling.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonStartPolling.Location = New System.Drawing.Point(666, 304)
        Me.ButtonStartPolling.Name = "ButtonStartPolling"
        Me.ButtonStartPolling.Size = New System.Drawing.Size(114, 35)
        Me.ButtonStartPolling.TabIndex = 23
        Me.ButtonStartPolling.Text = "Start Polling"
        Me.ButtonStartPolling.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(422, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(358, 82)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(43, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(737, 40)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "The dbiDigit control provides the developer with many customizable properties to " & _
            "support a variety of design specifications.  "
        '
        'NumericUpDownDigitSource
        '
        Me.NumericUpDownDigitSource.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NumericUpDownDigitSource.AutoSize = True
        Me.NumericUpDownDigitSource.BackColor = System.Drawing.Color.White
        Me.NumericUpDownDigitSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownDigitSource.DecimalPlaces = 1
        Me.NumericUpDownDigitSource.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownDigitSource.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDigitSource.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericUpDownDigitSource.Location = New System.Drawing.Point(706, 79)
        Me.NumericUpDownDigitSource.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDownDigitSource.Name = "NumericUpDownDigitSource"
        Me.NumericUpDownDigitSource.Size = New System.Drawing.Size(74, 27)
        Me.NumericUpDownDigitSource.TabIndex = 18
        Me.NumericUpDownDigitSource.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DbiDigit1
        '
        Me.DbiDigit1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigit1.BackColor = System.Drawing.Color.White
        Me.DbiDigit1.BackColorFrom = System.Drawing.Color.WhiteSmoke
        Me.DbiDigit1.BackColorTo = System.Drawing.SystemColors.ActiveCaption
        Me.DbiDigit1.BorderColor = System.Drawing.Color.Red
        Me.DbiDigit1.BorderType = Dbi.enumBorderType.dbiRoundRect
        Me.DbiDigit1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigit1.Location = New System.Drawing.Point(624, 130)
        Me.DbiDigit1.Name = "DbiDigit1"
        Me.DbiDigit1.Size = New System.Drawing.Size(156, 43)
        Me.DbiDigit1.TabIndex = 17
        Me.DbiDigit1.TextAlignment = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(46, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(551, 94)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(50, 213)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(339, 126)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Signal Monitor"
        '
        'TimerPolling
        '
        '
        'ucGeneral
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.NumericUpDownLineWidth)
        Me.Controls.Add(Me.DbiDigitPolling)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ButtonStartPolling)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDownDigitSource)
        Me.Controls.Add(Me.DbiDigit1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label15)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucGeneral"
        Me.Size = New System.Drawing.Size(840, 371)
        CType(Me.NumericUpDownLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDigitSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents DbiDigitPolling As Dbi.WinControl.Digit.dbiDigit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonStartPolling As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDigitSource As System.Windows.Forms.NumericUpDown
    Friend WithEvents DbiDigit1 As Dbi.WinControl.Digit.dbiDigit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TimerPolling As System.Windows.Forms.Timer
End Class
