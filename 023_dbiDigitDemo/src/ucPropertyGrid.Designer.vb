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
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PropertyGriddbiDigit = New System.Windows.Forms.PropertyGrid()
        Me.DbiDigitProperties = New Dbi.WinControl.Digit.dbiDigit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(301, 69)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Modify the properties in the grid to the right to view their affect on the defaul" & _
    "t instance of the dbiDigit control below."
        '
        'PropertyGriddbiDigit
        '
        Me.PropertyGriddbiDigit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGriddbiDigit.Location = New System.Drawing.Point(347, 16)
        Me.PropertyGriddbiDigit.Name = "PropertyGriddbiDigit"
        Me.PropertyGriddbiDigit.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.PropertyGriddbiDigit.SelectedObject = Me.DbiDigitProperties
        Me.PropertyGriddbiDigit.Size = New System.Drawing.Size(355, 306)
        Me.PropertyGriddbiDigit.TabIndex = 22
        Me.PropertyGriddbiDigit.ToolbarVisible = False
        '
        'DbiDigitProperties
        '
        Me.DbiDigitProperties.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigitProperties.BackColor = System.Drawing.Color.White
        Me.DbiDigitProperties.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiDigitProperties.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigitProperties.ForeColor = System.Drawing.Color.Navy
        Me.DbiDigitProperties.Location = New System.Drawing.Point(7, 145)
        Me.DbiDigitProperties.Name = "DbiDigitProperties"
        Me.DbiDigitProperties.Size = New System.Drawing.Size(301, 47)
        Me.DbiDigitProperties.TabIndex = 21
        '
        'ucPropertyGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PropertyGriddbiDigit)
        Me.Controls.Add(Me.DbiDigitProperties)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPropertyGrid"
        Me.Size = New System.Drawing.Size(716, 339)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PropertyGriddbiDigit As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiDigitProperties As Dbi.WinControl.Digit.dbiDigit

End Class
