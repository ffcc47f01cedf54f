<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSoundTransparency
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
        Me.DbiButtonST4 = New Dbi.WinControl.Button.dbiButton
        Me.DbiButtonST3 = New Dbi.WinControl.Button.dbiButton
        Me.DbiButtonST2 = New Dbi.WinControl.Button.dbiButton
        Me.DbiButtonST1 = New Dbi.WinControl.Button.dbiButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'DbiButtonST4
        '
        Me.DbiButtonST4.ActiveOnMask = False
        Me.DbiButtonST4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonST4.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST4.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonST4.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST4.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST4.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonST4.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST4.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST4.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST4.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST4.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonST4.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST4.Location = New System.Drawing.Point(489, 305)
        Me.DbiButtonST4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonST4.Name = "DbiButtonST4"
        Me.DbiButtonST4.Size = New System.Drawing.Size(275, 80)
        Me.DbiButtonST4.SoundClick = ""
        Me.DbiButtonST4.SoundOver = ""
        Me.DbiButtonST4.TabIndex = 7
        Me.DbiButtonST4.Text = "DbiButton7"
        '
        'DbiButtonST3
        '
        Me.DbiButtonST3.ActiveOnMask = False
        Me.DbiButtonST3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonST3.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST3.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonST3.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST3.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST3.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonST3.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST3.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST3.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST3.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST3.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonST3.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST3.Location = New System.Drawing.Point(489, 197)
        Me.DbiButtonST3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonST3.Name = "DbiButtonST3"
        Me.DbiButtonST3.Size = New System.Drawing.Size(275, 80)
        Me.DbiButtonST3.SoundClick = ""
        Me.DbiButtonST3.SoundOver = ""
        Me.DbiButtonST3.TabIndex = 6
        Me.DbiButtonST3.Text = "DbiButton6"
        '
        'DbiButtonST2
        '
        Me.DbiButtonST2.ActiveOnMask = False
        Me.DbiButtonST2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonST2.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST2.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonST2.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST2.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST2.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonST2.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST2.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST2.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST2.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST2.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonST2.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST2.Location = New System.Drawing.Point(135, 305)
        Me.DbiButtonST2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonST2.Name = "DbiButtonST2"
        Me.DbiButtonST2.Size = New System.Drawing.Size(275, 80)
        Me.DbiButtonST2.SoundClick = ""
        Me.DbiButtonST2.SoundOver = ""
        Me.DbiButtonST2.TabIndex = 5
        Me.DbiButtonST2.Text = "DbiButton5"
        '
        'DbiButtonST1
        '
        Me.DbiButtonST1.ActiveOnMask = False
        Me.DbiButtonST1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiButtonST1.BackColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST1.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiButtonST1.BackColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST1.BorderColorDown = System.Drawing.Color.Empty
        Me.DbiButtonST1.BorderColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DbiButtonST1.DisableBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST1.DisableBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST1.FocusBackColor = System.Drawing.Color.Empty
        Me.DbiButtonST1.FocusBorderColor = System.Drawing.Color.Empty
        Me.DbiButtonST1.FocusForeColor = System.Drawing.Color.Empty
        Me.DbiButtonST1.ForeColorOver = System.Drawing.Color.Empty
        Me.DbiButtonST1.Location = New System.Drawing.Point(135, 197)
        Me.DbiButtonST1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiButtonST1.Name = "DbiButtonST1"
        Me.DbiButtonST1.Size = New System.Drawing.Size(275, 80)
        Me.DbiButtonST1.SoundClick = ""
        Me.DbiButtonST1.SoundOver = ""
        Me.DbiButtonST1.TabIndex = 4
        Me.DbiButtonST1.Text = "DbiButton4"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(719, 78)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "ABC Application Manager"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(121, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(658, 226)
        Me.Label2.TabIndex = 9
        '
        'ucSoundTransparency
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DbiButtonST4)
        Me.Controls.Add(Me.DbiButtonST3)
        Me.Controls.Add(Me.DbiButtonST2)
        Me.Controls.Add(Me.DbiButtonST1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucSoundTransparency"
        Me.Size = New System.Drawing.Size(895, 504)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbiButtonST4 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents DbiButtonST3 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents DbiButtonST2 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents DbiButtonST1 As Dbi.WinControl.Button.dbiButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
