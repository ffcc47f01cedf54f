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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid()
        Me.DbiSlideProperty = New Dbi.WinControl.Slide.dbiSlide()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(348, 56)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Modify the properties in the grid to the right to view their affect on the defaul" & _
            "t instance of the dbiSlide control below."
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGrid1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid1.Location = New System.Drawing.Point(378, 14)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.SelectedObject = Me.DbiSlideProperty
        Me.PropertyGrid1.Size = New System.Drawing.Size(392, 386)
        Me.PropertyGrid1.TabIndex = 22
        '
        'DbiSlideProperty
        '
        Me.DbiSlideProperty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiSlideProperty.Location = New System.Drawing.Point(14, 190)
        Me.DbiSlideProperty.MaskColor = System.Drawing.Color.Empty
        Me.DbiSlideProperty.Name = "DbiSlideProperty"
        Me.DbiSlideProperty.Size = New System.Drawing.Size(348, 77)
        Me.DbiSlideProperty.TabIndex = 21
        Me.DbiSlideProperty.TickLineColor = System.Drawing.Color.Empty
        '
        'ucPropertyGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.DbiSlideProperty)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPropertyGrid"
        Me.Size = New System.Drawing.Size(783, 410)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiSlideProperty As Dbi.WinControl.Slide.dbiSlide

End Class
