<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUserDrawn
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DbiCalc1 = New Dbi.WinControl.Calc.dbiCalc()
        Me.CheckBoxUserDrawnButton = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUserDrawnDisplay = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(46, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(547, 96)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "The dbiCalc control provides the developer with two User Drawn Events, User Drawn" & _
            " Button and User Drawn Display Area to allow the developer to customize the pres" & _
            "entation of the control."
        '
        'DbiCalc1
        '
        Me.DbiCalc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiCalc1.BackColor = System.Drawing.Color.White
        Me.DbiCalc1.BackColorFrom = System.Drawing.Color.LightSteelBlue
        Me.DbiCalc1.BackColorTo = System.Drawing.Color.Moccasin
        Me.DbiCalc1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DbiCalc1.ButtonBorderColor = System.Drawing.Color.LightSteelBlue
        Me.DbiCalc1.ButtonColor = System.Drawing.Color.White
        Me.DbiCalc1.ButtonColorTo = System.Drawing.Color.White
        Me.DbiCalc1.ButtonFillType = Dbi.enumFillType.Horizontal
        Me.DbiCalc1.ClearColor = System.Drawing.Color.Blue
        Me.DbiCalc1.DisplayFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalc1.DisplayTextColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalc1.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalc1.Location = New System.Drawing.Point(49, 144)
        Me.DbiCalc1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiCalc1.Name = "DbiCalc1"
        Me.DbiCalc1.NumberColor = System.Drawing.Color.Black
        Me.DbiCalc1.Size = New System.Drawing.Size(287, 332)
        Me.DbiCalc1.TabIndex = 13
        Me.DbiCalc1.Text = "DbiCalc1"
        '
        'CheckBoxUserDrawnButton
        '
        Me.CheckBoxUserDrawnButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnButton.AutoSize = True
        Me.CheckBoxUserDrawnButton.Location = New System.Drawing.Point(407, 215)
        Me.CheckBoxUserDrawnButton.Name = "CheckBoxUserDrawnButton"
        Me.CheckBoxUserDrawnButton.Size = New System.Drawing.Size(143, 22)
        Me.CheckBoxUserDrawnButton.TabIndex = 15
        Me.CheckBoxUserDrawnButton.Text = "User Drawn Button"
        Me.CheckBoxUserDrawnButton.UseVisualStyleBackColor = True
        '
        'CheckBoxUserDrawnDisplay
        '
        Me.CheckBoxUserDrawnDisplay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnDisplay.AutoSize = True
        Me.CheckBoxUserDrawnDisplay.Location = New System.Drawing.Point(407, 187)
        Me.CheckBoxUserDrawnDisplay.Name = "CheckBoxUserDrawnDisplay"
        Me.CheckBoxUserDrawnDisplay.Size = New System.Drawing.Size(178, 22)
        Me.CheckBoxUserDrawnDisplay.TabIndex = 16
        Me.CheckBoxUserDrawnDisplay.Text = "User Drawn Display Area"
        Me.CheckBoxUserDrawnDisplay.UseVisualStyleBackColor = True
        '
        'ucUserDrawn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CheckBoxUserDrawnDisplay)
        Me.Controls.Add(Me.CheckBoxUserDrawnButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DbiCalc1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucUserDrawn"
        Me.Size = New System.Drawing.Size(638, 509)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DbiCalc1 As Dbi.WinControl.Calc.dbiCalc
    Friend WithEvents CheckBoxUserDrawnButton As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUserDrawnDisplay As System.Windows.Forms.CheckBox

End Class
