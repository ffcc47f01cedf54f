<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPropertyGrid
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PropertyGriddbiCalc = New System.Windows.Forms.PropertyGrid()
        Me.DbiCalcProperties = New Dbi.WinControl.Calc.dbiCalc()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.Location = New System.Drawing.Point(110, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(286, 57)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Modify the properties in the grid to the right to view their affect on the defaul" & _
            "t instance of the dbiCalc control below."
        '
        'PropertyGriddbiCalc
        '
        Me.PropertyGriddbiCalc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGriddbiCalc.Location = New System.Drawing.Point(411, 97)
        Me.PropertyGriddbiCalc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGriddbiCalc.Name = "PropertyGriddbiCalc"
        Me.PropertyGriddbiCalc.SelectedObject = Me.DbiCalcProperties
        Me.PropertyGriddbiCalc.Size = New System.Drawing.Size(347, 438)
        Me.PropertyGriddbiCalc.TabIndex = 21
        '
        'DbiCalcProperties
        '
        Me.DbiCalcProperties.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiCalcProperties.BackColor = System.Drawing.Color.White
        Me.DbiCalcProperties.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiCalcProperties.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalcProperties.ButtonFillType = Dbi.enumFillType.FillFlat
        Me.DbiCalcProperties.ClearColor = System.Drawing.Color.Black
        Me.DbiCalcProperties.DisplayBackColor = System.Drawing.Color.White
        Me.DbiCalcProperties.DisplayFont = New System.Drawing.Font("Calibri", 14.0!)
        Me.DbiCalcProperties.DisplayTextColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiCalcProperties.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiCalcProperties.Location = New System.Drawing.Point(110, 202)
        Me.DbiCalcProperties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiCalcProperties.Name = "DbiCalcProperties"
        Me.DbiCalcProperties.NumberColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiCalcProperties.Size = New System.Drawing.Size(286, 333)
        Me.DbiCalcProperties.TabIndex = 20
        Me.DbiCalcProperties.Text = "DbiCalc2"
        '
        'ucPropertyGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PropertyGriddbiCalc)
        Me.Controls.Add(Me.DbiCalcProperties)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPropertyGrid"
        Me.Size = New System.Drawing.Size(912, 633)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PropertyGriddbiCalc As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiCalcProperties As Dbi.WinControl.Calc.dbiCalc

End Class
