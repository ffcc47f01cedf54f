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
        Me.DbiButtonProperties = New Dbi.WinControl.Button.dbiButton()
        Me.PropertyGridDBIButton = New System.Windows.Forms.PropertyGrid()
        Me.SuspendLayout()
        '
        'DbiButtonProperties
        '
        Me.DbiButtonProperties.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonProperties.BackColor = System.Drawing.Color.White
        Me.DbiButtonProperties.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonProperties.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonProperties.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonProperties.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonProperties.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonProperties.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonProperties.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonProperties.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonProperties.FlatStyle = Dbi.WinControl.Button.enumFlatStyle.Standard
        Me.DbiButtonProperties.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonProperties.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonProperties.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonProperties.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiButtonProperties.ForeColor = System.Drawing.Color.Black
        Me.DbiButtonProperties.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonProperties.Location = New System.Drawing.Point(24, 215)
        Me.DbiButtonProperties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonProperties.Name = "DbiButtonProperties"
        Me.DbiButtonProperties.Size = New System.Drawing.Size(114, 32)
        Me.DbiButtonProperties.SoundClick = ""
        Me.DbiButtonProperties.SoundOver = ""
        Me.DbiButtonProperties.TabIndex = 3
        Me.DbiButtonProperties.Text = "dbiButton"
        Me.DbiButtonProperties.TextAntiAlias = True
        '
        'PropertyGridDBIButton
        '
        Me.PropertyGridDBIButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGridDBIButton.Location = New System.Drawing.Point(271, 4)
        Me.PropertyGridDBIButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGridDBIButton.Name = "PropertyGridDBIButton"
        Me.PropertyGridDBIButton.SelectedObject = Me.DbiButtonProperties
        Me.PropertyGridDBIButton.Size = New System.Drawing.Size(494, 452)
        Me.PropertyGridDBIButton.TabIndex = 2
        '
        'ucPropertyGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.DbiButtonProperties)
        Me.Controls.Add(Me.PropertyGridDBIButton)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucPropertyGrid"
        Me.Size = New System.Drawing.Size(773, 463)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DbiButtonProperties As Dbi.WinControl.Button.dbiButton
    Friend WithEvents PropertyGridDBIButton As System.Windows.Forms.PropertyGrid

End Class
