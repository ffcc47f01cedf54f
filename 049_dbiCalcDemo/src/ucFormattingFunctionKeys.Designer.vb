<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFormattingFunctionKeys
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFormattingFunctionKeys))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonFKTwo = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFKOne = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFKNone = New System.Windows.Forms.RadioButton()
        Me.DbiCalc1 = New Dbi.WinControl.Calc.dbiCalc()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(547, 96)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Me.RadioButtonFKTwo)
        Me.GroupBox1.Controls.Add(Me.RadioButtonFKOne)
        Me.GroupBox1.Controls.Add(Me.RadioButtonFKNone)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(382, 146)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(169, 239)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Function Keys"
        '
        'RadioButtonFKTwo
        '
        Me.RadioButtonFKTwo.Location = New System.Drawing.Point(8, 148)
        Me.RadioButtonFKTwo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonFKTwo.Name = "RadioButtonFKTwo"
        Me.RadioButtonFKTwo.Size = New System.Drawing.Size(153, 83)
        Me.RadioButtonFKTwo.TabIndex = 2
        Me.RadioButtonFKTwo.Text = "Two (Programmed to Cube the number in the display)"
        Me.RadioButtonFKTwo.UseVisualStyleBackColor = True
        '
        'RadioButtonFKOne
        '
        Me.RadioButtonFKOne.Location = New System.Drawing.Point(11, 60)
        Me.RadioButtonFKOne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonFKOne.Name = "RadioButtonFKOne"
        Me.RadioButtonFKOne.Size = New System.Drawing.Size(150, 83)
        Me.RadioButtonFKOne.TabIndex = 1
        Me.RadioButtonFKOne.Text = "One (Programmed to Square the number in the display)"
        Me.RadioButtonFKOne.UseVisualStyleBackColor = True
        '
        'RadioButtonFKNone
        '
        Me.RadioButtonFKNone.AutoSize = True
        Me.RadioButtonFKNone.Checked = True
        Me.RadioButtonFKNone.Location = New System.Drawing.Point(11, 26)
        Me.RadioButtonFKNone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButtonFKNone.Name = "RadioButtonFKNone"
        Me.RadioButtonFKNone.Size = New System.Drawing.Size(60, 22)
        Me.RadioButtonFKNone.TabIndex = 0
        Me.RadioButtonFKNone.TabStop = True
        Me.RadioButtonFKNone.Text = "None"
        Me.RadioButtonFKNone.UseVisualStyleBackColor = True
        '
        'DbiCalc1
        '
        Me.DbiCalc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiCalc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiCalc1.BackColorFrom = System.Drawing.Color.LightSteelBlue
        Me.DbiCalc1.BackColorTo = System.Drawing.Color.Moccasin
        Me.DbiCalc1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DbiCalc1.ButtonBorderColor = System.Drawing.Color.LightSteelBlue
        Me.DbiCalc1.ButtonColor = System.Drawing.Color.White
        Me.DbiCalc1.ButtonColorTo = System.Drawing.Color.White
        Me.DbiCalc1.ButtonFillType = Dbi.enumFillType.FillFlat
        Me.DbiCalc1.ClearColor = System.Drawing.Color.Blue
        Me.DbiCalc1.DisplayFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalc1.DisplayTextColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalc1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalc1.Location = New System.Drawing.Point(45, 144)
        Me.DbiCalc1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiCalc1.Name = "DbiCalc1"
        Me.DbiCalc1.NumberColor = System.Drawing.Color.Black
        Me.DbiCalc1.Size = New System.Drawing.Size(287, 332)
        Me.DbiCalc1.TabIndex = 10
        Me.DbiCalc1.Text = "DbiCalc1"
        '
        'ucFormattingFunctionKeys
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DbiCalc1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucFormattingFunctionKeys"
        Me.Size = New System.Drawing.Size(640, 511)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonFKTwo As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFKOne As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonFKNone As System.Windows.Forms.RadioButton
    Friend WithEvents DbiCalc1 As Dbi.WinControl.Calc.dbiCalc
End Class
