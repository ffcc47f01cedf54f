<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDropDown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDropDown))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelCalcInstructions = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DbiCalcDropDown = New Dbi.WinControl.Calc.dbiCalc()
        Me.TextBoxValue = New System.Windows.Forms.TextBox()
        Me.LabelShowCalc = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(219, 189)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'LabelCalcInstructions
        '
        Me.LabelCalcInstructions.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelCalcInstructions.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalcInstructions.Location = New System.Drawing.Point(542, 121)
        Me.LabelCalcInstructions.Name = "LabelCalcInstructions"
        Me.LabelCalcInstructions.Size = New System.Drawing.Size(113, 56)
        Me.LabelCalcInstructions.TabIndex = 23
        Me.LabelCalcInstructions.Text = "Click = , F1, or F2 to send value to text box."
        Me.LabelCalcInstructions.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(542, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 60)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Click Image to Display/Hide Calculator"
        '
        'DbiCalcDropDown
        '
        Me.DbiCalcDropDown.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiCalcDropDown.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiCalcDropDown.BorderType = Dbi.enumBorderType.DoubleBorder
        Me.DbiCalcDropDown.DisplayFont = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalcDropDown.FillType = Dbi.enumFillType.Radial
        Me.DbiCalcDropDown.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalcDropDown.FunctionKeys = Dbi.WinControl.Calc.enumFunctionKeys.Keys2
        Me.DbiCalcDropDown.Location = New System.Drawing.Point(234, 62)
        Me.DbiCalcDropDown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiCalcDropDown.Name = "DbiCalcDropDown"
        Me.DbiCalcDropDown.Size = New System.Drawing.Size(289, 337)
        Me.DbiCalcDropDown.TabIndex = 21
        Me.DbiCalcDropDown.Text = "DbiCalc2"
        Me.DbiCalcDropDown.Visible = False
        '
        'TextBoxValue
        '
        Me.TextBoxValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxValue.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValue.Location = New System.Drawing.Point(234, 27)
        Me.TextBoxValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxValue.Name = "TextBoxValue"
        Me.TextBoxValue.Size = New System.Drawing.Size(254, 30)
        Me.TextBoxValue.TabIndex = 19
        Me.TextBoxValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelShowCalc
        '
        Me.LabelShowCalc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelShowCalc.Image = CType(resources.GetObject("LabelShowCalc.Image"), System.Drawing.Image)
        Me.LabelShowCalc.Location = New System.Drawing.Point(494, 27)
        Me.LabelShowCalc.Name = "LabelShowCalc"
        Me.LabelShowCalc.Size = New System.Drawing.Size(29, 31)
        Me.LabelShowCalc.TabIndex = 20
        '
        'ucDropDown
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelCalcInstructions)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DbiCalcDropDown)
        Me.Controls.Add(Me.TextBoxValue)
        Me.Controls.Add(Me.LabelShowCalc)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucDropDown"
        Me.Size = New System.Drawing.Size(666, 415)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelCalcInstructions As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DbiCalcDropDown As Dbi.WinControl.Calc.dbiCalc
    Friend WithEvents TextBoxValue As System.Windows.Forms.TextBox
    Friend WithEvents LabelShowCalc As System.Windows.Forms.Label

End Class
