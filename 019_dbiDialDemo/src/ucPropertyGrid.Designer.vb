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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPropertyGrid))
        Me.lblValue = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PropertyGrid1 = New System.Windows.Forms.PropertyGrid
        Me.DbiDialProperties = New Dbi.WinControl.Dial.dbiDial
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblValue.BackColor = System.Drawing.Color.Blue
        Me.lblValue.ForeColor = System.Drawing.Color.White
        Me.lblValue.Location = New System.Drawing.Point(35, 160)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(98, 42)
        Me.lblValue.TabIndex = 15
        Me.lblValue.Text = "Dial Value :"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.Location = New System.Drawing.Point(3, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(389, 77)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Modify the dbiDial properties in the grid to view their effect on the dbiDial con" & _
            "trol.  NOTE: Change the Minimum and Maximum values (range of acceptable values) " & _
            "and the Start/End angle values."
        '
        'PropertyGrid1
        '
        Me.PropertyGrid1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PropertyGrid1.Location = New System.Drawing.Point(444, 12)
        Me.PropertyGrid1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PropertyGrid1.Name = "PropertyGrid1"
        Me.PropertyGrid1.PropertySort = System.Windows.Forms.PropertySort.Alphabetical
        Me.PropertyGrid1.SelectedObject = Me.DbiDialProperties
        Me.PropertyGrid1.Size = New System.Drawing.Size(417, 247)
        Me.PropertyGrid1.TabIndex = 12
        Me.PropertyGrid1.ToolbarVisible = False
        '
        'DbiDialProperties
        '
        Me.DbiDialProperties.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDialProperties.BackColor = System.Drawing.Color.Blue
        Me.DbiDialProperties.DialPicture = CType(resources.GetObject("DbiDialProperties.DialPicture"), System.Drawing.Image)
        Me.DbiDialProperties.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDialProperties.Location = New System.Drawing.Point(140, 133)
        Me.DbiDialProperties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiDialProperties.MarkerPictureDown = CType(resources.GetObject("DbiDialProperties.MarkerPictureDown"), System.Drawing.Image)
        Me.DbiDialProperties.MarkerPictureUp = CType(resources.GetObject("DbiDialProperties.MarkerPictureUp"), System.Drawing.Image)
        Me.DbiDialProperties.Name = "DbiDialProperties"
        Me.DbiDialProperties.Size = New System.Drawing.Size(62, 68)
        Me.DbiDialProperties.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.Blue
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(20, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(371, 120)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "dbiDial with custom 3D dial image and marker."
        '
        'ucPropertyGrid
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblValue)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PropertyGrid1)
        Me.Controls.Add(Me.DbiDialProperties)
        Me.Controls.Add(Me.Label9)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name = "ucPropertyGrid"
        Me.Size = New System.Drawing.Size(873, 267)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PropertyGrid1 As System.Windows.Forms.PropertyGrid
    Friend WithEvents DbiDialProperties As Dbi.WinControl.Dial.dbiDial
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
